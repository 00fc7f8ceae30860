Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports System.IO
''' <summary>
''' Settings dialog for risk.ini. The month list covers May to September only, and day and day-count
''' entries are clamped to stay within that season.
''' </summary>
Friend Class frmRiskEdit
	Inherits System.Windows.Forms.Form
	Private Shared m_vb6FormDefInstance As frmRiskEdit
	Private Shared m_InitializingDefInstance As Boolean
	Public casevar As Short
	Public TARGET_file As String

	''' <summary>
	''' When built through DefInstance, or as the start-up form, this instance becomes the shared
	''' default instance.
	''' </summary>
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

	''' <summary>
	''' Creates a new form if none exists or the last one was disposed, so callers always get a
	''' usable instance.
	''' </summary>
	Public Shared Property DefInstance() As frmRiskEdit
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmRiskEdit()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmRiskEdit)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b_cancel.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' Same clamping as tb_day_TextChanged, re-run because changing the month changes both limits.
	''' Load fires this when it sets the month, so the length checks also cover fields not read yet.
	''' </summary>
	Private Sub ddb_month_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ddb_month.SelectedIndexChanged
		
		If Len(tb_day.Text) > 1 Then
			' June and September (index 1, 4) allow 30 days; May, July and August allow 31. This
			' check only runs once the day has two or more digits.
			Select Case ddb_month.SelectedIndex
				Case 1, 4
					If CShort(tb_day.Text) > 30 Then
						tb_day.Text = "30"
					End If
				Case 0, 2, 3
					If CShort(tb_day.Text) > 31 Then
						tb_day.Text = "31"
					End If
			End Select
		End If
		
		' The cap counts 31 days for every month from the selected one through September, minus
		' the start day. For May the day 10 gives 155 - 10 = 145.
		If Len(tb_ndays.Text) > 0 And Len(tb_day.Text) > 0 Then
			Dim tempvar As Short
			Select Case ddb_month.SelectedIndex
				Case 0
					tempvar = 155 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
				Case 1
					tempvar = 124 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
				Case 2
					tempvar = 93 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
				Case 3
					tempvar = 62 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
				Case 4
					tempvar = 31 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
			End Select
		End If
		
	End Sub
	
	''' <summary>
	''' Reads risk.ini one "KEY value" line at a time. Unknown keys are ignored, and a repeated key
	''' overwrites the earlier value.
	''' </summary>
	Private Sub frmRiskEdit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		On Error GoTo FileOpenError
		Dim fileno As Integer
		Dim akey As String
		Dim astr As String
		Dim aval As String
		Dim value As String
		Dim astart As Integer
		InitFile = FoldPath & "\risk.ini"
		
		If Not FileExists(InitFile, 1) Then
			CheckFiles(InitFile)
		End If
		
		' The month list is filled before the read too, so May stands when risk.ini has no MONTH.
		ddb_month.Items.Clear()
		ddb_month.Items.AddRange(New Object() {"May", "June", "July", "August", "September"})
		ddb_month.SelectedIndex = 0
		fileno = FreeFile()
		
		FileOpen(fileno, InitFile, OpenMode.Input)
		Do Until EOF(fileno)
			astr = LineInput(fileno)
			' The key is the text before the first space, and the value is the trimmed rest of the
			' line.
			astart = InStr(astr, " ")
			akey = Trim(Mid(astr, 1, astart))
			value = Trim(Mid(astr, astart + 1))
			' Non-numeric values become empty, so the field is left blank.
			If IsNumeric(value) Then
				aval = value
			Else
				aval = ""
			End If
			Select Case UCase(akey)
				Case "YEAR"
					tb_year.Text = aval
				Case "MONTH"
					Dim temp As Short
					If ((aval = "")) Then
						temp = 0
					Else
						' Month numbers 5 to 9 map to list indexes 0 to 4.
						temp = CInt(aval) - 5
					End If
					' The month names are filled afresh when a MONTH line is read.
					ddb_month.Items.Clear()
					ddb_month.Items.Add("May")
					ddb_month.Items.Add("June")
					ddb_month.Items.Add("July")
					ddb_month.Items.Add("August")
					ddb_month.Items.Add("September")
					' Out-of-range or missing months fall back to May.
					If temp > 4 Or temp < 0 Then
						temp = 0
					End If
					ddb_month.Text = VB6.GetItemString(ddb_month, temp)
				Case "DAY"
					tb_day.Text = aval
				Case "NDAYS"
					tb_ndays.Text = aval
				Case "DMC", "USERDMC"
					tb_dmc.Text = aval
				Case "MINPROB", "PMIN"
					If aval = "" Then
						aval = "0"
					End If
					' The file stores a fraction and the box shows a percent, so 0.05 becomes 5 and
					' 1 becomes 100. Values above 1 are taken as already in percent.
					If CSng(aval) <= 1 Then
						aval = CStr(CSng(aval) * 100)
					End If
					tb_minprob.Text = aval
			End Select
		Loop 
		
		FileClose(fileno)
		Exit Sub
		
