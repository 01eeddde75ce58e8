' Test helpers: a fresh copy of the stand-in install folder, recorded as the host records it, and
' the add-in's command run through Connect, with the open dialog driven from a timer and each
' message box answered and its text kept.
Imports System.Reflection
Imports EnvDTE
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Host
    Public Const CommandName As String = "Beta2ModifyDefaultOptionsAddIn.Connect.Beta2ModifyDefaultOptionsAddIn"

    ''' <summary>The texts of the message boxes shown during the last command.</summary>
    Public ReadOnly Boxes As New List(Of String)
    ''' <summary>The button that answers message boxes; each command starts with No.</summary>
    Public Answer As DialogResult
    ''' <summary>Whether the last command opened the dialog, and whether it was modal.</summary>
    Public Opened, OpenedModal As Boolean

    ''' <summary>
    ''' Copies stubs/VisualStudio afresh to the folder Install beside the tests and records that as
    ''' the host's install folder.
    ''' </summary>
    Function NewInstallFolder() As String
        Dim stubs As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VisualStudio")
        Dim folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Install")
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        For Each file As String In Directory.GetFiles(stubs, "*", SearchOption.AllDirectories)
            Dim target As String = folder & file.Substring(stubs.Length)
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            System.IO.File.Copy(file, target)
        Next
        Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\VisualStudio\7.0").SetValue("InstallDir", folder & "\Common7\IDE\")
        Return folder
    End Function

    ''' <summary>
    ''' Calls Exec on the add-in made by its ProgId. When the dialog opens, the steps run on it in
    ''' turn and it is then closed, unless a step closed it. Returns handled.
    ''' </summary>
    Function Exec(ByVal name As String, ByVal execOption As vsCommandExecOption, ByVal ParamArray steps As Action(Of Form)()) As Boolean
        Boxes.Clear()
        Answer = DialogResult.No
        Opened = False
        Dim failure As Exception = Nothing
        Dim boxCloser As New Timer With {.Interval = 50}
        AddHandler boxCloser.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If box.GetType().Name = "MessageBoxForm" Then
                        Boxes.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.DialogResult = Answer
                    End If
                Next
            End Sub
        Dim driver As New Timer With {.Interval = 100}
        AddHandler driver.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.OfType(Of Beta2ModifyDefaultOptionsAddIn.ModifyDefaultOptions).FirstOrDefault()
                If dialog Is Nothing OrElse Not dialog.Visible Then Exit Sub
                driver.Stop()
                Opened = True
                OpenedModal = dialog.Modal
                Try
                    For Each [step] As Action(Of Form) In steps
                        [step](dialog)
                    Next
                Catch ex As Exception
                    failure = ex
                End Try
                If dialog.DialogResult = DialogResult.None Then dialog.Close()
            End Sub
        boxCloser.Start()
        driver.Start()
        Dim handled As Boolean
        Try
            Dim target As IDTCommandTarget = CreateObject("Beta2ModifyDefaultOptionsAddIn.Connect")
            target.Exec(name, execOption, Nothing, Nothing, handled)
        Finally
            driver.Dispose()
            boxCloser.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("A step on the dialog failed", failure)
        Return handled
    End Function

    ''' <summary>Runs the command as the Tools menu does.</summary>
    Function Run(ByVal ParamArray steps As Action(Of Form)()) As Boolean
        Return Exec(CommandName, vsCommandExecOption.vsCommandExecOptionDoDefault, steps)
    End Function

    ''' <summary>The dialog's control of that name.</summary>
    Function Find(ByVal dialog As Form, ByVal name As String) As Object
        Return dialog.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Selects the tree node with that text, as a click on it does.</summary>
    Sub Pick(ByVal dialog As Form, ByVal text As String)
        Dim tree As TreeView = Find(dialog, "tvProjects")
        Dim nodes As New List(Of TreeNode)(tree.Nodes.Cast(Of TreeNode))
        Dim i As Integer
        While nodes(i).Text <> text
            nodes.AddRange(nodes(i).Nodes.Cast(Of TreeNode))
            i += 1
        End While
        tree.SelectedNode = nodes(i)
    End Sub

    ''' <summary>Chooses an item of a combo box as the user does, which commits the change.</summary>
    Sub Choose(ByVal dialog As Form, ByVal comboName As String, ByVal item As String)
        Dim combo As ComboBox = Find(dialog, comboName)
        combo.SelectedItem = item
        Raise(combo, "OnSelectionChangeCommitted", EventArgs.Empty)
    End Sub

    ''' <summary>Brings up the tab that holds the button and clicks it.</summary>
    Sub Click(ByVal dialog As Form, ByVal buttonName As String)
        Dim button As Button = Find(dialog, buttonName)
        If TypeOf button.Parent Is TabPage Then CType(Find(dialog, "tcOptions"), TabControl).SelectedTab = button.Parent
        button.PerformClick()
    End Sub

    ''' <summary>Raises an event of a control through its protected On method.</summary>
    Sub Raise(ByVal control As Control, ByVal method As String, ByVal args As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {args})
    End Sub
End Module
