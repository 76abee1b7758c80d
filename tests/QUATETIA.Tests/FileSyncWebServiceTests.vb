' The tests share the FileSync stand-in, My.Settings and |DataDirectory|: one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The FileSync service stand-in on the address that the tests' app.config gives the client.</summary>
<CollectionDefinition("FileSync")>
Public Class FileSyncServiceFixture
    Implements ICollectionFixture(Of FileSyncServiceFixture), IDisposable

    Private ReadOnly server As New FileSyncService.FileSyncServer("http://localhost:18421/FileSyncService/", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FileSyncData.xml"))

    Public Sub New()
        ' Mono's settings provider reads only the entry assembly's .config, which a test AppDomain
        ' lacks: the settings of the tests' own app.config are handed on to My.Settings.
        Dim section = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/QUATETIA.My.MySettings"), Configuration.ClientSettingsSection)
        For Each setting As Configuration.SettingElement In section.Settings
            Global.QUATETIA.My.MySettings.Default(setting.Name) = setting.Value.ValueXml.InnerText
        Next
        ' Settings are copied before the server starts, so they are in place before any test in
        ' the collection runs.
        Me.server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Me.server.Dispose()
    End Sub
End Class

''' <summary>
''' xUnit builds the FileSync fixture once and shares it across every class in this collection.
''' </summary>
<Collection("FileSync")>
Public Class FileSyncWebServiceTests

    ''' <summary>
    ''' xUnit creates a new instance of the test class for each test, so every test starts with a
    ''' fresh client.
    ''' </summary>
    Private ReadOnly service As New FileSyncWebService()

    <Fact>
    Public Sub SignInHoldsOnlyForTheMatchingPassword()
        Assert.True(Me.service.LoginSystem("A123456789", "secret"))
        Assert.False(Me.service.LoginSystem("A123456789", "pass2"))
        Assert.False(Me.service.LoginSystem("Z000000000", "secret"))
    End Sub

    <Fact>
    Public Sub VersionOfAnAPName()
        Assert.Equal("1.0.3", Me.service.GetScalarQueryVersionByAPName("TBFPAP"))
        Assert.Null(Me.service.GetScalarQueryVersionByAPName("UNKNOWN"))
    End Sub

    <Fact>
    Public Sub DocTypes()
        Dim docTypes = Me.service.Getccm_DocType()
        Assert.Equal({"申請書", "型式試驗報告", "產品照片"}, docTypes.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("doctypename"))))
        Assert.Equal(2, docTypes.Rows(1)("doctype_id"))
    End Sub

    <Fact>
    Public Sub RegisteredFileIsFoundAndEachUpdateChangesIt()
        Assert.Equal(1, Me.service.InsertCcm_attachments("C0900", "manual.pdf", "pdf", "0", "T000000001", "PC09", "C:\QUATETIA\C0900", "FS01", "/files/C0900", "1", "0", Nothing, 2, "A1130900", "02", "87654321", "型式試驗報告"))
        Dim byUser = Me.service.GetFilesByUserID("T000000001")
        Assert.Equal(1, byUser.Rows.Count)
        Assert.True(IsDBNull(byUser.Rows(0)("filesize")))
        ' The insert returns only a count, so the new row's id is read back from the lookup.
        Dim id = CDec(byUser.Rows(0)("id"))
        Assert.Equal(id, CDec(Me.service.GetDataBycasenoAndseriesofcase("A1130900", "02").Rows.Cast(Of DataRow)().Single()("id")))
        Dim start As New Date(2026, 12, 15, 9, 30, 0)

        Assert.Equal(1, Me.service.UpdateQueryfileTransStartByID(start, id))
        Assert.Equal(1, Me.service.UpdateQueryupfileSizeByConditional(4096, id))
        ' Matches on the user, caseserialno, doctype_id 2 and filerealname given to the insert
        ' above.
        Assert.Equal(1, Me.service.UpdateUploadFlagByConditional("T000000001", "1", "C0900", 2, "manual.pdf"))
        Assert.Equal(1, Me.service.UpdatefileTransFlagByID(id))

        Dim file = Me.service.GetFilesByUserID("T000000001").Rows(0)
        Assert.Equal(start, CDate(file("fileTransStart")))
        Assert.Equal(4096, file("filesize"))
        Assert.Equal("1", file("uploadflag"))
        Assert.Equal("1", file("filetransflag"))
        ' An id with no row, or at 483 a doctype_id of 3 instead of 2, matches nothing and returns
        ' 0.
        Assert.Equal(0, Me.service.UpdateQueryfileTransStartByID(start, 9999))
        Assert.Equal(0, Me.service.UpdateQueryupfileSizeByConditional(1, 9999))
        Assert.Equal(0, Me.service.UpdateUploadFlagByConditional("T000000001", "1", "C0900", 3, "manual.pdf"))
        Assert.Equal(0, Me.service.UpdatefileTransFlagByID(9999))
    End Sub

    <Fact>
    Public Sub ServerSettingsAndSYS1001()
        Dim settings = Me.service.GetServerSettingByServerID("FS02")
        Assert.Equal("/archive", settings.Rows.Cast(Of DataRow)().Single()("ServerPath"))
        Assert.Equal(0, Me.service.GetServerSettingByServerID("FS99").Rows.Count)
        Assert.Equal({"01", "02"}, Me.service.GetDataBySYS1001().Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Code_ID"))))
    End Sub

    <Fact>
    Public Sub AsyncCompletedEventCarriesTheResult()
        Dim completed As New Threading.ManualResetEventSlim()
        Dim args As GetScalarQueryVersionByAPNameCompletedEventArgs = Nothing
        AddHandler Me.service.GetScalarQueryVersionByAPNameCompleted, Sub(sender, e)
                                                                          args = e
                                                                          completed.Set()
                                                                      End Sub
        Me.service.GetScalarQueryVersionByAPNameAsync("TBFPR1", "state")

        ' The 10-second wait keeps the test from hanging if the completed event never fires.
        Assert.True(completed.Wait(10000))
        Assert.Null(args.Error)
        Assert.Equal("state", args.UserState)
        Assert.Equal("2.1.0", args.Result)
    End Sub

    <Fact>
    Public Sub AsyncFaultArrivesInErrorAndResultThrows()
        Dim completed As New Threading.ManualResetEventSlim()
        Dim args As InsertCcm_attachmentsCompletedEventArgs = Nothing
        AddHandler Me.service.InsertCcm_attachmentsCompleted, Sub(sender, e)
                                                                  args = e
                                                                  completed.Set()
                                                              End Sub
        ' caseserialno is required by the service's data.
        Me.service.InsertCcm_attachmentsAsync(Nothing, "x.pdf", "pdf", "0", "T000000002", "PC01", "", "FS01", "", "1", "0", 1, 1, "A1130901", "01", "1", "申請書")

        Assert.True(completed.Wait(10000))
        Assert.IsType(Of Web.Services.Protocols.SoapException)(args.Error)
        ' AsyncCompletedEventArgs rethrows Error wrapped in a TargetInvocationException when
        ' Result is read.
        Assert.Throws(Of Reflection.TargetInvocationException)(Function() args.Result)
        ' The failed insert left no row behind for this user.
        Assert.Equal(0, Me.service.GetFilesByUserID("T000000002").Rows.Count)
    End Sub

    <Fact>
    Public Sub MovingToARemoteUrlSwitchesDefaultCredentialsOffUnlessACallerSetThem()
        Const Remote As String = "http://files.example.com/FileSyncService/FileSyncWebService.asmx"
        ' Only properties change here; no request goes to the remote address.
        Assert.True(Me.service.UseDefaultCredentials)
        Me.service.Url = Remote
        ' This client never set UseDefaultCredentials itself, so the new Url turns it off.
        Assert.False(Me.service.UseDefaultCredentials)

        Dim chosen As New FileSyncWebService()
        chosen.UseDefaultCredentials = True
        ' Set before the Url changed, the caller's choice is kept.
        chosen.Url = Remote
        Assert.True(chosen.UseDefaultCredentials)
    End Sub

End Class
