' Builds installer components from a folder of files and writes them into an InstallShield project
' through the ISWiAuto10 automation objects, then shows the project's features and components in a
' tree. Button1 lists a folder's file names in ListBox1. Create_Click turns each listed name into
' a component, sets its properties from the form and, in installer mode, attaches it to the
' feature whose tree path is held in szParent. ExtractInstaller and ExtractComponents reopen the
' project and rebuild TreeView1, and picking a feature there sets szParent, so an extract and a
' selection must come before Create_Click in installer mode. CompArray, CompCount and CompOnlyNode
' are shared by both extract routines and by SetComponent, which fills them recursively.
Imports System.IO


Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region "Declarations"

    Dim pParentF As Object
    Dim pSubF As Object
    ''' <summary>
    ''' Child feature collection of the feature being walked in Create_Click; it is reassigned at
    ''' each step down the szParent path.
    ''' </summary>
    Dim pParentFS As Object
    Dim pSubFS As Object
    ''' <summary>
    ''' Project path, reread from TextBox1 at the start of each create or extract and also set by
    ''' the browse button.
    ''' </summary>
    Dim szISMFile As String
    Dim szDestination As String
    Dim szSrcLocation As String
    Dim szCondition As String
    Dim szFeature As String
    Dim szLocation As String
    Dim ContentItem As String
    ''' <summary>
    ''' Folder prefix for every file source: Create_Click builds each source as szPathVar + "\" +
    ''' the bare listed name, so it has to point at the folder whose files Button1 listed.
    ''' </summary>
    Dim szPathVar As String
    ''' <summary>
    ''' Full tree path of the selected feature, such as "Main\Docs". Only GetSelectedFeature sets
    ''' it, and Create_Click requires it in installer mode. Clearing the tree does not reset it, so
    ''' a path picked in an earlier tree can remain.
    ''' </summary>
    Dim szParent As String
    ''' <summary>
    ''' Caption for every message box; it is set once on load.
    ''' </summary>
    Dim szTitle As String
    Dim szComment As String
    ''' <summary>
    ''' The "Components" root node of TreeView1. Each extract replaces it, and SetComponent appends
    ''' to it.
    ''' </summary>
    Dim CompOnlyNode As TreeNode
    ''' <summary>
    ''' Component names gathered during an extract, in the order they are found. Indices 0 to 10000
    ''' give room for 10001 names; one more throws, and the surrounding Catch reports it.
    ''' </summary>
    Dim CompArray(10000) As String
    ''' <summary>
    ''' Number of filled CompArray entries; each extract resets it to 0 before gathering.
    ''' </summary>
    Dim CompCount As Integer


#End Region
    ''' <summary>
    ''' Sets the caption before any handler can show a message.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        szTitle = "Component Creator"
    End Sub
#Region "Buttons_Click"
    ''' <summary>
    ''' Lists the files in the chosen folder by changing the process's current directory with ChDir
    ''' and then walking Dir("*.*"). Dir returns one name per call and an empty string when it runs
    ''' out.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        szLocation = Me.TextBox2.Text
        If szLocation = "" Then
            MessageBox.Show("Please choose a folder for the source files", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


        ' A missing or unreachable folder makes ChDir throw; the existing list is left as it was,
        ' because clearing happens only after this succeeds.
        Try
            ChDir(szLocation)
        Catch ex As Exception
            MessageBox.Show(vbCrLf + ex.Message, szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Clearing replaces any earlier listing, including items already removed with Button2.
        Me.ListBox1.Items.Clear()

        ' Dir with no attribute argument returns plain file names without their folder, so
        ' subfolders do not appear. Each item is a bare name that Create_Click later joins to
        ' szPathVar.
        Dim filespec As String = Dir("*.*")
        While Not filespec = ""
            Me.ListBox1.Items.Add(filespec)
            filespec = Dir()
        End While

    End Sub

    ''' <summary>
    ''' Adds one component per listed file to the project, then offers to save and, after a save,
    ''' rebuilds the tree. Each handled exit hides the progress bar and restores the cursor, and
    ''' once the project is open those exits also close it.
    ''' </summary>
    Private Sub Create_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Create.Click
        Dim firstchar As Char
        Dim filecount As Integer
        Dim compFileCount As Integer
        Dim i As Integer
        Dim RemoteArg As Integer
        Dim InstallerArg, MergeArg As Boolean

        Dim oISWiComponent, oISWiFile As Object
        Dim ISMComponent, ISMFile, ISMFileSource As String
        Dim bExtract As Boolean = False

        Me.Create.Cursor = Cursors.WaitCursor
        InstallerArg = False
        MergeArg = False
        ProgressBar1.Visible = True
        ProgressBar1.Value = 10
        ' RadioButton4 selects installer mode, where components are attached to a feature. Any
        ' other state is treated as merge mode, where no feature is used.
        If Me.RadioButton4.Checked = True Then
            InstallerArg = True
        Else
            MergeArg = True
        End If

        ' The three radio buttons map to 0, 1 and 2 for RemoteInstallation; with none checked,
        ' RemoteArg keeps its default of 0.
        If Me.RadioButton1.Checked = True Then
            RemoteArg = 0
        End If
        If Me.RadioButton2.Checked = True Then
            RemoteArg = 1
        End If
        If Me.RadioButton3.Checked = True Then
            RemoteArg = 2
        End If
        szISMFile = Me.TextBox1.Text
        szLocation = Me.TextBox2.Text
        szCondition = Me.TextBox3.Text
        szFeature = Me.TextBox4.Text
        szDestination = Me.ComboBox6.Text
        szSrcLocation = Me.ComboBox7.Text
        szPathVar = Me.TextBox7.Text
        Dim strArr1() As String
        ' "None" means no suffix. Any other text, including an empty box, is appended after an
        ' underscore, so an empty box turns "a.dll" into "a.dll_".
        Dim szSuffix As String = Me.ComboBox1.Text
        szComment = Me.TextBox9.Text

        ' The checks run in this order, and each one stops the method at the first missing value
        ' before anything is opened.
        If szISMFile = "" Then
            MessageBox.Show("Please enter the path to the Installshield project file", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False
            Me.Create.Cursor = Cursors.Default
            Exit Sub
        End If

        ' szParent is only filled by picking a feature in the tree, so installer mode needs an
        ' extract and a selection first.
        If szParent = "" And InstallerArg = True Then
            MessageBox.Show("Please extract and select the parent feature to associate your components with", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False
            Me.Create.Cursor = Cursors.Default
            Exit Sub
        End If
        If szDestination = "" Then
            MessageBox.Show("Please enter the Destination", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False
            Me.Create.Cursor = Cursors.Default
            Exit Sub
        End If
        If szPathVar = "" Then
            MessageBox.Show("Please enter the Path Variable", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False
            Me.Create.Cursor = Cursors.Default
            Exit Sub
        End If
        If szLocation = "" Then
            MessageBox.Show("Please enter the Location of the Source folder", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False
            Me.Create.Cursor = Cursors.Default
            Exit Sub
        End If

        ProgressBar1.Value = 20
        Dim ISWiProject As ISWiAuto10.ISWiProject
        ' Late-bound creation by ProgID, which requires the automation library to be registered on
        ' the machine.
        ISWiProject = CreateObject("ISWiAuto10.ISWiProject")
        Try
            ' A bad path or an unreadable project throws here; nothing has been changed yet, so
            ' the method only reports the error and leaves.
            ISWiProject.OpenProject(szISMFile, False)
        Catch ex As Exception
            MessageBox.Show(vbCrLf + ex.Message, szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False
            Me.Create.Cursor = Cursors.Default
            Exit Sub
        End Try
        Dim ISWiFeature As ISWiAuto10.ISWiFeature

        ProgressBar1.Value = 40
        ' Walks the saved tree path down the feature hierarchy by name. For szParent
        ' "Main\Docs\Help", Split gives three parts. "Main" is taken from the project's top-level
        ' features, "Docs" from Main's Features and "Help" from Docs's Features, which leaves
        ' ISWiFeature on Help.
        If InstallerArg = True Then
            strArr1 = Split(szParent, "\")
            Dim feature, maxstringundx As Integer
            maxstringundx = strArr1.Length
            ISWiFeature = ISWiProject.ISWiFeatures.Item(strArr1(0))
            Dim szSubFeature As String
            For feature = 1 To maxstringundx - 1
                pParentFS = ISWiFeature.Features
                szSubFeature = strArr1(feature)
                ISWiFeature = pParentFS.Item(szSubFeature)
                ' Each level adds 3 while the bar is below 50, and the bar is then set to 50
                ' whatever the depth.
                If ProgressBar1.Value < 50 Then
                    ProgressBar1.Value = ProgressBar1.Value + 3
                End If
            Next feature
            ProgressBar1.Value = 50
        End If
        i = 0
        filecount = ListBox1.Items.Count()
        For i = 0 To ListBox1.Items.Count() - 1
            ' Each item is a bare file name. ISMFile keeps it unchanged for the source path, while
            ' ISMComponent is reshaped into a component name.
            ISMComponent = ListBox1.Items.Item(i)
            ISMFile = ISMComponent
            ' Spaces, brackets and hyphens become underscores, and dots and other characters stay,
            ' so "My File (1).dll" becomes "My_File__1_.dll".
            ISMComponent = ISMComponent.Replace(" ", "_")
            ISMComponent = ISMComponent.Replace("(", "_")
            ISMComponent = ISMComponent.Replace(")", "_")
            ISMComponent = ISMComponent.Replace("-", "_")
            ' Reading index 0 needs a non-empty name; Button1 only adds the non-empty names Dir
            ' returns.
            firstchar = ISMComponent(0)

            ' A name that starts with a digit gets a leading "a", so "7zip.exe" becomes
            ' "a7zip.exe", and with suffix "x86" it becomes "a7zip.exe_x86".
            If firstchar = "1" Or firstchar = "2" Or firstchar = "3" Or firstchar = "4" _
            Or firstchar = "5" Or firstchar = "6" Or firstchar = "7" Or firstchar = "8" _
            Or firstchar = "9" Or firstchar = "0" Then
                ISMComponent = "a" + ISMComponent
            End If
            If Not szSuffix = "None" Then
                ISMComponent = ISMComponent + "_" + szSuffix
            End If
            If Not ISMComponent = "" And i < filecount Then
                ' The component exists in the open project before its file is added, so if AddFile
                ' fails, the project is closed with that component never passed to SaveProject.
                oISWiComponent = ISWiProject.AddComponent(ISMComponent)
                ' With TextBox7 set to "<PATHVAR>\SRC" and the item "a.dll", the source is
                ' "<PATHVAR>\SRC\a.dll".
                ISMFileSource = szPathVar + "\" + ISMFile
                Try
                    oISWiFile = oISWiComponent.AddFile(ISMFileSource)
                Catch ex As Exception
                    ' Components added earlier in this loop are not saved on this path either,
                    ' since the project closes before SaveProject is reached.
                    MessageBox.Show(vbCrLf + ex.Message + "Try entering a unique suffix to the component or check if the component name is valid", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ProgressBar1.Visible = False
                    Me.Create.Cursor = Cursors.Default
                    ISWiProject.CloseProject()
                    Exit Sub
                End Try


                ' In merge mode no feature was looked up, so ISWiFeature is only used when
                ' InstallerArg is set.
                If InstallerArg = True Then
                    ISWiFeature.AttachComponent(oISWiComponent)
                End If
                oISWiComponent.KeyPathType = 2 'This sets the keypath of the component to its file
                ' Uses the Name of the file returned by AddFile, so each component's key path is
                ' the single file it was made for.
                oISWiComponent.KeyPath = oISWiFile.Name
                oISWiComponent.RemoteInstallation = RemoteArg
                compFileCount = oISWiComponent.ISWiFiles.Count
                oISWiComponent.Destination = szDestination
                oISWiComponent.Condition = szCondition
                ' An empty source location leaves the property as AddComponent created it.
                If Not szSrcLocation = "" Then
                    oISWiComponent.SourceLocation = szSrcLocation
                End If

                ' Each combo box changes its property only when it holds the one value tested
                ' here; any other text leaves the property as AddComponent created it.
                If Me.ComboBox2.Text = "No" Then
                    oISWiComponent.SharedDLLRefCount = False
                End If
                If Me.ComboBox3.Text = "Yes" Then
                    oISWiComponent.Transitive = True
                End If
                If Me.ComboBox5.Text = "Yes" Then
                    oISWiComponent.Attrib64BitComponent = True
                End If
                If Me.ComboBox4.Text = "Yes" Then
                    oISWiComponent.NeverOverwrite = True
                End If
                If Not szComment = "" Then
                    oISWiComponent.Comments = szComment
                End If

                ' Each component adds 5 while the bar is below 85; after the loop the bar is set
                ' to 85 whatever the file count.
                If ProgressBar1.Value < 85 Then
                    ProgressBar1.Value = ProgressBar1.Value + 5
                End If
            Else

                ' Moves i past the upper bound so the loop ends after Next.
                i = filecount + 1
            End If


        Next i
        ProgressBar1.Value = 85
        ' MsgBox returns 1 for OK. Cancel skips both the save and the refresh and just closes the
        ' project below.
        If MsgBox("Would you like to save the project", vbOKCancel, szTitle) = "1" Then

            Try
                ' If saving throws, the project is closed and no refresh runs.
                ISWiProject.SaveProject()
            Catch ex As Exception
                MessageBox.Show(vbCrLf + ex.Message + "Check if the project is already open and also Try closing this utility and re-launching it ", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                ProgressBar1.Visible = False
                Me.Create.Cursor = Cursors.Default
                ISWiProject.CloseProject()
                Exit Sub
            End Try

            ProgressBar1.Value = 95


            ProgressBar1.Value = ProgressBar1.Value + 5

            MessageBox.Show("The project has been saved, Please wait while the Feature and Component Table is updated", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The refresh is deferred until after CloseProject below, so the extract reopens the
            ' file that was just saved.
            bExtract = True
        End If
        ISWiProject.CloseProject()
        ProgressBar1.Visible = False
        Me.Create.Cursor = Cursors.Default
        ' Rebuilds the tree in the same mode the components were created in.
        If bExtract = True Then
            If InstallerArg = True Then
                ExtractInstaller()
            Else
                ExtractComponents()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Installer mode uses a parent feature, so the labels that show it are enabled; RadioButton5
    ''' disables them again.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Label13.Enabled = True
        Label14.Enabled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer

        ' Removing an item shifts the later items up by one index, and Mono's list box leaves their
        ' selection marks where they were, so the scan runs from the last item down to 0.
        i = ListBox1.Items.Count() - 1
        While i >= 0
            If ListBox1.GetSelected(i) Then
                ListBox1.Items.RemoveAt(i)
            End If
            i = i - 1
        End While

    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        Label13.Enabled = False
        Label14.Enabled = False
    End Sub

    ''' <summary>
    ''' Adds a tree node for each child feature under node and recurses, so the hierarchy is built
    ''' depth first. Node text is the feature name, so a node's FullPath later matches the path
    ''' Create_Click walks by name.
    ''' </summary>
    Public Sub SetFeature(ByVal ISWIFeature As ISWiAuto10.ISWiFeature, ByVal node As TreeNode)
        Dim i As Integer
        Dim pFeatures As Object
        Dim oNode As TreeNode
        Dim oISWIFeature As ISWiAuto10.ISWiFeature
        Dim szFeatureName As String
        pFeatures = ISWIFeature.Features

        ' Display the child node and recurse if it has any child nodes.
        For i = 1 To pFeatures.Count
            ' Starting from 20 in ExtractInstaller, the seventh feature brings the bar to 90, and
            ' later features leave it there.
            If ProgressBar1.Value < 90 Then
                ProgressBar1.Value = ProgressBar1.Value + 10
            End If
            ' Item is read by 1-based index, matching the loop from 1 to Count.
            oISWIFeature = pFeatures.Item(i)
            szFeatureName = oISWIFeature.Name
            oNode = node.Nodes.Add(szFeatureName)
            oNode.ImageIndex = 2
            oNode.SelectedImageIndex = 2
            SetFeature(oISWIFeature, oNode)
        Next
    End Sub


    ''' <summary>
    ''' End stops the whole application at once, without raising the form's closing events.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        End
    End Sub
#End Region


#Region "Mouse Hover Tooltips"
    ''' <summary>
    ''' Stores the chosen path in both TextBox1 and szISMFile; later create and extract calls reread
    ''' TextBox1.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        OpenFileDialog1.Filter = "ISM Project (*.ism)|*.ism"
        OpenFileDialog1.ShowDialog()
        TextBox1.Text = OpenFileDialog1.FileName
        szISMFile = TextBox1.Text

    End Sub

    ''' <summary>
    ''' Runs the extract that matches the current mode, the same choice Create_Click makes after
    ''' saving.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If RadioButton4.Checked = True Then
            ExtractInstaller()
        Else
            ExtractComponents()
        End If

    End Sub

    ''' <summary>
    ''' Shows the parent labels and the path chosen by GetSelectedFeature. On a component node,
    ''' Label14 keeps showing the previously picked feature.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Label13.Visible = True
        Label14.Visible = True
        GetSelectedFeature()
        Label14.Text = szParent
    End Sub

    ''' <summary>
    ''' Splits the selected node's FullPath on "\", the tree's default separator, and ignores any
    ''' path whose first part is "Components", so only feature nodes become the parent. For
    ''' "Main\Docs", szParent becomes "Main\Docs"; for "Components\a7zip.exe", szParent is left
    ''' unchanged.
    ''' </summary>
    Sub GetSelectedFeature()
        Dim sel As String
        Dim trimmedstring() As String
        sel = TreeView1.SelectedNode.FullPath
        trimmedstring = Split(sel, "\")
        If trimmedstring(0) <> "Components" Then
            szParent = TreeView1.SelectedNode.FullPath
        End If

    End Sub

    ''' <summary>
    ''' The chosen folder goes into TextBox2, which Button1 lists and Create_Click requires.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        OpenFileDialog1.Filter = "ISM Project (*.ism)|*.ism"
        FolderBrowserDialog1.ShowDialog()
        TextBox2.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub Button4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseHover
        ' Delays are in milliseconds: the tip shows after 1000, stays for 5000, and takes 500
        ' between tips. Each handler makes its ToolTip once, and the form's components dispose it.
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.Button4, "Please browse to an Installshield X project")

    End Sub

    Private Sub TextBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.TextBox1, "Please browse to an Installshield X project")
    End Sub

    Private Sub Button5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.Button5, "Extract the feature and select the Parent feature under which you would like the components to be created")
    End Sub
    ''' <summary>
    ''' All three delays are 0 here, unlike the values the other handlers use.
    ''' </summary>
    Private Sub GroupBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox2.MouseHover
        Const cDelay As Integer = 0, initDelay As Integer = 0, reshowDelay As Integer = 0
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.GroupBox2, "Select the Installshield X project Type")
    End Sub

    Private Sub TreeView1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView1.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.TreeView1, "Extract the feature and select the Parent feature under which you would like the components to be created")
    End Sub

    Private Sub TextBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.TextBox5, "Enter the Destination of the component, Ex [INSTALLDIR] to install it to default installation directory")
    End Sub

    Private Sub TextBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.TextBox3, "Enter the condition for the component if any")
    End Sub

    Private Sub TextBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.TextBox7, "Enter the path variable for the files, if you dont like to use absoulte path. Ex <PATHVAR>\SRC, where PATHVAR=c:\DEV, files would have a source location of c:\Dev\SRC. Enter the absolute path instead if you want dont want to use a path variable")
    End Sub

    Private Sub TextBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.TextBox6, "Name of the folder in the release location where this component's files will be stored when you build a release. This property is identical to the Source Location component property in the IDE.")
    End Sub

    Private Sub ComboBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.ComboBox1, "Suffix to add to the end of component's name")
    End Sub

    Private Sub Button6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.Button6, "Choose the location of the files that need to be added to the project")
    End Sub

    Private Sub TextBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.MouseHover
        ' Waits 5000 ms before showing the tip, longer than the 1000 ms the other handlers use.
        Const cDelay As Integer = 5000, initDelay As Integer = 5000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.TextBox2, "Choose the location of the files that need to be added to the project")
    End Sub

    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.Button1, "Add the Files")
    End Sub

    Private Sub Button2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.Button2, "Remove the files")
    End Sub

    Private Sub ComboBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.ComboBox6, "Enter the Destination of the component, Ex [INSTALLDIR] to install it to default installation directory")
    End Sub
