Option Strict Off
Option Explicit On
Partial Class FrmAutoReversePotSpeed
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents CmdExampleRun As System.Windows.Forms.Button
	Public WithEvents TxtCommandsSent As System.Windows.Forms.TextBox
	Public WithEvents LblCommandsSent As System.Windows.Forms.Label
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ToolTip1.Active = True
        Me.CmdExampleRun = New System.Windows.Forms.Button()
        Me.TxtCommandsSent = New System.Windows.Forms.TextBox()
        Me.LblCommandsSent = New System.Windows.Forms.Label()
        Me.Text = "AutoReverse with Potentiometer Set Speed"
        Me.ClientSize = New System.Drawing.Size(385, 343)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "FrmAutoReversePotSpeed"
        Me.CmdExampleRun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CmdExampleRun.Text = "Run Example"
        Me.CmdExampleRun.Size = New System.Drawing.Size(105, 33)
        Me.CmdExampleRun.Location = New System.Drawing.Point(128, 16)
        Me.CmdExampleRun.TabIndex = 1
        Me.CmdExampleRun.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdExampleRun.BackColor = System.Drawing.SystemColors.Control
        Me.CmdExampleRun.CausesValidation = True
        Me.CmdExampleRun.Enabled = True
        Me.CmdExampleRun.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdExampleRun.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdExampleRun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdExampleRun.TabStop = True
        Me.CmdExampleRun.Name = "CmdExampleRun"
        Me.TxtCommandsSent.AutoSize = False
        Me.TxtCommandsSent.Size = New System.Drawing.Size(369, 241)
        Me.TxtCommandsSent.Location = New System.Drawing.Point(8, 96)
        Me.TxtCommandsSent.Multiline = True
        Me.TxtCommandsSent.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtCommandsSent.WordWrap = False
        Me.TxtCommandsSent.TabIndex = 0
        Me.TxtCommandsSent.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCommandsSent.AcceptsReturn = True
        Me.TxtCommandsSent.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TxtCommandsSent.BackColor = System.Drawing.SystemColors.Window
        Me.TxtCommandsSent.CausesValidation = True
        Me.TxtCommandsSent.Enabled = True
        Me.TxtCommandsSent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtCommandsSent.HideSelection = True
        Me.TxtCommandsSent.ReadOnly = False
        Me.TxtCommandsSent.MaxLength = 0
        Me.TxtCommandsSent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtCommandsSent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtCommandsSent.TabStop = True
        Me.TxtCommandsSent.Visible = True
        Me.TxtCommandsSent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TxtCommandsSent.Name = "TxtCommandsSent"
        Me.LblCommandsSent.Text = "Commands Sent to VXM"
        Me.LblCommandsSent.Size = New System.Drawing.Size(137, 17)
        Me.LblCommandsSent.Location = New System.Drawing.Point(8, 80)
        Me.LblCommandsSent.TabIndex = 2
        Me.LblCommandsSent.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCommandsSent.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.LblCommandsSent.BackColor = System.Drawing.SystemColors.Control
        Me.LblCommandsSent.Enabled = True
        Me.LblCommandsSent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCommandsSent.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblCommandsSent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblCommandsSent.UseMnemonic = True
        Me.LblCommandsSent.Visible = True
        Me.LblCommandsSent.AutoSize = False
        Me.LblCommandsSent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LblCommandsSent.Name = "LblCommandsSent"
        Me.Controls.Add(CmdExampleRun)
        Me.Controls.Add(TxtCommandsSent)
        Me.Controls.Add(LblCommandsSent)
    End Sub
#End Region 
End Class
