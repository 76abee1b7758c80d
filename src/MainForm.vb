Public Class MainForm

    ''' <summary>
    ''' Signs in to the FileSync service and lists the user's files. A refused sign-in or a
    ''' service that cannot be reached is told on the status line.
    ''' </summary>
    Private Sub btnLogin_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLogin.Click
        Me.dgvFiles.DataSource = Nothing
        Try
            Using service As New WebReference.FileSyncWebService()
                If service.LoginSystem(Me.txtUserID.Text, Me.txtPassword.Text) Then
                    Dim files As DataTable = service.GetFilesByUserID(Me.txtUserID.Text)
                    Me.dgvFiles.DataSource = files
                    Me.lblStatus.Text = "Signed in as " & Me.txtUserID.Text & ": " & files.Rows.Count & " file(s)."
                Else
                    Me.lblStatus.Text = "Sign-in refused: wrong user ID or password."
                End If
            End Using
        Catch ex As System.Net.WebException
            Me.lblStatus.Text = "The FileSync service could not be reached: " & ex.Message
        Catch ex As System.Web.Services.Protocols.SoapException
            Me.lblStatus.Text = "The FileSync service failed: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Shows the required attachments of the case type: the Setup_Type '0' rows, then those
    ''' matched by the CCC codes and by the product kinds. A failed lookup is told on the status line.
    ''' </summary>
    Private Sub btnAttachments_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAttachments.Click
        Dim caseType As String = Me.txtCaseType.Text
        Me.dgvAttachments.DataSource = Nothing
        Try
            Dim attachments As DataTable = ModuleDATA.FileSetting.GetDataBySetup_Type3(caseType)
            attachments.Merge(ModuleDATA.FileSetting.GetDataBySetup_Type1(caseType, Me.txtCCCCodes.Text))
            attachments.Merge(ModuleDATA.FileSetting.GetDataBySetup_Type2(caseType, Me.txtProdKinds.Text))
            Me.dgvAttachments.DataSource = attachments
        Catch ex As Exception
            Me.lblStatus.Text = "The attachment lookup failed: " & ex.Message
        End Try
    End Sub

End Class
