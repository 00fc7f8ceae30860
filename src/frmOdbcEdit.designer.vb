Partial Class frmOdbcEdit
	Inherits System.Windows.Forms.Form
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
	Public WithEvents Text13 As System.Windows.Forms.TextBox
	Public WithEvents Text12 As System.Windows.Forms.TextBox
	Public WithEvents Text11 As System.Windows.Forms.TextBox
	Public WithEvents Text10 As System.Windows.Forms.TextBox
	Public WithEvents Text9 As System.Windows.Forms.TextBox
	Public WithEvents Text8 As System.Windows.Forms.TextBox
	Public WithEvents Text7 As System.Windows.Forms.TextBox
	Public WithEvents Text6 As System.Windows.Forms.TextBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Text4 As System.Windows.Forms.TextBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents label14 As System.Windows.Forms.Label
	Public WithEvents Label145 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents t_date As System.Windows.Forms.TextBox
	Public WithEvents b_cancel As System.Windows.Forms.Button
	Public WithEvents b_save As System.Windows.Forms.Button
	Public WithEvents t_daily_query As System.Windows.Forms.TextBox
	Public WithEvents t_table As System.Windows.Forms.TextBox
	Public WithEvents t_database As System.Windows.Forms.TextBox
	Public WithEvents t_station_id As System.Windows.Forms.TextBox
	Public WithEvents t_annual_query As System.Windows.Forms.TextBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOdbcEdit))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.t_date = New System.Windows.Forms.TextBox
		Me.b_cancel = New System.Windows.Forms.Button
		Me.b_save = New System.Windows.Forms.Button
		Me.t_daily_query = New System.Windows.Forms.TextBox
		Me.Text13 = New System.Windows.Forms.TextBox
		Me.Text12 = New System.Windows.Forms.TextBox
		Me.Text11 = New System.Windows.Forms.TextBox
		Me.Text10 = New System.Windows.Forms.TextBox
		Me.Text9 = New System.Windows.Forms.TextBox
		Me.Text8 = New System.Windows.Forms.TextBox
		Me.Text7 = New System.Windows.Forms.TextBox
		Me.Text6 = New System.Windows.Forms.TextBox
		Me.Text5 = New System.Windows.Forms.TextBox
		Me.Text4 = New System.Windows.Forms.TextBox
		Me.Text3 = New System.Windows.Forms.TextBox
		Me.t_table = New System.Windows.Forms.TextBox
		Me.t_database = New System.Windows.Forms.TextBox
		Me.label14 = New System.Windows.Forms.Label
		Me.Label145 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.t_station_id = New System.Windows.Forms.TextBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.t_annual_query = New System.Windows.Forms.TextBox
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		't_date
		'
		Me.t_date.AcceptsReturn = True
		Me.t_date.AutoSize = False
		Me.t_date.BackColor = System.Drawing.SystemColors.Window
		Me.t_date.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.t_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.t_date.ForeColor = System.Drawing.SystemColors.WindowText
		Me.t_date.Location = New System.Drawing.Point(368, 304)
		Me.t_date.MaxLength = 0
		Me.t_date.Name = "t_date"
		Me.t_date.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.t_date.Size = New System.Drawing.Size(136, 20)
		Me.t_date.TabIndex = 32
		Me.t_date.Text = ""
		'
		'b_cancel
		'
		Me.b_cancel.BackColor = System.Drawing.SystemColors.Control
		Me.b_cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.b_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.b_cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.b_cancel.Location = New System.Drawing.Point(144, 332)
		Me.b_cancel.Name = "b_cancel"
		Me.b_cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.b_cancel.Size = New System.Drawing.Size(80, 24)
		Me.b_cancel.TabIndex = 29
		Me.b_cancel.Text = "Cancel"
		'
		'b_save
		'
		Me.b_save.BackColor = System.Drawing.SystemColors.Control
		Me.b_save.Cursor = System.Windows.Forms.Cursors.Default
		Me.b_save.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.b_save.ForeColor = System.Drawing.SystemColors.ControlText
		Me.b_save.Location = New System.Drawing.Point(48, 332)
		Me.b_save.Name = "b_save"
		Me.b_save.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.b_save.Size = New System.Drawing.Size(72, 24)
		Me.b_save.TabIndex = 28
		Me.b_save.Text = "Save"
		'
		't_daily_query
		'
		Me.t_daily_query.AutoSize = False
		Me.t_daily_query.BackColor = System.Drawing.SystemColors.Window
		Me.t_daily_query.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.t_daily_query.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.t_daily_query.ForeColor = System.Drawing.SystemColors.WindowText
		Me.t_daily_query.Location = New System.Drawing.Point(8, 256)
		Me.t_daily_query.MaxLength = 0
		Me.t_daily_query.Multiline = True
		Me.t_daily_query.Name = "t_daily_query"
		Me.t_daily_query.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.t_daily_query.Size = New System.Drawing.Size(252, 48)
		Me.t_daily_query.TabIndex = 27
		Me.t_daily_query.Text = ""
		'
		'Text13
		'
		Me.Text13.AcceptsReturn = True
		Me.Text13.AutoSize = False
		Me.Text13.BackColor = System.Drawing.SystemColors.Window
		Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text13.Location = New System.Drawing.Point(368, 272)
		Me.Text13.MaxLength = 0
		Me.Text13.Name = "Text13"
		Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text13.Size = New System.Drawing.Size(136, 20)
		Me.Text13.TabIndex = 25
		Me.Text13.Text = ""
		'
		'Text12
		'
		Me.Text12.AcceptsReturn = True
		Me.Text12.AutoSize = False
		Me.Text12.BackColor = System.Drawing.SystemColors.Window
		Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text12.Location = New System.Drawing.Point(368, 248)
		Me.Text12.MaxLength = 0
		Me.Text12.Name = "Text12"
		Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text12.Size = New System.Drawing.Size(136, 20)
		Me.Text12.TabIndex = 23
		Me.Text12.Text = ""
		'
		'Text11
		'
		Me.Text11.AcceptsReturn = True
		Me.Text11.AutoSize = False
		Me.Text11.BackColor = System.Drawing.SystemColors.Window
		Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text11.Location = New System.Drawing.Point(368, 224)
		Me.Text11.MaxLength = 0
		Me.Text11.Name = "Text11"
		Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text11.Size = New System.Drawing.Size(136, 20)
		Me.Text11.TabIndex = 21
		Me.Text11.Text = ""
		'
		'Text10
		'
		Me.Text10.AcceptsReturn = True
		Me.Text10.AutoSize = False
		Me.Text10.BackColor = System.Drawing.SystemColors.Window
		Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.Location = New System.Drawing.Point(368, 200)
		Me.Text10.MaxLength = 0
		Me.Text10.Name = "Text10"
		Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text10.Size = New System.Drawing.Size(136, 20)
		Me.Text10.TabIndex = 19
		Me.Text10.Text = ""
		'
		'Text9
		'
		Me.Text9.AcceptsReturn = True
		Me.Text9.AutoSize = False
		Me.Text9.BackColor = System.Drawing.SystemColors.Window
		Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.Location = New System.Drawing.Point(368, 176)
		Me.Text9.MaxLength = 0
		Me.Text9.Name = "Text9"
		Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text9.Size = New System.Drawing.Size(136, 20)
		Me.Text9.TabIndex = 17
		Me.Text9.Text = ""
		'
		'Text8
		'
		Me.Text8.AcceptsReturn = True
		Me.Text8.AutoSize = False
		Me.Text8.BackColor = System.Drawing.SystemColors.Window
		Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text8.Location = New System.Drawing.Point(368, 152)
		Me.Text8.MaxLength = 0
		Me.Text8.Name = "Text8"
		Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text8.Size = New System.Drawing.Size(136, 20)
		Me.Text8.TabIndex = 15
		Me.Text8.Text = ""
		'
		'Text7
		'
		Me.Text7.AcceptsReturn = True
		Me.Text7.AutoSize = False
		Me.Text7.BackColor = System.Drawing.SystemColors.Window
		Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.Location = New System.Drawing.Point(368, 120)
		Me.Text7.MaxLength = 0
		Me.Text7.Name = "Text7"
		Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text7.Size = New System.Drawing.Size(136, 20)
		Me.Text7.TabIndex = 13
		Me.Text7.Text = ""
		'
		'Text6
		'
		Me.Text6.AcceptsReturn = True
		Me.Text6.AutoSize = False
		Me.Text6.BackColor = System.Drawing.SystemColors.Window
		Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.Location = New System.Drawing.Point(368, 96)
		Me.Text6.MaxLength = 0
		Me.Text6.Name = "Text6"
		Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text6.Size = New System.Drawing.Size(136, 20)
		Me.Text6.TabIndex = 11
		Me.Text6.Text = ""
		'
		'Text5
		'
		Me.Text5.AcceptsReturn = True
		Me.Text5.AutoSize = False
		Me.Text5.BackColor = System.Drawing.SystemColors.Window
		Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.Location = New System.Drawing.Point(368, 72)
		Me.Text5.MaxLength = 0
		Me.Text5.Name = "Text5"
		Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text5.Size = New System.Drawing.Size(136, 20)
		Me.Text5.TabIndex = 9
		Me.Text5.Text = ""
		'
		'Text4
		'
		Me.Text4.AcceptsReturn = True
		Me.Text4.AutoSize = False
		Me.Text4.BackColor = System.Drawing.SystemColors.Window
		Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.Location = New System.Drawing.Point(368, 48)
		Me.Text4.MaxLength = 0
		Me.Text4.Name = "Text4"
		Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text4.Size = New System.Drawing.Size(136, 20)
		Me.Text4.TabIndex = 7
		Me.Text4.Text = ""
		'
		'Text3
		'
		Me.Text3.AcceptsReturn = True
		Me.Text3.AutoSize = False
		Me.Text3.BackColor = System.Drawing.SystemColors.Window
		Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.Location = New System.Drawing.Point(368, 24)
		Me.Text3.MaxLength = 0
		Me.Text3.Name = "Text3"
		Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text3.Size = New System.Drawing.Size(136, 20)
		Me.Text3.TabIndex = 5
		Me.Text3.Text = ""
		'
		't_table
		'
		Me.t_table.AcceptsReturn = True
		Me.t_table.AutoSize = False
		Me.t_table.BackColor = System.Drawing.SystemColors.Window
		Me.t_table.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.t_table.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.t_table.ForeColor = System.Drawing.SystemColors.WindowText
		Me.t_table.Location = New System.Drawing.Point(84, 36)
		Me.t_table.MaxLength = 0
		Me.t_table.Name = "t_table"
		Me.t_table.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.t_table.Size = New System.Drawing.Size(176, 20)
		Me.t_table.TabIndex = 3
		Me.t_table.Text = ""
		'
		't_database
		'
		Me.t_database.AcceptsReturn = True
		Me.t_database.AutoSize = False
		Me.t_database.BackColor = System.Drawing.SystemColors.Window
		Me.t_database.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.t_database.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.t_database.ForeColor = System.Drawing.SystemColors.WindowText
		Me.t_database.Location = New System.Drawing.Point(84, 12)
		Me.t_database.MaxLength = 0
		Me.t_database.Name = "t_database"
		Me.t_database.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.t_database.Size = New System.Drawing.Size(176, 20)
		Me.t_database.TabIndex = 1
		Me.t_database.Text = ""
		'
		'label14
		'
		Me.label14.BackColor = System.Drawing.SystemColors.Control
		Me.label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label14.Location = New System.Drawing.Point(288, 308)
		Me.label14.Name = "label14"
		Me.label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.label14.Size = New System.Drawing.Size(65, 17)
		Me.label14.TabIndex = 31
		Me.label14.Text = "Date"
		'
		'Label145
		'
		Me.Label145.BackColor = System.Drawing.SystemColors.Control
		Me.Label145.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label145.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label145.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label145.Location = New System.Drawing.Point(8, 216)
		Me.Label145.Name = "Label145"
		Me.Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label145.Size = New System.Drawing.Size(252, 16)
		Me.Label145.TabIndex = 26
		Me.Label145.Text = "Daily weather SQL query"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(288, 276)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(33, 17)
		Me.Label13.TabIndex = 24
		Me.Label13.Text = "FWI"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(288, 252)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(49, 17)
		Me.Label12.TabIndex = 22
		Me.Label12.Text = "BUI"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(288, 228)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(41, 17)
		Me.Label11.TabIndex = 20
		Me.Label11.Text = "ISI"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(288, 204)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(41, 17)
		Me.Label10.TabIndex = 18
		Me.Label10.Text = "DC"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(288, 180)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(57, 17)
		Me.Label9.TabIndex = 16
		Me.Label9.Text = "DMC"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(288, 156)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(72, 17)
		Me.Label8.TabIndex = 14
		Me.Label8.Text = "FFMC"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(288, 124)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(97, 17)
		Me.Label7.TabIndex = 12
		Me.Label7.Text = "Precipitation"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(288, 100)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(97, 17)
		Me.Label6.TabIndex = 10
		Me.Label6.Text = "Wind Direction"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(288, 76)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(89, 17)
		Me.Label5.TabIndex = 8
		Me.Label5.Text = "Wind Speed"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(288, 52)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(57, 17)
		Me.Label4.TabIndex = 6
		Me.Label4.Text = "Humidity"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(288, 28)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(76, 20)
		Me.Label3.TabIndex = 4
		Me.Label3.Text = "Temperature"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(8, 40)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(72, 16)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "Table Name"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(8, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(72, 16)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Data Source"
		'
		'Label16
		'
		Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.Location = New System.Drawing.Point(288, 332)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(76, 20)
		Me.Label16.TabIndex = 34
		Me.Label16.Text = "Station ID"
		'
		't_station_id
		'
		Me.t_station_id.AcceptsReturn = True
		Me.t_station_id.AutoSize = False
		Me.t_station_id.BackColor = System.Drawing.SystemColors.Window
		Me.t_station_id.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.t_station_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.t_station_id.ForeColor = System.Drawing.SystemColors.WindowText
		Me.t_station_id.Location = New System.Drawing.Point(368, 328)
		Me.t_station_id.MaxLength = 0
		Me.t_station_id.Name = "t_station_id"
		Me.t_station_id.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.t_station_id.Size = New System.Drawing.Size(136, 20)
		Me.t_station_id.TabIndex = 35
		Me.t_station_id.Text = ""
		'
		'GroupBox1
		'
		Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.Location = New System.Drawing.Point(276, 4)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(240, 356)
		Me.GroupBox1.TabIndex = 36
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Field Names"
		'
		't_annual_query
		'
		Me.t_annual_query.AutoSize = False
		Me.t_annual_query.BackColor = System.Drawing.SystemColors.Window
		Me.t_annual_query.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.t_annual_query.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.t_annual_query.ForeColor = System.Drawing.SystemColors.WindowText
		Me.t_annual_query.Location = New System.Drawing.Point(8, 140)
		Me.t_annual_query.MaxLength = 0
		Me.t_annual_query.Multiline = True
		Me.t_annual_query.Name = "t_annual_query"
		Me.t_annual_query.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.t_annual_query.Size = New System.Drawing.Size(252, 48)
		Me.t_annual_query.TabIndex = 37
		Me.t_annual_query.Text = ""
		'
		'Label15
		'
		Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.Location = New System.Drawing.Point(8, 84)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(252, 16)
		Me.Label15.TabIndex = 38
		Me.Label15.Text = "Station annual weather SQL query"
		'
		'Label17
		'
		Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.Location = New System.Drawing.Point(8, 104)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(252, 32)
		Me.Label17.TabIndex = 39
		Me.Label17.Text = "(e.g. where date between insertstartdatehere and insertenddatehere and stn = '" & _
		"insertstationidhere')"
		'
		'Label18
		'
		Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.Location = New System.Drawing.Point(8, 236)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(252, 16)
		Me.Label18.TabIndex = 40
		Me.Label18.Text = "(e.g. where date = insertdatehere)"
		'
		'frmOdbcEdit
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(524, 365)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.t_annual_query)
		Me.Controls.Add(Me.t_station_id)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.t_date)
		Me.Controls.Add(Me.Text13)
		Me.Controls.Add(Me.Text12)
		Me.Controls.Add(Me.Text11)
		Me.Controls.Add(Me.Text10)
		Me.Controls.Add(Me.Text9)
		Me.Controls.Add(Me.Text8)
		Me.Controls.Add(Me.Text7)
		Me.Controls.Add(Me.Text6)
		Me.Controls.Add(Me.Text5)
		Me.Controls.Add(Me.Text4)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.label14)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.b_cancel)
		Me.Controls.Add(Me.b_save)
		Me.Controls.Add(Me.t_daily_query)
		Me.Controls.Add(Me.t_table)
		Me.Controls.Add(Me.t_database)
		Me.Controls.Add(Me.Label145)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.GroupBox1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(99, 137)
		Me.Name = "frmOdbcEdit"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Database Parameters (odbc.ini)"
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
