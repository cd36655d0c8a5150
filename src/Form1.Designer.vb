<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    Friend WithEvents pnlHeader As Panel
    Friend WithEvents picAppIcon As PictureBox
    Friend WithEvents lblAppName As Label
    Friend WithEvents lblAppDesc As Label
    Friend WithEvents pnlDivider As Panel
    Friend WithEvents grpMain As GroupBox
    Friend WithEvents btnAbout As Button
    Friend WithEvents statusStrip1 As StatusStrip
    Friend WithEvents lblStatusText As ToolStripStatusLabel
    Friend WithEvents lblVersionStrip As ToolStripStatusLabel
    Friend WithEvents txtHost As TextBox
    Friend WithEvents btnPing As Button
    Friend WithEvents txtOutput As TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.picAppIcon = New System.Windows.Forms.PictureBox()
        Me.lblAppName = New System.Windows.Forms.Label()
        Me.lblAppDesc = New System.Windows.Forms.Label()
        Me.pnlDivider = New System.Windows.Forms.Panel()
        Me.grpMain = New System.Windows.Forms.GroupBox()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.statusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblStatusText = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblVersionStrip = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtHost = New System.Windows.Forms.TextBox()
        Me.btnPing = New System.Windows.Forms.Button()
        Me.txtOutput = New System.Windows.Forms.TextBox()
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 476)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ping Utility"
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Windows.Forms.Application.ExecutablePath)
        '
        'txtHost
        '
        Me.txtHost.Location = New System.Drawing.Point(15, 29)
        Me.txtHost.Size = New System.Drawing.Size(260, 26)
        Me.txtHost.Text = "google.com"
        '
        'btnPing
        '
        Me.btnPing.Location = New System.Drawing.Point(285, 28)
        Me.btnPing.Size = New System.Drawing.Size(80, 28)
        Me.btnPing.Text = "Ping x4"
        '
        'txtOutput
        '
        Me.txtOutput.Location = New System.Drawing.Point(15, 64)
        Me.txtOutput.Size = New System.Drawing.Size(350, 230)
        Me.txtOutput.Multiline = True
        Me.txtOutput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOutput.Font = New System.Drawing.Font("Consolas", 9.0!)
        Me.txtOutput.ReadOnly = True
        '
        'pnlHeader
        '
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Size = New System.Drawing.Size(380, 60)
        Me.pnlHeader.BackColor = System.Drawing.Color.White
        '
        'picAppIcon
        '
        Me.picAppIcon.Location = New System.Drawing.Point(12, 14)
        Me.picAppIcon.Size = New System.Drawing.Size(32, 32)
        Me.picAppIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'lblAppName
        '
        Me.lblAppName.AutoSize = False
        Me.lblAppName.Location = New System.Drawing.Point(54, 10)
        Me.lblAppName.Size = New System.Drawing.Size(314, 20)
        Me.lblAppName.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblAppName.Text = "Ping Utility"
        '
        'lblAppDesc
        '
        Me.lblAppDesc.AutoSize = False
        Me.lblAppDesc.Location = New System.Drawing.Point(54, 32)
        Me.lblAppDesc.Size = New System.Drawing.Size(314, 20)
        Me.lblAppDesc.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblAppDesc.ForeColor = System.Drawing.Color.DimGray
        Me.lblAppDesc.Text = "A classic four-ping connectivity test with round-trip..."
        '
        'Controls.Add to pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.picAppIcon)
        Me.pnlHeader.Controls.Add(Me.lblAppName)
        Me.pnlHeader.Controls.Add(Me.lblAppDesc)
        '
        'pnlDivider
        '
        Me.pnlDivider.Location = New System.Drawing.Point(0, 60)
        Me.pnlDivider.Size = New System.Drawing.Size(380, 1)
        Me.pnlDivider.BackColor = System.Drawing.Color.Gainsboro
        '
        'grpMain
        '
        Me.grpMain.Location = New System.Drawing.Point(12, 74)
        Me.grpMain.Size = New System.Drawing.Size(368, 334)
        Me.grpMain.Text = "Ping Utility Details"
        Me.grpMain.Controls.Add(Me.txtHost)
        Me.grpMain.Controls.Add(Me.btnPing)
        Me.grpMain.Controls.Add(Me.txtOutput)
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(293, 416)
        Me.btnAbout.Size = New System.Drawing.Size(75, 28)
        Me.btnAbout.Text = "About"
        '
        'statusStrip1
        '
        Me.statusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatusText, Me.lblVersionStrip})
        '
        'lblStatusText
        '
        Me.lblStatusText.Text = "Ready"
        Me.lblStatusText.Spring = True
        Me.lblStatusText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVersionStrip
        '
        Me.lblVersionStrip.Text = "v2.0"
        '
        'Form1 Controls.Add
        '
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.grpMain)
        Me.Controls.Add(Me.pnlDivider)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.statusStrip1)
    End Sub

End Class
