''' <summary>
''' Extract, feature selection and Update the ISM through the automation stand-in, each on a project
''' file made in a temporary folder.
''' </summary>
Public Class AutomationTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test gets its own random temp folder.
    ''' Fields initialise in declaration order, so project and sources can build on folder.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    ''' <summary>
    ''' This is only a path until the constructor saves the XML there; one test deletes the file to
    ''' reach the failure path of Extract.
    ''' </summary>
    Private ReadOnly project As String = Path.Combine(folder, "project.ism")
    ''' <summary>
    ''' Update writes its source files into this subfolder, so the recursive delete in Dispose
    ''' removes them with the project.
    ''' </summary>
    Private ReadOnly sources As String = Directory.CreateDirectory(Path.Combine(folder, "files")).FullName

    ''' <summary>
    ''' Seeds the project with a feature chain Application &gt; Tools &gt; Converters, a root
    ''' feature Help, and three components, each tied to one feature. Tests count on these rows; for
    ''' example, the merge-module test skips the three seeded Component rows and expects three
    ''' FeatureComponents rows.
    ''' </summary>
    Sub New()
        Dim tables =
            <msi>
                <table name="Feature">
                    <col>Feature</col><col>Feature_Parent</col>
                    <row><td>Application</td><td></td></row>
                    <row><td>Tools</td><td>Application</td></row>
                    <row><td>Converters</td><td>Tools</td></row>
                    <row><td>Help</td><td></td></row>
                </table>
                <table name="Component">
                    <col>Component</col><col>ComponentId</col><col>Directory_</col><col>Attributes</col><col>Condition</col><col>KeyPath</col>
                    <row><td>MainExe</td><td>{6F1C2A40-3B7D-4C8E-9A51-0D2E4F6A8B10}</td><td>INSTALLDIR</td><td>8</td><td></td><td>main.exe</td></row>
                    <row><td>ToolsDll</td><td>{0B7E5D21-94A3-4F6C-8E12-3C5A7B9D1E42}</td><td>INSTALLDIR</td><td>8</td><td></td><td>tools.dll</td></row>
                    <row><td>ConvertXml</td><td>{D4A8E3F0-1C6B-4B29-A7E5-92F0C3D1B864}</td><td>INSTALLDIR</td><td>8</td><td></td><td>convert.xml</td></row>
                </table>
                <table name="FeatureComponents">
                    <col>Feature_</col><col>Component_</col>
                    <row><td>Application</td><td>MainExe</td></row>
                    <row><td>Tools</td><td>ToolsDll</td></row>
                    <row><td>Converters</td><td>ConvertXml</td></row>
                </table>
                <table name="File">
                    <col>File</col><col>Component_</col><col>FileName</col>
                    <row><td>main.exe</td><td>MainExe</td><td>main.exe</td></row>
                </table>
            </msi>
        ' tables is an XML literal in the same msi/table/col/row/td shape that Rows reads back,
        ' written to disk before any test opens it.
        tables.Save(project)
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test, so no project or source file is shared between tests.
    ''' </summary>
    Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' RadioButton5 selects a merge module and RadioButton4 an installer project. Button5 then
    ''' extracts from TextBox1's path, and the texts of the message boxes that the click opens are
    ''' returned.
    ''' </summary>
    Private Function Extract(form As Form1, Optional mergeModule As Boolean = False) As List(Of String)
        Find(Of RadioButton)(form, If(mergeModule, "RadioButton5", "RadioButton4")).Checked = True
        Find(Of TextBox)(form, "TextBox1").Text = project
        Return Click(Find(Of Button)(form, "Button5"))
    End Function

    ''' <summary>Lists the given files through Add and clicks Update the ISM.</summary>
    Private Function Update(form As Form1, files As String(), ParamArray answers() As String) As List(Of String)
        ' Empty files are enough because only their names are listed. Names with spaces and
        ' punctuation exercise how component and file keys are built.
        For Each name In files
            File.WriteAllText(Path.Combine(sources, name), "")
        Next
        Find(Of TextBox)(form, "TextBox2").Text = sources
        ' Add lists the folder's files; any message it shows is answered OK and dropped.
        Click(Find(Of Button)(form, "Button1"))
        ' The answers go to the message boxes opened by Create in order, and boxes after the last
        ' answer get OK.
        Return Click(Find(Of Button)(form, "Create"), answers)
    End Function

    ''' <summary>
    ''' Reloads the project from disk, so asserts see what Update saved. Single throws unless
    ''' exactly one table has that name. Each row comes back as its td texts in column order.
    ''' </summary>
    Private Shared Function Rows(project As String, table As String) As List(Of String())
        Return XDocument.Load(project).Root.Elements("table").Single(Function(t) t.@name = table).Elements("row").
            Select(Function(r) r.Elements("td").Select(Function(td) td.Value).ToArray()).ToList()
    End Function

    ''' <summary>
    ''' Returns the texts of one tree level in display order, so equality asserts also check order.
    ''' </summary>
    Private Shared Function Names(nodes As TreeNodeCollection) As String()
        Return nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray()
    End Function

    <Fact>
    Sub ExtractShowsTheFeatureTreeAndOneSortedComponentsBranch()
        WithForm(
            Sub(form)
                Assert.Equal({"The Feature and Comaponent Table has been updated"}, Extract(form))
                Dim tree = Find(Of TreeView)(form, "TreeView1")
                Assert.Equal({"Application", "Help", "Components"}, Names(tree.Nodes))
                Assert.Equal({"Tools"}, Names(tree.Nodes(0).Nodes))
                Assert.Equal({"Converters"}, Names(tree.Nodes(0).Nodes(0).Nodes))
                Assert.Empty(tree.Nodes(1).Nodes)
                Assert.Equal({"ConvertXml", "MainExe", "ToolsDll"}, Names(tree.Nodes(2).Nodes))
            End Sub)
    End Sub

    <Fact>
    Sub ExtractForAMergeModuleShowsComponentsOnlyExpanded()
        WithForm(
            Sub(form)
                Assert.Equal({"The Feature and Component Table has been updated"}, Extract(form, mergeModule:=True))
                Dim tree = Find(Of TreeView)(form, "TreeView1")
                Assert.Equal({"Components"}, Names(tree.Nodes))
                Assert.True(tree.Nodes(0).IsExpanded)
                Assert.Equal({"ConvertXml", "MainExe", "ToolsDll"}, Names(tree.Nodes(0).Nodes))
            End Sub)
    End Sub

    <Fact>
    Sub SelectingAFeatureSetsTheParentAndAComponentKeepsIt()
        WithForm(
            Sub(form)
                Extract(form)
                Dim tree = Find(Of TreeView)(form, "TreeView1")
                tree.SelectedNode = tree.Nodes(0).Nodes(0).Nodes(0)
                Assert.Equal("Application\Tools\Converters", Find(Of Label)(form, "Label14").Text)
                tree.SelectedNode = tree.Nodes(2).Nodes(0)
                Assert.Equal("Application\Tools\Converters", Find(Of Label)(form, "Label14").Text)
            End Sub)
    End Sub

    <Fact>
    Sub UpdateAttachesAComponentPerFileToTheSelectedFeature()
        WithForm(
            Sub(form)
                Extract(form)
                Dim tree = Find(Of TreeView)(form, "TreeView1")
                tree.SelectedNode = tree.Nodes(0).Nodes(0).Nodes(0)
                Find(Of ComboBox)(form, "ComboBox1").Text = "ENU"
                Find(Of RadioButton)(form, "RadioButton3").Checked = True
                Find(Of TextBox)(form, "TextBox3").Text = "VersionNT"
                Find(Of ComboBox)(form, "ComboBox7").Text = "FRA"
                Find(Of ComboBox)(form, "ComboBox2").Text = "No"
                Find(Of ComboBox)(form, "ComboBox3").Text = "Yes"
                Find(Of ComboBox)(form, "ComboBox4").Text = "Yes"
                Find(Of TextBox)(form, "TextBox9").Text = "added by a test"

                Dim messages = Update(form, {"2 My-File(x).dll"})

                Assert.Equal({"Would you like to save the project", "The project has been saved, Please wait while the Feature and Component Table is updated", "The Feature and Comaponent Table has been updated"}, messages)
                ' Last() relies on new rows being placed after the seeded ones.
                Dim component = Rows(project, "Component").Last()
                Assert.Equal("a2_My_File_x_.dll_ENU", component(0))
                ' The ComponentId is generated on each run, so only its braced, 36-character shape
                ' is checked.
                Assert.Matches("^\{[0-9A-F-]{36}\}$", component(1))
                ' Optional source (2), transitive (64) and never overwrite (128); not shared, not 64-bit.
                Assert.Equal({"[INSTALLDIR]", "194", "VersionNT"}, component.Skip(2).Take(3))
                Dim file = Rows(project, "File").Last()
                ' The fourth column is TextBox7's path variable joined to the unchanged file name.
                Assert.Equal({"_2_My_File_x_.dll", "a2_My_File_x_.dll_ENU", "2 My-File(x).dll", "<PATHVAR>\2 My-File(x).dll"}, file)
                ' Past Condition come the key path, which is the new file key, then the ComboBox7
                ' language and the TextBox9 text.
                Assert.Equal({file(0), "FRA", "added by a test"}, component.Skip(5))
                ' The new component is linked to Converters, the feature selected before Update.
                Assert.Equal({"Converters", "a2_My_File_x_.dll_ENU"}, Rows(project, "FeatureComponents").Last())
                Assert.Contains("a2_My_File_x_.dll_ENU", Names(tree.Nodes(2).Nodes))
            End Sub)
    End Sub

    <Fact>
    Sub UpdateCancelledLeavesTheProjectAsItWas()
        Dim before = File.ReadAllText(project)
        WithForm(
            Sub(form)
                Extract(form)
                Dim tree = Find(Of TreeView)(form, "TreeView1")
                tree.SelectedNode = tree.Nodes(1)
                Assert.Equal({"Would you like to save the project"}, Update(form, {"app.dll"}, "Cancel"))
            End Sub)
        Assert.Equal(before, File.ReadAllText(project))
    End Sub

    <Fact>
    Sub UpdateForAMergeModuleAttachesNone()
        WithForm(
            Sub(form)
                Extract(form, mergeModule:=True)
                Dim messages = Update(form, {"app.dll", "b.dll"})
                Assert.Equal("The Feature and Component Table has been updated", messages.Last())
                ' Skip(3) drops the seeded components. Sorting is needed because the order of the
                ' new rows is not asserted.
                Assert.Equal({"app.dll", "b.dll"}, Rows(project, "Component").Skip(3).Select(Function(r) r(0)).OrderBy(Function(n) n))
                Assert.Equal(3, Rows(project, "FeatureComponents").Count)
            End Sub)
    End Sub

    <Fact>
    Sub UpdateWithATakenOrInvalidNameSavesNothing()
        Dim before = File.ReadAllText(project)
        WithForm(
            Sub(form)
                ' Choosing a merge module lets Update run without extracting and selecting a
                ' feature first.
                Find(Of RadioButton)(form, "RadioButton5").Checked = True
                Find(Of TextBox)(form, "TextBox1").Text = project
                For Each name In {"MainExe", "a+b.dll"}
                    Dim messages = Update(form, {name})
                    Assert.Single(messages)
                    Assert.EndsWith("Try entering a unique suffix to the component or check if the component name is valid", messages(0))
                    ' Each file is removed so that the next round lists only its own name.
                    File.Delete(Path.Combine(sources, name))
                Next
            End Sub)
        Assert.Equal(before, File.ReadAllText(project))
    End Sub

    <Fact>
    Sub ExtractOfAProjectThatCannotBeOpenedShowsWhy()
        WithForm(
            Sub(form)
                File.Delete(project)
                Dim messages = Extract(form)
                Assert.Single(messages)
                Assert.Contains("project.ism", messages(0))
                Assert.Empty(Find(Of TreeView)(form, "TreeView1").Nodes)
            End Sub)
    End Sub

End Class
