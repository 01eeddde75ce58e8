' Visual Studio add-in that places one named command on the Tools menu and, when that command
' runs, shows a ModifyDefaultOptions dialog. OnConnection keeps the DTE and add-in objects and, in
' UI-setup mode only, creates the command and its menu control. QueryStatus reports that command
' as enabled and supported, and Exec matches its full name and calls runAddin. The name compared
' in Exec and QueryStatus is the ProgId followed by the short name given to AddNamedCommand, so
' those must stay in step.
Imports System
Imports EnvDTE
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports Microsoft.Win32

''' <summary>
''' The ProgId here forms the prefix of the full command name checked in Exec and QueryStatus.
''' </summary>
<Guid("1363F49B-E919-4BE9-AE71-B65DE4AB0876"), ProgId("Beta2ModifyDefaultOptionsAddIn.Connect")> _
Public Class Connect
    Implements IDTExtensibility2
    Implements IDTCommandTarget

    Private applicationObject As DTE
    Private addInInstance As AddIn

    Public Sub New()
    End Sub

    Public Sub OnBeginShutdown(ByRef custom As Object()) Implements IDTExtensibility2.OnBeginShutdown
    End Sub

    Public Sub OnAddInsUpdate(ByRef custom As Object()) Implements IDTExtensibility2.OnAddInsUpdate
    End Sub

    Public Sub OnStartupComplete(ByRef custom As Object()) Implements IDTExtensibility2.OnStartupComplete
    End Sub

    Public Sub OnDisconnection(ByVal RemoveMode As ext_DisconnectMode, ByRef custom As Object()) Implements IDTExtensibility2.OnDisconnection
    End Sub

    Public Sub OnConnection(ByVal application As Object, ByVal connectMode As ext_ConnectMode, ByVal addInInst As Object, ByRef custom As Object()) Implements IDTExtensibility2.OnConnection
        applicationObject = CType(Marshal.CreateWrapperOfType(application, GetType(DTE)), DTE)
        addInInstance = CType(addInInst, AddIn)
        ' The command and Tools-menu control are created only in UI-setup mode, not on ordinary
        ' loads.
        If connectMode = ext_ConnectMode.ext_cm_UISetup Then

            ' This local shadows the field, holding the same object.
            Dim addInInstance As AddIn = CType(addInInst, AddIn)

            ' Failures such as a command of that name already existing are swallowed, so
            ' connection still completes.
            Try
                'Create the command
                Dim mycmd As Command = applicationObject.Commands.AddNamedCommand(addInInstance, _
                                                                 "Beta2ModifyDefaultOptionsAddIn", _
                                                                 "Modify Default Options", _
                                                                 "Executes the Modify Default Options Add-In", _
                                                                 True, _
                                                                 0, _
                                                                 Nothing, _
                                                                 vsCommandStatus.vsCommandStatusSupported + vsCommandStatus.vsCommandStatusEnabled)


                'Add a control to the Tools menu.
                mycmd.AddControl(applicationObject.CommandBars.Item("Tools"), 1)

            Catch e As Exception
            End Try
        End If
    End Sub


    Public Sub Exec(ByVal cmdName As String, ByVal executeOption As vsCommandExecOption, ByRef varIn As Object, ByRef varOut As Object, ByRef handled As Boolean) Implements IDTCommandTarget.Exec
        ' Stays False for any command or option not matched, leaving it to other handlers.
        handled = False
        If (executeOption = vsCommandExecOption.vsCommandExecOptionDoDefault) Then
            If (cmdName = "Beta2ModifyDefaultOptionsAddIn.Connect.Beta2ModifyDefaultOptionsAddIn") Then
                runAddin()
                handled = True
                Exit Sub
            End If
        End If
    End Sub

    Private Sub runAddin()
        Dim o As New ModifyDefaultOptions
        ' ShowDialog blocks until the dialog closes, so Exec returns only afterwards.
        o.ShowDialog()
    End Sub


    Public Sub QueryStatus(ByVal cmdName As String, ByVal neededText As vsCommandStatusTextWanted, ByRef statusOption As vsCommandStatus, ByRef commandText As Object) Implements IDTCommandTarget.QueryStatus
        ' When text is requested, statusOption is left as passed in.
        If neededText = vsCommandStatusTextWanted.vsCommandStatusTextWantedNone Then
            If cmdName = "Beta2ModifyDefaultOptionsAddIn.Connect.Beta2ModifyDefaultOptionsAddIn" Then
                statusOption = vsCommandStatus.vsCommandStatusEnabled + vsCommandStatus.vsCommandStatusSupported
            Else
                ' Any other command name routed here is reported unsupported.
                statusOption = vsCommandStatus.vsCommandStatusUnsupported
            End If
        End If
    End Sub


End Class
