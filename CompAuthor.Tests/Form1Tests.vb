<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' With the assembly attribute above, tests run one at a time, so the process-wide OpenForms scan
''' in Click sees only the dialogs of the running test.
''' </summary>
Public Class Form1Tests

    <Fact>
    Sub OpensWithTitleAndDefaults()
        WithForm(
            Sub(form)
                Assert.Equal("Component Creator", form.Text)
                Assert.Equal("<PATHVAR>", Find(Of TextBox)(form, "TextBox7").Text)
                Assert.Equal("[INSTALLDIR]", Find(Of ComboBox)(form, "ComboBox6").Text)
                Assert.Equal("None", Find(Of ComboBox)(form, "ComboBox1").Text)
                Assert.True(Find(Of RadioButton)(form, "RadioButton4").Checked)
                Assert.True(Find(Of RadioButton)(form, "RadioButton1").Checked)
                Assert.Empty(Find(Of ListBox)(form, "ListBox1").Items)
            End Sub)
    End Sub

    <Fact>
    Sub AddListsTheFilesOfTheFolder()
        ' The folder holds a file with an extension, a file without one and a subfolder, so the
        ' test covers what Add lists and what it leaves out.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        File.WriteAllText(Path.Combine(folder, "app.dll"), "")
        File.WriteAllText(Path.Combine(folder, "README"), "")
        Directory.CreateDirectory(Path.Combine(folder, "sub"))
        WithForm(
            Sub(form)
                Dim list = Find(Of ListBox)(form, "ListBox1")
                ' The stale entry shows that Add replaces the list instead of appending to it.
                list.Items.Add("old.txt")
                Find(Of TextBox)(form, "TextBox2").Text = folder
                Assert.Empty(Click(Find(Of Button)(form, "Button1")))
                ' The subfolder is not listed. Ordinal sorting puts "README" before "app.dll"
                ' because uppercase letters come first, and the list box's own order is not
                ' asserted.
                Assert.Equal({"README", "app.dll"}, list.Items.Cast(Of String)().OrderBy(Function(s) s, StringComparer.Ordinal))
            End Sub)
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Sub AddWithoutAFolderShowsWhy()
        WithForm(
            Sub(form)
                Dim list = Find(Of ListBox)(form, "ListBox1")
                Dim add = Find(Of Button)(form, "Button1")
                Assert.Equal({"Please choose a folder for the source files"}, Click(add))
                ' A random path that does not exist gives a different single message and lists
                ' nothing.
                Find(Of TextBox)(form, "TextBox2").Text = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
                Dim messages = Click(add)
                Assert.Single(messages)
                Assert.NotEqual("Please choose a folder for the source files", messages(0))
                Assert.Empty(list.Items)
            End Sub)
    End Sub

    <Fact>
    Sub RemoveTakesOutTheSelectedFiles()
        WithForm(
            Sub(form)
                Dim list = Find(Of ListBox)(form, "ListBox1")
                list.Items.AddRange({"a.dll", "b.dll", "c.dll", "d.dll"})
                ' Selecting indexes 1 and 2 together checks that Remove takes out every selected
                ' item, not only the first.
                list.SetSelected(1, True)
                list.SetSelected(2, True)
                Click(Find(Of Button)(form, "Button2"))
                Assert.Equal({"a.dll", "d.dll"}, list.Items.Cast(Of String)())
            End Sub)
    End Sub

    <Fact>
    Sub ProjectTypeEnablesTheSelectedFeatureLabels()
        WithForm(
            Sub(form)
                ' A merge module disables the selected-feature labels, and switching back to an
                ' installer project enables them again.
                Find(Of RadioButton)(form, "RadioButton5").Checked = True
                Assert.False(Find(Of Label)(form, "Label13").Enabled)
                Assert.False(Find(Of Label)(form, "Label14").Enabled)
                Find(Of RadioButton)(form, "RadioButton4").Checked = True
                Assert.True(Find(Of Label)(form, "Label13").Enabled)
                Assert.True(Find(Of Label)(form, "Label14").Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub UpdateNamesEachEmptyRequiredField()
        WithForm(
            Sub(form)
                Dim update = Find(Of Button)(form, "Create")
                Assert.StartsWith("Please enter the path to the", Click(update).Single())
                Find(Of TextBox)(form, "TextBox1").Text = "project.ism"
                Assert.Equal({"Please extract and select the parent feature to associate your components with"}, Click(update))
                Find(Of RadioButton)(form, "RadioButton5").Checked = True
                Find(Of ComboBox)(form, "ComboBox6").Text = ""
                Assert.Equal({"Please enter the Destination"}, Click(update))
                Find(Of ComboBox)(form, "ComboBox6").Text = "[INSTALLDIR]"
                Find(Of TextBox)(form, "TextBox7").Text = ""
                Assert.Equal({"Please enter the Path Variable"}, Click(update))
                Find(Of TextBox)(form, "TextBox7").Text = "<PATHVAR>"
                Assert.Equal({"Please enter the Location of the Source folder"}, Click(update))
                Assert.False(Find(Of ProgressBar)(form, "ProgressBar1").Visible)
            End Sub)
    End Sub

    <Fact>
    Sub ExtractWithoutAProjectShowsWhy()
        WithForm(
            Sub(form)
                ' With TextBox1 empty, Extract stops at this message before reading any file.
                Assert.Equal({"Please choose an Installer project"}, Click(Find(Of Button)(form, "Button5")))
            End Sub)
    End Sub

End Class
