<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lblAppName As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblDeveloper As System.Windows.Forms.Label
    Friend WithEvents lnkDeveloperWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents lnkWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.picIcon = New System.Windows.Forms.PictureBox()
        Me.lblAppName = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.lblDeveloper = New System.Windows.Forms.Label()
        Me.lnkDeveloperWebsite = New System.Windows.Forms.LinkLabel()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.lnkWebsite = New System.Windows.Forms.LinkLabel()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 330)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About Rectify11"
        '
        'picIcon
        '
        Me.picIcon.Location = New System.Drawing.Point(136, 16)
        Me.picIcon.Size = New System.Drawing.Size(48, 48)
        Me.picIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'lblAppName
        '
        Me.lblAppName.AutoSize = False
        Me.lblAppName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAppName.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblAppName.Location = New System.Drawing.Point(10, 70)
        Me.lblAppName.Size = New System.Drawing.Size(300, 24)
        Me.lblAppName.Text = "Rectify11"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = False
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVersion.ForeColor = System.Drawing.Color.DimGray
        Me.lblVersion.Location = New System.Drawing.Point(10, 94)
        Me.lblVersion.Size = New System.Drawing.Size(300, 18)
        Me.lblVersion.Text = "Version 2.0"
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = False
        Me.lblDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDescription.Location = New System.Drawing.Point(20, 120)
        Me.lblDescription.Size = New System.Drawing.Size(280, 44)
        Me.lblDescription.Text = "Forces consistent dark mode and restores the classic full right-click context men" &
    "u on Windows 11."
        '
        'lblDeveloper
        '
        Me.lblDeveloper.AutoSize = False
        Me.lblDeveloper.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDeveloper.Location = New System.Drawing.Point(10, 172)
        Me.lblDeveloper.Size = New System.Drawing.Size(300, 18)
        Me.lblDeveloper.Text = "Developed by Jordan Ellis"
        '
        'lnkDeveloperWebsite
        '
        Me.lnkDeveloperWebsite.AutoSize = False
        Me.lnkDeveloperWebsite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkDeveloperWebsite.Location = New System.Drawing.Point(10, 192)
        Me.lnkDeveloperWebsite.Size = New System.Drawing.Size(300, 18)
        Me.lnkDeveloperWebsite.Text = "jordanellis.example"
        Me.lnkDeveloperWebsite.LinkColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(145, Byte), Integer))
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = False
        Me.lblCompany.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCompany.Font = New System.Drawing.Font("Segoe UI", 8.5!, System.Drawing.FontStyle.Bold)
        Me.lblCompany.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.lblCompany.Location = New System.Drawing.Point(10, 216)
        Me.lblCompany.Size = New System.Drawing.Size(300, 18)
        Me.lblCompany.Text = "Brightfield Freeware"
        '
        'lnkWebsite
        '
        Me.lnkWebsite.AutoSize = False
        Me.lnkWebsite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkWebsite.Location = New System.Drawing.Point(10, 236)
        Me.lnkWebsite.Size = New System.Drawing.Size(300, 18)
        Me.lnkWebsite.Text = "brightfield.example"
        Me.lnkWebsite.LinkColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(145, Byte), Integer))
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = False
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCopyright.ForeColor = System.Drawing.Color.DimGray
        Me.lblCopyright.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.lblCopyright.Location = New System.Drawing.Point(10, 262)
        Me.lblCopyright.Size = New System.Drawing.Size(300, 32)
        Me.lblCopyright.Text = "© 2004-2026 Brightfield Technologies LLP." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Brightfield Freeware."
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(120, 296)
        Me.btnOK.Size = New System.Drawing.Size(80, 26)
        Me.btnOK.Text = "OK"
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        '
        'AboutBox
        '
        Me.Controls.Add(Me.picIcon)
        Me.Controls.Add(Me.lblAppName)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.lblDeveloper)
        Me.Controls.Add(Me.lnkDeveloperWebsite)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.lnkWebsite)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.btnOK)
        Me.AcceptButton = Me.btnOK
    End Sub

End Class
