Friend Partial Class frmClimEdit
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Private Shared m_vb6FormDefInstance As frmClimEdit
	Private Shared m_InitializingDefInstance As Boolean
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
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
	Public WithEvents _Command2_11 As System.Windows.Forms.Button
	Public WithEvents _Command2_10 As System.Windows.Forms.Button
	Public WithEvents _Command2_9 As System.Windows.Forms.Button
	Public WithEvents _Command2_8 As System.Windows.Forms.Button
	Public WithEvents _Command2_7 As System.Windows.Forms.Button
	Public WithEvents _Command2_6 As System.Windows.Forms.Button
	Public WithEvents _Command2_5 As System.Windows.Forms.Button
	Public WithEvents _Command2_4 As System.Windows.Forms.Button
	Public WithEvents _Command2_3 As System.Windows.Forms.Button
	Public WithEvents _Command2_2 As System.Windows.Forms.Button
	Public WithEvents _Command2_1 As System.Windows.Forms.Button
	Public WithEvents _Command2_0 As System.Windows.Forms.Button
	Public WithEvents _Command1_11 As System.Windows.Forms.Button
	Public WithEvents _Command1_10 As System.Windows.Forms.Button
	Public WithEvents _Command1_9 As System.Windows.Forms.Button
	Public WithEvents _Command1_8 As System.Windows.Forms.Button
	Public WithEvents _Command1_7 As System.Windows.Forms.Button
	Public WithEvents _Command1_6 As System.Windows.Forms.Button
	Public WithEvents _Command1_5 As System.Windows.Forms.Button
	Public WithEvents _Command1_4 As System.Windows.Forms.Button
	Public WithEvents _Command1_3 As System.Windows.Forms.Button
	Public WithEvents _Command1_2 As System.Windows.Forms.Button
	Public WithEvents _Command1_1 As System.Windows.Forms.Button
	Public WithEvents _Command1_0 As System.Windows.Forms.Button
	Public WithEvents Save As System.Windows.Forms.Button
	Public WithEvents Cancel As System.Windows.Forms.Button
	Public WithEvents _Text6_11 As System.Windows.Forms.TextBox
	Public WithEvents _Text6_10 As System.Windows.Forms.TextBox
	Public WithEvents _Text6_9 As System.Windows.Forms.TextBox
	Friend WithEvents _Text6_8 As System.Windows.Forms.TextBox
	Friend WithEvents _Text6_7 As System.Windows.Forms.TextBox
	Friend WithEvents _Text6_6 As System.Windows.Forms.TextBox
	Friend WithEvents _Text6_5 As System.Windows.Forms.TextBox
	Friend WithEvents _Text6_4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text6_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text6_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text6_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text6_0 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_11 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_10 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_9 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_8 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_7 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_6 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_5 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text5_0 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_11 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_10 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_9 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_8 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_7 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_6 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_5 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text3_0 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_11 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_10 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_9 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_8 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_7 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_6 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_5 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_0 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_11 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_10 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_9 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_8 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_7 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_6 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_5 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_0 As System.Windows.Forms.TextBox
	Friend WithEvents _Label10_11 As System.Windows.Forms.Label
	Friend WithEvents _Label10_10 As System.Windows.Forms.Label
	Friend WithEvents _Label10_9 As System.Windows.Forms.Label
	Friend WithEvents _Label10_8 As System.Windows.Forms.Label
	Friend WithEvents _Label10_7 As System.Windows.Forms.Label
	Friend WithEvents _Label10_6 As System.Windows.Forms.Label
	Friend WithEvents _Label10_5 As System.Windows.Forms.Label
	Friend WithEvents _Label10_4 As System.Windows.Forms.Label
	Friend WithEvents _Label10_3 As System.Windows.Forms.Label
	Friend WithEvents _Label10_2 As System.Windows.Forms.Label
	Friend WithEvents _Label10_1 As System.Windows.Forms.Label
	Friend WithEvents _Label10_0 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
#End Region
End Class
