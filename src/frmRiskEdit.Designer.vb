Partial Class frmRiskEdit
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
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.tb_minprob = New System.Windows.Forms.TextBox()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.ddb_month = New System.Windows.Forms.ComboBox()
		Me.b_cancel = New System.Windows.Forms.Button()
		Me.b_run = New System.Windows.Forms.Button()
		Me.tb_dmc = New System.Windows.Forms.TextBox()
		Me.tb_ndays = New System.Windows.Forms.TextBox()
		Me.tb_day = New System.Windows.Forms.TextBox()
		Me.tb_year = New System.Windows.Forms.TextBox()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'tb_minprob
		'
		Me.tb_minprob.AcceptsReturn = True
		Me.tb_minprob.AutoSize = False
		Me.tb_minprob.BackColor = System.Drawing.SystemColors.Window
		Me.tb_minprob.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tb_minprob.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tb_minprob.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tb_minprob.Location = New System.Drawing.Point(248, 80)
		Me.tb_minprob.MaxLength = 0
		Me.tb_minprob.Name = "tb_minprob"
		Me.tb_minprob.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tb_minprob.Size = New System.Drawing.Size(81, 22)
		Me.tb_minprob.TabIndex = 6
		Me.tb_minprob.Text = ""
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(184, 72)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(64, 41)
		Me.Label9.TabIndex = 15
		Me.Label9.Text = "Minimum Probability Shown (%)"
		'
		'ddb_month
		'
		Me.ddb_month.BackColor = System.Drawing.SystemColors.Window
		Me.ddb_month.Cursor = System.Windows.Forms.Cursors.Default
		Me.ddb_month.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ddb_month.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ddb_month.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ddb_month.Location = New System.Drawing.Point(80, 48)
		Me.ddb_month.Name = "ddb_month"
		Me.ddb_month.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ddb_month.Size = New System.Drawing.Size(81, 21)
		Me.ddb_month.TabIndex = 1
		'
		'b_cancel
		'
		Me.b_cancel.BackColor = System.Drawing.SystemColors.Control
		Me.b_cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.b_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.b_cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.b_cancel.Location = New System.Drawing.Point(216, 128)
		Me.b_cancel.Name = "b_cancel"
		Me.b_cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.b_cancel.Size = New System.Drawing.Size(81, 25)
		Me.b_cancel.TabIndex = 8
		Me.b_cancel.Text = "&Cancel"
		'
		'b_run
		'
		Me.b_run.BackColor = System.Drawing.SystemColors.Control
		Me.b_run.Cursor = System.Windows.Forms.Cursors.Default
		Me.b_run.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.b_run.ForeColor = System.Drawing.SystemColors.ControlText
		Me.b_run.Location = New System.Drawing.Point(104, 128)
		Me.b_run.Name = "b_run"
		Me.b_run.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.b_run.Size = New System.Drawing.Size(81, 25)
		Me.b_run.TabIndex = 7
		Me.b_run.Text = "Run"
		'
		'tb_dmc
		'
		Me.tb_dmc.AcceptsReturn = True
		Me.tb_dmc.AutoSize = False
		Me.tb_dmc.BackColor = System.Drawing.SystemColors.Window
		Me.tb_dmc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tb_dmc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tb_dmc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tb_dmc.Location = New System.Drawing.Point(248, 48)
		Me.tb_dmc.MaxLength = 0
		Me.tb_dmc.Name = "tb_dmc"
		Me.tb_dmc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tb_dmc.Size = New System.Drawing.Size(81, 22)
		Me.tb_dmc.TabIndex = 5
		Me.tb_dmc.Text = ""
		'
		'tb_ndays
		'
		Me.tb_ndays.AcceptsReturn = True
		Me.tb_ndays.AutoSize = False
		Me.tb_ndays.BackColor = System.Drawing.SystemColors.Window
		Me.tb_ndays.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tb_ndays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tb_ndays.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tb_ndays.Location = New System.Drawing.Point(248, 16)
		Me.tb_ndays.MaxLength = 0
		Me.tb_ndays.Name = "tb_ndays"
		Me.tb_ndays.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tb_ndays.Size = New System.Drawing.Size(81, 22)
		Me.tb_ndays.TabIndex = 3
		Me.tb_ndays.Text = ""
		'
		'tb_day
		'
		Me.tb_day.AcceptsReturn = True
		Me.tb_day.AutoSize = False
		Me.tb_day.BackColor = System.Drawing.SystemColors.Window
		Me.tb_day.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tb_day.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tb_day.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tb_day.Location = New System.Drawing.Point(80, 80)
		Me.tb_day.MaxLength = 0
		Me.tb_day.Name = "tb_day"
		Me.tb_day.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tb_day.Size = New System.Drawing.Size(81, 22)
		Me.tb_day.TabIndex = 2
		Me.tb_day.Text = ""
		'
		'tb_year
		'
		Me.tb_year.AcceptsReturn = True
		Me.tb_year.AutoSize = False
		Me.tb_year.BackColor = System.Drawing.SystemColors.Window
		Me.tb_year.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tb_year.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tb_year.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tb_year.Location = New System.Drawing.Point(80, 16)
		Me.tb_year.MaxLength = 0
		Me.tb_year.Name = "tb_year"
		Me.tb_year.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tb_year.Size = New System.Drawing.Size(81, 22)
		Me.tb_year.TabIndex = 0
		Me.tb_year.Text = ""
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(184, 48)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(56, 16)
		Me.Label6.TabIndex = 14
		Me.Label6.Text = "DMC"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(184, 16)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(48, 25)
		Me.Label4.TabIndex = 12
		Me.Label4.Text = "Number of Days"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(16, 80)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(41, 17)
		Me.Label3.TabIndex = 11
		Me.Label3.Text = "Day"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(16, 48)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(41, 17)
		Me.Label2.TabIndex = 10
		Me.Label2.Text = "Month"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(16, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(41, 17)
		Me.Label1.TabIndex = 9
		Me.Label1.Text = "Year"
		'
		'frmRiskEdit
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(348, 162)
		Me.Controls.Add(ddb_month)
		Me.Controls.Add(b_cancel)
		Me.Controls.Add(b_run)
		Me.Controls.Add(tb_minprob)
		Me.Controls.Add(tb_dmc)
		Me.Controls.Add(tb_ndays)
		Me.Controls.Add(tb_day)
		Me.Controls.Add(tb_year)
		Me.Controls.Add(Label9)
		Me.Controls.Add(Label6)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label2)
		Me.Controls.Add(Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(97, 134)
		Me.Name = "frmRiskEdit"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Probable Threats (risk.ini)"
		Me.ResumeLayout(False)

	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents ddb_month As System.Windows.Forms.ComboBox
	Public WithEvents b_cancel As System.Windows.Forms.Button
	Public WithEvents b_run As System.Windows.Forms.Button
	Public WithEvents tb_minprob As System.Windows.Forms.TextBox
	Public WithEvents tb_dmc As System.Windows.Forms.TextBox
	Public WithEvents tb_ndays As System.Windows.Forms.TextBox
	Public WithEvents tb_day As System.Windows.Forms.TextBox
	Public WithEvents tb_year As System.Windows.Forms.TextBox
#End Region
End Class
