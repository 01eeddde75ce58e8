' Stand-in for the host's automation model (EnvDTE). The host can't run here, so this holds only
' what the add-in calls: its commands and the controls on its command bars are kept in memory.

Public Enum ext_ConnectMode
    ext_cm_UISetup = 5
End Enum

Public Enum ext_DisconnectMode
    ext_dm_HostShutdown = 0
End Enum

Public Enum vsCommandExecOption
    vsCommandExecOptionDoDefault = 0
    vsCommandExecOptionPromptUser = 1
End Enum

<Flags()> Public Enum vsCommandStatus
    vsCommandStatusUnsupported = 0
    vsCommandStatusSupported = 1
    vsCommandStatusEnabled = 2
End Enum

Public Enum vsCommandStatusTextWanted
    vsCommandStatusTextWantedNone = 0
    vsCommandStatusTextWantedName = 1
End Enum

Public Interface IDTExtensibility2
    Sub OnConnection(ByVal Application As Object, ByVal ConnectMode As ext_ConnectMode, ByVal AddInInst As Object, ByRef custom As Object())
    Sub OnDisconnection(ByVal RemoveMode As ext_DisconnectMode, ByRef custom As Object())
    Sub OnAddInsUpdate(ByRef custom As Object())
    Sub OnStartupComplete(ByRef custom As Object())
    Sub OnBeginShutdown(ByRef custom As Object())
End Interface

Public Interface IDTCommandTarget
    Sub Exec(ByVal CmdName As String, ByVal ExecuteOption As vsCommandExecOption, ByRef VariantIn As Object, ByRef VariantOut As Object, ByRef Handled As Boolean)
    Sub QueryStatus(ByVal CmdName As String, ByVal NeededText As vsCommandStatusTextWanted, ByRef StatusOption As vsCommandStatus, ByRef CommandText As Object)
End Interface

Public Class DTE
    Public ReadOnly Property Commands As New Commands
    Public ReadOnly Property CommandBars As New CommandBars

    ''' <summary>
    ''' The language of the host's user interface: the LCID of the current UI culture.
    ''' </summary>
    Public ReadOnly Property LocaleID() As Integer
        Get
            Return Globalization.CultureInfo.CurrentUICulture.LCID
        End Get
    End Property
End Class

Public Class AddIn
End Class

Public Class Commands
    Public Function AddNamedCommand(ByVal AddInInstance As AddIn, ByVal Name As String, ByVal ButtonText As String, ByVal Tooltip As String, ByVal MSOButton As Boolean, Optional ByVal Bitmap As Integer = 0, Optional ByRef ContextUIGUIDs As Object() = Nothing, Optional ByVal vsCommandDisabledFlagsValue As Integer = 0) As Command
        Return New Command(ButtonText)
    End Function
End Class

Public Class Command
    Private ReadOnly buttonText As String

    Friend Sub New(ByVal buttonText As String)
        Me.buttonText = buttonText
    End Sub

    ''' <summary>
    ''' Puts a control for this command on the bar, at the 1-based Position.
    ''' </summary>
    Public Function AddControl(ByVal Owner As Object, Optional ByVal Position As Integer = 1) As Object
        Dim controls As List(Of String) = Owner
        controls.Insert(Position - 1, buttonText)
        Return buttonText
    End Function
End Class

Public Class CommandBars
    Private ReadOnly bars As New Dictionary(Of String, List(Of String))

    ''' <summary>
    ''' The named bar, as the list of its controls' captions.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal Index As String) As Object
        Get
            If Not bars.ContainsKey(Index) Then bars.Add(Index, New List(Of String))
            Return bars(Index)
        End Get
    End Property
End Class
