<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents picAppIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lblAppName As System.Windows.Forms.Label
    Friend WithEvents lblAppDesc As System.Windows.Forms.Label
    Friend WithEvents pnlDivider As System.Windows.Forms.Panel
    Friend WithEvents grpMain As System.Windows.Forms.GroupBox
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents statusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblStatusText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblVersionStrip As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents chkDarkMode As System.Windows.Forms.CheckBox
    Friend WithEvents chkClassicMenu As System.Windows.Forms.CheckBox
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnRestartExplorer As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()

        ' Allocate resources
        pnlHeader = New System.Windows.Forms.Panel()
        picAppIcon = New System.Windows.Forms.PictureBox()
        lblAppName = New System.Windows.Forms.Label()
        lblAppDesc = New System.Windows.Forms.Label()
        pnlDivider = New System.Windows.Forms.Panel()
        grpMain = New System.Windows.Forms.GroupBox()
        btnAbout = New System.Windows.Forms.Button()
        statusStrip1 = New System.Windows.Forms.StatusStrip()
        lblStatusText = New System.Windows.Forms.ToolStripStatusLabel()
        lblVersionStrip = New System.Windows.Forms.ToolStripStatusLabel()

        chkDarkMode = New System.Windows.Forms.CheckBox()
        chkClassicMenu = New System.Windows.Forms.CheckBox()
        btnApply = New System.Windows.Forms.Button()
        btnRestartExplorer = New System.Windows.Forms.Button()
        lblStatus = New System.Windows.Forms.Label()

        'Form1
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 396)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rectify11 - Theme Fixer"

        'Form icon taken from the executable
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Windows.Forms.Application.ExecutablePath)

        ' Checkboxes & Buttons
        chkDarkMode.Location = New System.Drawing.Point(15, 29)
        chkDarkMode.AutoSize = True
        chkDarkMode.Text = "Force consistent Dark Mode (Apps + System)"

        chkClassicMenu.Location = New System.Drawing.Point(15, 64)
        chkClassicMenu.AutoSize = True
        chkClassicMenu.Text = "Restore classic full right-click context menu (Win11)"

        btnApply.Location = New System.Drawing.Point(15, 104)
        btnApply.Size = New System.Drawing.Size(345, 34)
        btnApply.Text = "Apply Fixes"

        btnRestartExplorer.Location = New System.Drawing.Point(15, 146)
        btnRestartExplorer.Size = New System.Drawing.Size(345, 30)
        btnRestartExplorer.Text = "Restart Explorer Now"

        lblStatus.AutoSize = False
        lblStatus.Location = New System.Drawing.Point(15, 186)
        lblStatus.Size = New System.Drawing.Size(345, 40)
        lblStatus.Text = "Ready."

        ' pnlHeader
        pnlHeader.Location = New System.Drawing.Point(0, 0)
        pnlHeader.Size = New System.Drawing.Size(380, 60)
        pnlHeader.BackColor = System.Drawing.Color.White

        ' picAppIcon
        picAppIcon.Location = New System.Drawing.Point(12, 14)
        picAppIcon.Size = New System.Drawing.Size(32, 32)
        picAppIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage

        ' lblAppName
        lblAppName.AutoSize = False
        lblAppName.Location = New System.Drawing.Point(54, 10)
        lblAppName.Size = New System.Drawing.Size(314, 20)
        lblAppName.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        lblAppName.Text = "Rectify11"

        ' lblAppDesc
        lblAppDesc.AutoSize = False
        lblAppDesc.Location = New System.Drawing.Point(54, 32)
        lblAppDesc.Size = New System.Drawing.Size(314, 20)
        lblAppDesc.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        lblAppDesc.ForeColor = System.Drawing.Color.DimGray
        lblAppDesc.Text = "Forces consistent dark mode and restores the classic full..."

        pnlHeader.Controls.Add(picAppIcon)
        pnlHeader.Controls.Add(lblAppName)
        pnlHeader.Controls.Add(lblAppDesc)

        ' pnlDivider
        pnlDivider.Location = New System.Drawing.Point(0, 60)
        pnlDivider.Size = New System.Drawing.Size(380, 1)
        pnlDivider.BackColor = System.Drawing.Color.Gainsboro

        ' grpMain
        grpMain.Location = New System.Drawing.Point(12, 74)
        grpMain.Size = New System.Drawing.Size(368, 254)
        grpMain.Text = "Rectify11 Details"
        grpMain.Controls.Add(chkDarkMode)
        grpMain.Controls.Add(chkClassicMenu)
        grpMain.Controls.Add(btnApply)
        grpMain.Controls.Add(btnRestartExplorer)
        grpMain.Controls.Add(lblStatus)

        ' btnAbout
        btnAbout.Location = New System.Drawing.Point(293, 336)
        btnAbout.Size = New System.Drawing.Size(75, 28)
        btnAbout.Text = "About"

        ' statusStrip1
        statusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {lblStatusText, lblVersionStrip})

        ' lblStatusText
        lblStatusText.Text = "Ready"
        lblStatusText.Spring = True
        lblStatusText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        ' lblVersionStrip
        lblVersionStrip.Text = "v2.0"

        Me.Controls.Add(btnAbout)
        Me.Controls.Add(grpMain)
        Me.Controls.Add(pnlDivider)
        Me.Controls.Add(pnlHeader)
        Me.Controls.Add(statusStrip1)
    End Sub

End Class
