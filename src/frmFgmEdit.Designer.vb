Partial Class frmFgmEdit
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents tb_size As System.Windows.Forms.TextBox
    Public WithEvents tb_latitude As System.Windows.Forms.TextBox
    Public WithEvents tb_longitude As System.Windows.Forms.TextBox
    Public WithEvents tb_dc As System.Windows.Forms.TextBox
    Public WithEvents b_cancel As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents tb_time As System.Windows.Forms.TextBox
    Public WithEvents tb_ffmc As System.Windows.Forms.TextBox
    Public WithEvents tb_year As System.Windows.Forms.TextBox
    Public WithEvents b_run As System.Windows.Forms.Button
    Public WithEvents tb_day As System.Windows.Forms.TextBox
    Public WithEvents tb_ndays As System.Windows.Forms.TextBox
    Public WithEvents tb_dmc As System.Windows.Forms.TextBox
    Friend WithEvents b_method As System.Windows.Forms.Button
    Friend WithEvents b_trim_units As System.Windows.Forms.Button
    Friend WithEvents tb_trim_mapext As System.Windows.Forms.TextBox
    Friend WithEvents rb_trim_mapext As System.Windows.Forms.RadioButton
    Friend WithEvents rb_exist_mapext As System.Windows.Forms.RadioButton
    Friend WithEvents rb_use_loc As System.Windows.Forms.RadioButton
    Public WithEvents ddb_month As System.Windows.Forms.ComboBox
    Friend WithEvents rb_use_igngrid As System.Windows.Forms.RadioButton
    Public WithEvents cb_reverse As System.Windows.Forms.CheckBox
    Public WithEvents cb_ensemble As System.Windows.Forms.CheckBox
    Public WithEvents cb_extinction As System.Windows.Forms.CheckBox
    Public WithEvents cb_slope_effect As System.Windows.Forms.CheckBox
    Public WithEvents tb_timestep As System.Windows.Forms.TextBox
    Public WithEvents tb_dmcex As System.Windows.Forms.TextBox
    Public WithEvents b_hoursdays As System.Windows.Forms.Button
    Public WithEvents rb_odbc As System.Windows.Forms.RadioButton
    Public WithEvents rb_file As System.Windows.Forms.RadioButton
    Public WithEvents rb_diurnal As System.Windows.Forms.RadioButton
    Public WithEvents rb_none As System.Windows.Forms.RadioButton
    Public WithEvents rb_tabular As System.Windows.Forms.RadioButton
    Public WithEvents rb_hourly As System.Windows.Forms.RadioButton
    Public WithEvents rb_equilibrium As System.Windows.Forms.RadioButton
    Public WithEvents l_size As System.Windows.Forms.Label
    Public WithEvents l_latitude As System.Windows.Forms.Label
    Public WithEvents l_longitude As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmFgmEdit))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tb_size = New System.Windows.Forms.TextBox
        Me.tb_latitude = New System.Windows.Forms.TextBox
        Me.tb_longitude = New System.Windows.Forms.TextBox
        Me.tb_dc = New System.Windows.Forms.TextBox
        Me.b_cancel = New System.Windows.Forms.Button
        Me.tb_time = New System.Windows.Forms.TextBox
        Me.tb_ffmc = New System.Windows.Forms.TextBox
        Me.tb_year = New System.Windows.Forms.TextBox
        Me.b_run = New System.Windows.Forms.Button
        Me.tb_day = New System.Windows.Forms.TextBox
        Me.tb_ndays = New System.Windows.Forms.TextBox
        Me.tb_dmc = New System.Windows.Forms.TextBox
        Me.b_method = New System.Windows.Forms.Button
        Me.b_trim_units = New System.Windows.Forms.Button
        Me.tb_trim_mapext = New System.Windows.Forms.TextBox
        Me.rb_trim_mapext = New System.Windows.Forms.RadioButton
        Me.rb_exist_mapext = New System.Windows.Forms.RadioButton
        Me.rb_use_loc = New System.Windows.Forms.RadioButton
        Me.ddb_month = New System.Windows.Forms.ComboBox
        Me.rb_use_igngrid = New System.Windows.Forms.RadioButton
        Me.cb_reverse = New System.Windows.Forms.CheckBox
        Me.cb_ensemble = New System.Windows.Forms.CheckBox
        Me.cb_extinction = New System.Windows.Forms.CheckBox
        Me.cb_slope_effect = New System.Windows.Forms.CheckBox
        Me.tb_timestep = New System.Windows.Forms.TextBox
        Me.tb_dmcex = New System.Windows.Forms.TextBox
        Me.b_hoursdays = New System.Windows.Forms.Button
        Me.rb_odbc = New System.Windows.Forms.RadioButton
        Me.rb_file = New System.Windows.Forms.RadioButton
        Me.rb_diurnal = New System.Windows.Forms.RadioButton
        Me.rb_none = New System.Windows.Forms.RadioButton
        Me.rb_tabular = New System.Windows.Forms.RadioButton
        Me.rb_hourly = New System.Windows.Forms.RadioButton
        Me.rb_equilibrium = New System.Windows.Forms.RadioButton
        Me.l_size = New System.Windows.Forms.Label
        Me.l_latitude = New System.Windows.Forms.Label
        Me.l_longitude = New System.Windows.Forms.Label
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.rb_odbc)
        Me.Frame2.Controls.Add(Me.rb_file)
        Me.Frame2.Controls.Add(Me.rb_diurnal)
        Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(360, 176)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(144, 104)
        Me.Frame2.TabIndex = 29
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Weather Sources"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.rb_none)
        Me.Frame1.Controls.Add(Me.rb_tabular)
        Me.Frame1.Controls.Add(Me.rb_hourly)
        Me.Frame1.Controls.Add(Me.rb_equilibrium)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(360, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(144, 153)
        Me.Frame1.TabIndex = 10
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Diurnal FFMC"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(64, 17)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Time"
        Me.ToolTip1.SetToolTip(Me.Label3, "Time in HHMM (24-hour)")
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(192, 224)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "Time step (minutes)"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(192, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(97, 17)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "DMC of Extinction"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(64, 17)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Day"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(64, 17)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Year"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(64, 17)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Month"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(200, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(49, 17)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "DC"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(200, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(49, 17)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "DMC"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(200, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(49, 17)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "FFMC"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.b_method)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(184, 264)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(168, 184)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Advanced Features"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 152)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Method:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(184, 136)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(168, 120)
        Me.GroupBox2.TabIndex = 49
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Simulation"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 24)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Length"
        '
        'GroupBox3
        '
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(184, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(168, 120)
        Me.GroupBox3.TabIndex = 50
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Noon Values"
        '
        'GroupBox4
        '
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(168, 152)
        Me.GroupBox4.TabIndex = 51
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ignition Time"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.b_trim_units)
        Me.GroupBox5.Controls.Add(Me.tb_trim_mapext)
        Me.GroupBox5.Controls.Add(Me.rb_trim_mapext)
        Me.GroupBox5.Controls.Add(Me.rb_exist_mapext)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(8, 344)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(168, 104)
        Me.GroupBox5.TabIndex = 52
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Map Extent"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rb_use_loc)
        Me.GroupBox6.Controls.Add(Me.rb_use_igngrid)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(8, 168)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(168, 168)
        Me.GroupBox6.TabIndex = 53
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Ignition Location"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(384, 296)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(104, 104)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 54
        Me.PictureBox1.TabStop = False
        '
        'tb_size
        '
        Me.tb_size.AcceptsReturn = True
        Me.tb_size.AutoSize = False
        Me.tb_size.BackColor = System.Drawing.SystemColors.Window
        Me.tb_size.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_size.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_size.Location = New System.Drawing.Point(88, 304)
        Me.tb_size.MaxLength = 0
        Me.tb_size.Name = "tb_size"
        Me.tb_size.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_size.Size = New System.Drawing.Size(72, 20)
        Me.tb_size.TabIndex = 46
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
        Me.tb_latitude.Location = New System.Drawing.Point(88, 240)
        Me.tb_latitude.MaxLength = 0
        Me.tb_latitude.Name = "tb_latitude"
        Me.tb_latitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_latitude.Size = New System.Drawing.Size(72, 20)
        Me.tb_latitude.TabIndex = 4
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
        Me.tb_longitude.Location = New System.Drawing.Point(88, 272)
        Me.tb_longitude.MaxLength = 0
        Me.tb_longitude.Name = "tb_longitude"
        Me.tb_longitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_longitude.Size = New System.Drawing.Size(72, 20)
        Me.tb_longitude.TabIndex = 5
        Me.tb_longitude.Text = ""
        '
        'tb_dc
        '
        Me.tb_dc.AcceptsReturn = True
        Me.tb_dc.AutoSize = False
        Me.tb_dc.BackColor = System.Drawing.SystemColors.Window
        Me.tb_dc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_dc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_dc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_dc.Location = New System.Drawing.Point(264, 96)
        Me.tb_dc.MaxLength = 0
        Me.tb_dc.Name = "tb_dc"
        Me.tb_dc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_dc.Size = New System.Drawing.Size(80, 20)
        Me.tb_dc.TabIndex = 9
        Me.tb_dc.Text = ""
        '
        'b_cancel
        '
        Me.b_cancel.BackColor = System.Drawing.SystemColors.Control
        Me.b_cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.b_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b_cancel.Location = New System.Drawing.Point(440, 416)
        Me.b_cancel.Name = "b_cancel"
        Me.b_cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b_cancel.Size = New System.Drawing.Size(64, 28)
        Me.b_cancel.TabIndex = 17
        Me.b_cancel.Text = "&Cancel"
        '
        'tb_time
        '
        Me.tb_time.AcceptsReturn = True
        Me.tb_time.AutoSize = False
        Me.tb_time.BackColor = System.Drawing.SystemColors.Window
        Me.tb_time.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_time.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_time.Location = New System.Drawing.Point(88, 128)
        Me.tb_time.MaxLength = 0
        Me.tb_time.Name = "tb_time"
        Me.tb_time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_time.Size = New System.Drawing.Size(72, 20)
        Me.tb_time.TabIndex = 3
        Me.tb_time.Text = ""
        Me.ToolTip1.SetToolTip(Me.tb_time, "Time in HHMM (24-hour)")
        '
        'tb_ffmc
        '
        Me.tb_ffmc.AcceptsReturn = True
        Me.tb_ffmc.AutoSize = False
        Me.tb_ffmc.BackColor = System.Drawing.SystemColors.Window
        Me.tb_ffmc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_ffmc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_ffmc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_ffmc.Location = New System.Drawing.Point(264, 32)
        Me.tb_ffmc.MaxLength = 0
        Me.tb_ffmc.Name = "tb_ffmc"
        Me.tb_ffmc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_ffmc.Size = New System.Drawing.Size(80, 20)
        Me.tb_ffmc.TabIndex = 7
        Me.tb_ffmc.Text = ""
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
        'b_run
        '
        Me.b_run.BackColor = System.Drawing.SystemColors.Control
        Me.b_run.Cursor = System.Windows.Forms.Cursors.Default
        Me.b_run.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_run.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b_run.Location = New System.Drawing.Point(368, 416)
        Me.b_run.Name = "b_run"
        Me.b_run.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b_run.Size = New System.Drawing.Size(64, 28)
        Me.b_run.TabIndex = 15
        Me.b_run.Text = "Run"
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
        'tb_ndays
        '
        Me.tb_ndays.AcceptsReturn = True
        Me.tb_ndays.AutoSize = False
        Me.tb_ndays.BackColor = System.Drawing.SystemColors.Window
        Me.tb_ndays.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_ndays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_ndays.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_ndays.Location = New System.Drawing.Point(240, 160)
        Me.tb_ndays.MaxLength = 0
        Me.tb_ndays.Name = "tb_ndays"
        Me.tb_ndays.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_ndays.Size = New System.Drawing.Size(48, 20)
        Me.tb_ndays.TabIndex = 6
        Me.tb_ndays.Text = ""
        '
        'tb_dmc
        '
        Me.tb_dmc.AcceptsReturn = True
        Me.tb_dmc.AutoSize = False
        Me.tb_dmc.BackColor = System.Drawing.SystemColors.Window
        Me.tb_dmc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_dmc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_dmc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_dmc.Location = New System.Drawing.Point(264, 64)
        Me.tb_dmc.MaxLength = 0
        Me.tb_dmc.Name = "tb_dmc"
        Me.tb_dmc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_dmc.Size = New System.Drawing.Size(80, 20)
        Me.tb_dmc.TabIndex = 8
        Me.tb_dmc.Text = ""
        '
        'b_method
        '
        Me.b_method.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_method.Location = New System.Drawing.Point(64, 150)
        Me.b_method.Name = "b_method"
        Me.b_method.Size = New System.Drawing.Size(72, 20)
        Me.b_method.TabIndex = 1
        Me.b_method.Text = "16 point"
        '
        'b_trim_units
        '
        Me.b_trim_units.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_trim_units.Location = New System.Drawing.Point(88, 72)
        Me.b_trim_units.Name = "b_trim_units"
        Me.b_trim_units.Size = New System.Drawing.Size(64, 20)
        Me.b_trim_units.TabIndex = 3
        Me.b_trim_units.Text = "meters"
        '
        'tb_trim_mapext
        '
        Me.tb_trim_mapext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_trim_mapext.Location = New System.Drawing.Point(24, 72)
        Me.tb_trim_mapext.Name = "tb_trim_mapext"
        Me.tb_trim_mapext.Size = New System.Drawing.Size(56, 20)
        Me.tb_trim_mapext.TabIndex = 2
        Me.tb_trim_mapext.Text = ""
        '
        'rb_trim_mapext
        '
        Me.rb_trim_mapext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_trim_mapext.Location = New System.Drawing.Point(8, 48)
        Me.rb_trim_mapext.Name = "rb_trim_mapext"
        Me.rb_trim_mapext.Size = New System.Drawing.Size(152, 24)
        Me.rb_trim_mapext.TabIndex = 1
        Me.rb_trim_mapext.Text = "Trim map extent to:"
        '
        'rb_exist_mapext
        '
        Me.rb_exist_mapext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_exist_mapext.Location = New System.Drawing.Point(8, 24)
        Me.rb_exist_mapext.Name = "rb_exist_mapext"
        Me.rb_exist_mapext.Size = New System.Drawing.Size(152, 24)
        Me.rb_exist_mapext.TabIndex = 0
        Me.rb_exist_mapext.Text = "Use existing map extent"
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
        'rb_use_igngrid
        '
        Me.rb_use_igngrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_use_igngrid.Location = New System.Drawing.Point(8, 24)
        Me.rb_use_igngrid.Name = "rb_use_igngrid"
        Me.rb_use_igngrid.Size = New System.Drawing.Size(152, 24)
        Me.rb_use_igngrid.TabIndex = 0
        Me.rb_use_igngrid.Text = "Use existing ignition grid"
        '
        'cb_reverse
        '
        Me.cb_reverse.BackColor = System.Drawing.SystemColors.Control
        Me.cb_reverse.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_reverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_reverse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cb_reverse.Location = New System.Drawing.Point(200, 384)
        Me.cb_reverse.Name = "cb_reverse"
        Me.cb_reverse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_reverse.Size = New System.Drawing.Size(120, 20)
        Me.cb_reverse.TabIndex = 45
        Me.cb_reverse.Text = "Reverse direction"
        '
        'cb_ensemble
        '
        Me.cb_ensemble.BackColor = System.Drawing.SystemColors.Control
        Me.cb_ensemble.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_ensemble.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_ensemble.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cb_ensemble.Location = New System.Drawing.Point(200, 352)
        Me.cb_ensemble.Name = "cb_ensemble"
        Me.cb_ensemble.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_ensemble.Size = New System.Drawing.Size(120, 20)
        Me.cb_ensemble.TabIndex = 43
        Me.cb_ensemble.Text = "Ensemble runs"
        '
        'cb_extinction
        '
        Me.cb_extinction.BackColor = System.Drawing.SystemColors.Control
        Me.cb_extinction.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_extinction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_extinction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cb_extinction.Location = New System.Drawing.Point(200, 320)
        Me.cb_extinction.Name = "cb_extinction"
        Me.cb_extinction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_extinction.Size = New System.Drawing.Size(120, 20)
        Me.cb_extinction.TabIndex = 40
        Me.cb_extinction.Text = "Extinction"
        '
        'cb_slope_effect
        '
        Me.cb_slope_effect.BackColor = System.Drawing.SystemColors.Control
        Me.cb_slope_effect.Cursor = System.Windows.Forms.Cursors.Default
        Me.cb_slope_effect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_slope_effect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cb_slope_effect.Location = New System.Drawing.Point(200, 288)
        Me.cb_slope_effect.Name = "cb_slope_effect"
        Me.cb_slope_effect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb_slope_effect.Size = New System.Drawing.Size(120, 20)
        Me.cb_slope_effect.TabIndex = 38
        Me.cb_slope_effect.Text = "Slope effect"
        '
        'tb_timestep
        '
        Me.tb_timestep.AcceptsReturn = True
        Me.tb_timestep.AutoSize = False
        Me.tb_timestep.BackColor = System.Drawing.SystemColors.Window
        Me.tb_timestep.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_timestep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_timestep.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_timestep.Location = New System.Drawing.Point(296, 224)
        Me.tb_timestep.MaxLength = 0
        Me.tb_timestep.Name = "tb_timestep"
        Me.tb_timestep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_timestep.Size = New System.Drawing.Size(48, 20)
        Me.tb_timestep.TabIndex = 36
        Me.tb_timestep.Text = ""
        '
        'tb_dmcex
        '
        Me.tb_dmcex.AcceptsReturn = True
        Me.tb_dmcex.AutoSize = False
        Me.tb_dmcex.BackColor = System.Drawing.SystemColors.Window
        Me.tb_dmcex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb_dmcex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_dmcex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb_dmcex.Location = New System.Drawing.Point(296, 192)
        Me.tb_dmcex.MaxLength = 0
        Me.tb_dmcex.Name = "tb_dmcex"
        Me.tb_dmcex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb_dmcex.Size = New System.Drawing.Size(48, 20)
        Me.tb_dmcex.TabIndex = 35
        Me.tb_dmcex.Text = ""
        '
        'b_hoursdays
        '
        Me.b_hoursdays.BackColor = System.Drawing.SystemColors.Control
        Me.b_hoursdays.Cursor = System.Windows.Forms.Cursors.Default
        Me.b_hoursdays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_hoursdays.ForeColor = System.Drawing.SystemColors.ControlText
        Me.b_hoursdays.Location = New System.Drawing.Point(296, 160)
        Me.b_hoursdays.Name = "b_hoursdays"
        Me.b_hoursdays.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b_hoursdays.Size = New System.Drawing.Size(48, 20)
        Me.b_hoursdays.TabIndex = 32
        Me.b_hoursdays.Text = "days"
        '
        'rb_odbc
        '
        Me.rb_odbc.BackColor = System.Drawing.SystemColors.Control
        Me.rb_odbc.Cursor = System.Windows.Forms.Cursors.Default
        Me.rb_odbc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_odbc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rb_odbc.Location = New System.Drawing.Point(16, 72)
        Me.rb_odbc.Name = "rb_odbc"
        Me.rb_odbc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rb_odbc.Size = New System.Drawing.Size(121, 17)
        Me.rb_odbc.TabIndex = 44
        Me.rb_odbc.TabStop = True
        Me.rb_odbc.Text = "ODBC connection"
        '
        'rb_file
        '
        Me.rb_file.BackColor = System.Drawing.SystemColors.Control
        Me.rb_file.Cursor = System.Windows.Forms.Cursors.Default
        Me.rb_file.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_file.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rb_file.Location = New System.Drawing.Point(16, 48)
        Me.rb_file.Name = "rb_file"
        Me.rb_file.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rb_file.Size = New System.Drawing.Size(121, 17)
        Me.rb_file.TabIndex = 31
        Me.rb_file.TabStop = True
        Me.rb_file.Text = "Weather File"
        '
        'rb_diurnal
        '
        Me.rb_diurnal.BackColor = System.Drawing.SystemColors.Control
        Me.rb_diurnal.Checked = True
        Me.rb_diurnal.Cursor = System.Windows.Forms.Cursors.Default
        Me.rb_diurnal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_diurnal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rb_diurnal.Location = New System.Drawing.Point(16, 24)
        Me.rb_diurnal.Name = "rb_diurnal"
        Me.rb_diurnal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rb_diurnal.Size = New System.Drawing.Size(121, 17)
        Me.rb_diurnal.TabIndex = 30
        Me.rb_diurnal.TabStop = True
        Me.rb_diurnal.Text = "Diurnal Curves"
        '
        'rb_none
        '
        Me.rb_none.BackColor = System.Drawing.SystemColors.Control
        Me.rb_none.Cursor = System.Windows.Forms.Cursors.Default
        Me.rb_none.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_none.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rb_none.Location = New System.Drawing.Point(16, 120)
        Me.rb_none.Name = "rb_none"
        Me.rb_none.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rb_none.Size = New System.Drawing.Size(104, 25)
        Me.rb_none.TabIndex = 14
        Me.rb_none.TabStop = True
        Me.rb_none.Text = "None"
        '
        'rb_tabular
        '
        Me.rb_tabular.BackColor = System.Drawing.SystemColors.Control
        Me.rb_tabular.Cursor = System.Windows.Forms.Cursors.Default
        Me.rb_tabular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_tabular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rb_tabular.Location = New System.Drawing.Point(16, 88)
        Me.rb_tabular.Name = "rb_tabular"
        Me.rb_tabular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rb_tabular.Size = New System.Drawing.Size(112, 25)
        Me.rb_tabular.TabIndex = 13
        Me.rb_tabular.TabStop = True
        Me.rb_tabular.Text = "Diurnal (BDL)"
        '
        'rb_hourly
        '
        Me.rb_hourly.BackColor = System.Drawing.SystemColors.Control
        Me.rb_hourly.Cursor = System.Windows.Forms.Cursors.Default
        Me.rb_hourly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_hourly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rb_hourly.Location = New System.Drawing.Point(16, 56)
        Me.rb_hourly.Name = "rb_hourly"
        Me.rb_hourly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rb_hourly.Size = New System.Drawing.Size(112, 25)
        Me.rb_hourly.TabIndex = 12
        Me.rb_hourly.TabStop = True
        Me.rb_hourly.Text = "Hourly (CVW)"
        '
        'rb_equilibrium
        '
        Me.rb_equilibrium.BackColor = System.Drawing.SystemColors.Control
        Me.rb_equilibrium.Checked = True
        Me.rb_equilibrium.Cursor = System.Windows.Forms.Cursors.Default
        Me.rb_equilibrium.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_equilibrium.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rb_equilibrium.Location = New System.Drawing.Point(16, 24)
        Me.rb_equilibrium.Name = "rb_equilibrium"
        Me.rb_equilibrium.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rb_equilibrium.Size = New System.Drawing.Size(120, 25)
        Me.rb_equilibrium.TabIndex = 11
        Me.rb_equilibrium.TabStop = True
        Me.rb_equilibrium.Text = "Equilibrium (EMC)"
        '
        'l_size
        '
        Me.l_size.BackColor = System.Drawing.SystemColors.Control
        Me.l_size.Cursor = System.Windows.Forms.Cursors.Default
        Me.l_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_size.ForeColor = System.Drawing.SystemColors.ControlText
        Me.l_size.Location = New System.Drawing.Point(32, 304)
        Me.l_size.Name = "l_size"
        Me.l_size.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.l_size.Size = New System.Drawing.Size(49, 17)
        Me.l_size.TabIndex = 47
        Me.l_size.Text = "Size (ha)"
        '
        'l_latitude
        '
        Me.l_latitude.BackColor = System.Drawing.SystemColors.Control
        Me.l_latitude.Cursor = System.Windows.Forms.Cursors.Default
        Me.l_latitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_latitude.ForeColor = System.Drawing.SystemColors.ControlText
        Me.l_latitude.Location = New System.Drawing.Point(32, 240)
        Me.l_latitude.Name = "l_latitude"
        Me.l_latitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.l_latitude.Size = New System.Drawing.Size(49, 17)
        Me.l_latitude.TabIndex = 45
        Me.l_latitude.Text = "Latitude"
        '
        'l_longitude
        '
        Me.l_longitude.BackColor = System.Drawing.SystemColors.Control
        Me.l_longitude.Cursor = System.Windows.Forms.Cursors.Default
        Me.l_longitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_longitude.ForeColor = System.Drawing.SystemColors.ControlText
        Me.l_longitude.Location = New System.Drawing.Point(32, 272)
        Me.l_longitude.Name = "l_longitude"
        Me.l_longitude.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.l_longitude.Size = New System.Drawing.Size(56, 17)
        Me.l_longitude.TabIndex = 46
        Me.l_longitude.Text = "Longitude"
        '
        'frmFgmEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(512, 461)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tb_size)
        Me.Controls.Add(Me.tb_timestep)
        Me.Controls.Add(Me.tb_dmcex)
        Me.Controls.Add(Me.tb_dc)
        Me.Controls.Add(Me.tb_dmc)
        Me.Controls.Add(Me.tb_day)
        Me.Controls.Add(Me.tb_year)
        Me.Controls.Add(Me.tb_time)
        Me.Controls.Add(Me.tb_ndays)
        Me.Controls.Add(Me.tb_ffmc)
        Me.Controls.Add(Me.tb_latitude)
        Me.Controls.Add(Me.tb_longitude)
        Me.Controls.Add(Me.cb_reverse)
        Me.Controls.Add(Me.cb_ensemble)
        Me.Controls.Add(Me.cb_extinction)
        Me.Controls.Add(Me.cb_slope_effect)
        Me.Controls.Add(Me.b_hoursdays)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.b_cancel)
        Me.Controls.Add(Me.b_run)
        Me.Controls.Add(Me.ddb_month)
        Me.Controls.Add(Me.l_size)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.l_latitude)
        Me.Controls.Add(Me.l_longitude)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(31, 177)
        Me.Name = "frmFgmEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Short-Range Fire Growth Model (fgm.ini & wx.ini)"
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
