Option Strict Off
Option Explicit On
Partial Class frmPfasEdit
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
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
	Public WithEvents Years As System.Windows.Forms.CheckBox
	Public WithEvents Tabular As System.Windows.Forms.RadioButton
	Public WithEvents Hourly As System.Windows.Forms.RadioButton
	Public WithEvents Equilibrium As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Text4 As System.Windows.Forms.TextBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Cancel As System.Windows.Forms.Button
	Public WithEvents Save As System.Windows.Forms.Button
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents cb_logfile As System.Windows.Forms.CheckBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Years = New System.Windows.Forms.CheckBox
		Me.Tabular = New System.Windows.Forms.RadioButton
		Me.Hourly = New System.Windows.Forms.RadioButton
		Me.Equilibrium = New System.Windows.Forms.RadioButton
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Text4 = New System.Windows.Forms.TextBox
		Me.Text5 = New System.Windows.Forms.TextBox
		Me.Cancel = New System.Windows.Forms.Button
		Me.Save = New System.Windows.Forms.Button
		Me.Text3 = New System.Windows.Forms.TextBox
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.cb_logfile = New System.Windows.Forms.CheckBox
		Me.SuspendLayout()
		'
		'Years
		'
		Me.Years.BackColor = System.Drawing.SystemColors.Control
		Me.Years.Cursor = System.Windows.Forms.Cursors.Default
		Me.Years.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Years.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Years.Location = New System.Drawing.Point(28, 196)
		Me.Years.Name = "Years"
		Me.Years.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Years.Size = New System.Drawing.Size(176, 17)
		Me.Years.TabIndex = 6
		Me.Years.Text = "Weighted by number of years"
		'
		'Tabular
		'
		Me.Tabular.BackColor = System.Drawing.SystemColors.Control
		Me.Tabular.Cursor = System.Windows.Forms.Cursors.Default
		Me.Tabular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Tabular.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Tabular.Location = New System.Drawing.Point(20, 308)
		Me.Tabular.Name = "Tabular"
		Me.Tabular.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Tabular.Size = New System.Drawing.Size(128, 17)
		Me.Tabular.TabIndex = 10
		Me.Tabular.TabStop = True
		Me.Tabular.Text = "Diurnal (BDL)"
		'
		'Hourly
		'
		Me.Hourly.BackColor = System.Drawing.SystemColors.Control
		Me.Hourly.Cursor = System.Windows.Forms.Cursors.Default
		Me.Hourly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Hourly.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Hourly.Location = New System.Drawing.Point(20, 288)
		Me.Hourly.Name = "Hourly"
		Me.Hourly.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Hourly.Size = New System.Drawing.Size(128, 17)
		Me.Hourly.TabIndex = 9
		Me.Hourly.TabStop = True
		Me.Hourly.Text = "Hourly (CVW)"
		'
		'Equilibrium
		'
		Me.Equilibrium.BackColor = System.Drawing.SystemColors.Control
		Me.Equilibrium.Cursor = System.Windows.Forms.Cursors.Default
		Me.Equilibrium.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Equilibrium.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Equilibrium.Location = New System.Drawing.Point(20, 268)
		Me.Equilibrium.Name = "Equilibrium"
		Me.Equilibrium.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Equilibrium.Size = New System.Drawing.Size(128, 17)
		Me.Equilibrium.TabIndex = 8
		Me.Equilibrium.TabStop = True
		Me.Equilibrium.Text = "Equilibrium (EMC)"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(12, 252)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(204, 80)
		Me.Frame1.TabIndex = 7
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Diurnal Model"
		'
		'Text4
		'
		Me.Text4.AcceptsReturn = True
		Me.Text4.AutoSize = False
		Me.Text4.BackColor = System.Drawing.SystemColors.Window
		Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.Location = New System.Drawing.Point(144, 120)
		Me.Text4.MaxLength = 0
		Me.Text4.Name = "Text4"
		Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text4.Size = New System.Drawing.Size(72, 22)
		Me.Text4.TabIndex = 4
		Me.Text4.Text = ""
		'
		'Text5
		'
		Me.Text5.AcceptsReturn = True
		Me.Text5.AutoSize = False
		Me.Text5.BackColor = System.Drawing.SystemColors.Window
		Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.Location = New System.Drawing.Point(144, 156)
		Me.Text5.MaxLength = 0
		Me.Text5.Name = "Text5"
		Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text5.Size = New System.Drawing.Size(72, 22)
		Me.Text5.TabIndex = 5
		Me.Text5.Text = ""
		'
		'Cancel
		'
		Me.Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cancel.Location = New System.Drawing.Point(124, 344)
		Me.Cancel.Name = "Cancel"
		Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cancel.Size = New System.Drawing.Size(76, 24)
		Me.Cancel.TabIndex = 16
		Me.Cancel.Text = "&Cancel"
		'
		'Save
		'
		Me.Save.BackColor = System.Drawing.SystemColors.Control
		Me.Save.Cursor = System.Windows.Forms.Cursors.Default
		Me.Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Save.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Save.Location = New System.Drawing.Point(32, 344)
		Me.Save.Name = "Save"
		Me.Save.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Save.Size = New System.Drawing.Size(76, 24)
		Me.Save.TabIndex = 15
		Me.Save.Text = "&Save"
		'
		'Text3
		'
		Me.Text3.AcceptsReturn = True
		Me.Text3.AutoSize = False
		Me.Text3.BackColor = System.Drawing.SystemColors.Window
		Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.Location = New System.Drawing.Point(144, 84)
		Me.Text3.MaxLength = 0
		Me.Text3.Name = "Text3"
		Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text3.Size = New System.Drawing.Size(72, 22)
		Me.Text3.TabIndex = 2
		Me.Text3.Text = ""
		'
		'Text2
		'
		Me.Text2.AcceptsReturn = True
		Me.Text2.AutoSize = False
		Me.Text2.BackColor = System.Drawing.SystemColors.Window
		Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.Location = New System.Drawing.Point(144, 48)
		Me.Text2.MaxLength = 0
		Me.Text2.Name = "Text2"
		Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text2.Size = New System.Drawing.Size(72, 22)
		Me.Text2.TabIndex = 1
		Me.Text2.Text = ""
		'
		'Text1
		'
		Me.Text1.AcceptsReturn = True
		Me.Text1.AutoSize = False
		Me.Text1.BackColor = System.Drawing.SystemColors.Window
		Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.Location = New System.Drawing.Point(144, 12)
		Me.Text1.MaxLength = 0
		Me.Text1.Name = "Text1"
		Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text1.Size = New System.Drawing.Size(72, 22)
		Me.Text1.TabIndex = 0
		Me.Text1.Text = ""
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(12, 124)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(104, 17)
		Me.Label4.TabIndex = 13
		Me.Label4.Text = "Interpolation power"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(12, 160)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(121, 17)
		Me.Label3.TabIndex = 14
		Me.Label3.Text = "Minimum years of data"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(12, 84)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(128, 28)
		Me.Label6.TabIndex = 12
		Me.Label6.Text = "Min wind speed factor            (Wmin/Wavg)"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(12, 48)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(128, 28)
		Me.Label5.TabIndex = 11
		Me.Label5.Text = "Max wind speed factor          (Wmax/Wavg)"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(12, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(120, 17)
		Me.Label1.TabIndex = 3
		Me.Label1.Text = "DMC of extinction"
		'
		'cb_logfile
		'
		Me.cb_logfile.BackColor = System.Drawing.SystemColors.Control
		Me.cb_logfile.Cursor = System.Windows.Forms.Cursors.Default
		Me.cb_logfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cb_logfile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cb_logfile.Location = New System.Drawing.Point(28, 220)
		Me.cb_logfile.Name = "cb_logfile"
		Me.cb_logfile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cb_logfile.Size = New System.Drawing.Size(176, 17)
		Me.cb_logfile.TabIndex = 17
		Me.cb_logfile.Text = "Log file"
		'
		'frmPfasEdit
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(228, 378)
		Me.Controls.Add(Me.cb_logfile)
		Me.Controls.Add(Me.Years)
		Me.Controls.Add(Me.Tabular)
		Me.Controls.Add(Me.Hourly)
		Me.Controls.Add(Me.Equilibrium)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Text4)
		Me.Controls.Add(Me.Text5)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Cancel)
		Me.Controls.Add(Me.Save)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(96, 140)
		Me.Name = "frmPfasEdit"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Analysis Parameters (pfas.ini)"
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
