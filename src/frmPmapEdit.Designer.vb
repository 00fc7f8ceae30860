Partial Class frmPmapEdit
#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.tb_pmin = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cb_reverse = New System.Windows.Forms.CheckBox
        Me.ddb_month = New System.Windows.Forms.ComboBox
        Me.b_run = New System.Windows.Forms.Button
        Me.b_cancel = New System.Windows.Forms.Button
        Me.tb_dmc = New System.Windows.Forms.TextBox
        Me.tb_ndays = New System.Windows.Forms.TextBox
        Me.tb_day = New System.Windows.Forms.TextBox
        Me.tb_year = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tb_size = New System.Windows.Forms.TextBox
        Me.tb_latitude = New System.Windows.Forms.TextBox
        Me.tb_longitude = New System.Windows.Forms.TextBox
        Me.l_size = New System.Windows.Forms.Label
        Me.l_latitude = New System.Windows.Forms.Label
        Me.l_longitude = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.b_trim_units = New System.Windows.Forms.Button
        Me.tb_trim_mapext = New System.Windows.Forms.TextBox
        Me.rb_trim_mapext = New System.Windows.Forms.RadioButton
        Me.rb_exist_mapext = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.rb_use_loc = New System.Windows.Forms.RadioButton
        Me.rb_use_igngrid = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'tb_pmin
        '
        Me.tb_pmin.AcceptsReturn = True
        Me.tb_pmin.AutoSize = False
        Me.tb_pmin.BackColor = System.Drawing.SystemColors.Window
        Me.tb_pmin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_pmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_pmin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_pmin.Location = New System.Drawing.Point(312, 96)
        Me.tb_pmin.MaxLength = 0
        Me.tb_pmin.Name = "tb_pmin"
        Me.tb_pmin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_pmin.Size = New System.Drawing.Size(64, 20)
        Me.tb_pmin.TabIndex = 8
        Me.tb_pmin.Text = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(208, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(88, 32)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Minimum Probability (%)"
        '
        'cb_reverse
        '
        Me.cb_reverse.BackColor = System.Drawing.SystemColors.Control
        Me.cb_reverse.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_reverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_reverse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cb_reverse.Location = New System.Drawing.Point(216, 280)
        Me.cb_reverse.Name = "cb_reverse"
        Me.cb_reverse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_reverse.Size = New System.Drawing.Size(136, 25)
        Me.cb_reverse.TabIndex = 23
        Me.cb_reverse.Text = "Reverse Direction"
        '
        'ddb_month
        '
        Me.ddb_month.BackColor = System.Drawing.SystemColors.Window
        Me.ddb_month.Cursor = System.Windows.Forms.Cursors.Default
        Me.ddb_month.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddb_month.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddb_month.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ddb_month.Location = New System.Drawing.Point(88, 64)
        Me.ddb_month.Name = "ddb_month"
        Me.ddb_month.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ddb_month.Size = New System.Drawing.Size(72, 21)
        Me.ddb_month.TabIndex = 1
        '
        'b_run
        '
        Me.b_run.BackColor = System.Drawing.SystemColors.Control
        Me.b_run.Cursor = System.Windows.Forms.Cursors.Default
        Me.b_run.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_run.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b_run.Location = New System.Drawing.Point(96, 328)
        Me.b_run.Name = "b_run"
        Me.b_run.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b_run.Size = New System.Drawing.Size(81, 24)
        Me.b_run.TabIndex = 10
        Me.b_run.Text = "Run"
        '
        'b_cancel
        '
        Me.b_cancel.BackColor = System.Drawing.SystemColors.Control
        Me.b_cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.b_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b_cancel.Location = New System.Drawing.Point(200, 328)
        Me.b_cancel.Name = "b_cancel"
        Me.b_cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b_cancel.Size = New System.Drawing.Size(81, 24)
        Me.b_cancel.TabIndex = 11
        Me.b_cancel.Text = "&Cancel"
        '
        'tb_dmc
        '
        Me.tb_dmc.AcceptsReturn = True
        Me.tb_dmc.AutoSize = False
        Me.tb_dmc.BackColor = System.Drawing.SystemColors.Window
        Me.tb_dmc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_dmc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_dmc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_dmc.Location = New System.Drawing.Point(312, 64)
        Me.tb_dmc.MaxLength = 0
        Me.tb_dmc.Name = "tb_dmc"
        Me.tb_dmc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_dmc.Size = New System.Drawing.Size(64, 20)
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
        Me.tb_ndays.Location = New System.Drawing.Point(312, 32)
        Me.tb_ndays.MaxLength = 0
        Me.tb_ndays.Name = "tb_ndays"
        Me.tb_ndays.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_ndays.Size = New System.Drawing.Size(64, 20)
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
        Me.tb_day.Location = New System.Drawing.Point(88, 96)
        Me.tb_day.MaxLength = 0
        Me.tb_day.Name = "tb_day"
        Me.tb_day.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_day.Size = New System.Drawing.Size(72, 20)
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
        Me.tb_year.Location = New System.Drawing.Point(88, 32)
        Me.tb_year.MaxLength = 0
        Me.tb_year.Name = "tb_year"
        Me.tb_year.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_year.Size = New System.Drawing.Size(72, 20)
        Me.tb_year.TabIndex = 0
        Me.tb_year.Text = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(208, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(64, 17)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "DMC"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(208, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Number of Days"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(24, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(41, 17)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Day"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(24, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(41, 17)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Month"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(24, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(41, 17)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Year"
        '
        'tb_size
        '
        Me.tb_size.AcceptsReturn = True
        Me.tb_size.AutoSize = False
        Me.tb_size.BackColor = System.Drawing.SystemColors.Window
        Me.tb_size.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_size.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_size.Location = New System.Drawing.Point(88, 280)
        Me.tb_size.MaxLength = 0
        Me.tb_size.Name = "tb_size"
        Me.tb_size.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_size.Size = New System.Drawing.Size(72, 20)
        Me.tb_size.TabIndex = 58
        Me.tb_size.Text = ""
        '
        'tb_latitude
        '
        Me.tb_latitude.AcceptsReturn = True
        Me.tb_latitude.AutoSize = False
        Me.tb_latitude.BackColor = System.Drawing.SystemColors.Window
        Me.tb_latitude.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_latitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_latitude.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_latitude.Location = New System.Drawing.Point(88, 216)
        Me.tb_latitude.MaxLength = 0
        Me.tb_latitude.Name = "tb_latitude"
        Me.tb_latitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_latitude.Size = New System.Drawing.Size(72, 20)
        Me.tb_latitude.TabIndex = 54
        Me.tb_latitude.Text = ""
        '
        'tb_longitude
        '
        Me.tb_longitude.AcceptsReturn = True
        Me.tb_longitude.AutoSize = False
        Me.tb_longitude.BackColor = System.Drawing.SystemColors.Window
        Me.tb_longitude.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_longitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_longitude.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_longitude.Location = New System.Drawing.Point(88, 248)
        Me.tb_longitude.MaxLength = 0
        Me.tb_longitude.Name = "tb_longitude"
        Me.tb_longitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_longitude.Size = New System.Drawing.Size(72, 20)
        Me.tb_longitude.TabIndex = 55
        Me.tb_longitude.Text = ""
        '
        'l_size
        '
        Me.l_size.BackColor = System.Drawing.SystemColors.Control
        Me.l_size.Cursor = System.Windows.Forms.Cursors.Default
        Me.l_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_size.ForeColor = System.Drawing.SystemColors.ControlText
        Me.l_size.Location = New System.Drawing.Point(32, 280)
        Me.l_size.Name = "l_size"
        Me.l_size.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.l_size.Size = New System.Drawing.Size(49, 17)
        Me.l_size.TabIndex = 59
        Me.l_size.Text = "Size (ha)"
        '
        'l_latitude
        '
        Me.l_latitude.BackColor = System.Drawing.SystemColors.Control
        Me.l_latitude.Cursor = System.Windows.Forms.Cursors.Default
        Me.l_latitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_latitude.ForeColor = System.Drawing.SystemColors.ControlText
        Me.l_latitude.Location = New System.Drawing.Point(32, 216)
        Me.l_latitude.Name = "l_latitude"
        Me.l_latitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.l_latitude.Size = New System.Drawing.Size(49, 17)
        Me.l_latitude.TabIndex = 56
        Me.l_latitude.Text = "Latitude"
        '
        'l_longitude
        '
        Me.l_longitude.BackColor = System.Drawing.SystemColors.Control
        Me.l_longitude.Cursor = System.Windows.Forms.Cursors.Default
        Me.l_longitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_longitude.ForeColor = System.Drawing.SystemColors.ControlText
        Me.l_longitude.Location = New System.Drawing.Point(32, 248)
        Me.l_longitude.Name = "l_longitude"
        Me.l_longitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.l_longitude.Size = New System.Drawing.Size(56, 17)
        Me.l_longitude.TabIndex = 57
        Me.l_longitude.Text = "Longitude"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.b_trim_units)
        Me.GroupBox5.Controls.Add(Me.tb_trim_mapext)
        Me.GroupBox5.Controls.Add(Me.rb_trim_mapext)
        Me.GroupBox5.Controls.Add(Me.rb_exist_mapext)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(192, 144)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 104)
        Me.GroupBox5.TabIndex = 60
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Map Extent"
        '
        'b_trim_units
        '
        Me.b_trim_units.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_trim_units.Location = New System.Drawing.Point(120, 72)
        Me.b_trim_units.Name = "b_trim_units"
        Me.b_trim_units.Size = New System.Drawing.Size(64, 20)
        Me.b_trim_units.TabIndex = 3
        Me.b_trim_units.Text = "meters"
        '
        'tb_trim_mapext
        '
        Me.tb_trim_mapext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_trim_mapext.Location = New System.Drawing.Point(48, 72)
        Me.tb_trim_mapext.Name = "tb_trim_mapext"
        Me.tb_trim_mapext.Size = New System.Drawing.Size(64, 20)
        Me.tb_trim_mapext.TabIndex = 2
        Me.tb_trim_mapext.Text = ""
        '
        'rb_trim_mapext
        '
        Me.rb_trim_mapext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_trim_mapext.Location = New System.Drawing.Point(16, 48)
        Me.rb_trim_mapext.Name = "rb_trim_mapext"
        Me.rb_trim_mapext.Size = New System.Drawing.Size(152, 24)
        Me.rb_trim_mapext.TabIndex = 1
        Me.rb_trim_mapext.Text = "Trim map extent to:"
        '
        'rb_exist_mapext
        '
        Me.rb_exist_mapext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_exist_mapext.Location = New System.Drawing.Point(16, 24)
        Me.rb_exist_mapext.Name = "rb_exist_mapext"
        Me.rb_exist_mapext.Size = New System.Drawing.Size(152, 24)
        Me.rb_exist_mapext.TabIndex = 0
        Me.rb_exist_mapext.Text = "Use existing map extent"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rb_use_loc)
        Me.GroupBox6.Controls.Add(Me.rb_use_igngrid)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(8, 144)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(168, 168)
        Me.GroupBox6.TabIndex = 61
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Ignition Location"
        '
        'rb_use_loc
        '
        Me.rb_use_loc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_use_loc.Location = New System.Drawing.Point(8, 48)
        Me.rb_use_loc.Name = "rb_use_loc"
        Me.rb_use_loc.Size = New System.Drawing.Size(144, 24)
        Me.rb_use_loc.TabIndex = 1
        Me.rb_use_loc.Text = "Use this location:"
        '
        'rb_use_igngrid
        '
        Me.rb_use_igngrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_use_igngrid.Location = New System.Drawing.Point(8, 24)
        Me.rb_use_igngrid.Name = "rb_use_igngrid"
        Me.rb_use_igngrid.Size = New System.Drawing.Size(152, 24)
        Me.rb_use_igngrid.TabIndex = 0
        Me.rb_use_igngrid.Text = "Use ignition grid"
        '
        'GroupBox1
        '
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(168, 120)
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ignition Time"
        '
        'GroupBox2
        '
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(192, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 120)
        Me.GroupBox2.TabIndex = 63
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Simulation"
        '
        'GroupBox3
        '
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(192, 264)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 48)
        Me.GroupBox3.TabIndex = 64
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Advanced"
        '
        'frmPmapEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(400, 365)
        Me.Controls.Add(Me.tb_size)
        Me.Controls.Add(Me.tb_latitude)
        Me.Controls.Add(Me.tb_longitude)
        Me.Controls.Add(Me.l_size)
        Me.Controls.Add(Me.l_latitude)
        Me.Controls.Add(Me.l_longitude)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.cb_reverse)
        Me.Controls.Add(Me.ddb_month)
        Me.Controls.Add(Me.b_run)
        Me.Controls.Add(Me.b_cancel)
        Me.Controls.Add(Me.tb_pmin)
        Me.Controls.Add(Me.tb_dmc)
        Me.Controls.Add(Me.tb_ndays)
        Me.Controls.Add(Me.tb_day)
        Me.Controls.Add(Me.tb_year)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(97, 135)
        Me.Name = "frmPmapEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Long-Range Fire Growth Model (sim.ini)"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents tb_size As System.Windows.Forms.TextBox
    Public WithEvents tb_latitude As System.Windows.Forms.TextBox
    Public WithEvents tb_longitude As System.Windows.Forms.TextBox
    Public WithEvents l_size As System.Windows.Forms.Label
    Public WithEvents l_latitude As System.Windows.Forms.Label
    Public WithEvents l_longitude As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents b_trim_units As System.Windows.Forms.Button
    Friend WithEvents tb_trim_mapext As System.Windows.Forms.TextBox
    Friend WithEvents rb_trim_mapext As System.Windows.Forms.RadioButton
    Friend WithEvents rb_exist_mapext As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_use_loc As System.Windows.Forms.RadioButton
    Friend WithEvents rb_use_igngrid As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents cb_reverse As System.Windows.Forms.CheckBox
    Public WithEvents ddb_month As System.Windows.Forms.ComboBox
    Public WithEvents b_run As System.Windows.Forms.Button
    Public WithEvents b_cancel As System.Windows.Forms.Button
    Public WithEvents tb_pmin As System.Windows.Forms.TextBox
    Public WithEvents tb_dmc As System.Windows.Forms.TextBox
    Public WithEvents tb_ndays As System.Windows.Forms.TextBox
    Public WithEvents tb_day As System.Windows.Forms.TextBox
    Public WithEvents tb_year As System.Windows.Forms.TextBox
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
End Class
