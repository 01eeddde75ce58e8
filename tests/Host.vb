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
    ''' turn and it is then closed; every message box is answered with answer. Returns handled.
    ''' </summary>
    Function Exec(ByVal name As String, ByVal execOption As vsCommandExecOption, ByVal answer As DialogResult, ByVal ParamArray steps As Action(Of Form)()) As Boolean
        Boxes.Clear()
        Opened = False
        Dim failure As Exception = Nothing
        Dim boxCloser As New Timer With {.Interval = 50}
        AddHandler boxCloser.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If box.GetType().Name = "MessageBoxForm" Then
                        Boxes.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.DialogResult = answer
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
                dialog.Close()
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

    ''' <summary>Runs the command as the Tools menu does, answering message boxes with No.</summary>
    Function Run(ByVal ParamArray steps As Action(Of Form)()) As Boolean
        Return Exec(CommandName, vsCommandExecOption.vsCommandExecOptionDoDefault, DialogResult.No, steps)
    End Function
End Module
