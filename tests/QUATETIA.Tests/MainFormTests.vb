<Collection("FileSync")>
Public Class MainFormTests

    <Fact>
    Public Sub ProgramStartOpensMainFormWithSignInAndAttachmentControls()
        ' OnCreateMainForm and MainForm are Protected: the program's start calls them from the base class.
        Dim application = Global.QUATETIA.My.Application
        Dim hidden = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        application.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(application, Nothing)
        Dim form = CType(application.GetType().GetProperty("MainForm", hidden).GetValue(application), MainForm)
        ' The start path sets up the default instance from My.Forms, not a separate form.
        Assert.Same(Global.QUATETIA.My.Forms.MainForm, form)

        form.Show()
        Try
            Assert.True(form.Visible)
            ' Control.Visible reports true only once the form itself is shown, which is why Show
            ' comes first.
            For Each control As Control In New Control() {form.txtUserID, form.txtPassword, form.btnLogin, form.lblStatus, form.dgvFiles, form.txtCaseType, form.txtCCCCodes, form.txtProdKinds, form.btnAttachments, form.dgvAttachments}
                Assert.True(control.Visible, control.Name)
            Next
            Assert.Equal("*"c, form.txtPassword.PasswordChar)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AttachmentButtonShowsTheRowsOfTheThreeLookups()
        Using form As New MainForm()
            form.Show()
            form.txtCaseType.Text = "01"
            form.txtCCCCodes.Text = "8471300000"
            form.txtProdKinds.Text = "A1"

            form.btnAttachments.PerformClick()

            ' The order follows btnAttachments_Click: the case type's own rows first, then the
            ' rows merged from the code lookup and the kind lookup.
            Assert.Equal({"01/01 申請書 01", "01/02 切結書 01", "02/01 型式試驗報告 01", "02/02 產品照片 01"}, FileSettingTests.Rows(CType(form.dgvAttachments.DataSource, DataTable)))
            ' The count leaves out the empty new-row line that the grid adds when it allows adding
            ' rows.
            Assert.Equal(4, form.dgvAttachments.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        End Using
    End Sub

    <Fact>
    Public Sub SignInListsTheUsersFilesOrSaysWhyNot()
        Using form As New MainForm()
            form.Show()
            form.txtUserID.Text = "A123456789"
            form.txtPassword.Text = "secret"

            form.btnLogin.PerformClick()

            Dim files = CType(form.dgvFiles.DataSource, DataTable)
            Assert.Equal({"application.pdf", "report.pdf"}, files.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("filerealname"))))
            Assert.Equal("Signed in as A123456789: 2 file(s).", form.lblStatus.Text)

            form.txtPassword.Text = "pass2"
            form.btnLogin.PerformClick()

            ' The click handler clears DataSource before it signs in, and a refused sign-in leaves
            ' it empty.
            Assert.Null(form.dgvFiles.DataSource)
            Assert.Equal("Sign-in refused: wrong user ID or password.", form.lblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnreachableServiceShowsOnTheStatusLine()
        Dim settings = Global.QUATETIA.My.MySettings.Default
        Dim serviceUrl = settings.TBFPAP_WebReference_FileSyncWebService
        Dim closed As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        ' Port 0 lets the system pick a free port, and stopping the listener leaves nothing on it,
        ' so the connection is refused and the handler's WebException branch runs.
        closed.Start()
        settings("TBFPAP_WebReference_FileSyncWebService") = "http://localhost:" & CType(closed.LocalEndpoint, Net.IPEndPoint).Port & "/FileSyncService/FileSyncWebService.asmx"
        closed.Stop()
        Try
            Using form As New MainForm()
                form.Show()
                form.txtUserID.Text = "A123456789"
                form.txtPassword.Text = "secret"

                form.btnLogin.PerformClick()

                Assert.StartsWith("The FileSync service could not be reached: ", form.lblStatus.Text)
                Assert.Null(form.dgvFiles.DataSource)
            End Using
        Finally
            ' My.Settings.Default is shared with the other tests, so the address is put back even
            ' when an assertion fails.
            settings("TBFPAP_WebReference_FileSyncWebService") = serviceUrl
        End Try
    End Sub

End Class
