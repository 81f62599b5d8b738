<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainScreen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.btnList = New System.Windows.Forms.Button()
        Me.lstFiles = New System.Windows.Forms.ListBox()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(12, 15)
        Me.lblEmail.Size = New System.Drawing.Size(70, 20)
        Me.lblEmail.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(90, 12)
        Me.txtEmail.Size = New System.Drawing.Size(280, 20)
        '
        'lblPassword
        '
        Me.lblPassword.Location = New System.Drawing.Point(12, 41)
        Me.lblPassword.Size = New System.Drawing.Size(70, 20)
        Me.lblPassword.Text = "Password"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(90, 38)
        Me.txtPassword.Size = New System.Drawing.Size(280, 20)
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'btnList
        '
        Me.btnList.Location = New System.Drawing.Point(90, 64)
        Me.btnList.Size = New System.Drawing.Size(135, 25)
        Me.btnList.Text = "List software"
        '
        'lstFiles
        '
        Me.lstFiles.DisplayMember = "ProductName"
        Me.lstFiles.Location = New System.Drawing.Point(12, 95)
        Me.lstFiles.Size = New System.Drawing.Size(358, 160)
        '
        'btnDownload
        '
        Me.btnDownload.Location = New System.Drawing.Point(235, 261)
        Me.btnDownload.Size = New System.Drawing.Size(135, 25)
        Me.btnDownload.Text = "Download"
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(12, 292)
        Me.lblStatus.Size = New System.Drawing.Size(358, 40)
        '
        'MainScreen
        '
        Me.ClientSize = New System.Drawing.Size(382, 340)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.btnList)
        Me.Controls.Add(Me.lstFiles)
        Me.Controls.Add(Me.btnDownload)
        Me.Controls.Add(Me.lblStatus)
        Me.Text = "InstallBootstrapper"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnList As System.Windows.Forms.Button
    Friend WithEvents lstFiles As System.Windows.Forms.ListBox
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label
End Class
