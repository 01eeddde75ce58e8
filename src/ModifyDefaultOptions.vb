' Lets the user browse project templates under the install directory read from the registry and
' edit the default build, import, reference and designer options stored in each template's XML
' project file. InitializeMe finds the directories, the form load builds the tree by walking the
' template folders recursively with ParseDir, and selecting a project node loads its XML into
' dsProjOptions and copies the values into the tab controls through populatePages. Edits set the
' modified flag, and saveData copies control values back into the data set with unpopulatePages
' before writing it over the template. Each template in the hard-coded built-in list gets a .orig
' backup when the tree is built, and Restore later copies that backup back. currNode, ti and
' modified are shared by selection, save and restore, and the save prompt must run before currNode
' moves to the new node.
Imports Microsoft.Win32
Imports System.IO
Partial Public Class ModifyDefaultOptions

    ''' <summary>
    ''' InitializeMe must follow InitializeComponent because it sets btnSave through checkModLogic.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        InitializeMe()

    End Sub

    ''' <summary>
    ''' Root folder walked by ParseDir: the install directory plus its project templates subfolder.
    ''' </summary>
    Private VBdirNm As String
    ''' <summary>
    ''' Install directory cut back to just before its Common7 folder, keeping the trailing
    ''' backslash; built-in template paths are appended to it.
    ''' </summary>
    Private DotNETdirNm As String
    ''' <summary>
    ''' Set by any edit and cleared after a load, save or restore; drives the Save button and the
    ''' save prompt.
    ''' </summary>
    Private modified As Boolean
    ''' <summary>
    ''' Node whose file is loaded in dsProjOptions; it is still the previous node while checkForSave
    ''' runs in AfterSelect.
    ''' </summary>
    Private currNode As TreeNode
    ''' <summary>
    ''' Holds the XML of the loaded project file; filled by ReadXml and written back by saveData.
    ''' </summary>
    Private dsProjOptions As DefaultScheme
    ''' <summary>
    ''' TemplateInfo of currNode; its ProjFileLoc is the file that is read, saved and restored.
    ''' </summary>
    Private ti As TemplateInfo
    ''' <summary>
    ''' Parallel arrays from the embedded reference resource: the same index holds an entry's
    ''' display text, its Name value and its AssemblyName value.
    ''' </summary>
    Private refNm() As String
    Private Nm() As String
    Private AssemNm() As String

    ''' <summary>
    ''' Reads the locale from a new EnvDTE.DTE object; it is used as a folder name in the built-in
    ''' template paths.
    ''' </summary>
    Private Sub InitializeMe()
        Dim dte As New EnvDTE.DTE
        LocID = dte.LocaleID
        ' pathTable starts with six slots (indexes 0 to 5), and addChild grows it.
        ReDim pathTable(5)
        modified = False
        ' Save starts disabled because nothing has been modified yet.
        checkModLogic()
        Dim DotNETdir As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\VisualStudio\7.0")
        DotNETdirNm = DotNETdir.GetValue("InstallDir")
        ' InStr gives the 1-based position of the backslash before Common7, so Left keeps
        ' everything through that backslash: for C:\VS\Common7\IDE\ the position is 6 and the
        ' result is C:\VS\.
        DotNETdirNm = Microsoft.VisualBasic.Left(DotNETdirNm, InStr(1, DotNETdirNm, "\Common7"))
        VBdirNm = DotNETdirNm & "Vb7\VBProjects\"
        dsProjOptions = New DefaultScheme()
    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateTree()
    End Sub
    ''' <summary>
    ''' Uses the designer-created first node as the root and tags it Root, so selecting it disables
    ''' the option tabs; image 8 is the icon used for every non-project node.
    ''' </summary>
    Private Sub PopulateTree()
        Dim nNode As TreeNode
        nNode = tvProjects.Nodes(0)
        nNode.Tag = New TemplateInfo("", "", "Root")
        nNode.ImageIndex = 8
        nNode.SelectedImageIndex = 8
        ParseDir(VBdirNm, nNode)
    End Sub
    ''' <summary>
    ''' Adds a node for each subfolder (recursively), then entries named by .vsdir files, then any
    ''' .vbproj files in DirName. DirName must end with a backslash because names are appended to it
    ''' directly.
    ''' </summary>
    Private Sub ParseDir(ByVal DirName As String, ByRef Parent As TreeNode)
        Dim SaveNodeT As TreeNode
        ' Dir keeps one shared enumeration, so any other Dir call, including those made in the
        ' recursive call, resets it.
        Dim strT As String = Dir(DirName, FileAttribute.Directory)
        Dim strLast As String
        Dim itemName As String
        While Not (strT = "")
            If (strT <> "." And strT <> "..") Then
                ' And with the Directory flag gives a nonzero value, read as True, only for
                ' folders; plain files from the same listing are skipped.
                If GetAttr(DirName & strT) And FileAttribute.Directory Then
                    SaveNodeT = New TreeNode(strT)
                    SaveNodeT.Tag = New TemplateInfo("", "", "folder")
                    SaveNodeT.ImageIndex = 8
                    SaveNodeT.SelectedImageIndex = 8
                    Parent.Nodes().Add(SaveNodeT)
                    ParseDir(DirName & strT & "\", SaveNodeT)
                    ' The recursion reset Dir, so the listing is restarted and stepped forward
                    ' until it returns strT again, letting the next Dir() continue with the
                    ' following entry.
                    strLast = Dir(DirName, FileAttribute.Directory)
                    While (strLast <> strT)
                        strLast = Dir()
                    End While
                End If
            End If
            strT = Dir()
        End While

        Dim vsDir As String = Dir(DirName & "*.vsdir")
        While Not (vsDir = "")
            If Not vsDir = "Projects.vsdir" Then
                ' Each line is a pipe-separated record; reading stops at the first empty line or
                ' at end of file, since ReadLine then returns Nothing, which compares equal to an
                ' empty string.
                Dim vsFile As New StreamReader(DirName & vsDir)
                Dim rdLine As String = vsFile.ReadLine
                While Not (rdLine = "")
                    Dim mToken As New MyTokenizer(rdLine, "|")
                    ' Field 1 is a path relative to DirName, field 3 the title and field 5 the
                    ' description; the remaining fields are read and ignored.
                    Dim path As String = DirName & mToken.nextItem
                    mToken.nextItem()
                    Dim itemTitle As String = mToken.nextItem
                    mToken.nextItem()
                    Dim itemDesc As String = mToken.nextItem
                    mToken.nextItem()
                    mToken.nextItem()
                    mToken.nextItem()
                    mToken.nextItem()
                    mToken.nextItem()
                    mToken.nextItem()
                    If (Microsoft.VisualBasic.Right(path, 7) = ".vbproj") Then
                        addChild(itemTitle, itemDesc, path, Parent)
                    End If
                    ' A .vsz entry points to a wizard, so the file is scanned for its WIZARD_NAME
                    ' parameter to locate the wizard's locale template .vbproj; if no such line
                    ' exists, the .vsz path itself is added.
                    If (Microsoft.VisualBasic.Right(path, 4) = ".vsz") Then
                        Dim temReader As New StreamReader(path)
                        Dim sep As Char() = New Char(2) {"=", " ", Chr(34)}
                        Dim temString As String = temReader.ReadLine
                        While (temString <> "")
                            If (Microsoft.VisualBasic.Left(temString, 18) = "Param=""WIZARD_NAME") Then
                                ' Right takes Length minus the 0-based index of the last =, which
                                ' includes that = sign: for a line ending in = "Foo" this yields =
                                ' "Foo", and trimming =, spaces and quotes leaves Foo.
                                Dim wizardName As String = Microsoft.VisualBasic.Right(temString, (temString.Length - temString.LastIndexOf("=")))
                                wizardName = wizardName.Trim(sep)
                                path = DotNETdirNm & "Vb7\VBWizards\" & wizardName & "\Templates\" & LocID & "\"
                                ' Dir returns the first matching .vbproj name in that folder, or
                                ' an empty string, which leaves path as the folder.
                                path = path & Dir(path & "*.vbproj")
                            End If
                            temString = temReader.ReadLine
                        End While
                        temReader.Close()
                        addChild(itemTitle, itemDesc, path, Parent)
                    End If

                    rdLine = vsFile.ReadLine
                End While
                vsFile.Close()
            Else
                ' Projects.vsdir is not parsed: the built-in templates are added from this fixed
                ' list with their own icon indexes, and each one gets a .orig backup.
                addChild("Windows Application", "A project for creating an application with a Windows user interface", DotNETdirNm & "Vb7\VBWizards\WindowsApplication\Templates\" & LocID & "\WindowsApplication.vbproj", Parent, 1)
                checkForOrig(DotNETdirNm & "Vb7\VBWizards\WindowsApplication\Templates\" & LocID & "\WindowsApplication.vbproj")
                addChild("Class Library", "A project for creating classes to use in other applications", DotNETdirNm & "Vb7\VBWizards\ClassLibrary\Templates\" & LocID & "\ClassLibrary.vbproj", Parent, 2)
                checkForOrig(DotNETdirNm & "Vb7\VBWizards\ClassLibrary\Templates\" & LocID & "\ClassLibrary.vbproj")
                addChild("Windows Control Library", "A project for creating controls to use in Windows applications", DotNETdirNm & "Vb7\VBWizards\WindowsControl\Templates\" & LocID & "\WindowsControl.vbproj", Parent, 3)
                checkForOrig(DotNETdirNm & "Vb7\VBWizards\WindowsControl\Templates\" & LocID & "\WindowsControl.vbproj")
                addChild("ASP.NET Web Application", "A project for creating an application with a Web user interface", DotNETdirNm & "Vb7\VBWizards\WebApplication\Templates\" & LocID & "\WebApplication.vbproj", Parent, 4)
                checkForOrig(DotNETdirNm & "Vb7\VBWizards\WebApplication\Templates\" & LocID & "\WebApplication.vbproj")
                addChild("ASP.NET Web Service", "A project for creating XML Web services to use from other applications", DotNETdirNm & "Vb7\VBWizards\WebServiceApplication\Templates\" & LocID & "\WebService.vbproj", Parent, 9)
                checkForOrig(DotNETdirNm & "Vb7\VBWizards\WebServiceApplication\Templates\" & LocID & "\WebService.vbproj")
                addChild("Web Control Library", "A project for creating controls to use in Web applications", DotNETdirNm & "Vb7\VBWizards\WebControlLibrary\Templates\" & LocID & "\WebControl.vbproj", Parent, 10)
                checkForOrig(DotNETdirNm & "Vb7\VBWizards\WebControlLibrary\Templates\" & LocID & "\WebControl.vbproj")
                addChild("Console Application", "A project for creating a command-line application", DotNETdirNm & "Vb7\VBWizards\ConsoleApplication\Templates\" & LocID & "\ConsoleApplication.vbproj", Parent, 5)
                checkForOrig(DotNETdirNm & "Vb7\VBWizards\ConsoleApplication\Templates\" & LocID & "\ConsoleApplication.vbproj")
                addChild("Windows Service", "A project for creating services for Windows", DotNETdirNm & "Vb7\VBWizards\WindowsService\Templates\" & LocID & "\WindowsService.vbproj", Parent, 11)
                checkForOrig(DotNETdirNm & "Vb7\VBWizards\WindowsService\Templates\" & LocID & "\WindowsService.vbproj")
                addChild("Empty Project", "An empty project for creating a local application", DotNETdirNm & "Vb7\VBProjects\EmptyProject.vbproj", Parent, 6)
                checkForOrig(DotNETdirNm & "Vb7\VBProjects\EmptyProject.vbproj")
                addChild("Empty Web Project", "An empty project for creating a Web Application", DotNETdirNm & "Vb7\VBProjects\EmptyWebProject.vbproj", Parent, 7)
                checkForOrig(DotNETdirNm & "Vb7\VBProjects\EmptyWebProject.vbproj")
            End If
            ' checkForOrig and the .vsz branch call Dir, which resets the *.vsdir listing, so it
            ' is restarted and advanced back to vsDir before moving on.
            strLast = Dir(DirName & "*.vsdir")
            While (strLast <> vsDir)
                strLast = Dir()
            End While
            vsDir = Dir()
        End While

        ' Loose .vbproj files are listed under their file name with no description; addChild drops
        ' any path already added from a .vsdir entry.
        itemName = Dir(DirName & "*.vbproj")
        While Not (itemName = "")
            addChild(itemName, "", DirName & itemName, Parent)
            itemName = Dir()
        End While

    End Sub
    ''' <summary>
    ''' Every project path added so far, used by addChild to skip duplicates; pathTableCount is the
    ''' number of filled slots.
    ''' </summary>
    Dim pathTable() As String
    Dim pathTableCount As Integer
    ''' <summary>
    ''' Locale ID from InitializeMe, used as the per-language template folder name.
    ''' </summary>
    Dim LocID As Integer
    ''' <summary>
    ''' Creates path.orig next to the template only if it does not exist yet, so the first copy made
    ''' stays the one Restore uses; a failed copy is reported and the tree build continues.
    ''' </summary>
    Private Sub checkForOrig(ByVal path As String)
        If Dir(path & ".orig") = "" Then
            Try
                File.Copy(path, path & ".orig")
            Catch ex As Exception
                MsgBox("Unable to create backup of template for " & path, MsgBoxStyle.Exclamation)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Adds a project node tagged ProjectFile unless Path is already in pathTable. When the table
    ''' fills it doubles: after the sixth path the count is 6, equal to the length, so it becomes 13
    ''' slots (indexes 0 to 12). iconNo defaults to 0.
    ''' </summary>
    Private Sub addChild(ByVal name As String, ByVal desc As String, ByVal Path As String, ByRef Par As TreeNode, Optional ByVal iconNo As Integer = 0)
        Dim x As TreeNode
        x = New TreeNode(name)
        Dim y As New TemplateInfo(desc, Path, "ProjectFile")
        If Array.IndexOf(pathTable, Path) >= 0 Then Exit Sub
        pathTable(pathTableCount) = Path
        pathTableCount += 1
        If pathTableCount >= pathTable.Length Then
            ReDim Preserve pathTable(2 * pathTableCount)
        End If
        x.Tag = y
        x.ImageIndex = iconNo
        x.SelectedImageIndex = iconNo
        Par.Nodes.Add(x)
    End Sub

    ''' <summary>
    ''' Prompts only when modified; the name shown and the file saved belong to currNode and ti,
    ''' which still refer to the node being left.
    ''' </summary>
    Private Sub checkForSave()
        If modified Then
            If (MsgBox("Would you like to save changes made to the """ & currNode.Text & """ default options?", vbQuestion + vbYesNo, "Save Changes") = MsgBoxResult.Yes) Then
                saveData()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Order matters: the save prompt runs before currNode and ti move to the newly selected node.
    ''' </summary>
    Private Sub tvProjects_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvProjects.AfterSelect
        checkForSave()
        currNode = tvProjects.SelectedNode
        ti = currNode.Tag
        ' The Restore button is enabled only when a ".orig" backup sits beside the template file.
        btnRestore.Enabled = Dir(ti.ProjFileLoc & ".orig") <> ""
        ' Root and folder nodes have no file to load, so the tabs are disabled and the window
        ' title and description are reset.
        If Not (ti.ItemType = "ProjectFile") Then
            tcOptions.Enabled = False
            Me.Text = "Modify Default Options"
            lblDescTxt.Text = ""
            modified = False
            checkModLogic()
            Exit Sub
        End If
        ' Clearing removes the previous file's rows; ReadXml with InferSchema then adds tables and
        ' columns from the new file.
        dsProjOptions.Clear()
        Try
            dsProjOptions.AcceptChanges()
            Dim xmlSettings As New System.Xml.XmlReaderSettings()
            ' DTDs are ignored and no resolver is set, so external resources referenced by the
            ' file are not fetched.
            xmlSettings.DtdProcessing = System.Xml.DtdProcessing.Ignore
            xmlSettings.XmlResolver = Nothing
            Using xmlIn As System.Xml.XmlReader = System.Xml.XmlReader.Create(ti.ProjFileLoc, xmlSettings)
                dsProjOptions.ReadXml(xmlIn, XmlReadMode.InferSchema)
            End Using
            dsProjOptions.AcceptChanges()
            populatePages(dsProjOptions)
            tcOptions.Enabled = True
            Me.Text = "Modify Default Options for " & currNode.Text
            lblDescTxt.Text = ti.Description
        Catch ex As Exception
            tcOptions.Enabled = False
            MsgBox("Unable to read " & ti.ProjFileLoc)
        End Try
        ' populatePages checks references in clbRef, which raises ItemCheck and marks the data
        ' modified, so the flag is cleared again after loading.
        modified = False
        checkModLogic()
    End Sub
    ''' <summary>
    ''' Copies values from the loaded data set into the tab controls. Each read is wrapped
    ''' separately, so a missing table, row or column shows Not Set for that control only.
    ''' </summary>
    Private Sub populatePages(ByRef ds As DefaultScheme)
        'Build
        Try
            cbOptExp.Text = CType(ds.Tables("Settings").Rows(0).Item("OptionExplicit"), String)
        Catch
            cbOptExp.Text = "Not Set"
        End Try
        Try
            cbOptStr.Text = CType(ds.Tables("Settings").Rows(0).Item("OptionStrict"), String)
        Catch
            cbOptStr.Text = "Not Set"
        End Try
        Try
            cbOptCom.Text = CType(ds.Tables("Settings").Rows(0).Item("OptionCompare"), String)
        Catch
            cbOptCom.Text = "Not Set"
        End Try

        'Imports

        lbImp.Items.Clear()
        ' Called directly to disable Update and Remove now that the list is empty.
        lbImp_SelectedIndexChanged(lbImp, EventArgs.Empty)
        Try
            Dim x As Integer
            ' Any error while reading Import rows ends the list at that point without a message.
            For x = 0 To ds.Tables("Import").Rows.Count
                lbImp.Items.Add(CType(ds.Tables("Import").Rows(x).Item("Namespace"), String))
            Next
        Catch
        End Try

        'Reference
        Dim refEntry As String
        Dim mToken As MyTokenizer
        Dim listCount As Integer
        Dim itemTrav As IDictionaryEnumerator
        ' The arrays start with 61 slots and grow by doubling; the length of refNm decides when
        ' all three grow.
        ReDim refNm(60)
        ReDim Nm(60)
        ReDim AssemNm(60)
        clbRef.Items.Clear()
        Try
            listCount = 0
            ' Each resource value is display text, Name and AssemblyName separated by pipes;
            ' entries are listed unchecked in enumeration order, at the same index as in the
            ' arrays.
            Dim refFile As New System.Resources.ResourceReader(Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("Beta2ModifyDefaultOptionsAddIn.ReferenceValues.resources"))
            itemTrav = refFile.GetEnumerator()
            While itemTrav.MoveNext()
                refEntry = itemTrav.Value.ToString
                mToken = New MyTokenizer(refEntry, "|")
                refNm(listCount) = mToken.nextItem
                Nm(listCount) = mToken.nextItem
                AssemNm(listCount) = mToken.nextItem
                clbRef.Items.Add(refNm(listCount), False)
                listCount += 1
                ' Once full, all three arrays grow together: at 61 entries the count equals the
                ' length of 61, so each is resized to 123 slots.
                While (listCount >= refNm.Length)
                    ReDim Preserve refNm(listCount * 2)
                    ReDim Preserve Nm(listCount * 2)
                    ReDim Preserve AssemNm(listCount * 2)
                End While
            End While
            refFile.Close()
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
        Try
            Dim x As Integer
            Dim refName As String
            For x = 0 To ds.Tables("Reference").Rows.Count
                refName = CType(ds.Tables("Reference").Rows(x).Item("Name"), String)
                ' A Reference row's Name is translated to its display text through the Nm array; a
                ' name not in the resource is looked up in the list as is, and stays unchecked if
                ' it is absent there too.
                listCount = Array.IndexOf(Nm, refName)
                If listCount >= 0 Then
                    refName = refNm(listCount)
                End If
                listCount = clbRef.Items.IndexOf(refName)
                If listCount >= 0 Then
                    ' This raises ItemCheck, which sets modified; the caller clears the flag
                    ' afterwards.
                    clbRef.SetItemChecked(listCount, True)
                End If
            Next
        Catch
        End Try

        'Designer
        Try
            cbPgLay.Text = CType(ds.Tables("Settings").Rows(0).Item("DefaultHTMLPageLayout"), String)
        Catch
            cbPgLay.Text = "Not Set"
        End Try
        Try
            ' Stored schema codes are shown as the longer display texts that unpopulatePages maps
            ' back; any other value is shown unchanged.
            Dim fixCase As String = CType(ds.Tables("Settings").Rows(0).Item("DefaultTargetSchema"), String)
            Select Case fixCase
                Case "IE50"
                    fixCase = "Internet Explorer 5.0"
                Case "Nav40"
                    fixCase = "Navigator 4.0"
                Case "IE32Nav30"
                    fixCase = "Internet Explorer 3.2 & Navigator 3.0"
            End Select
            cbTarSchem.Text = fixCase
        Catch
            cbTarSchem.Text = "Not Set"
        End Try
        Try
            cbCliScrLan.Text = CType(ds.Tables("Settings").Rows(0).Item("DefaultClientScript"), String)
        Catch
            cbCliScrLan.Text = "Not Set"
        End Try
    End Sub
    ''' <summary>
    ''' Reverse of populatePages, run just before writing. Controls set to Not Set leave the file's
    ''' existing value untouched. When writing a setting fails because the Settings column is
    ''' missing, the column is added as an attribute column, so WriteXml emits it as an attribute,
    ''' and the write is repeated.
    ''' </summary>
    Private Sub unpopulatePages(ByRef ds As DefaultScheme)
        Dim x As Integer
        'Build
        If cbOptExp.Text <> "Not Set" Then
            Try
                ds.Tables("Settings").Rows(0).Item("OptionExplicit") = cbOptExp.Text
            Catch ex As Exception
                Dim c As New DataColumn("OptionExplicit")
                c.ColumnMapping = MappingType.Attribute
                ds.Tables("Settings").Columns.Add(c)
                ds.Tables("Settings").Rows(0).Item("OptionExplicit") = cbOptExp.Text
            End Try
        End If
        If cbOptStr.Text <> "Not Set" Then
            Try
                ds.Tables("Settings").Rows(0).Item("OptionStrict") = cbOptStr.Text
            Catch
                Dim c As New DataColumn("OptionStrict")
                c.ColumnMapping = MappingType.Attribute
                ds.Tables("Settings").Columns.Add(c)
                ds.Tables("Settings").Rows(0).Item("OptionStrict") = cbOptStr.Text
            End Try
        End If
        If cbOptCom.Text <> "Not Set" Then
            Try
                ds.Tables("Settings").Rows(0).Item("OptionCompare") = cbOptCom.Text
            Catch
                Dim c As New DataColumn("OptionCompare")
                c.ColumnMapping = MappingType.Attribute
                ds.Tables("Settings").Columns.Add(c)
                ds.Tables("Settings").Rows(0).Item("OptionCompare") = cbOptCom.Text
            End Try
        End If
        'Imports
        If ds.Tables("Import").Rows.Count <> lbImp.Items.Count Then
            While ds.Tables("Import").Rows.Count < lbImp.Items.Count
                ds.Tables("Import").Rows.Add(ds.Tables("Import").NewRow())
            End While
            While ds.Tables("Import").Rows.Count > lbImp.Items.Count
                ds.Tables("Import").Rows.RemoveAt(0)
            End While
        End If
        For x = 0 To (lbImp.Items.Count - 1)
            ds.Tables("Import").Rows(x).Item("Namespace") = lbImp.Items(x)
            ' Each row is tied to the first Imports row through the Imports_Id relation column
            ' that InferSchema creates for nested elements.
            ds.Tables("Import").Rows(x).Item("Imports_Id") = ds.Tables("Imports").Rows(0).Item("Imports_ID")
        Next
        'References
        If ds.Tables("References").Rows.Count < 1 Then
            ds.Tables("References").Rows.Add(ds.Tables("References").NewRow)
            ds.Tables("References").Rows(0).Item("Build_ID") = ds.Tables("Build").Rows(0).Item("Build_ID")
        End If
        ' Same resize-then-overwrite approach as the imports, sized to the number of checked
        ' references.
        If ds.Tables("Reference").Rows.Count <> clbRef.CheckedItems.Count Then
            While ds.Tables("Reference").Rows.Count < clbRef.CheckedItems.Count
                ds.Tables("Reference").Rows.Add(ds.Tables("Reference").NewRow)
            End While
            While ds.Tables("Reference").Rows.Count > clbRef.CheckedItems.Count
                ds.Tables("Reference").Rows.RemoveAt(0)
            End While
        End If
        For x = 0 To (clbRef.CheckedItems.Count - 1)
            ' The checked display text is mapped back to its Nm and AssemNm values for the file.
            Dim temp As Integer = Array.IndexOf(refNm, clbRef.CheckedItems(x))
            ds.Tables("Reference").Rows(x).Item("Name") = Nm(temp)
            ds.Tables("Reference").Rows(x).Item("AssemblyName") = AssemNm(temp)
            ds.Tables("Reference").Rows(x).Item("References_ID") = ds.Tables("References").Rows(0).Item("References_ID")
        Next
        'Designer
        If cbPgLay.Text <> "Not Set" Then
            Try
                ds.Tables("Settings").Rows(0).Item("DefaultHTMLPageLayout") = cbPgLay.Text
            Catch
                Dim c As New DataColumn("DefaultHTMLPageLayout")
                c.ColumnMapping = MappingType.Attribute
                ds.Tables("Settings").Columns.Add(c)
                ds.Tables("Settings").Rows(0).Item("DefaultHTMLPageLayout") = cbPgLay.Text
            End Try
        End If
        ' Display texts are mapped back to the stored codes; unrecognized text is stored as typed.
        If cbTarSchem.Text <> "Not Set" Then
            Dim fixCase As String = cbTarSchem.Text
            Select Case fixCase
                Case "Internet Explorer 5.0"
                    fixCase = "IE50"
                Case "Navigator 4.0"
                    fixCase = "Nav40"
                Case "Internet Explorer 3.2 & Navigator 3.0"
                    fixCase = "IE32Nav30"
            End Select
            Try
                ds.Tables("Settings").Rows(0).Item("DefaultTargetSchema") = fixCase
            Catch
                Dim c As New DataColumn("DefaultTargetSchema")
                c.ColumnMapping = MappingType.Attribute
                ds.Tables("Settings").Columns.Add(c)
                ds.Tables("Settings").Rows(0).Item("DefaultTargetSchema") = fixCase
            End Try
        End If
        If cbCliScrLan.Text <> "Not Set" Then
            Try
                ds.Tables("Settings").Rows(0).Item("DefaultClientScript") = cbCliScrLan.Text
            Catch
                Dim c As New DataColumn("DefaultClientScript")
                c.ColumnMapping = MappingType.Attribute
                ds.Tables("Settings").Columns.Add(c)
                ds.Tables("Settings").Rows(0).Item("DefaultClientScript") = cbCliScrLan.Text
            End Try
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing asks to save pending changes.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shared handler for every editing control; the Add, Update and Remove buttons also have their
    ''' own Click handlers that perform the edit itself.
    ''' </summary>
    Private Sub dataModified(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbOptCom.SelectionChangeCommitted, cbOptExp.SelectionChangeCommitted, cbOptStr.SelectionChangeCommitted, cbTarSchem.SelectionChangeCommitted, cbCliScrLan.SelectionChangeCommitted, cbPgLay.SelectionChangeCommitted, clbRef.ItemCheck, btnAddImp.Click, btnUpImp.Click, btnRmv.Click
        modified = True
        checkModLogic()
    End Sub
    Private Sub tbNmSp_enter(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbNmSp.KeyPress
        ' Enter (character 13) clicks Add and is marked handled so the text box does not process
        ' the key itself.
        If CType(e.KeyChar, String) = vbNewLine Or CType(e.KeyChar, String) = vbCrLf Or e.KeyChar = ChrW(Keys.Enter) Then
            btnAddImp.PerformClick()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Control values are copied into the data set first, then the whole set is written over the
    ''' template file. On a write failure modified stays set, so Save remains available.
    ''' </summary>
    Private Sub saveData()
        unpopulatePages(dsProjOptions)
        Try
            dsProjOptions.WriteXml(ti.ProjFileLoc)
            modified = False
            checkModLogic()
        Catch ex As Exception
            MsgBox("Unable to write data back to disk. You may not have permissions to edit the file.  Changes not saved", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnAddImp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddImp.Click
        lbImp.Items.Add(tbNmSp.Text)
        tbNmSp.Clear()
    End Sub

    ''' <summary>
    ''' Add needs text; Update needs both text and a selected import.
    ''' </summary>
    Private Sub tbNmSp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNmSp.TextChanged
        If ((tbNmSp.Text = "")) Then
            btnAddImp.Enabled = False
            btnUpImp.Enabled = False
        Else
            btnAddImp.Enabled = True
            If lbImp.SelectedIndex >= 0 Then btnUpImp.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Replaces the selected import with the text box contents; clearing the box then disables Add
    ''' and Update through TextChanged.
    ''' </summary>
    Private Sub btnUpImp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpImp.Click
        lbImp.Items(lbImp.SelectedIndex) = tbNmSp.Text
        tbNmSp.Clear()
    End Sub
    Private Sub lbImp_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbImp.SelectedIndexChanged
        If lbImp.SelectedIndex >= 0 Then
            If Not tbNmSp.Text = "" Then
                btnUpImp.Enabled = True
            End If
            btnRmv.Enabled = True
        Else
            btnUpImp.Enabled = False
            btnRmv.Enabled = False
        End If
    End Sub

    Private Sub btnRmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRmv.Click
        lbImp.Items.Remove(lbImp.Items(lbImp.SelectedIndex))
        btnRmv.Enabled = False
        btnUpImp.Enabled = False
    End Sub

    ''' <summary>
    ''' Copies the item into the text box for editing; the resulting TextChanged enables Update
    ''' while the item stays selected.
    ''' </summary>
    Private Sub lbImp_DoubleClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbImp.DoubleClick
        If (lbImp.SelectedIndex >= 0) Then
            tbNmSp.Text = lbImp.Items(lbImp.SelectedIndex)
        End If
    End Sub
    ''' <summary>
    ''' Save is enabled exactly when there are unsaved edits.
    ''' </summary>
    Private Sub checkModLogic()
        btnSave.Enabled = modified
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        saveData()
    End Sub

    ''' <summary>
    ''' Copies the backup over the template with overwrite; on failure nothing else changes. The
    ''' flag is cleared first so the reselection does not prompt to save discarded edits, and
    ''' clearing then reassigning the selected node makes the tree select currNode again so
    ''' AfterSelect reloads the restored file.
    ''' </summary>
    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        Try
            File.Copy(ti.ProjFileLoc & ".orig", ti.ProjFileLoc, True)
        Catch
            MsgBox("Could not reset default.  Either a backup does not exist, or you do not have permissions to change the file.", MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        modified = False
        checkModLogic()
        tvProjects.SelectedNode = Nothing
        tvProjects.SelectedNode = currNode
    End Sub

    ''' <summary>
    ''' Offers to save pending edits on close; the close goes ahead whatever the answer.
    ''' </summary>
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        checkForSave()
    End Sub

End Class