#End Region
    Private Sub TreeView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseUp

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

    End Sub

    ''' <summary>
    ''' Rebuilds TreeView1 from the project in two passes: first the feature hierarchy, then a
    ''' "Components" root holding the components of every feature, sorted by name. Names are
    ''' appended once for each feature that holds them, so a component in two features is listed
    ''' twice.
    ''' </summary>
    Sub ExtractInstaller()
        Dim ct As Integer
        Me.Button5.Cursor = Cursors.WaitCursor
        Label13.Visible = False
        Label14.Visible = False

        ' Clearing drops the old tree, but szParent keeps its last value until a new node is
        ' picked.
        TreeView1.Nodes.Clear()


        szISMFile = Me.TextBox1.Text

        If szISMFile = "" Then
            MessageBox.Show("Please choose an Installer project", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Button5.Cursor = Cursors.Default
            Exit Sub
        End If
        ProgressBar1.Visible = True
        ProgressBar1.Value = 10
        Dim ISWiProject As ISWiAuto10.ISWiProject
        ISWiProject = CreateObject("ISWiAuto10.ISWiProject")
        Try
            ISWiProject.OpenProject(szISMFile, False)
        Catch ex As Exception
            MessageBox.Show(vbCrLf + ex.Message, szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False
            Me.Button5.Cursor = Cursors.Default

            Exit Sub
        End Try
        Dim ISMfeature As ISWiAuto10.ISWiFeature
        Dim ISMfeatureS, MyString As String
        Dim nodeTop As TreeNode
        ProgressBar1.Visible = True
        ProgressBar1.Value = 20

        Try
            ' Each top-level feature becomes a root node with image 2, and SetFeature adds its
            ' descendants.
            For Each ISMfeature In ISWiProject.ISWiFeatures
                ISMfeatureS = ISMfeature.Name
                nodeTop = TreeView1.Nodes.Add(ISMfeatureS)
                nodeTop.ImageIndex = 2
                nodeTop.SelectedImageIndex = 2
                Call SetFeature(ISMfeature, nodeTop)

            Next
        Catch ex As Exception
            MessageBox.Show(vbCrLf + ex.Message, szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False
            Me.Button5.Cursor = Cursors.Default
            ISWiProject.CloseProject()
            Exit Sub
        End Try

        ' This root holds component nodes only, and GetSelectedFeature ignores selections under
        ' it.
        CompOnlyNode = TreeView1.Nodes.Add("Components")
        CompOnlyNode.ImageIndex = 0
        CompOnlyNode.SelectedImageIndex = 0
        CompCount = 0
        Try

            ' Each top-level feature adds its own components here, and SetComponent then adds
            ' those of all its descendant features.
            For Each ISMfeature In ISWiProject.ISWiFeatures
                For Each CompOnly As ISWiAuto10.ISWiComponent In ISMfeature.ISWiComponents

                    MyString = CompOnly.Name
                    CompArray(CompCount) = MyString
                    CompCount = CompCount + 1
                    Dim CompOnlyChildNode As TreeNode = CompOnlyNode.Nodes.Add(MyString)
                    CompOnlyChildNode.ImageIndex = 0
                    CompOnlyChildNode.SelectedImageIndex = 0


                Next
                Call SetComponent(ISMfeature, nodeTop)
            Next
        Catch ex As Exception
            MessageBox.Show(vbCrLf + ex.Message, szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False
            Me.Button5.Cursor = Cursors.Default

            ISWiProject.CloseProject()
            Exit Sub
        End Try
        ISWiProject.CloseProject()




        ProgressBar1.Value = 100
        ISWiProject.CloseProject()
        ProgressBar1.Visible = False
        Me.Button5.Cursor = Cursors.Default

        ' Every child is a leaf, so the recursive count equals CompCount and sizes strArr to
        ' exactly the gathered names. With no components, children is 0, strArr(-1) declares an
        ' empty array, and both loops do nothing.
        Dim children As Integer = CompOnlyNode.GetNodeCount(True)

        Dim strArr(children - 1) As String
        For ct = 0 To CompCount - 1

            strArr(ct) = CompArray(ct)

        Next ct
        ' Array.Sort uses the current culture's string order, so "b", "A", "c" come out as "A",
        ' "b", "c".
        System.Array.Sort(strArr)

        ' The unsorted root is removed and a new one is built from the sorted names, again added
        ' after the feature roots.
        TreeView1.Nodes.Remove(CompOnlyNode)
        CompOnlyNode = TreeView1.Nodes.Add("Components")
        CompOnlyNode.ImageIndex = 0
        CompOnlyNode.SelectedImageIndex = 0
        For ct = 0 To CompCount - 1

            Dim ChildNode As TreeNode = CompOnlyNode.Nodes.Add(strArr(ct))
            ChildNode.ImageIndex = 0
            ChildNode.SelectedImageIndex = 0


        Next ct
        MessageBox.Show("The Feature and Comaponent Table has been updated", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Recursive helper for ExtractInstaller. For each child feature of ISWIFeature, it appends
    ''' that child's component names to CompArray and as leaves under CompOnlyNode, then descends
    ''' into the child. Every name goes under CompOnlyNode, however deep the feature sits.
    ''' </summary>
    Public Sub SetComponent(ByVal ISWIFeature As ISWiAuto10.ISWiFeature, ByVal node As TreeNode)
        Dim i As Integer
        Dim pFeatures As Object
        Dim ISWiFeature2 As ISWiAuto10.ISWiFeature
        Dim ISWiComponent As ISWiAuto10.ISWiComponent
        Dim ISMComponent As String
        Dim oNode As TreeNode
        pFeatures = ISWIFeature.Features

        ' Add the components of each child feature and recurse into its child features.
        For i = 1 To pFeatures.Count
            ' Item(i) is 1-based, as in SetFeature.
            ISWiFeature2 = pFeatures.Item(i)
            For Each ISWiComponent In ISWiFeature2.ISWiComponents
                ISMComponent = ISWiComponent.Name
                CompArray(CompCount) = ISMComponent
                CompCount = CompCount + 1
                Dim ChildNode As TreeNode = CompOnlyNode.Nodes.Add(ISMComponent)
                CompOnlyNode.ImageIndex = 0
                CompOnlyNode.SelectedImageIndex = 0
                ChildNode.ImageIndex = 0
                ChildNode.SelectedImageIndex = 0
            Next
            Call SetComponent(ISWiFeature2, oNode)
        Next
    End Sub

    Private Sub ComboBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox7.MouseHover
        Const cDelay As Integer = 5000, initDelay As Integer = 1000, reshowDelay As Integer = 500
        Static toolTip1 As ToolTip = New ToolTip(Me.components)
        toolTip1.AutoPopDelay = cDelay
        toolTip1.InitialDelay = initDelay
        toolTip1.ReshowDelay = reshowDelay
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the object. 
        toolTip1.SetToolTip(Me.ComboBox7, "Name of the folder in the release location where this component's files will be stored when you build a release. This property is identical to the Source Location component property in the IDE.")
    End Sub

    ''' <summary>
    ''' Merge-mode extract that lists the components in the project's own ISWiComponents collection
    ''' under a single sorted "Components" root, with no feature nodes. It shares CompArray,
    ''' CompCount and CompOnlyNode with ExtractInstaller and ends by expanding the root.
    ''' </summary>
    Sub ExtractComponents()
        Dim retstr As String
        Dim ct As Integer
        Me.Button5.Cursor = Cursors.WaitCursor
        Label13.Visible = False
        Label14.Visible = False

        TreeView1.Nodes.Clear()


        szISMFile = Me.TextBox1.Text

        If szISMFile = "" Then
            MessageBox.Show("Please choose an Installer project", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Button5.Cursor = Cursors.Default
            Exit Sub
        End If
        ProgressBar1.Visible = True
        ProgressBar1.Value = 10
        Dim ISWiProject As ISWiAuto10.ISWiProject
        ISWiProject = CreateObject("ISWiAuto10.ISWiProject")
        Try
            ISWiProject.OpenProject(szISMFile, False)
        Catch ex As Exception
            MessageBox.Show(vbCrLf + ex.Message, szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False
            Me.Button5.Cursor = Cursors.Default

            Exit Sub
        End Try
        ProgressBar1.Visible = True
        ProgressBar1.Value = 20
        Dim CompOnlyChildNode As TreeNode

        CompOnlyNode = TreeView1.Nodes.Add("Components")
        CompOnlyNode.ImageIndex = 0
        CompOnlyNode.SelectedImageIndex = 0
        CompCount = 0
        Try

            ' Reads the project's component collection directly instead of walking features.
            For Each CompOnly As ISWiAuto10.ISWiComponent In ISWiProject.ISWiComponents
                retstr = CompOnly.Name
                CompArray(CompCount) = retstr
                CompCount = CompCount + 1

                CompOnlyChildNode = CompOnlyNode.Nodes.Add(retstr)
                CompOnlyChildNode.ImageIndex = 0
                CompOnlyChildNode.SelectedImageIndex = 0


            Next
        Catch ex As Exception
            MessageBox.Show(vbCrLf + ex.Message, szTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False
            Me.Button5.Cursor = Cursors.Default

            ISWiProject.CloseProject()
            Exit Sub
        End Try

        ProgressBar1.Value = 100

        ISWiProject.CloseProject()
        ProgressBar1.Visible = False
        Me.Button5.Cursor = Cursors.Default


        ' As in ExtractInstaller, the leaf count equals CompCount, so strArr holds exactly the
        ' gathered names before sorting.
        Dim children As Integer = CompOnlyNode.GetNodeCount(True)

        Dim strArr(children - 1) As String
        For ct = 0 To CompCount - 1

            strArr(ct) = CompArray(ct)

        Next ct
        System.Array.Sort(strArr)

        TreeView1.Nodes.Remove(CompOnlyNode)
        CompOnlyNode = TreeView1.Nodes.Add("Components")
        CompOnlyNode.ImageIndex = 0
        CompOnlyNode.SelectedImageIndex = 0
        For ct = 0 To CompCount - 1

            Dim ChildNode As TreeNode = CompOnlyNode.Nodes.Add(strArr(ct))
            ChildNode.ImageIndex = 0
            ChildNode.SelectedImageIndex = 0


        Next ct
        ' Only this extract expands the list; ExtractInstaller leaves it collapsed.
        CompOnlyNode.ExpandAll()
        MessageBox.Show("The Feature and Component Table has been updated", szTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub
End Class
