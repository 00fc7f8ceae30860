Partial Class frmBeckEdit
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
    Public WithEvents Save As System.Windows.Forms.Button
    Public WithEvents Cancel As System.Windows.Forms.Button
    Public WithEvents alphaT As System.Windows.Forms.TextBox
    Public WithEvents betaT As System.Windows.Forms.TextBox
    Public WithEvents gammaT As System.Windows.Forms.TextBox
    Public WithEvents alphaW As System.Windows.Forms.TextBox
    Public WithEvents betaW As System.Windows.Forms.TextBox
    Public WithEvents gammaW As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Save = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.alphaT = New System.Windows.Forms.TextBox
        Me.betaT = New System.Windows.Forms.TextBox
        Me.gammaT = New System.Windows.Forms.TextBox
        Me.alphaW = New System.Windows.Forms.TextBox
        Me.betaW = New System.Windows.Forms.TextBox
        Me.gammaW = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 17)
        Me.Label1.Text = "Temperature alpha"
        '
        'alphaT
        '
        Me.alphaT.Location = New System.Drawing.Point(144, 16)
        Me.alphaT.Name = "alphaT"
        Me.alphaT.Size = New System.Drawing.Size(56, 20)
        Me.alphaT.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 17)
        Me.Label2.Text = "Temperature beta"
        '
        'betaT
        '
        Me.betaT.Location = New System.Drawing.Point(144, 44)
        Me.betaT.Name = "betaT"
        Me.betaT.Size = New System.Drawing.Size(56, 20)
        Me.betaT.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 17)
        Me.Label3.Text = "Temperature gamma"
        '
        'gammaT
        '
        Me.gammaT.Location = New System.Drawing.Point(144, 72)
        Me.gammaT.Name = "gammaT"
        Me.gammaT.Size = New System.Drawing.Size(56, 20)
        Me.gammaT.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 17)
        Me.Label4.Text = "Wind alpha"
        '
        'alphaW
        '
        Me.alphaW.Location = New System.Drawing.Point(144, 100)
        Me.alphaW.Name = "alphaW"
        Me.alphaW.Size = New System.Drawing.Size(56, 20)
        Me.alphaW.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 17)
        Me.Label5.Text = "Wind beta"
        '
        'betaW
        '
        Me.betaW.Location = New System.Drawing.Point(144, 128)
        Me.betaW.Name = "betaW"
        Me.betaW.Size = New System.Drawing.Size(56, 20)
        Me.betaW.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 17)
        Me.Label6.Text = "Wind gamma"
        '
        'gammaW
        '
        Me.gammaW.Location = New System.Drawing.Point(144, 156)
        Me.gammaW.Name = "gammaW"
        Me.gammaW.Size = New System.Drawing.Size(56, 20)
        Me.gammaW.TabIndex = 5
        '
        'Save
        '
        Me.Save.Location = New System.Drawing.Point(16, 192)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(80, 24)
        Me.Save.TabIndex = 6
        Me.Save.Text = "&Save"
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(112, 192)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(80, 24)
        Me.Cancel.TabIndex = 7
        Me.Cancel.Text = "&Cancel"
        '
        'frmBeckEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(224, 232)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.alphaT)
        Me.Controls.Add(Me.betaT)
        Me.Controls.Add(Me.gammaT)
        Me.Controls.Add(Me.alphaW)
        Me.Controls.Add(Me.betaW)
        Me.Controls.Add(Me.gammaW)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmBeckEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Diurnal Values (beck.dat)"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
