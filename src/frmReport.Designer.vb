<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmReport
#Region "Windows Form Designer generated code "
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing AndAlso Not components Is Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.b_close = New System.Windows.Forms.Button
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		Me.b_close.BackColor = System.Drawing.SystemColors.Control
		Me.b_close.Cursor = System.Windows.Forms.Cursors.Default
		Me.b_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.b_close.ForeColor = System.Drawing.SystemColors.ControlText
		Me.b_close.Location = New System.Drawing.Point(312, 432)
		Me.b_close.Name = "b_close"
		Me.b_close.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.b_close.Size = New System.Drawing.Size(81, 24)
		Me.b_close.TabIndex = 44
		Me.b_close.Text = "&Close"
		Me.TextBox1.AcceptsReturn = True
		Me.TextBox1.AcceptsTab = True
		Me.TextBox1.AutoSize = False
		Me.TextBox1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox1.Location = New System.Drawing.Point(8, 8)
		Me.TextBox1.Multiline = True
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.TextBox1.Size = New System.Drawing.Size(624, 416)
		Me.TextBox1.TabIndex = 45
		Me.TextBox1.Text = "Hear ye, hear ye:"
		Me.AutoScaleBaseSize = New System.Drawing.Size(4, 11)
		Me.ClientSize = New System.Drawing.Size(642, 466)
		Me.Controls.Add(TextBox1)
		Me.Controls.Add(b_close)
		Me.Font = New System.Drawing.Font("Vrinda", 8!)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(95, 133)
		Me.Name = "frmReport"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "PFAS Report"
		Me.ResumeLayout(False)
	End Sub
	Public WithEvents b_close As System.Windows.Forms.Button
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
#End Region 
End Class
