Partial Class FrmWxCalc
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
    Public WithEvents b_run As System.Windows.Forms.Button
    Public WithEvents b_cancel As System.Windows.Forms.Button
    Public WithEvents tb_temp As System.Windows.Forms.TextBox
    Public WithEvents tb_hum As System.Windows.Forms.TextBox
    Public WithEvents tb_ws As System.Windows.Forms.TextBox
    Public WithEvents tb_wd As System.Windows.Forms.TextBox
    Public WithEvents tb_tmax As System.Windows.Forms.TextBox
    Public WithEvents tb_tmin As System.Windows.Forms.TextBox
    Public WithEvents tb_wmax As System.Windows.Forms.TextBox
    Public WithEvents tb_wmin As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.b_run = New System.Windows.Forms.Button
        Me.b_cancel = New System.Windows.Forms.Button
        Me.tb_temp = New System.Windows.Forms.TextBox
        Me.tb_hum = New System.Windows.Forms.TextBox
        Me.tb_ws = New System.Windows.Forms.TextBox
        Me.tb_wd = New System.Windows.Forms.TextBox
        Me.tb_tmax = New System.Windows.Forms.TextBox
        Me.tb_tmin = New System.Windows.Forms.TextBox
        Me.tb_wmax = New System.Windows.Forms.TextBox
        Me.tb_wmin = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 17)
        Me.Label1.Text = "Temperature"
        '
        'tb_temp
        '
        Me.tb_temp.Location = New System.Drawing.Point(144, 16)
        Me.tb_temp.Name = "tb_temp"
        Me.tb_temp.Size = New System.Drawing.Size(56, 20)
        Me.tb_temp.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 17)
        Me.Label2.Text = "RH"
        '
        'tb_hum
        '
        Me.tb_hum.Location = New System.Drawing.Point(144, 44)
        Me.tb_hum.Name = "tb_hum"
        Me.tb_hum.Size = New System.Drawing.Size(56, 20)
        Me.tb_hum.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 17)
        Me.Label3.Text = "Wind speed"
        '
        'tb_ws
        '
        Me.tb_ws.Location = New System.Drawing.Point(144, 72)
        Me.tb_ws.Name = "tb_ws"
        Me.tb_ws.Size = New System.Drawing.Size(56, 20)
        Me.tb_ws.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 17)
        Me.Label4.Text = "Wind direction"
        '
        'tb_wd
        '
        Me.tb_wd.Location = New System.Drawing.Point(144, 100)
        Me.tb_wd.Name = "tb_wd"
        Me.tb_wd.Size = New System.Drawing.Size(56, 20)
        Me.tb_wd.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 17)
        Me.Label5.Text = "Max temperature"
        '
        'tb_tmax
        '
        Me.tb_tmax.Location = New System.Drawing.Point(144, 128)
        Me.tb_tmax.Name = "tb_tmax"
        Me.tb_tmax.Size = New System.Drawing.Size(56, 20)
        Me.tb_tmax.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 17)
        Me.Label6.Text = "Min temperature"
        '
        'tb_tmin
        '
        Me.tb_tmin.Location = New System.Drawing.Point(144, 156)
        Me.tb_tmin.Name = "tb_tmin"
        Me.tb_tmin.Size = New System.Drawing.Size(56, 20)
        Me.tb_tmin.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 187)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 17)
        Me.Label7.Text = "Max wind speed"
        '
        'tb_wmax
        '
        Me.tb_wmax.Location = New System.Drawing.Point(144, 184)
        Me.tb_wmax.Name = "tb_wmax"
        Me.tb_wmax.Size = New System.Drawing.Size(56, 20)
        Me.tb_wmax.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 17)
        Me.Label8.Text = "Min wind speed"
        '
        'tb_wmin
        '
        Me.tb_wmin.Location = New System.Drawing.Point(144, 212)
        Me.tb_wmin.Name = "tb_wmin"
        Me.tb_wmin.Size = New System.Drawing.Size(56, 20)
        Me.tb_wmin.TabIndex = 7
        '
        'b_run
        '
        Me.b_run.Location = New System.Drawing.Point(16, 248)
        Me.b_run.Name = "b_run"
        Me.b_run.Size = New System.Drawing.Size(80, 24)
        Me.b_run.TabIndex = 8
        Me.b_run.Text = "Run"
        '
        'b_cancel
        '
        Me.b_cancel.Location = New System.Drawing.Point(112, 248)
        Me.b_cancel.Name = "b_cancel"
        Me.b_cancel.Size = New System.Drawing.Size(80, 24)
        Me.b_cancel.TabIndex = 9
        Me.b_cancel.Text = "Cancel"
        '
        'FrmWxCalc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(224, 288)
        Me.Controls.Add(Me.b_run)
        Me.Controls.Add(Me.b_cancel)
        Me.Controls.Add(Me.tb_temp)
        Me.Controls.Add(Me.tb_hum)
        Me.Controls.Add(Me.tb_ws)
        Me.Controls.Add(Me.tb_wd)
        Me.Controls.Add(Me.tb_tmax)
        Me.Controls.Add(Me.tb_tmin)
        Me.Controls.Add(Me.tb_wmax)
        Me.Controls.Add(Me.tb_wmin)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmWxCalc"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Diurnal Weather (wx.ini)"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
