Partial Class frmEnsembleEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents Cancel As System.Windows.Forms.Button
    Public WithEvents Run As System.Windows.Forms.Button
    Public WithEvents wd As System.Windows.Forms.TextBox
    Public WithEvents ws As System.Windows.Forms.TextBox
    Public WithEvents rh As System.Windows.Forms.TextBox
    Public WithEvents t As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Cancel = New System.Windows.Forms.Button
        Me.Run = New System.Windows.Forms.Button
        Me.wd = New System.Windows.Forms.TextBox
        Me.ws = New System.Windows.Forms.TextBox
        Me.rh = New System.Windows.Forms.TextBox
        Me.t = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cancel.Location = New System.Drawing.Point(128, 152)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cancel.Size = New System.Drawing.Size(80, 24)
        Me.Cancel.TabIndex = 13
        Me.Cancel.Text = "Cancel"
        '
        'Run
        '
        Me.Run.BackColor = System.Drawing.SystemColors.Control
        Me.Run.Cursor = System.Windows.Forms.Cursors.Default
        Me.Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Run.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Run.Location = New System.Drawing.Point(24, 152)
        Me.Run.Name = "Run"
        Me.Run.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Run.Size = New System.Drawing.Size(80, 24)
        Me.Run.TabIndex = 12
        Me.Run.Text = "Run"
        '
        'wd
        '
        Me.wd.AcceptsReturn = True
        Me.wd.AutoSize = False
        Me.wd.BackColor = System.Drawing.SystemColors.Window
        Me.wd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.wd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.wd.Location = New System.Drawing.Point(136, 112)
        Me.wd.MaxLength = 0
        Me.wd.Name = "wd"
        Me.wd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.wd.Size = New System.Drawing.Size(49, 19)
        Me.wd.TabIndex = 10
        Me.wd.Text = ""
        '
        'ws
        '
        Me.ws.AcceptsReturn = True
        Me.ws.AutoSize = False
        Me.ws.BackColor = System.Drawing.SystemColors.Window
        Me.ws.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ws.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ws.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ws.Location = New System.Drawing.Point(136, 80)
        Me.ws.MaxLength = 0
        Me.ws.Name = "ws"
        Me.ws.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ws.Size = New System.Drawing.Size(49, 19)
        Me.ws.TabIndex = 8
        Me.ws.Text = ""
        '
        'rh
        '
        Me.rh.AcceptsReturn = True
        Me.rh.AutoSize = False
        Me.rh.BackColor = System.Drawing.SystemColors.Window
        Me.rh.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rh.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rh.Location = New System.Drawing.Point(136, 48)
        Me.rh.MaxLength = 0
        Me.rh.Name = "rh"
        Me.rh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rh.Size = New System.Drawing.Size(49, 19)
        Me.rh.TabIndex = 6
        Me.rh.Text = ""
        '
        't
        '
        Me.t.AcceptsReturn = True
        Me.t.AutoSize = False
        Me.t.BackColor = System.Drawing.SystemColors.Window
        Me.t.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.t.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t.ForeColor = System.Drawing.SystemColors.WindowText
        Me.t.Location = New System.Drawing.Point(136, 16)
        Me.t.MaxLength = 0
        Me.t.Name = "t"
        Me.t.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.t.Size = New System.Drawing.Size(49, 19)
        Me.t.TabIndex = 4
        Me.t.Text = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(112, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(113, 25)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "+/-                     °"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(112, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(113, 25)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "+/-                     km/h"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(112, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(113, 25)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "+/-                     %"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(112, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(113, 25)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "+/-                     °C"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(81, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Wind Direction"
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
        Me.Label3.Size = New System.Drawing.Size(73, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Wind Speed"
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
        Me.Label2.Size = New System.Drawing.Size(96, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Relative Humidity"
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
        Me.Label1.Size = New System.Drawing.Size(73, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Temperature "
        '
        'frmEnsembleEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(234, 186)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.Run)
        Me.Controls.Add(Me.wd)
        Me.Controls.Add(Me.ws)
        Me.Controls.Add(Me.rh)
        Me.Controls.Add(Me.t)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(147, 175)
        Me.Name = "frmEnsembleEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Forecast Accuracy (ensemble.ini)"
        Me.ResumeLayout(False)

    End Sub
End Class
