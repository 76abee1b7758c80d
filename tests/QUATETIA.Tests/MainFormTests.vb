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

End Class
