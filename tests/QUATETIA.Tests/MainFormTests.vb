<Collection("TBFPDB")>
Public Class MainFormTests

    <Fact>
    Public Sub ProgramStartOpensMainFormWithSignInAndAttachmentControls()
        ' OnCreateMainForm and MainForm are Protected: the program's start calls them from the base class.
        Dim application = Global.QUATETIA.My.Application
        Dim hidden = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        application.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(application, Nothing)
        Dim form = CType(application.GetType().GetProperty("MainForm", hidden).GetValue(application), MainForm)
        Assert.Same(Global.QUATETIA.My.Forms.MainForm, form)

        form.Show()
        Try
            Assert.True(form.Visible)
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

            Assert.Equal({"01/01 申請書 01", "01/02 切結書 01", "02/01 型式試驗報告 01", "02/02 產品照片 01"}, FileSettingTests.Rows(CType(form.dgvAttachments.DataSource, DataTable)))
            Assert.Equal(4, form.dgvAttachments.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        End Using
    End Sub

End Class
