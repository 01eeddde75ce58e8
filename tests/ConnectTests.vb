Imports EnvDTE

Public Class ConnectTests
    ''' <summary>
    ''' Made through its ProgId, as the host makes it; the test class is built anew for each test,
    ''' so each test gets its own instance.
    ''' </summary>
    Private ReadOnly target As IDTCommandTarget = CreateObject("Beta2ModifyDefaultOptionsAddIn.Connect")

    Private Function Status(ByVal name As String, ByVal wanted As vsCommandStatusTextWanted) As vsCommandStatus
        ' Starts as Unsupported, so a QueryStatus that leaves the ByRef status untouched reads
        ' back as Unsupported.
        Dim result As vsCommandStatus = vsCommandStatus.vsCommandStatusUnsupported
        target.QueryStatus(name, wanted, result, Nothing)
        Return result
    End Function

    <Fact>
    Public Sub TheCommandIsEnabledAndSupported()
        ' Enabled (2) Or Supported (1) gives 3, so both flags must be set and no other.
        Assert.Equal(vsCommandStatus.vsCommandStatusEnabled Or vsCommandStatus.vsCommandStatusSupported, Status(CommandName, vsCommandStatusTextWanted.vsCommandStatusTextWantedNone))
    End Sub

    <Fact>
    Public Sub OtherNamesAreUnsupportedAndATextRequestLeavesTheStatus()
        ' Seeded with Enabled, so the assert below shows that the unknown name overwrote the
        ' status rather than leaving it.
        Dim passed As vsCommandStatus = vsCommandStatus.vsCommandStatusEnabled
        target.QueryStatus("Beta2ModifyDefaultOptionsAddIn.Connect.Other", vsCommandStatusTextWanted.vsCommandStatusTextWantedNone, passed, Nothing)
        Assert.Equal(vsCommandStatus.vsCommandStatusUnsupported, passed)
        Assert.Equal(vsCommandStatus.vsCommandStatusUnsupported, Status(CommandName, vsCommandStatusTextWanted.vsCommandStatusTextWantedName))
    End Sub

    <Fact>
    Public Sub RunningTheCommandOpensTheDialogModally()
        NewInstallFolder()
        Assert.True(Run())
        Assert.True(Opened)
        Assert.True(OpenedModal)
    End Sub

    <Fact>
    Public Sub OtherNamesAndOptionsAreNotHandled()
        NewInstallFolder()
        ' Exec clears Opened on each call, so each check covers only the call just before it.
        Assert.False(Exec("Beta2ModifyDefaultOptionsAddIn.Connect.Other", vsCommandExecOption.vsCommandExecOptionDoDefault))
        Assert.False(Opened)
        Assert.False(Exec(CommandName, vsCommandExecOption.vsCommandExecOptionPromptUser))
        Assert.False(Opened)
    End Sub
End Class
