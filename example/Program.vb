' Does the host's part for the add-in: records the install folder given as the argument, loads the
' add-in by its ProgId, sets up its command, asks its status, runs it (the dialog opens), then
' unloads it, printing what each step gave back.
Imports EnvDTE
Imports Microsoft.Win32

Module Program
    Private Const CommandName As String = "Beta2ModifyDefaultOptionsAddIn.Connect.Beta2ModifyDefaultOptionsAddIn"

    Sub Main(ByVal args As String())
        Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\VisualStudio\7.0").SetValue("InstallDir", args(0) & "\Common7\IDE\")
        Dim addIn As IDTExtensibility2 = CreateObject("Beta2ModifyDefaultOptionsAddIn.Connect")
        Dim custom As Object() = {}
        Try
            addIn.OnConnection(New DTE, ext_ConnectMode.ext_cm_UISetup, New AddIn, custom)
            Console.WriteLine("OnConnection: connected")
        Catch ex As Exception
            Console.WriteLine("OnConnection refused: " & ex.Message)
        End Try
        addIn.OnStartupComplete(custom)
        Console.WriteLine("OnStartupComplete: done")

        Dim target As IDTCommandTarget = addIn
        Dim status As vsCommandStatus
        target.QueryStatus(CommandName, vsCommandStatusTextWanted.vsCommandStatusTextWantedNone, status, Nothing)
        Console.WriteLine("QueryStatus: " & status.ToString())
        Dim handled As Boolean
        target.Exec(CommandName, vsCommandExecOption.vsCommandExecOptionDoDefault, Nothing, Nothing, handled)
        Console.WriteLine("Exec: handled = " & handled)

        addIn.OnBeginShutdown(custom)
        Console.WriteLine("OnBeginShutdown: done")
        addIn.OnDisconnection(ext_DisconnectMode.ext_dm_HostShutdown, custom)
        Console.WriteLine("OnDisconnection: done")
    End Sub
End Module
