Partial Friend Class frmClimEdit
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._Command2_11 = New System.Windows.Forms.Button()
		Me._Command2_10 = New System.Windows.Forms.Button()
		Me._Command2_9 = New System.Windows.Forms.Button()
		Me._Command2_8 = New System.Windows.Forms.Button()
		Me._Command2_7 = New System.Windows.Forms.Button()
		Me._Command2_6 = New System.Windows.Forms.Button()
		Me._Command2_5 = New System.Windows.Forms.Button()
		Me._Command2_4 = New System.Windows.Forms.Button()
		Me._Command2_3 = New System.Windows.Forms.Button()
		Me._Command2_2 = New System.Windows.Forms.Button()
		Me._Command2_1 = New System.Windows.Forms.Button()
		Me._Command2_0 = New System.Windows.Forms.Button()
		Me._Command1_11 = New System.Windows.Forms.Button()
		Me._Command1_10 = New System.Windows.Forms.Button()
		Me._Command1_9 = New System.Windows.Forms.Button()
		Me._Command1_8 = New System.Windows.Forms.Button()
		Me._Command1_7 = New System.Windows.Forms.Button()
		Me._Command1_6 = New System.Windows.Forms.Button()
		Me._Command1_5 = New System.Windows.Forms.Button()
		Me._Command1_4 = New System.Windows.Forms.Button()
		Me._Command1_3 = New System.Windows.Forms.Button()
		Me._Command1_2 = New System.Windows.Forms.Button()
		Me._Command1_1 = New System.Windows.Forms.Button()
		Me._Command1_0 = New System.Windows.Forms.Button()
		Me.Save = New System.Windows.Forms.Button()
		Me.Cancel = New System.Windows.Forms.Button()
		Me._Text6_11 = New System.Windows.Forms.TextBox()
		Me._Text6_10 = New System.Windows.Forms.TextBox()
		Me._Text6_9 = New System.Windows.Forms.TextBox()
		Me._Text6_8 = New System.Windows.Forms.TextBox()
		Me._Text6_7 = New System.Windows.Forms.TextBox()
		Me._Text6_6 = New System.Windows.Forms.TextBox()
		Me._Text6_5 = New System.Windows.Forms.TextBox()
		Me._Text6_4 = New System.Windows.Forms.TextBox()
		Me._Text6_3 = New System.Windows.Forms.TextBox()
		Me._Text6_2 = New System.Windows.Forms.TextBox()
		Me._Text6_1 = New System.Windows.Forms.TextBox()
		Me._Text6_0 = New System.Windows.Forms.TextBox()
		Me._Text5_11 = New System.Windows.Forms.TextBox()
		Me._Text5_10 = New System.Windows.Forms.TextBox()
		Me._Text5_9 = New System.Windows.Forms.TextBox()
		Me._Text5_8 = New System.Windows.Forms.TextBox()
		Me._Text5_7 = New System.Windows.Forms.TextBox()
		Me._Text5_6 = New System.Windows.Forms.TextBox()
		Me._Text5_5 = New System.Windows.Forms.TextBox()
		Me._Text5_4 = New System.Windows.Forms.TextBox()
		Me._Text5_3 = New System.Windows.Forms.TextBox()
		Me._Text5_2 = New System.Windows.Forms.TextBox()
		Me._Text5_1 = New System.Windows.Forms.TextBox()
		Me._Text5_0 = New System.Windows.Forms.TextBox()
		Me._Text3_11 = New System.Windows.Forms.TextBox()
		Me._Text3_10 = New System.Windows.Forms.TextBox()
		Me._Text3_9 = New System.Windows.Forms.TextBox()
		Me._Text3_8 = New System.Windows.Forms.TextBox()
		Me._Text3_7 = New System.Windows.Forms.TextBox()
		Me._Text3_6 = New System.Windows.Forms.TextBox()
		Me._Text3_5 = New System.Windows.Forms.TextBox()
		Me._Text3_4 = New System.Windows.Forms.TextBox()
		Me._Text3_3 = New System.Windows.Forms.TextBox()
		Me._Text3_2 = New System.Windows.Forms.TextBox()
		Me._Text3_1 = New System.Windows.Forms.TextBox()
		Me._Text3_0 = New System.Windows.Forms.TextBox()
		Me._Text2_11 = New System.Windows.Forms.TextBox()
		Me._Text2_10 = New System.Windows.Forms.TextBox()
		Me._Text2_9 = New System.Windows.Forms.TextBox()
		Me._Text2_8 = New System.Windows.Forms.TextBox()
		Me._Text2_7 = New System.Windows.Forms.TextBox()
		Me._Text2_6 = New System.Windows.Forms.TextBox()
		Me._Text2_5 = New System.Windows.Forms.TextBox()
		Me._Text2_4 = New System.Windows.Forms.TextBox()
		Me._Text2_3 = New System.Windows.Forms.TextBox()
		Me._Text2_2 = New System.Windows.Forms.TextBox()
		Me._Text2_1 = New System.Windows.Forms.TextBox()
		Me._Text2_0 = New System.Windows.Forms.TextBox()
		Me._Text1_11 = New System.Windows.Forms.TextBox()
		Me._Text1_10 = New System.Windows.Forms.TextBox()
		Me._Text1_9 = New System.Windows.Forms.TextBox()
		Me._Text1_8 = New System.Windows.Forms.TextBox()
		Me._Text1_7 = New System.Windows.Forms.TextBox()
		Me._Text1_6 = New System.Windows.Forms.TextBox()
		Me._Text1_5 = New System.Windows.Forms.TextBox()
		Me._Text1_4 = New System.Windows.Forms.TextBox()
		Me._Text1_3 = New System.Windows.Forms.TextBox()
		Me._Text1_2 = New System.Windows.Forms.TextBox()
		Me._Text1_1 = New System.Windows.Forms.TextBox()
		Me._Text1_0 = New System.Windows.Forms.TextBox()
		Me._Label10_11 = New System.Windows.Forms.Label()
		Me._Label10_10 = New System.Windows.Forms.Label()
		Me._Label10_9 = New System.Windows.Forms.Label()
		Me._Label10_8 = New System.Windows.Forms.Label()
		Me._Label10_7 = New System.Windows.Forms.Label()
		Me._Label10_6 = New System.Windows.Forms.Label()
		Me._Label10_5 = New System.Windows.Forms.Label()
		Me._Label10_4 = New System.Windows.Forms.Label()
		Me._Label10_3 = New System.Windows.Forms.Label()
		Me._Label10_2 = New System.Windows.Forms.Label()
		Me._Label10_1 = New System.Windows.Forms.Label()
		Me._Label10_0 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.Command2 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Text3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Text5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Text6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Command2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text6, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_Command2_11
		'
		Me._Command2_11.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.SetIndex(Me._Command2_11, CType(11, Short))
		Me._Command2_11.Location = New System.Drawing.Point(456, 296)
		Me._Command2_11.Name = "_Command2_11"
		Me._Command2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_11.Size = New System.Drawing.Size(57, 20)
		Me._Command2_11.TabIndex = 82
		'
		'_Command2_10
		'
		Me._Command2_10.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.SetIndex(Me._Command2_10, CType(10, Short))
		Me._Command2_10.Location = New System.Drawing.Point(456, 272)
		Me._Command2_10.Name = "_Command2_10"
		Me._Command2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_10.Size = New System.Drawing.Size(57, 20)
		Me._Command2_10.TabIndex = 75
		'
		'_Command2_9
		'
		Me._Command2_9.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.SetIndex(Me._Command2_9, CType(9, Short))
		Me._Command2_9.Location = New System.Drawing.Point(456, 248)
		Me._Command2_9.Name = "_Command2_9"
		Me._Command2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_9.Size = New System.Drawing.Size(57, 20)
		Me._Command2_9.TabIndex = 68
		'
		'_Command2_8
		'
		Me._Command2_8.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.SetIndex(Me._Command2_8, CType(8, Short))
		Me._Command2_8.Location = New System.Drawing.Point(456, 224)
		Me._Command2_8.Name = "_Command2_8"
		Me._Command2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_8.Size = New System.Drawing.Size(57, 20)
		Me._Command2_8.TabIndex = 61
		'
		'_Command2_7
		'
		Me._Command2_7.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.SetIndex(Me._Command2_7, CType(7, Short))
		Me._Command2_7.Location = New System.Drawing.Point(456, 200)
		Me._Command2_7.Name = "_Command2_7"
		Me._Command2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_7.Size = New System.Drawing.Size(57, 20)
		Me._Command2_7.TabIndex = 54
		'
		'_Command2_6
		'
		Me._Command2_6.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.SetIndex(Me._Command2_6, CType(6, Short))
		Me._Command2_6.Location = New System.Drawing.Point(456, 176)
		Me._Command2_6.Name = "_Command2_6"
		Me._Command2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_6.Size = New System.Drawing.Size(57, 20)
		Me._Command2_6.TabIndex = 47
		'
		'_Command2_5
		'
		Me._Command2_5.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.SetIndex(Me._Command2_5, CType(5, Short))
		Me._Command2_5.Location = New System.Drawing.Point(456, 152)
		Me._Command2_5.Name = "_Command2_5"
		Me._Command2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_5.Size = New System.Drawing.Size(57, 20)
		Me._Command2_5.TabIndex = 40
		'
		'_Command2_4
		'
		Me._Command2_4.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.SetIndex(Me._Command2_4, CType(4, Short))
		Me._Command2_4.Location = New System.Drawing.Point(456, 128)
		Me._Command2_4.Name = "_Command2_4"
		Me._Command2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_4.Size = New System.Drawing.Size(57, 20)
		Me._Command2_4.TabIndex = 33
		'
		'_Command2_3
		'
		Me._Command2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.SetIndex(Me._Command2_3, CType(3, Short))
		Me._Command2_3.Location = New System.Drawing.Point(456, 104)
		Me._Command2_3.Name = "_Command2_3"
		Me._Command2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_3.Size = New System.Drawing.Size(57, 20)
		Me._Command2_3.TabIndex = 26
		'
		'_Command2_2
		'
		Me._Command2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.SetIndex(Me._Command2_2, CType(2, Short))
		Me._Command2_2.Location = New System.Drawing.Point(456, 80)
		Me._Command2_2.Name = "_Command2_2"
		Me._Command2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_2.Size = New System.Drawing.Size(57, 20)
		Me._Command2_2.TabIndex = 19
		'
		'_Command2_1
		'
		Me._Command2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.SetIndex(Me._Command2_1, CType(1, Short))
		Me._Command2_1.Location = New System.Drawing.Point(456, 56)
		Me._Command2_1.Name = "_Command2_1"
		Me._Command2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_1.Size = New System.Drawing.Size(57, 20)
		Me._Command2_1.TabIndex = 12
		'
		'_Command2_0
		'
		Me._Command2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.SetIndex(Me._Command2_0, CType(0, Short))
		Me._Command2_0.Location = New System.Drawing.Point(456, 32)
		Me._Command2_0.Name = "_Command2_0"
		Me._Command2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_0.Size = New System.Drawing.Size(57, 20)
		Me._Command2_0.TabIndex = 5
		'
		'_Command1_11
		'
		Me._Command1_11.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_11, CType(11, Short))
		Me._Command1_11.Location = New System.Drawing.Point(384, 296)
		Me._Command1_11.Name = "_Command1_11"
		Me._Command1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_11.Size = New System.Drawing.Size(57, 20)
		Me._Command1_11.TabIndex = 81
		'
		'_Command1_10
		'
		Me._Command1_10.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_10, CType(10, Short))
		Me._Command1_10.Location = New System.Drawing.Point(384, 272)
		Me._Command1_10.Name = "_Command1_10"
		Me._Command1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_10.Size = New System.Drawing.Size(57, 20)
		Me._Command1_10.TabIndex = 74
		'
		'_Command1_9
		'
		Me._Command1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_9, CType(9, Short))
		Me._Command1_9.Location = New System.Drawing.Point(384, 248)
		Me._Command1_9.Name = "_Command1_9"
		Me._Command1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_9.Size = New System.Drawing.Size(57, 20)
		Me._Command1_9.TabIndex = 67
		'
		'_Command1_8
		'
		Me._Command1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_8, CType(8, Short))
		Me._Command1_8.Location = New System.Drawing.Point(384, 224)
		Me._Command1_8.Name = "_Command1_8"
		Me._Command1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_8.Size = New System.Drawing.Size(57, 20)
		Me._Command1_8.TabIndex = 60
		'
		'_Command1_7
		'
		Me._Command1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_7, CType(7, Short))
		Me._Command1_7.Location = New System.Drawing.Point(384, 200)
		Me._Command1_7.Name = "_Command1_7"
		Me._Command1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_7.Size = New System.Drawing.Size(57, 20)
		Me._Command1_7.TabIndex = 53
		'
		'_Command1_6
		'
		Me._Command1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_6, CType(6, Short))
		Me._Command1_6.Location = New System.Drawing.Point(384, 176)
		Me._Command1_6.Name = "_Command1_6"
		Me._Command1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_6.Size = New System.Drawing.Size(57, 20)
		Me._Command1_6.TabIndex = 46
		'
		'_Command1_5
		'
		Me._Command1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_5, CType(5, Short))
		Me._Command1_5.Location = New System.Drawing.Point(384, 152)
		Me._Command1_5.Name = "_Command1_5"
		Me._Command1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_5.Size = New System.Drawing.Size(57, 20)
		Me._Command1_5.TabIndex = 39
		'
		'_Command1_4
		'
		Me._Command1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_4, CType(4, Short))
		Me._Command1_4.Location = New System.Drawing.Point(384, 128)
		Me._Command1_4.Name = "_Command1_4"
		Me._Command1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_4.Size = New System.Drawing.Size(57, 20)
		Me._Command1_4.TabIndex = 32
		'
		'_Command1_3
		'
		Me._Command1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_3, CType(3, Short))
		Me._Command1_3.Location = New System.Drawing.Point(384, 104)
		Me._Command1_3.Name = "_Command1_3"
		Me._Command1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_3.Size = New System.Drawing.Size(57, 20)
		Me._Command1_3.TabIndex = 25
		'
		'_Command1_2
		'
		Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_2, CType(2, Short))
		Me._Command1_2.Location = New System.Drawing.Point(384, 80)
		Me._Command1_2.Name = "_Command1_2"
		Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_2.Size = New System.Drawing.Size(57, 20)
		Me._Command1_2.TabIndex = 18
		'
		'_Command1_1
		'
		Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_1, CType(1, Short))
		Me._Command1_1.Location = New System.Drawing.Point(384, 56)
		Me._Command1_1.Name = "_Command1_1"
		Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_1.Size = New System.Drawing.Size(57, 20)
		Me._Command1_1.TabIndex = 11
		'
		'_Command1_0
		'
		Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_0, CType(0, Short))
		Me._Command1_0.Location = New System.Drawing.Point(384, 32)
		Me._Command1_0.Name = "_Command1_0"
		Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_0.Size = New System.Drawing.Size(57, 20)
		Me._Command1_0.TabIndex = 4
		'
		'Save
		'
		Me.Save.BackColor = System.Drawing.SystemColors.Control
		Me.Save.Cursor = System.Windows.Forms.Cursors.Default
		Me.Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Save.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Save.Location = New System.Drawing.Point(172, 332)
		Me.Save.Name = "Save"
		Me.Save.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Save.Size = New System.Drawing.Size(81, 28)
		Me.Save.TabIndex = 84
		Me.Save.Text = "&Save"
		'
		'Cancel
		'
		Me.Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cancel.Location = New System.Drawing.Point(292, 332)
		Me.Cancel.Name = "Cancel"
		Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cancel.Size = New System.Drawing.Size(81, 28)
		Me.Cancel.TabIndex = 85
		Me.Cancel.Text = "&Cancel"
		'
		'_Text6_11
		'
		Me._Text6_11.AcceptsReturn = True
		Me._Text6_11.AutoSize = False
		Me._Text6_11.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text6_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_11, CType(11, Short))
		Me._Text6_11.Location = New System.Drawing.Point(320, 296)
		Me._Text6_11.MaxLength = 0
		Me._Text6_11.Name = "_Text6_11"
		Me._Text6_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_11.Size = New System.Drawing.Size(48, 20)
		Me._Text6_11.TabIndex = 83
		Me._Text6_11.Text = ""
		'
		'_Text6_10
		'
		Me._Text6_10.AcceptsReturn = True
		Me._Text6_10.AutoSize = False
		Me._Text6_10.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text6_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_10, CType(10, Short))
		Me._Text6_10.Location = New System.Drawing.Point(320, 272)
		Me._Text6_10.MaxLength = 0
		Me._Text6_10.Name = "_Text6_10"
		Me._Text6_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_10.Size = New System.Drawing.Size(48, 20)
		Me._Text6_10.TabIndex = 76
		Me._Text6_10.Text = ""
		'
		'_Text6_9
		'
		Me._Text6_9.AcceptsReturn = True
		Me._Text6_9.AutoSize = False
		Me._Text6_9.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text6_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_9, CType(9, Short))
		Me._Text6_9.Location = New System.Drawing.Point(320, 248)
		Me._Text6_9.MaxLength = 0
		Me._Text6_9.Name = "_Text6_9"
		Me._Text6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_9.Size = New System.Drawing.Size(48, 20)
		Me._Text6_9.TabIndex = 69
		Me._Text6_9.Text = ""
		'
		'_Text6_8
		'
		Me._Text6_8.AcceptsReturn = True
		Me._Text6_8.AutoSize = False
		Me._Text6_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text6_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_8, CType(8, Short))
		Me._Text6_8.Location = New System.Drawing.Point(320, 224)
		Me._Text6_8.MaxLength = 0
		Me._Text6_8.Name = "_Text6_8"
		Me._Text6_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_8.Size = New System.Drawing.Size(48, 20)
		Me._Text6_8.TabIndex = 62
		Me._Text6_8.Text = ""
		'
		'_Text6_7
		'
		Me._Text6_7.AcceptsReturn = True
		Me._Text6_7.AutoSize = False
		Me._Text6_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text6_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_7, CType(7, Short))
		Me._Text6_7.Location = New System.Drawing.Point(320, 200)
		Me._Text6_7.MaxLength = 0
		Me._Text6_7.Name = "_Text6_7"
		Me._Text6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_7.Size = New System.Drawing.Size(48, 20)
		Me._Text6_7.TabIndex = 55
		Me._Text6_7.Text = ""
		'
		'_Text6_6
		'
		Me._Text6_6.AcceptsReturn = True
		Me._Text6_6.AutoSize = False
		Me._Text6_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text6_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_6, CType(6, Short))
		Me._Text6_6.Location = New System.Drawing.Point(320, 176)
		Me._Text6_6.MaxLength = 0
		Me._Text6_6.Name = "_Text6_6"
		Me._Text6_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_6.Size = New System.Drawing.Size(48, 20)
		Me._Text6_6.TabIndex = 48
		Me._Text6_6.Text = ""
		'
		'_Text6_5
		'
		Me._Text6_5.AcceptsReturn = True
		Me._Text6_5.AutoSize = False
		Me._Text6_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text6_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_5, CType(5, Short))
		Me._Text6_5.Location = New System.Drawing.Point(320, 152)
		Me._Text6_5.MaxLength = 0
		Me._Text6_5.Name = "_Text6_5"
		Me._Text6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_5.Size = New System.Drawing.Size(48, 20)
		Me._Text6_5.TabIndex = 41
		Me._Text6_5.Text = ""
		'
		'_Text6_4
		'
		Me._Text6_4.AcceptsReturn = True
		Me._Text6_4.AutoSize = False
		Me._Text6_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text6_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_4, CType(4, Short))
		Me._Text6_4.Location = New System.Drawing.Point(320, 128)
		Me._Text6_4.MaxLength = 0
		Me._Text6_4.Name = "_Text6_4"
		Me._Text6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_4.Size = New System.Drawing.Size(48, 20)
		Me._Text6_4.TabIndex = 34
		Me._Text6_4.Text = ""
		'
		'_Text6_3
		'
		Me._Text6_3.AcceptsReturn = True
		Me._Text6_3.AutoSize = False
		Me._Text6_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text6_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_3, CType(3, Short))
		Me._Text6_3.Location = New System.Drawing.Point(320, 104)
		Me._Text6_3.MaxLength = 0
		Me._Text6_3.Name = "_Text6_3"
		Me._Text6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_3.Size = New System.Drawing.Size(48, 20)
		Me._Text6_3.TabIndex = 27
		Me._Text6_3.Text = ""
		'
		'_Text6_2
		'
		Me._Text6_2.AcceptsReturn = True
		Me._Text6_2.AutoSize = False
		Me._Text6_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text6_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_2, CType(2, Short))
		Me._Text6_2.Location = New System.Drawing.Point(320, 80)
		Me._Text6_2.MaxLength = 0
		Me._Text6_2.Name = "_Text6_2"
		Me._Text6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_2.Size = New System.Drawing.Size(48, 20)
		Me._Text6_2.TabIndex = 20
		Me._Text6_2.Text = ""
		'
		'_Text6_1
		'
		Me._Text6_1.AcceptsReturn = True
		Me._Text6_1.AutoSize = False
		Me._Text6_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text6_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_1, CType(1, Short))
		Me._Text6_1.Location = New System.Drawing.Point(320, 56)
		Me._Text6_1.MaxLength = 0
		Me._Text6_1.Name = "_Text6_1"
		Me._Text6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_1.Size = New System.Drawing.Size(48, 20)
		Me._Text6_1.TabIndex = 13
		Me._Text6_1.Text = ""
		'
		'_Text6_0
		'
		Me._Text6_0.AcceptsReturn = True
		Me._Text6_0.AutoSize = False
		Me._Text6_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text6_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text6_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text6_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.SetIndex(Me._Text6_0, CType(0, Short))
		Me._Text6_0.Location = New System.Drawing.Point(320, 32)
		Me._Text6_0.MaxLength = 0
		Me._Text6_0.Name = "_Text6_0"
		Me._Text6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text6_0.Size = New System.Drawing.Size(48, 20)
		Me._Text6_0.TabIndex = 6
		Me._Text6_0.Text = ""
		'
		'_Text5_11
		'
		Me._Text5_11.AcceptsReturn = True
		Me._Text5_11.AutoSize = False
		Me._Text5_11.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_11, CType(11, Short))
		Me._Text5_11.Location = New System.Drawing.Point(256, 296)
		Me._Text5_11.MaxLength = 0
		Me._Text5_11.Name = "_Text5_11"
		Me._Text5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_11.Size = New System.Drawing.Size(48, 20)
		Me._Text5_11.TabIndex = 80
		Me._Text5_11.Text = ""
		'
		'_Text5_10
		'
		Me._Text5_10.AcceptsReturn = True
		Me._Text5_10.AutoSize = False
		Me._Text5_10.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_10, CType(10, Short))
		Me._Text5_10.Location = New System.Drawing.Point(256, 272)
		Me._Text5_10.MaxLength = 0
		Me._Text5_10.Name = "_Text5_10"
		Me._Text5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_10.Size = New System.Drawing.Size(48, 20)
		Me._Text5_10.TabIndex = 73
		Me._Text5_10.Text = ""
		'
		'_Text5_9
		'
		Me._Text5_9.AcceptsReturn = True
		Me._Text5_9.AutoSize = False
		Me._Text5_9.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_9, CType(9, Short))
		Me._Text5_9.Location = New System.Drawing.Point(256, 248)
		Me._Text5_9.MaxLength = 0
		Me._Text5_9.Name = "_Text5_9"
		Me._Text5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_9.Size = New System.Drawing.Size(48, 20)
		Me._Text5_9.TabIndex = 66
		Me._Text5_9.Text = ""
		'
		'_Text5_8
		'
		Me._Text5_8.AcceptsReturn = True
		Me._Text5_8.AutoSize = False
		Me._Text5_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_8, CType(8, Short))
		Me._Text5_8.Location = New System.Drawing.Point(256, 224)
		Me._Text5_8.MaxLength = 0
		Me._Text5_8.Name = "_Text5_8"
		Me._Text5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_8.Size = New System.Drawing.Size(48, 20)
		Me._Text5_8.TabIndex = 59
		Me._Text5_8.Text = ""
		'
		'_Text5_7
		'
		Me._Text5_7.AcceptsReturn = True
		Me._Text5_7.AutoSize = False
		Me._Text5_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_7, CType(7, Short))
		Me._Text5_7.Location = New System.Drawing.Point(256, 200)
		Me._Text5_7.MaxLength = 0
		Me._Text5_7.Name = "_Text5_7"
		Me._Text5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_7.Size = New System.Drawing.Size(48, 20)
		Me._Text5_7.TabIndex = 52
		Me._Text5_7.Text = ""
		'
		'_Text5_6
		'
		Me._Text5_6.AcceptsReturn = True
		Me._Text5_6.AutoSize = False
		Me._Text5_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_6, CType(6, Short))
		Me._Text5_6.Location = New System.Drawing.Point(256, 176)
		Me._Text5_6.MaxLength = 0
		Me._Text5_6.Name = "_Text5_6"
		Me._Text5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_6.Size = New System.Drawing.Size(48, 20)
		Me._Text5_6.TabIndex = 45
		Me._Text5_6.Text = ""
		'
		'_Text5_5
		'
		Me._Text5_5.AcceptsReturn = True
		Me._Text5_5.AutoSize = False
		Me._Text5_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_5, CType(5, Short))
		Me._Text5_5.Location = New System.Drawing.Point(256, 152)
		Me._Text5_5.MaxLength = 0
		Me._Text5_5.Name = "_Text5_5"
		Me._Text5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_5.Size = New System.Drawing.Size(48, 20)
		Me._Text5_5.TabIndex = 38
		Me._Text5_5.Text = ""
		'
		'_Text5_4
		'
		Me._Text5_4.AcceptsReturn = True
		Me._Text5_4.AutoSize = False
		Me._Text5_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_4, CType(4, Short))
		Me._Text5_4.Location = New System.Drawing.Point(256, 128)
		Me._Text5_4.MaxLength = 0
		Me._Text5_4.Name = "_Text5_4"
		Me._Text5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_4.Size = New System.Drawing.Size(48, 20)
		Me._Text5_4.TabIndex = 31
		Me._Text5_4.Text = ""
		'
		'_Text5_3
		'
		Me._Text5_3.AcceptsReturn = True
		Me._Text5_3.AutoSize = False
		Me._Text5_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_3, CType(3, Short))
		Me._Text5_3.Location = New System.Drawing.Point(256, 104)
		Me._Text5_3.MaxLength = 0
		Me._Text5_3.Name = "_Text5_3"
		Me._Text5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_3.Size = New System.Drawing.Size(48, 20)
		Me._Text5_3.TabIndex = 24
		Me._Text5_3.Text = ""
		'
		'_Text5_2
		'
		Me._Text5_2.AcceptsReturn = True
		Me._Text5_2.AutoSize = False
		Me._Text5_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_2, CType(2, Short))
		Me._Text5_2.Location = New System.Drawing.Point(256, 80)
		Me._Text5_2.MaxLength = 0
		Me._Text5_2.Name = "_Text5_2"
		Me._Text5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_2.Size = New System.Drawing.Size(48, 20)
		Me._Text5_2.TabIndex = 17
		Me._Text5_2.Text = ""
		'
		'_Text5_1
		'
		Me._Text5_1.AcceptsReturn = True
		Me._Text5_1.AutoSize = False
		Me._Text5_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_1, CType(1, Short))
		Me._Text5_1.Location = New System.Drawing.Point(256, 56)
		Me._Text5_1.MaxLength = 0
		Me._Text5_1.Name = "_Text5_1"
		Me._Text5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_1.Size = New System.Drawing.Size(48, 20)
		Me._Text5_1.TabIndex = 10
		Me._Text5_1.Text = ""
		'
		'_Text5_0
		'
		Me._Text5_0.AcceptsReturn = True
		Me._Text5_0.AutoSize = False
		Me._Text5_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.SetIndex(Me._Text5_0, CType(0, Short))
		Me._Text5_0.Location = New System.Drawing.Point(256, 32)
		Me._Text5_0.MaxLength = 0
		Me._Text5_0.Name = "_Text5_0"
		Me._Text5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_0.Size = New System.Drawing.Size(48, 20)
		Me._Text5_0.TabIndex = 3
		Me._Text5_0.Text = ""
		'
		'_Text3_11
		'
		Me._Text3_11.AcceptsReturn = True
		Me._Text3_11.AutoSize = False
		Me._Text3_11.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_11, CType(11, Short))
		Me._Text3_11.Location = New System.Drawing.Point(192, 296)
		Me._Text3_11.MaxLength = 0
		Me._Text3_11.Name = "_Text3_11"
		Me._Text3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_11.Size = New System.Drawing.Size(48, 20)
		Me._Text3_11.TabIndex = 79
		Me._Text3_11.Text = ""
		'
		'_Text3_10
		'
		Me._Text3_10.AcceptsReturn = True
		Me._Text3_10.AutoSize = False
		Me._Text3_10.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_10, CType(10, Short))
		Me._Text3_10.Location = New System.Drawing.Point(192, 272)
		Me._Text3_10.MaxLength = 0
		Me._Text3_10.Name = "_Text3_10"
		Me._Text3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_10.Size = New System.Drawing.Size(48, 20)
		Me._Text3_10.TabIndex = 72
		Me._Text3_10.Text = ""
		'
		'_Text3_9
		'
		Me._Text3_9.AcceptsReturn = True
		Me._Text3_9.AutoSize = False
		Me._Text3_9.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_9, CType(9, Short))
		Me._Text3_9.Location = New System.Drawing.Point(192, 248)
		Me._Text3_9.MaxLength = 0
		Me._Text3_9.Name = "_Text3_9"
		Me._Text3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_9.Size = New System.Drawing.Size(48, 20)
		Me._Text3_9.TabIndex = 65
		Me._Text3_9.Text = ""
		'
		'_Text3_8
		'
		Me._Text3_8.AcceptsReturn = True
		Me._Text3_8.AutoSize = False
		Me._Text3_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_8, CType(8, Short))
		Me._Text3_8.Location = New System.Drawing.Point(192, 224)
		Me._Text3_8.MaxLength = 0
		Me._Text3_8.Name = "_Text3_8"
		Me._Text3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_8.Size = New System.Drawing.Size(48, 20)
		Me._Text3_8.TabIndex = 58
		Me._Text3_8.Text = ""
		'
		'_Text3_7
		'
		Me._Text3_7.AcceptsReturn = True
		Me._Text3_7.AutoSize = False
		Me._Text3_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_7, CType(7, Short))
		Me._Text3_7.Location = New System.Drawing.Point(192, 200)
		Me._Text3_7.MaxLength = 0
		Me._Text3_7.Name = "_Text3_7"
		Me._Text3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_7.Size = New System.Drawing.Size(48, 20)
		Me._Text3_7.TabIndex = 51
		Me._Text3_7.Text = ""
		'
		'_Text3_6
		'
		Me._Text3_6.AcceptsReturn = True
		Me._Text3_6.AutoSize = False
		Me._Text3_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_6, CType(6, Short))
		Me._Text3_6.Location = New System.Drawing.Point(192, 176)
		Me._Text3_6.MaxLength = 0
		Me._Text3_6.Name = "_Text3_6"
		Me._Text3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_6.Size = New System.Drawing.Size(48, 20)
		Me._Text3_6.TabIndex = 44
		Me._Text3_6.Text = ""
		'
		'_Text3_5
		'
		Me._Text3_5.AcceptsReturn = True
		Me._Text3_5.AutoSize = False
		Me._Text3_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_5, CType(5, Short))
		Me._Text3_5.Location = New System.Drawing.Point(192, 152)
		Me._Text3_5.MaxLength = 0
		Me._Text3_5.Name = "_Text3_5"
		Me._Text3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_5.Size = New System.Drawing.Size(48, 20)
		Me._Text3_5.TabIndex = 37
		Me._Text3_5.Text = ""
		'
		'_Text3_4
		'
		Me._Text3_4.AcceptsReturn = True
		Me._Text3_4.AutoSize = False
		Me._Text3_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_4, CType(4, Short))
		Me._Text3_4.Location = New System.Drawing.Point(192, 128)
		Me._Text3_4.MaxLength = 0
		Me._Text3_4.Name = "_Text3_4"
		Me._Text3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_4.Size = New System.Drawing.Size(48, 20)
		Me._Text3_4.TabIndex = 30
		Me._Text3_4.Text = ""
		'
		'_Text3_3
		'
		Me._Text3_3.AcceptsReturn = True
		Me._Text3_3.AutoSize = False
		Me._Text3_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_3, CType(3, Short))
		Me._Text3_3.Location = New System.Drawing.Point(192, 104)
		Me._Text3_3.MaxLength = 0
		Me._Text3_3.Name = "_Text3_3"
		Me._Text3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_3.Size = New System.Drawing.Size(48, 20)
		Me._Text3_3.TabIndex = 23
		Me._Text3_3.Text = ""
		'
		'_Text3_2
		'
		Me._Text3_2.AcceptsReturn = True
		Me._Text3_2.AutoSize = False
		Me._Text3_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_2, CType(2, Short))
		Me._Text3_2.Location = New System.Drawing.Point(192, 80)
		Me._Text3_2.MaxLength = 0
		Me._Text3_2.Name = "_Text3_2"
		Me._Text3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_2.Size = New System.Drawing.Size(48, 20)
		Me._Text3_2.TabIndex = 16
		Me._Text3_2.Text = ""
		'
		'_Text3_1
		'
		Me._Text3_1.AcceptsReturn = True
		Me._Text3_1.AutoSize = False
		Me._Text3_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_1, CType(1, Short))
		Me._Text3_1.Location = New System.Drawing.Point(192, 56)
		Me._Text3_1.MaxLength = 0
		Me._Text3_1.Name = "_Text3_1"
		Me._Text3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_1.Size = New System.Drawing.Size(48, 20)
		Me._Text3_1.TabIndex = 9
		Me._Text3_1.Text = ""
		'
		'_Text3_0
		'
		Me._Text3_0.AcceptsReturn = True
		Me._Text3_0.AutoSize = False
		Me._Text3_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text3_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text3_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text3_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.SetIndex(Me._Text3_0, CType(0, Short))
		Me._Text3_0.Location = New System.Drawing.Point(192, 32)
		Me._Text3_0.MaxLength = 0
		Me._Text3_0.Name = "_Text3_0"
		Me._Text3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text3_0.Size = New System.Drawing.Size(48, 20)
		Me._Text3_0.TabIndex = 2
		Me._Text3_0.Text = ""
		'
		'_Text2_11
		'
		Me._Text2_11.AcceptsReturn = True
		Me._Text2_11.AutoSize = False
		Me._Text2_11.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_11, CType(11, Short))
		Me._Text2_11.Location = New System.Drawing.Point(128, 296)
		Me._Text2_11.MaxLength = 0
		Me._Text2_11.Name = "_Text2_11"
		Me._Text2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_11.Size = New System.Drawing.Size(48, 20)
		Me._Text2_11.TabIndex = 78
		Me._Text2_11.Text = ""
		'
		'_Text2_10
		'
		Me._Text2_10.AcceptsReturn = True
		Me._Text2_10.AutoSize = False
		Me._Text2_10.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_10, CType(10, Short))
		Me._Text2_10.Location = New System.Drawing.Point(128, 272)
		Me._Text2_10.MaxLength = 0
		Me._Text2_10.Name = "_Text2_10"
		Me._Text2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_10.Size = New System.Drawing.Size(48, 20)
		Me._Text2_10.TabIndex = 71
		Me._Text2_10.Text = ""
		'
		'_Text2_9
		'
		Me._Text2_9.AcceptsReturn = True
		Me._Text2_9.AutoSize = False
		Me._Text2_9.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_9, CType(9, Short))
		Me._Text2_9.Location = New System.Drawing.Point(128, 248)
		Me._Text2_9.MaxLength = 0
		Me._Text2_9.Name = "_Text2_9"
		Me._Text2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_9.Size = New System.Drawing.Size(48, 20)
		Me._Text2_9.TabIndex = 64
		Me._Text2_9.Text = ""
		'
		'_Text2_8
		'
		Me._Text2_8.AcceptsReturn = True
		Me._Text2_8.AutoSize = False
		Me._Text2_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_8, CType(8, Short))
		Me._Text2_8.Location = New System.Drawing.Point(128, 224)
		Me._Text2_8.MaxLength = 0
		Me._Text2_8.Name = "_Text2_8"
		Me._Text2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_8.Size = New System.Drawing.Size(48, 20)
		Me._Text2_8.TabIndex = 57
		Me._Text2_8.Text = ""
		'
		'_Text2_7
		'
		Me._Text2_7.AcceptsReturn = True
		Me._Text2_7.AutoSize = False
		Me._Text2_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_7, CType(7, Short))
		Me._Text2_7.Location = New System.Drawing.Point(128, 200)
		Me._Text2_7.MaxLength = 0
		Me._Text2_7.Name = "_Text2_7"
		Me._Text2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_7.Size = New System.Drawing.Size(48, 20)
		Me._Text2_7.TabIndex = 50
		Me._Text2_7.Text = ""
		'
		'_Text2_6
		'
		Me._Text2_6.AcceptsReturn = True
		Me._Text2_6.AutoSize = False
		Me._Text2_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_6, CType(6, Short))
		Me._Text2_6.Location = New System.Drawing.Point(128, 176)
		Me._Text2_6.MaxLength = 0
		Me._Text2_6.Name = "_Text2_6"
		Me._Text2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_6.Size = New System.Drawing.Size(48, 20)
		Me._Text2_6.TabIndex = 43
		Me._Text2_6.Text = ""
		'
		'_Text2_5
		'
		Me._Text2_5.AcceptsReturn = True
		Me._Text2_5.AutoSize = False
		Me._Text2_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_5, CType(5, Short))
		Me._Text2_5.Location = New System.Drawing.Point(128, 152)
		Me._Text2_5.MaxLength = 0
		Me._Text2_5.Name = "_Text2_5"
		Me._Text2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_5.Size = New System.Drawing.Size(48, 20)
		Me._Text2_5.TabIndex = 36
		Me._Text2_5.Text = ""
		'
		'_Text2_4
		'
		Me._Text2_4.AcceptsReturn = True
		Me._Text2_4.AutoSize = False
		Me._Text2_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_4, CType(4, Short))
		Me._Text2_4.Location = New System.Drawing.Point(128, 128)
		Me._Text2_4.MaxLength = 0
		Me._Text2_4.Name = "_Text2_4"
		Me._Text2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_4.Size = New System.Drawing.Size(48, 20)
		Me._Text2_4.TabIndex = 29
		Me._Text2_4.Text = ""
		'
		'_Text2_3
		'
		Me._Text2_3.AcceptsReturn = True
		Me._Text2_3.AutoSize = False
		Me._Text2_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_3, CType(3, Short))
		Me._Text2_3.Location = New System.Drawing.Point(128, 104)
		Me._Text2_3.MaxLength = 0
		Me._Text2_3.Name = "_Text2_3"
		Me._Text2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_3.Size = New System.Drawing.Size(48, 20)
		Me._Text2_3.TabIndex = 22
		Me._Text2_3.Text = ""
		'
		'_Text2_2
		'
		Me._Text2_2.AcceptsReturn = True
		Me._Text2_2.AutoSize = False
		Me._Text2_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_2, CType(2, Short))
		Me._Text2_2.Location = New System.Drawing.Point(128, 80)
		Me._Text2_2.MaxLength = 0
		Me._Text2_2.Name = "_Text2_2"
		Me._Text2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_2.Size = New System.Drawing.Size(48, 20)
		Me._Text2_2.TabIndex = 15
		Me._Text2_2.Text = ""
		'
		'_Text2_1
		'
		Me._Text2_1.AcceptsReturn = True
		Me._Text2_1.AutoSize = False
		Me._Text2_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_1, CType(1, Short))
		Me._Text2_1.Location = New System.Drawing.Point(128, 56)
		Me._Text2_1.MaxLength = 0
		Me._Text2_1.Name = "_Text2_1"
		Me._Text2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_1.Size = New System.Drawing.Size(48, 20)
		Me._Text2_1.TabIndex = 8
		Me._Text2_1.Text = ""
		'
		'_Text2_0
		'
		Me._Text2_0.AcceptsReturn = True
		Me._Text2_0.AutoSize = False
		Me._Text2_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text2_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_0, CType(0, Short))
		Me._Text2_0.Location = New System.Drawing.Point(128, 32)
		Me._Text2_0.MaxLength = 0
		Me._Text2_0.Name = "_Text2_0"
		Me._Text2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_0.Size = New System.Drawing.Size(48, 20)
		Me._Text2_0.TabIndex = 1
		Me._Text2_0.Text = ""
		'
		'_Text1_11
		'
		Me._Text1_11.AcceptsReturn = True
		Me._Text1_11.AutoSize = False
		Me._Text1_11.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_11, CType(11, Short))
		Me._Text1_11.Location = New System.Drawing.Point(64, 296)
		Me._Text1_11.MaxLength = 0
		Me._Text1_11.Name = "_Text1_11"
		Me._Text1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_11.Size = New System.Drawing.Size(48, 20)
		Me._Text1_11.TabIndex = 77
		Me._Text1_11.Text = ""
		'
		'_Text1_10
		'
		Me._Text1_10.AcceptsReturn = True
		Me._Text1_10.AutoSize = False
		Me._Text1_10.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_10, CType(10, Short))
		Me._Text1_10.Location = New System.Drawing.Point(64, 272)
		Me._Text1_10.MaxLength = 0
		Me._Text1_10.Name = "_Text1_10"
		Me._Text1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_10.Size = New System.Drawing.Size(48, 20)
		Me._Text1_10.TabIndex = 70
		Me._Text1_10.Text = ""
		'
		'_Text1_9
		'
		Me._Text1_9.AcceptsReturn = True
		Me._Text1_9.AutoSize = False
		Me._Text1_9.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_9, CType(9, Short))
		Me._Text1_9.Location = New System.Drawing.Point(64, 248)
		Me._Text1_9.MaxLength = 0
		Me._Text1_9.Name = "_Text1_9"
		Me._Text1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_9.Size = New System.Drawing.Size(48, 20)
		Me._Text1_9.TabIndex = 63
		Me._Text1_9.Text = ""
		'
		'_Text1_8
		'
		Me._Text1_8.AcceptsReturn = True
		Me._Text1_8.AutoSize = False
		Me._Text1_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_8, CType(8, Short))
		Me._Text1_8.Location = New System.Drawing.Point(64, 224)
		Me._Text1_8.MaxLength = 0
		Me._Text1_8.Name = "_Text1_8"
		Me._Text1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_8.Size = New System.Drawing.Size(48, 20)
		Me._Text1_8.TabIndex = 56
		Me._Text1_8.Text = ""
		'
		'_Text1_7
		'
		Me._Text1_7.AcceptsReturn = True
		Me._Text1_7.AutoSize = False
		Me._Text1_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_7, CType(7, Short))
		Me._Text1_7.Location = New System.Drawing.Point(64, 200)
		Me._Text1_7.MaxLength = 0
		Me._Text1_7.Name = "_Text1_7"
		Me._Text1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_7.Size = New System.Drawing.Size(48, 20)
		Me._Text1_7.TabIndex = 49
		Me._Text1_7.Text = ""
		'
		'_Text1_6
		'
		Me._Text1_6.AcceptsReturn = True
		Me._Text1_6.AutoSize = False
		Me._Text1_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_6, CType(6, Short))
		Me._Text1_6.Location = New System.Drawing.Point(64, 176)
		Me._Text1_6.MaxLength = 0
		Me._Text1_6.Name = "_Text1_6"
		Me._Text1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_6.Size = New System.Drawing.Size(48, 20)
		Me._Text1_6.TabIndex = 42
		Me._Text1_6.Text = ""
		'
		'_Text1_5
		'
		Me._Text1_5.AcceptsReturn = True
		Me._Text1_5.AutoSize = False
		Me._Text1_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_5, CType(5, Short))
		Me._Text1_5.Location = New System.Drawing.Point(64, 152)
		Me._Text1_5.MaxLength = 0
		Me._Text1_5.Name = "_Text1_5"
		Me._Text1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_5.Size = New System.Drawing.Size(48, 20)
		Me._Text1_5.TabIndex = 35
		Me._Text1_5.Text = ""
		'
		'_Text1_4
		'
		Me._Text1_4.AcceptsReturn = True
		Me._Text1_4.AutoSize = False
		Me._Text1_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_4, CType(4, Short))
		Me._Text1_4.Location = New System.Drawing.Point(64, 128)
		Me._Text1_4.MaxLength = 0
		Me._Text1_4.Name = "_Text1_4"
		Me._Text1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_4.Size = New System.Drawing.Size(48, 20)
		Me._Text1_4.TabIndex = 28
		Me._Text1_4.Text = ""
		'
		'_Text1_3
		'
		Me._Text1_3.AcceptsReturn = True
		Me._Text1_3.AutoSize = False
		Me._Text1_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
		Me._Text1_3.Location = New System.Drawing.Point(64, 104)
		Me._Text1_3.MaxLength = 0
		Me._Text1_3.Name = "_Text1_3"
		Me._Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_3.Size = New System.Drawing.Size(48, 20)
		Me._Text1_3.TabIndex = 21
		Me._Text1_3.Text = ""
		'
		'_Text1_2
		'
		Me._Text1_2.AcceptsReturn = True
		Me._Text1_2.AutoSize = False
		Me._Text1_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
		Me._Text1_2.Location = New System.Drawing.Point(64, 80)
		Me._Text1_2.MaxLength = 0
		Me._Text1_2.Name = "_Text1_2"
		Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_2.Size = New System.Drawing.Size(48, 20)
		Me._Text1_2.TabIndex = 14
		Me._Text1_2.Text = ""
		'
		'_Text1_1
		'
		Me._Text1_1.AcceptsReturn = True
		Me._Text1_1.AutoSize = False
		Me._Text1_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
		Me._Text1_1.Location = New System.Drawing.Point(64, 56)
		Me._Text1_1.MaxLength = 0
		Me._Text1_1.Name = "_Text1_1"
		Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_1.Size = New System.Drawing.Size(48, 20)
		Me._Text1_1.TabIndex = 7
		Me._Text1_1.Text = ""
		'
		'_Text1_0
		'
		Me._Text1_0.AcceptsReturn = True
		Me._Text1_0.AutoSize = False
		Me._Text1_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
		Me._Text1_0.Location = New System.Drawing.Point(64, 32)
		Me._Text1_0.MaxLength = 0
		Me._Text1_0.Name = "_Text1_0"
		Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_0.Size = New System.Drawing.Size(48, 20)
		Me._Text1_0.TabIndex = 0
		Me._Text1_0.Text = ""
		'
		'_Label10_11
		'
		Me._Label10_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_11, CType(11, Short))
		Me._Label10_11.Location = New System.Drawing.Point(16, 296)
		Me._Label10_11.Name = "_Label10_11"
		Me._Label10_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_11.Size = New System.Drawing.Size(44, 17)
		Me._Label10_11.TabIndex = 105
		Me._Label10_11.Text = "Dec"
		'
		'_Label10_10
		'
		Me._Label10_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_10, CType(10, Short))
		Me._Label10_10.Location = New System.Drawing.Point(16, 272)
		Me._Label10_10.Name = "_Label10_10"
		Me._Label10_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_10.Size = New System.Drawing.Size(44, 17)
		Me._Label10_10.TabIndex = 104
		Me._Label10_10.Text = "Nov"
		'
		'_Label10_9
		'
		Me._Label10_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_9, CType(9, Short))
		Me._Label10_9.Location = New System.Drawing.Point(16, 248)
		Me._Label10_9.Name = "_Label10_9"
		Me._Label10_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_9.Size = New System.Drawing.Size(44, 17)
		Me._Label10_9.TabIndex = 103
		Me._Label10_9.Text = "Oct"
		'
		'_Label10_8
		'
		Me._Label10_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_8, CType(8, Short))
		Me._Label10_8.Location = New System.Drawing.Point(16, 224)
		Me._Label10_8.Name = "_Label10_8"
		Me._Label10_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_8.Size = New System.Drawing.Size(44, 17)
		Me._Label10_8.TabIndex = 102
		Me._Label10_8.Text = "Sep"
		'
		'_Label10_7
		'
		Me._Label10_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_7, CType(7, Short))
		Me._Label10_7.Location = New System.Drawing.Point(16, 200)
		Me._Label10_7.Name = "_Label10_7"
		Me._Label10_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_7.Size = New System.Drawing.Size(41, 17)
		Me._Label10_7.TabIndex = 101
		Me._Label10_7.Text = "Aug"
		'
		'_Label10_6
		'
		Me._Label10_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_6, CType(6, Short))
		Me._Label10_6.Location = New System.Drawing.Point(16, 176)
		Me._Label10_6.Name = "_Label10_6"
		Me._Label10_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_6.Size = New System.Drawing.Size(41, 17)
		Me._Label10_6.TabIndex = 100
		Me._Label10_6.Text = "Jul"
		'
		'_Label10_5
		'
		Me._Label10_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_5, CType(5, Short))
		Me._Label10_5.Location = New System.Drawing.Point(16, 152)
		Me._Label10_5.Name = "_Label10_5"
		Me._Label10_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_5.Size = New System.Drawing.Size(41, 17)
		Me._Label10_5.TabIndex = 99
		Me._Label10_5.Text = "Jun"
		'
		'_Label10_4
		'
		Me._Label10_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_4, CType(4, Short))
		Me._Label10_4.Location = New System.Drawing.Point(16, 128)
		Me._Label10_4.Name = "_Label10_4"
		Me._Label10_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_4.Size = New System.Drawing.Size(41, 17)
		Me._Label10_4.TabIndex = 98
		Me._Label10_4.Text = "May"
		'
		'_Label10_3
		'
		Me._Label10_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_3, CType(3, Short))
		Me._Label10_3.Location = New System.Drawing.Point(16, 104)
		Me._Label10_3.Name = "_Label10_3"
		Me._Label10_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_3.Size = New System.Drawing.Size(41, 17)
		Me._Label10_3.TabIndex = 97
		Me._Label10_3.Text = "Apr"
		'
		'_Label10_2
		'
		Me._Label10_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_2, CType(2, Short))
		Me._Label10_2.Location = New System.Drawing.Point(16, 80)
		Me._Label10_2.Name = "_Label10_2"
		Me._Label10_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_2.Size = New System.Drawing.Size(41, 17)
		Me._Label10_2.TabIndex = 96
		Me._Label10_2.Text = "Mar"
		'
		'_Label10_1
		'
		Me._Label10_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
		Me._Label10_1.Location = New System.Drawing.Point(16, 56)
		Me._Label10_1.Name = "_Label10_1"
		Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_1.Size = New System.Drawing.Size(41, 17)
		Me._Label10_1.TabIndex = 95
		Me._Label10_1.Text = "Feb"
		'
		'_Label10_0
		'
		Me._Label10_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
		Me._Label10_0.Location = New System.Drawing.Point(16, 32)
		Me._Label10_0.Name = "_Label10_0"
		Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_0.Size = New System.Drawing.Size(41, 17)
		Me._Label10_0.TabIndex = 94
		Me._Label10_0.Text = "Jan"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(316, 8)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(56, 17)
		Me.Label9.TabIndex = 93
		Me.Label9.Text = "% Cured"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(456, 8)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(57, 17)
		Me.Label8.TabIndex = 92
		Me.Label8.Text = "Grass"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(384, 8)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(57, 17)
		Me.Label7.TabIndex = 91
		Me.Label7.Text = "Green-up"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(268, 8)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(41, 17)
		Me.Label6.TabIndex = 90
		Me.Label6.Text = "WS"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(196, 8)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(41, 17)
		Me.Label4.TabIndex = 89
		Me.Label4.Text = "Tmean"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(136, 8)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(41, 17)
		Me.Label3.TabIndex = 88
		Me.Label3.Text = "Tmin"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(72, 8)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(41, 17)
		Me.Label2.TabIndex = 87
		Me.Label2.Text = "Tmax"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(16, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(41, 17)
		Me.Label1.TabIndex = 86
		Me.Label1.Text = "Month"
		'
		'frmClimEdit
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(528, 373)
		Me.Controls.Add(Me._Command2_11)
		Me.Controls.Add(Me._Command2_10)
		Me.Controls.Add(Me._Command2_9)
		Me.Controls.Add(Me._Command2_8)
		Me.Controls.Add(Me._Command2_7)
		Me.Controls.Add(Me._Command2_6)
		Me.Controls.Add(Me._Command2_5)
		Me.Controls.Add(Me._Command2_4)
		Me.Controls.Add(Me._Command2_3)
		Me.Controls.Add(Me._Command2_2)
		Me.Controls.Add(Me._Command2_1)
		Me.Controls.Add(Me._Command2_0)
		Me.Controls.Add(Me._Command1_11)
		Me.Controls.Add(Me._Command1_10)
		Me.Controls.Add(Me._Command1_9)
		Me.Controls.Add(Me._Command1_8)
		Me.Controls.Add(Me._Command1_7)
		Me.Controls.Add(Me._Command1_6)
		Me.Controls.Add(Me._Command1_5)
		Me.Controls.Add(Me._Command1_4)
		Me.Controls.Add(Me._Command1_3)
		Me.Controls.Add(Me._Command1_2)
		Me.Controls.Add(Me._Command1_1)
		Me.Controls.Add(Me._Command1_0)
		Me.Controls.Add(Me.Save)
		Me.Controls.Add(Me.Cancel)
		Me.Controls.Add(Me._Text6_11)
		Me.Controls.Add(Me._Text6_10)
		Me.Controls.Add(Me._Text6_9)
		Me.Controls.Add(Me._Text6_8)
		Me.Controls.Add(Me._Text6_7)
		Me.Controls.Add(Me._Text6_6)
		Me.Controls.Add(Me._Text6_5)
		Me.Controls.Add(Me._Text6_4)
		Me.Controls.Add(Me._Text6_3)
		Me.Controls.Add(Me._Text6_2)
		Me.Controls.Add(Me._Text6_1)
		Me.Controls.Add(Me._Text6_0)
		Me.Controls.Add(Me._Text5_11)
		Me.Controls.Add(Me._Text5_10)
		Me.Controls.Add(Me._Text5_9)
		Me.Controls.Add(Me._Text5_8)
		Me.Controls.Add(Me._Text5_7)
		Me.Controls.Add(Me._Text5_6)
		Me.Controls.Add(Me._Text5_5)
		Me.Controls.Add(Me._Text5_4)
		Me.Controls.Add(Me._Text5_3)
		Me.Controls.Add(Me._Text5_2)
		Me.Controls.Add(Me._Text5_1)
		Me.Controls.Add(Me._Text5_0)
		Me.Controls.Add(Me._Text3_11)
		Me.Controls.Add(Me._Text3_10)
		Me.Controls.Add(Me._Text3_9)
		Me.Controls.Add(Me._Text3_8)
		Me.Controls.Add(Me._Text3_7)
		Me.Controls.Add(Me._Text3_6)
		Me.Controls.Add(Me._Text3_5)
		Me.Controls.Add(Me._Text3_4)
		Me.Controls.Add(Me._Text3_3)
		Me.Controls.Add(Me._Text3_2)
		Me.Controls.Add(Me._Text3_1)
		Me.Controls.Add(Me._Text3_0)
		Me.Controls.Add(Me._Text2_11)
		Me.Controls.Add(Me._Text2_10)
		Me.Controls.Add(Me._Text2_9)
		Me.Controls.Add(Me._Text2_8)
		Me.Controls.Add(Me._Text2_7)
		Me.Controls.Add(Me._Text2_6)
		Me.Controls.Add(Me._Text2_5)
		Me.Controls.Add(Me._Text2_4)
		Me.Controls.Add(Me._Text2_3)
		Me.Controls.Add(Me._Text2_2)
		Me.Controls.Add(Me._Text2_1)
		Me.Controls.Add(Me._Text2_0)
		Me.Controls.Add(Me._Text1_11)
		Me.Controls.Add(Me._Text1_10)
		Me.Controls.Add(Me._Text1_9)
		Me.Controls.Add(Me._Text1_8)
		Me.Controls.Add(Me._Text1_7)
		Me.Controls.Add(Me._Text1_6)
		Me.Controls.Add(Me._Text1_5)
		Me.Controls.Add(Me._Text1_4)
		Me.Controls.Add(Me._Text1_3)
		Me.Controls.Add(Me._Text1_2)
		Me.Controls.Add(Me._Text1_1)
		Me.Controls.Add(Me._Text1_0)
		Me.Controls.Add(Me._Label10_11)
		Me.Controls.Add(Me._Label10_10)
		Me.Controls.Add(Me._Label10_9)
		Me.Controls.Add(Me._Label10_8)
		Me.Controls.Add(Me._Label10_7)
		Me.Controls.Add(Me._Label10_6)
		Me.Controls.Add(Me._Label10_5)
		Me.Controls.Add(Me._Label10_4)
		Me.Controls.Add(Me._Label10_3)
		Me.Controls.Add(Me._Label10_2)
		Me.Controls.Add(Me._Label10_1)
		Me.Controls.Add(Me._Label10_0)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(99, 135)
		Me.Name = "frmClimEdit"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Climate Data (climate.dat)"
		CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Command2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text6, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