' FileClose with no arguments closes every file opened by FileOpen, including the one left open by
' the failure.
FileOpenError: 
		MsgBox("Error # " & Str(Err.Number) & " was generated by " & Err.Source & vbCr & Err.Description, MsgBoxStyle.OkOnly, "Error")
		FileClose()
		Resume FileOpenExit
FileOpenExit: 
	End Sub
	
	''' <summary>
	''' Writes risk.ini from the form, then starts the run only if all input files are present.
	''' </summary>
	Private Sub Save_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b_run.Click
		On Error GoTo FileOpenError
		
		Dim fileno As Integer
		
		Dim ndays As Short
		Dim day As Short
		
		' The month is not checked here because the list is drop-down only. The probability is
		' converted below after risk.ini is opened, so it must be a number here, not just a point.
		If Len(tb_year.Text) < 1 Or Len(tb_day.Text) < 1 Or Len(tb_ndays.Text) < 1 Or Len(tb_dmc.Text) < 1 Or Len(tb_minprob.Text) < 1 Or Not IsNumeric(tb_minprob.Text) Then
			MsgBox("All variables must have a value")
			Exit Sub
		End If
		
		Dim mon As Short
		Dim mont As Short
		
		mon = ddb_month.SelectedIndex + 5
		
		
		InitFile = FoldPath & "\risk.ini"
		
		fileno = FreeFile()
		FileOpen(fileno, InitFile, OpenMode.Output)
		
		PrintLine(fileno, "YEAR " & tb_year.Text)
		PrintLine(fileno, "MONTH " & mon)
		PrintLine(fileno, "DAY " & tb_day.Text)
		PrintLine(fileno, "NDAYS " & tb_ndays.Text)
		PrintLine(fileno, "DMC " & tb_dmc.Text)
		' Stored as a fraction: 5 percent is written as 0.05.
		PrintLine(fileno, "MINPROB " & CDbl(tb_minprob.Text) / 100)
		' Load ignores these two fixed lines, so they are written fresh on every save.
		PrintLine(fileno, "Direction Reverse")
		PrintLine(fileno, "Values values.dat")
		FileClose(fileno)
		
		' The rest of this method still runs after the form closes.
		Me.Close()
		
		'See if there are sufficent files to run the special PROBABLE program
		ndays = CShort(tb_ndays.Text)
		mont = mon
		day = 0
		Do Until ndays <= 0 Or mont > 9
			Select Case mont
				Case 6, 9
					ndays = ndays - 30
				Case 5, 7, 8
					ndays = ndays - 31
			End Select
			mont = mont + 1
			day = day + 1
		Loop 
		
		' A missing input file ends the run silently, but risk.ini has already been saved.
		If Not FileExists("fbp.grd") Then
			Exit Sub
		End If
		
		If Not FileExists("wxstn.dat") Then
			Exit Sub
		End If
		
		If Not FileExists("fbp.ini") Then
			Exit Sub
		End If
		
		If Not FileExists("psp.dat", 2) Then
			Exit Sub
		End If
		
		If Not FileExists("pex.dat", 2) Then
			Exit Sub
		End If
		
		If Not FileExists("values.dat") Then
			Exit Sub
		End If
		
		' The run reads sim.ini, so it is overwritten with the settings just saved.
		System.IO.File.Copy(InitFile, FoldPath & "\sim.ini", True)
		RUNPRISK()
		Exit Sub
		
FileOpenError: 
		MsgBox("Error # " & Str(Err.Number) & " was generated by " & Err.Source & vbCr & Err.Description, MsgBoxStyle.OkOnly, "Error")
		FileClose()
		Resume FileOpenExit
FileOpenExit: 
	End Sub
	
	''' <summary>
	''' Allows only digits and Backspace. Enter is swallowed and moves focus to the next field.
	''' </summary>
	Private Sub tb_year_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tb_year.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 8 Then 'If it's the backspace key, then allow it.
			
		ElseIf KeyAscii = 13 Then 'If it's the Enter key, ignore it and move on to the next field
			KeyAscii = 0
			ddb_month.Focus()
		ElseIf KeyAscii < 48 Or KeyAscii > 57 Then 'If it's NOT 0-9, then do not allow it.
			KeyAscii = 0
			Beep()
		End If
		
		
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Typing a day re-clamps both the day and the day count for the selected month.
	''' </summary>
	Private Sub tb_day_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb_day.TextChanged
		If Len(tb_day.Text) > 1 Then
			Select Case ddb_month.SelectedIndex
				Case 1, 4
					If CShort(tb_day.Text) > 30 Then
						tb_day.Text = "30"
					End If
				Case 0, 2, 3
					If CShort(tb_day.Text) > 31 Then
						tb_day.Text = "31"
					End If
			End Select
		End If
		
		If Len(tb_ndays.Text) > 0 And Len(tb_day.Text) > 0 Then
			Dim tempvar As Short
			Select Case ddb_month.SelectedIndex
				Case 0
					tempvar = 155 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
				Case 1
					tempvar = 124 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
				Case 2
					tempvar = 93 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
				Case 3
					tempvar = 62 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
				Case 4
					tempvar = 31 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
			End Select
		End If
	End Sub

	Private Sub tb_day_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tb_day.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 8 Then 'If it's the backspace key, then allow it.
			
		ElseIf KeyAscii = 13 Then 'If it's the Enter key, ignore it and move on to the next field
			KeyAscii = 0
			tb_ndays.Focus()
		ElseIf KeyAscii < 48 Or KeyAscii > 57 Then 'If it's NOT 0-9, then do not allow it.
			KeyAscii = 0
			Beep()
		End If
		
		
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Setting tb_ndays.Text here raises this handler again, and the second pass changes nothing.
	''' </summary>
	Private Sub tb_ndays_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb_ndays.TextChanged
		If Len(tb_ndays.Text) > 0 And Len(tb_day.Text) > 0 Then
			Dim tempvar As Short
			Select Case ddb_month.SelectedIndex
				Case 0
					tempvar = 155 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
				Case 1
					tempvar = 124 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
				Case 2
					tempvar = 93 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
				Case 3
					tempvar = 62 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
				Case 4
					tempvar = 31 - CShort(tb_day.Text)
					If CShort(tb_ndays.Text) > tempvar Then
						tb_ndays.Text = CStr(tempvar)
					End If
			End Select
		End If
	End Sub

	Private Sub tb_ndays_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tb_ndays.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 8 Then 'If it's the backspace key, then allow it.
			
		ElseIf KeyAscii = 13 Then 'If it's the Enter key, ignore it and move on to the next field
			KeyAscii = 0
			tb_dmc.Focus()
		ElseIf KeyAscii < 48 Or KeyAscii > 57 Then 'If it's NOT 0-9, then do not allow it.
			KeyAscii = 0
			Beep()
		End If
		
		
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' DMC entries above 99 are cut to 99.
	''' </summary>
	Private Sub tb_dmc_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb_dmc.TextChanged
		If Len(tb_dmc.Text) > 0 Then
			If CShort(tb_dmc.Text) > 99 Then
				tb_dmc.Text = "99"
			End If
		End If
	End Sub

	Private Sub tb_dmc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tb_dmc.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 8 Then 'If it's the backspace key, then allow it.
			
		ElseIf KeyAscii = 13 Then 'If it's the Enter key, ignore it and move on to the next field
			KeyAscii = 0
			tb_minprob.Focus()
		ElseIf KeyAscii < 48 Or KeyAscii > 57 Then 'If it's NOT 0-9, then do not allow it.
			KeyAscii = 0
			Beep()
		End If
		
		
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Unlike the other boxes, this one also accepts a decimal point, so fractional percents can be
	''' typed.
	''' </summary>
	Private Sub tb_minprob_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tb_minprob.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 8 Then 'If it's the backspace key, then allow it.
			
		ElseIf KeyAscii = 46 Then 
			
		ElseIf KeyAscii = 13 Then 'If it's the Enter key, ignore it and move on to the next field
			KeyAscii = 0
			b_run.Focus()
		ElseIf KeyAscii < 48 Or KeyAscii > 57 Then 'If it's NOT 0-9, then do not allow it.
			KeyAscii = 0
			Beep()
		End If
		
		
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
End Class
