<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblUserID = New System.Windows.Forms.Label()
        Me.txtUserID = New System.Windows.Forms.TextBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.btnLogin = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.dgvFiles = New System.Windows.Forms.DataGridView()
        Me.lblCaseType = New System.Windows.Forms.Label()
        Me.txtCaseType = New System.Windows.Forms.TextBox()
        Me.lblCCCCodes = New System.Windows.Forms.Label()
        Me.txtCCCCodes = New System.Windows.Forms.TextBox()
        Me.lblProdKinds = New System.Windows.Forms.Label()
        Me.txtProdKinds = New System.Windows.Forms.TextBox()
        Me.btnAttachments = New System.Windows.Forms.Button()
        Me.dgvAttachments = New System.Windows.Forms.DataGridView()
        CType(Me.dgvFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblUserID
        '
        Me.lblUserID.Location = New System.Drawing.Point(12, 15)
        Me.lblUserID.Name = "lblUserID"
        Me.lblUserID.Size = New System.Drawing.Size(60, 20)
        Me.lblUserID.Text = "User ID"
        '
        'txtUserID
        '
        Me.txtUserID.Location = New System.Drawing.Point(80, 12)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.Size = New System.Drawing.Size(110, 22)
        Me.txtUserID.TabIndex = 0
        '
        'lblPassword
        '
        Me.lblPassword.Location = New System.Drawing.Point(205, 15)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(70, 20)
        Me.lblPassword.Text = "Password"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(280, 12)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(110, 22)
        Me.txtPassword.TabIndex = 1
        '
        'btnLogin
        '
        Me.btnLogin.Location = New System.Drawing.Point(405, 10)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(90, 26)
        Me.btnLogin.TabIndex = 2
        Me.btnLogin.Text = "Sign in"
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(12, 42)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(740, 20)
        '
        'dgvFiles
        '
        Me.dgvFiles.Location = New System.Drawing.Point(12, 65)
        Me.dgvFiles.Name = "dgvFiles"
        Me.dgvFiles.ReadOnly = True
        Me.dgvFiles.Size = New System.Drawing.Size(740, 200)
        Me.dgvFiles.TabIndex = 3
        '
        'lblCaseType
        '
        Me.lblCaseType.Location = New System.Drawing.Point(12, 285)
        Me.lblCaseType.Name = "lblCaseType"
        Me.lblCaseType.Size = New System.Drawing.Size(70, 20)
        Me.lblCaseType.Text = "Case type"
        '
        'txtCaseType
        '
        Me.txtCaseType.Location = New System.Drawing.Point(85, 282)
        Me.txtCaseType.Name = "txtCaseType"
        Me.txtCaseType.Size = New System.Drawing.Size(50, 22)
        Me.txtCaseType.TabIndex = 4
        '
        'lblCCCCodes
        '
        Me.lblCCCCodes.Location = New System.Drawing.Point(150, 285)
        Me.lblCCCCodes.Name = "lblCCCCodes"
        Me.lblCCCCodes.Size = New System.Drawing.Size(75, 20)
        Me.lblCCCCodes.Text = "CCC codes"
        '
        'txtCCCCodes
        '
        Me.txtCCCCodes.Location = New System.Drawing.Point(230, 282)
        Me.txtCCCCodes.Name = "txtCCCCodes"
        Me.txtCCCCodes.Size = New System.Drawing.Size(150, 22)
        Me.txtCCCCodes.TabIndex = 5
        '
        'lblProdKinds
        '
        Me.lblProdKinds.Location = New System.Drawing.Point(395, 285)
        Me.lblProdKinds.Name = "lblProdKinds"
        Me.lblProdKinds.Size = New System.Drawing.Size(95, 20)
        Me.lblProdKinds.Text = "Product kinds"
        '
        'txtProdKinds
        '
        Me.txtProdKinds.Location = New System.Drawing.Point(495, 282)
        Me.txtProdKinds.Name = "txtProdKinds"
        Me.txtProdKinds.Size = New System.Drawing.Size(100, 22)
        Me.txtProdKinds.TabIndex = 6
        '
        'btnAttachments
        '
        Me.btnAttachments.Location = New System.Drawing.Point(607, 280)
        Me.btnAttachments.Name = "btnAttachments"
        Me.btnAttachments.Size = New System.Drawing.Size(145, 26)
        Me.btnAttachments.TabIndex = 7
        Me.btnAttachments.Text = "Required attachments"
        '
        'dgvAttachments
        '
        Me.dgvAttachments.Location = New System.Drawing.Point(12, 312)
        Me.dgvAttachments.Name = "dgvAttachments"
        Me.dgvAttachments.ReadOnly = True
        Me.dgvAttachments.Size = New System.Drawing.Size(740, 230)
        Me.dgvAttachments.TabIndex = 8
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(764, 554)
        Me.Controls.Add(Me.lblUserID)
        Me.Controls.Add(Me.txtUserID)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.dgvFiles)
        Me.Controls.Add(Me.lblCaseType)
        Me.Controls.Add(Me.txtCaseType)
        Me.Controls.Add(Me.lblCCCCodes)
        Me.Controls.Add(Me.txtCCCCodes)
        Me.Controls.Add(Me.lblProdKinds)
        Me.Controls.Add(Me.txtProdKinds)
        Me.Controls.Add(Me.btnAttachments)
        Me.Controls.Add(Me.dgvAttachments)
        Me.Name = "MainForm"
        Me.Text = "QUATETIA"
        CType(Me.dgvFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblUserID As System.Windows.Forms.Label
    Friend WithEvents txtUserID As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnLogin As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents dgvFiles As System.Windows.Forms.DataGridView
    Friend WithEvents lblCaseType As System.Windows.Forms.Label
    Friend WithEvents txtCaseType As System.Windows.Forms.TextBox
    Friend WithEvents lblCCCCodes As System.Windows.Forms.Label
    Friend WithEvents txtCCCCodes As System.Windows.Forms.TextBox
    Friend WithEvents lblProdKinds As System.Windows.Forms.Label
    Friend WithEvents txtProdKinds As System.Windows.Forms.TextBox
    Friend WithEvents btnAttachments As System.Windows.Forms.Button
    Friend WithEvents dgvAttachments As System.Windows.Forms.DataGridView
End Class
