Imports System.Xml.Linq

Public Class DialogTests
    ''' <summary>
    ''' Each test gets a fresh copy of the install folder, recorded in the registry, so templates
    ''' edited or deleted by one test never reach another.
    ''' </summary>
    Private ReadOnly folder As String = NewInstallFolder()

    Private Function Wizard(ByVal name As String, ByVal file As String) As String
        ' For example, Wizard("ConsoleApplication", "ConsoleApplication.vbproj") gives
        ' folder\Vb7\VBWizards\ConsoleApplication\Templates\1033\ConsoleApplication.vbproj.
        Return Path.Combine(folder, "Vb7", "VBWizards", name, "Templates", "1033", file)
    End Function

    ''' <summary>The attribute of the template's Settings element, or Nothing when it has none.</summary>
    Private Function Setting(ByVal template As String, ByVal name As String) As String
        ' Only the first Settings element is read; First throws if the template has none.
        Dim attribute As XAttribute = XDocument.Load(template).Descendants("Settings").First().Attribute(name)
        Return If(attribute Is Nothing, Nothing, attribute.Value)
    End Function

    Private Sub SetSetting(ByVal template As String, ByVal name As String, ByVal value As String)
        ' Writes straight to the template on disk, so a test can seed a stored value before the
        ' dialog loads it.
        Dim document As XDocument = XDocument.Load(template)
        document.Descendants("Settings").First().SetAttributeValue(name, value)
        document.Save(template)
    End Sub

    Private Shared Function Texts(ByVal items As IEnumerable) As String()
        ' Takes the non-generic collections of list controls, such as Items and CheckedItems, and
        ' turns each entry into its text so Assert.Equal can compare plain arrays.
        Return items.Cast(Of Object).Select(Function(item) item.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub TheTreeListsEachTemplateOnceAndBacksUpTheFixedOnes()
        ' Filled inside the step, which runs on the open dialog, and read only after Run returns
        ' and the dialog is closed.
        Dim root, library, wizardImports As String()
        Run(Sub(d)
                Dim tree As TreeView = Find(d, "tvProjects")
                root = Texts(tree.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                library = Texts(tree.Nodes(0).Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                Pick(d, "Serviced Component Library")
                wizardImports = Texts(Find(d, "lbImp").Items)
            End Sub)
        ' Library Projects comes first with its templates nested under it, and each template
        ' appears once.
        Assert.Equal({"Library Projects", "Windows Application", "Class Library", "Windows Control Library", "ASP.NET Web Application", "ASP.NET Web Service", "Web Control Library", "Console Application", "Windows Service", "Empty Project", "Empty Web Project", "Scratch.vbproj"}, root)
        Assert.Equal({"Module Library", "Serviced Component Library"}, library)
        Assert.Contains("System.EnterpriseServices", wizardImports)
        ' Ten .orig backups are expected across the whole folder, including one for the Web
        ' Service template.
        Assert.Equal(10, Directory.GetFiles(folder, "*.orig", SearchOption.AllDirectories).Length)
        Assert.True(File.Exists(Wizard("WebServiceApplication", "WebService.vbproj.orig")))
        ' No message box means no backup or read failed.
        Assert.Empty(Boxes)
    End Sub

    <Fact>
    Public Sub TheTokenizerSkipsTheWholeSeparator()
        ' The separator is two characters; the expected tokens show both are skipped, so b and c
        ' carry no leading space, and a call past the end gives an empty string.
        Dim tokens As New MyTokenizer("a, b, c", ", ")
        Assert.Equal({"a", "b", "c", ""}, {tokens.nextItem, tokens.nextItem, tokens.nextItem, tokens.nextItem})
    End Sub

    <Fact>
    Public Sub AMissingTemplateWarnsWhenBackedUpAndWhenRead()
        ' Deleted before the dialog opens, so both the backup and the later read of this template
        ' fail.
        File.Delete(Wizard("WindowsService", "WindowsService.vbproj"))
        Dim tabsEnabled As Boolean = True
        Run(Sub(d)
                Pick(d, "Windows Service")
                tabsEnabled = Find(d, "tcOptions").Enabled
            End Sub)
        ' Built with backslashes to match the message text exactly.
        Dim template As String = folder & "\Vb7\VBWizards\WindowsService\Templates\1033\WindowsService.vbproj"
        Assert.Equal({"Unable to create backup of template for " & template, "Unable to read " & template}, Boxes)
        ' An unreadable template leaves the option tabs disabled.
        Assert.False(tabsEnabled)
    End Sub

    <Fact>
    Public Sub SelectingATemplateFillsTheTabsAndAFolderDisablesThem()
        Dim title, description, folderTitle As String
        Dim build, importList, references, designer As String()
        Dim tabs, reset, noBackupReset, folderTabs As Boolean
        Run(Sub(d)
                ' Picking a template fills the title, description and every tab from its stored
                ' settings.
                Pick(d, "ASP.NET Web Application")
                title = d.Text
                description = Find(d, "lblDescTxt").Text
                build = {Find(d, "cbOptExp").Text, Find(d, "cbOptStr").Text, Find(d, "cbOptCom").Text}
                importList = Texts(Find(d, "lbImp").Items)
                references = Texts(Find(d, "clbRef").CheckedItems)
                designer = {Find(d, "cbPgLay").Text, Find(d, "cbTarSchem").Text, Find(d, "cbCliScrLan").Text}
                tabs = Find(d, "tcOptions").Enabled
                reset = Find(d, "btnRestore").Enabled
                ' Reset Defaults is expected off for Module Library, unlike for the Web
                ' Application just shown.
                Pick(d, "Module Library")
                noBackupReset = Find(d, "btnRestore").Enabled
                ' A folder node holds no template, so the tabs turn off and the title loses its
                ' template name.
                Pick(d, "Library Projects")
                folderTabs = Find(d, "tcOptions").Enabled
                folderTitle = d.Text
            End Sub)
        Assert.Equal("Modify Default Options for ASP.NET Web Application", title)
        Assert.Equal("A project for creating an application with a Web user interface", description)
        Assert.Equal({"On", "Off", "Binary"}, build)
        Assert.Equal({"Microsoft.VisualBasic", "System", "System.Collections", "System.Data", "System.Diagnostics", "System.Drawing", "System.Web", "System.Web.UI"}, importList)
        ' The order of checked items is not under test, so they are sorted ordinally; that puts
        ' System.XML.dll before System.dll because 'X' (88) sorts below 'd' (100).
        Assert.Equal({"System.Data.dll", "System.Drawing.dll", "System.Web.dll", "System.XML.dll", "System.dll"}, references.OrderBy(Function(r) r, StringComparer.Ordinal))
        Assert.Equal({"Grid", "Internet Explorer 5.0", "JScript"}, designer)
        Assert.True(tabs)
        Assert.True(reset)
        Assert.False(noBackupReset)
        Assert.False(folderTabs)
        Assert.Equal("Modify Default Options", folderTitle)
        Assert.Empty(Boxes)
    End Sub

    <Fact>
    Public Sub BuildOptionsAreSavedAddingMissingOnesAndLeavingNotSet()
        Run(Sub(d)
                Pick(d, "Empty Project")
                ' Only Explicit and Strict are chosen; Compare stays unset.
                Choose(d, "cbOptExp", "Off")
                Choose(d, "cbOptStr", "On")
                Click(d, "btnSave")
            End Sub)
        Dim template As String = Path.Combine(folder, "Vb7", "VBProjects", "EmptyProject.vbproj")
        Assert.Equal("Off", Setting(template, "OptionExplicit"))
        Assert.Equal("On", Setting(template, "OptionStrict"))
        ' Null means the attribute is still absent: an unset option is not written, while chosen
        ' options missing from the template are added.
        Assert.Null(Setting(template, "OptionCompare"))
        Assert.Empty(Boxes)
    End Sub

    <Fact>
    Public Sub ImportsAreAddedUpdatedAndRemoved()
        Dim enabled As New List(Of Boolean)
        Run(Sub(d)
                Pick(d, "Console Application")
                Dim namespaceBox As TextBox = Find(d, "tbNmSp")
                Dim list As ListBox = Find(d, "lbImp")
                ' With the namespace box empty, Add is off (the first False); typing a name turns
                ' it on.
                enabled.Add(Find(d, "btnAddImp").Enabled)
                namespaceBox.Text = "System.Text"
                enabled.Add(Find(d, "btnAddImp").Enabled)
                Click(d, "btnAddImp")
                namespaceBox.Text = "System.IO"
                ' Enter in the box adds System.IO just as the Add button added System.Text.
                Raise(namespaceBox, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
                list.SelectedItem = "System.Collections"
                ' After a double-click on an import, Update is expected on, and the update below
                ' replaces System.Collections in its own position.
                Raise(list, "OnDoubleClick", EventArgs.Empty)
                enabled.Add(Find(d, "btnUpImp").Enabled)
                namespaceBox.Text = "System.Collections.Specialized"
                Click(d, "btnUpImp")
                list.SelectedItem = "System.Diagnostics"
                enabled.Add(Find(d, "btnRmv").Enabled)
                Click(d, "btnRmv")
                ' Remove is expected off again once the selected import is gone.
                enabled.Add(Find(d, "btnRmv").Enabled)
                Click(d, "btnSave")
                list.SelectedItem = "System.Data"
                Raise(list, "OnDoubleClick", EventArgs.Empty)
                ' Everything was saved, so switching templates asks nothing, and both Remove and
                ' Update are expected off on the new template.
                Pick(d, "Class Library")
                enabled.Add(Find(d, "btnRmv").Enabled)
                enabled.Add(Find(d, "btnUpImp").Enabled)
            End Sub)
        Dim template As String = Wizard("ConsoleApplication", "ConsoleApplication.vbproj")
        ' Updated imports keep their place and new ones are appended, in the order added.
        Assert.Equal({"Microsoft.VisualBasic", "System", "System.Collections.Specialized", "System.Data", "System.Text", "System.IO"},
                     XDocument.Load(template).Descendants("Import").Select(Function(i) i.Attribute("Namespace").Value))
        Assert.Equal({False, True, True, True, False, False, False}, enabled)
        Assert.Empty(Boxes)
    End Sub

    <Fact>
    Public Sub CheckedReferencesAreSavedWithTheirAssemblyNames()
        Run(Sub(d)
                Pick(d, "Windows Application")
                Dim list As CheckedListBox = Find(d, "clbRef")
                list.SetItemChecked(list.Items.IndexOf("Accessibility.dll"), True)
                ' Accessibility is checked and System.Drawing unchecked before saving.
                list.SetItemChecked(list.Items.IndexOf("System.Drawing.dll"), False)
                Click(d, "btnSave")
            End Sub)
        Dim saved = XDocument.Load(Wizard("WindowsApplication", "WindowsApplication.vbproj")).Descendants("Reference").
            Select(Function(r) r.Attribute("Name").Value & "|" & r.Attribute("AssemblyName").Value)
        ' Each reference is saved with its AssemblyName; System.XML's is written System.Xml, so
        ' the two names may differ in case.
        Assert.Equal({"Accessibility|Accessibility", "System.Data|System.Data", "System.Windows.Forms|System.Windows.Forms", "System.XML|System.Xml", "System|System"},
                     saved.OrderBy(Function(r) r, StringComparer.Ordinal))
    End Sub

    <Fact>
    Public Sub DesignerDefaultsAreSavedInTheirStoredForm()
        Run(Sub(d)
                Pick(d, "ASP.NET Web Application")
                Choose(d, "cbPgLay", "Flow")
                Choose(d, "cbTarSchem", "Navigator 4.0")
                Choose(d, "cbCliScrLan", "VBScript")
                Click(d, "btnSave")
            End Sub)
        Dim template As String = Wizard("WebApplication", "WebApplication.vbproj")
        Assert.Equal("Flow", Setting(template, "DefaultHTMLPageLayout"))
        ' The dialog shows Navigator 4.0 but the template stores Nav40; the other two values are
        ' stored as shown.
        Assert.Equal("Nav40", Setting(template, "DefaultTargetSchema"))
        Assert.Equal("VBScript", Setting(template, "DefaultClientScript"))
    End Sub

    <Fact>
    Public Sub TargetSchemaNamesMapBothWaysAndOthersStayAsStored()
        Dim service As String = Wizard("WebServiceApplication", "WebService.vbproj")
        Dim control As String = Wizard("WebControlLibrary", "WebControl.vbproj")
        ' IE32Nav30 is expected to show under its long name, while HTML32 is shown and kept just
        ' as stored.
        SetSetting(service, "DefaultTargetSchema", "IE32Nav30")
        SetSetting(control, "DefaultTargetSchema", "HTML32")
        Dim serviceShown, controlShown As String
        Run(Sub(d)
                Pick(d, "ASP.NET Web Service")
                serviceShown = Find(d, "cbTarSchem").Text
                Choose(d, "cbTarSchem", "Internet Explorer 5.0")
                Click(d, "btnSave")
                Pick(d, "Web Control Library")
                controlShown = Find(d, "cbTarSchem").Text
                ' Only page layout changes here, so saving must write the unmapped schema back
                ' unchanged.
                Choose(d, "cbPgLay", "Flow")
                Click(d, "btnSave")
            End Sub)
        Assert.Equal("Internet Explorer 3.2 & Navigator 3.0", serviceShown)
        Assert.Equal("IE50", Setting(service, "DefaultTargetSchema"))
        Assert.Equal("HTML32", controlShown)
        Assert.Equal("HTML32", Setting(control, "DefaultTargetSchema"))
    End Sub

    <Fact>
    Public Sub SaveIsEnabledOnlyAfterAChangeAndSwitchingTemplatesAsks()
        Dim template As String = Wizard("WindowsApplication", "WindowsApplication.vbproj")
        Dim enabled As New List(Of Boolean)
        Dim strictAfterNo As String
        Run(Sub(d)
                Pick(d, "Windows Application")
                enabled.Add(Find(d, "btnSave").Enabled)
                ' A committed change turns Save on.
                Choose(d, "cbOptStr", "On")
                enabled.Add(Find(d, "btnSave").Enabled)
                ' Answer is still No, as Exec set it, so the first prompt discards the Strict
                ' change, which strictAfterNo confirms by reading the file.
                Pick(d, "Class Library")
                strictAfterNo = Setting(template, "OptionStrict")
                Pick(d, "Windows Application")
                Choose(d, "cbOptStr", "On")
                Answer = DialogResult.Yes
                ' This time Yes saves the Windows Application change before switching.
                Pick(d, "Class Library")
                Choose(d, "cbOptStr", "On")
                Answer = DialogResult.No
                ' No discards the Class Library change, and a folder node leaves Save off.
                Pick(d, "Library Projects")
                enabled.Add(Find(d, "btnSave").Enabled)
                ' No unsaved change remains, so this pick asks nothing, giving three prompts in
                ' all.
                Pick(d, "Windows Application")
            End Sub)
        Assert.Equal({False, True, False}, enabled)
        Assert.Equal("Off", strictAfterNo)
        Assert.Equal("On", Setting(template, "OptionStrict"))
        Dim question As String = "Would you like to save changes made to the ""Windows Application"" default options?"
        Assert.Equal({question, question, question.Replace("Windows Application", "Class Library")}, Boxes)
    End Sub

    <Fact>
    Public Sub AFailedWriteWarns()
        Run(Sub(d)
                Pick(d, "Console Application")
                Choose(d, "cbOptStr", "On")
                Dim template As String = Wizard("ConsoleApplication", "ConsoleApplication.vbproj")
                ' A directory in the file's place makes the write fail, after the template was
                ' already read.
                File.Delete(template)
                Directory.CreateDirectory(template)
                Click(d, "btnSave")
            End Sub)
        Assert.Equal("Unable to write data back to disk. You may not have permissions to edit the file.  Changes not saved", Boxes(0))
    End Sub

    <Fact>
    Public Sub ResetDefaultsCopiesTheBackupBackAndReloadsIt()
        Dim template As String = Wizard("WindowsApplication", "WindowsApplication.vbproj")
        Dim savedStrict, shownStrict As String
        Dim saveEnabled As Boolean = True
        Run(Sub(d)
                Pick(d, "Windows Application")
                Choose(d, "cbOptStr", "On")
                Click(d, "btnSave")
                savedStrict = Setting(template, "OptionStrict")
                ' Reset Defaults copies the .orig backup over the template and reloads it, so the
                ' shown value and the Save button go back to their unchanged state.
                Click(d, "btnRestore")
                shownStrict = Find(d, "cbOptStr").Text
                saveEnabled = Find(d, "btnSave").Enabled
            End Sub)
        Assert.Equal("On", savedStrict)
        Assert.Equal(File.ReadAllText(template & ".orig"), File.ReadAllText(template))
        Assert.Equal("Off", shownStrict)
        Assert.False(saveEnabled)
        Assert.Empty(Boxes)
    End Sub

    <Fact>
    Public Sub CloseAsksOnceWhenThereAreUnsavedChanges()
        Dim template As String = Wizard("WindowsApplication", "WindowsApplication.vbproj")
        Dim question As String = "Would you like to save changes made to the ""Windows Application"" default options?"
        ' Both replies run against the same folder; No leaves the template as it was, so the Yes
        ' run still starts from Off.
        For Each reply As DialogResult In {DialogResult.No, DialogResult.Yes}
            Run(Sub(d)
                    Pick(d, "Windows Application")
                    Choose(d, "cbOptStr", "On")
                    Answer = reply
                    ' Close with an unsaved change asks once; Yes saves before closing, No closes
                    ' without saving.
                    Click(d, "btnClose")
                End Sub)
            Assert.Equal({question}, Boxes)
            Assert.Equal(If(reply = DialogResult.Yes, "On", "Off"), Setting(template, "OptionStrict"))
        Next
    End Sub
End Class
