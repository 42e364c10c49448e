''' <summary>
''' Drives Form1 as a user does: on a thread of its own with the window shown, clicking buttons and
''' answering the message boxes that a click opens.
''' </summary>
Friend Module FormDriver

    ''' <summary>Shows a new Form1 on an STA thread, runs the test body on it and closes the form.</summary>
    Sub WithForm(body As Action(Of Form1))
        Dim failure As Exception = Nothing
        Dim ui As New Threading.Thread(
            Sub()
                Dim form As New Form1()
                Try
                    form.Show()
                    Application.DoEvents()
                    body(form)
                Catch ex As Exception
                    failure = ex
                Finally
                    form.Dispose()
                End Try
            End Sub)
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
        ui.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Clicks the button, answers each message box that opens with the next of answers ("OK" once
    ''' they run out) and returns the texts of the message boxes in order.
    ''' </summary>
    Function Click(button As Button, ParamArray answers() As String) As List(Of String)
        Dim messages As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If dialog.GetType().Name <> "MessageBoxForm" OrElse Not dialog.Visible OrElse Not answered.Add(dialog) Then Continue For
                    ' Mono's message box paints its text, which it keeps in this field.
                    messages.Add(CStr(dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)))
                    Dim answer As String = If(messages.Count <= answers.Length, answers(messages.Count - 1), "OK")
                    dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = answer).PerformClick()
                Next
            End Sub
        timer.Start()
        Try
            button.PerformClick()
        Finally
            timer.Dispose()
        End Try
        Return messages
    End Function

End Module
