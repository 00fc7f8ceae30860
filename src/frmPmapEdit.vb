' Edits the simulation settings kept as "KEY value" lines in simb.ini under FoldPath, then starts
' a run. On load, the controls get defaults and each line of the file then overwrites its matching
' control. On save, the controls are checked and blanks are either filled or rejected. The file is
' then rewritten, and if the listed input files exist it is copied to sim.ini and RUNPMAP is
' called. The month, day and duration handlers keep the start day and number of days within caps
' set by the chosen month. Key handlers limit typing to digits and switch the option buttons to
' the one a typed field belongs to.
Option Strict Off
Option Explicit On
Imports System.IO
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmPmapEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The shared instance that DefInstance hands out; it is rebuilt when it is Nothing or
    ''' disposed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmPmapEdit
    ''' <summary>
    ''' True only while DefInstance is building a new form, so the constructor knows to claim the
    ''' default slot.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Public casevar As Short
    Public PEX_file As String

    Public Sub New()
        MyBase.New()
        ' Only the first form built becomes the default: either the one DefInstance is creating,
        ' or one whose type is the program's entry type. The Try swallows the error raised when
        ' the assembly has no entry point.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As frmPmapEdit
        Get
            ' A closed form is disposed, so a fresh one is built rather than returning the dead
            ' instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmPmapEdit()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmPmapEdit)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b_cancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Re-applies the day and duration caps when the month changes, since both depend on the list
    ''' index (0 May to 4 September). Only a two-digit day is checked, so June or September with day
    ''' 31 becomes 30.
    ''' </summary>
    Private Sub ddb_month_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ddb_month.SelectedIndexChanged
        If (Len(tb_day.Text) > 1) Then
            Select Case ddb_month.SelectedIndex
                Case 1, 4
                    If CShort(tb_day.Text) > 30 Then tb_day.Text = "30"
                Case 0, 2, 3
                    If CShort(tb_day.Text) > 31 Then tb_day.Text = "31"
            End Select
        End If
        ' Duration is capped at a month constant minus the day, the constants falling by 31 per
        ' index from 155 for May to 31 for September; e.g. July (index 2) with day 10 caps NDAYS
        ' at 83, and September with day 20 caps it at 11.
        If (Len(tb_ndays.Text) > 0 And Len(tb_day.Text) > 0) Then
            Select Case ddb_month.SelectedIndex
                Case 0
                    If CShort(tb_ndays.Text) > (155 - CShort(tb_day.Text)) Then tb_ndays.Text = CShort(155 - CShort(tb_day.Text))
                Case 1
                    If CShort(tb_ndays.Text) > (124 - CShort(tb_day.Text)) Then tb_ndays.Text = CShort(124 - CShort(tb_day.Text))
                Case 2
                    If CShort(tb_ndays.Text) > (93 - CShort(tb_day.Text)) Then tb_ndays.Text = CShort(93 - CShort(tb_day.Text))
                Case 3
                    If CShort(tb_ndays.Text) > (62 - CShort(tb_day.Text)) Then tb_ndays.Text = CShort(62 - CShort(tb_day.Text))
                Case 4
                    If CShort(tb_ndays.Text) > (31 - CShort(tb_day.Text)) Then tb_ndays.Text = CShort(31 - CShort(tb_day.Text))
            End Select
        End If
    End Sub

    ''' <summary>
    ''' CheckFiles is called first when FileExists reports the file missing. Defaults are set before
    ''' the loop, so keys absent from the file leave them in place, and a later line with the same
    ''' key overwrites an earlier one.
    ''' </summary>
    Private Sub frmPmapEdit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error GoTo BadReading
        Dim f As Short
        Dim month As Short, value As String, setting As String, errmsg As String, sval As String
        Dim p As Integer, txtline As String
        InitFile = FoldPath & "\simb.ini"
        If FileExists(InitFile, 1) = False Then
            CheckFiles(InitFile)
        End If
        f = FreeFile()
        FileOpen(f, InitFile, OpenMode.Input)
        rb_exist_mapext.Checked = True
        rb_trim_mapext.Checked = False
        b_trim_units.Text = "meters"
        rb_use_igngrid.Checked = False
        rb_use_loc.Checked = True
        ' The month list is filled before the read too, so July stands when the file has no MONTH.
        ddb_month.Items.Clear()
        ddb_month.Items.AddRange(New Object() {"May", "June", "July", "August", "September"})
        ddb_month.SelectedIndex = 2
        Do While Not EOF(f)
            txtline = LineInput(f)
            ' Each line is split at its first space into key and value; a line with no space
            ' yields an empty key and matches no case. A non-numeric value becomes an empty
            ' string, so word settings must read txtline directly.
            p = InStr(txtline, " ")
            setting = Trim(Mid(txtline, 1, p))
            value = Trim(Mid(txtline, p + 1))
            If IsNumeric(value) Then
                sval = value
            Else
                sval = ""
            End If
            Select Case UCase(setting)
                Case "YEAR"
                    tb_year.Text = sval
                Case "MONTH"
                    If (Len(sval) = 0) Then
                        sval = "7"
                    End If
                    ' Month numbers 5 to 9 map to list indexes 0 to 4; e.g. MONTH 8 gives index 3
                    ' (August), a blank value counts as 7 (July), and any number outside 5 to 9
                    ' falls back to May.
                    month = CShort(sval) - 5
                    ' The list is filled afresh each time a MONTH line is read.
                    ddb_month.Items.Clear()
                    ddb_month.Items.Add("May")
                    ddb_month.Items.Add("June")
                    ddb_month.Items.Add("July")
                    ddb_month.Items.Add("August")
                    ddb_month.Items.Add("September")
                    If month > 4 Or month < 0 Then month = 0
                    ddb_month.Text = VB6.GetItemString(ddb_month, month)
                Case "DAY"
                    tb_day.Text = sval
                Case "NDAYS"
                    tb_ndays.Text = sval
                Case "DMC", "USERDMC"
                    tb_dmc.Text = sval
                Case "LAT", "LATITUDE", "Y"
                    tb_latitude.Text = sval
                    ' A latitude beyond 90 or longitude beyond 180 in absolute value switches its
                    ' label to meters; nothing here switches it back.
                    If sval <> "" AndAlso Math.Abs(CSng(sval)) > 90 Then
                        l_latitude.Text = "Y (meters)"
                    End If
                Case "LNG", "LON", "LONGITUDE", "X"
                    tb_longitude.Text = sval
                    If sval <> "" AndAlso Math.Abs(CSng(sval)) > 180 Then
                        l_longitude.Text = "X (meters)"
                    End If
                Case "MINPROB", "PMIN"
                    ' A stored value up to 1 is taken as a fraction and shown as a percentage, so
                    ' 0.05 shows as 5 and 1 as 100.
                    If sval <> "" AndAlso CSng(sval) <= 1 Then
                        sval = CSng(sval) * 100
                    End If
                    tb_pmin.Text = sval
                Case "SIZE"
                    ' A missing size, or one below 1 after conversion to a whole number, becomes
                    ' 10; e.g. 0.4 converts to 0 and is replaced.
                    If sval = "" OrElse CLng(CSng(sval)) < 1 Then
                        sval = "10"
                    End If
                    tb_size.Text = sval
                Case "REVERSE", "DIRECTION"
                    ' Reads the raw text after the key because sval is blank for words; any other
                    ' word leaves the check box as it was.
                    Select Case UCase(Trim(Mid(txtline, p)))
                        Case "ON", "TRUE", "YES", "1", "REVERSE"
                            cb_reverse.Checked = True
                    End Select
                ' The key's presence alone selects the ignition-grid option; its value is ignored.
                Case "IGNGRID", "FILE"
                    rb_use_igngrid.Checked = True
                    rb_use_loc.Checked = False
                Case "TRIM"
                    ' Stored trim extents are in meters, so the unit button is reset to match.
                    tb_trim_mapext.Text = Trim(Mid(txtline, p))
                    rb_trim_mapext.Checked = True
                    rb_exist_mapext.Checked = False
                    b_trim_units.Text = "meters"
            End Select
        Loop
        FileClose(f)
        Exit Sub
BadReading:
        ' setting holds the key of the line being parsed when the error occurred.
        errmsg = "Error # " & Str(Err.Number) & " was generated by " & Err.Source & vbCr & Err.Description & vbCr & "Error was located in module # " & setting
        MsgBox(errmsg, , "Error")
        ' FileClose with no argument closes every open file, including the one opened above.
        FileClose()
    End Sub

    ''' <summary>
    ''' Validation stops at the first bad field, shows a message and focuses that field, leaving the
    ''' file untouched.
    ''' </summary>
    Private Sub Save_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b_run.Click
        Dim f As Short = FreeFile()
        InitFile = FoldPath & "\simb.ini"
        On Error GoTo BadSave
        ' A trim extent shown in km is converted back first so the file always holds meters; e.g.
        ' 2.5 km is written as 2500.
        If b_trim_units.Text = "km" Then
            b_trim_units.Text = "meters"
            tb_trim_mapext.Text = CSng(tb_trim_mapext.Text) * 1000
        End If

        Dim error_msg As String = ": missing or out of range"
        If Not IsNumeric(tb_year.Text) Then
            MsgBox("Year" & error_msg)
            tb_year.Focus()
            Exit Sub
        End If
        If Not IsNumeric(tb_day.Text) Then
            MsgBox(error_msg, , "Day" & error_msg)
            tb_day.Focus()
            Exit Sub
        End If
        If Not IsNumeric(tb_ndays.Text) Then
            MsgBox("Length (duration)" & error_msg)
            tb_ndays.Focus()
            Exit Sub
        End If
        If Not IsNumeric(tb_dmc.Text) Then
            MsgBox(error_msg, , "DMC" & error_msg)
            tb_dmc.Focus()
            Exit Sub
        End If
        If Not IsNumeric(tb_pmin.Text) Then
            MsgBox(error_msg, , "Minimum Probability" & error_msg)
            tb_pmin.Focus()
            Exit Sub
        End If
        ' Latitude, longitude and size get fixed defaults when the location option is chosen, but
        ' are required when the ignition grid is.
        If Not IsNumeric(tb_latitude.Text) Then
            If rb_use_loc.Checked Then
                tb_latitude.Text = "55"
            Else
                MsgBox("Latitude" & error_msg)
                tb_latitude.Focus()
                Exit Sub
            End If
        End If
        If Not IsNumeric(tb_longitude.Text) Then
            If rb_use_loc.Checked Then
                tb_longitude.Text = "-110"
            Else
                MsgBox("Longitude" & error_msg)
                tb_longitude.Focus()
                Exit Sub
            End If
        End If
        If Not IsNumeric(tb_size.Text) Then
            If rb_use_loc.Checked Then
                tb_size.Text = "0"
            Else
                MsgBox("Fire" & " Size" & error_msg)
                tb_size.Focus()
                Exit Sub
            End If
        End If
        ' The trim value is only required when the trim option is chosen; otherwise a blank
        ' becomes 1000.
        If Not IsNumeric(tb_trim_mapext.Text) Then
            If rb_exist_mapext.Checked Then
                tb_trim_mapext.Text = "1000"
            Else
                MsgBox("Trim map extent" & error_msg)
                tb_trim_mapext.Focus()
                Exit Sub

            End If
        End If

        'Create strings to display and then save

        Dim month As Short = CShort(ddb_month.SelectedIndex + 5)

        ' Month is written back as a number from 5 to 9, the inverse of the load mapping; e.g.
        ' August at index 3 is written as 8.
        FileOpen(f, InitFile, OpenMode.Output)
        PrintLine(f, "YEAR " & tb_year.Text)
        PrintLine(f, "MONTH " & month)
        PrintLine(f, "DAY " & tb_day.Text)
        PrintLine(f, "NDAYS " & tb_ndays.Text)
        PrintLine(f, "DMC " & tb_dmc.Text)
        PrintLine(f, "LAT " & tb_latitude.Text)
        PrintLine(f, "LON " & tb_longitude.Text)
        ' The percentage in the box is stored as a fraction, e.g. 5 is written as 0.05, which
        ' loading turns back into 5.
        PrintLine(f, "MINPROB " & CSng(tb_pmin.Text) / 100)
        PrintLine(f, "SIZE " & tb_size.Text)
        ' IGNGRID, DIRECTION and TRIM lines are written only when their options are on, since
        ' loading treats their presence as the switch.
        If rb_use_igngrid.Checked Then PrintLine(f, "IGNGRID " & FoldPath & "\ign.grd")

        If cb_reverse.Checked Then PrintLine(f, "DIRECTION REVERSE")
        If rb_trim_mapext.Checked Then PrintLine(f, "TRIM " & tb_trim_mapext.Text)

        FileClose(f)
        ' Closing the form does not end this handler, so the steps below still run.
        Me.Close()

        Dim mont As Short
        Dim NDAYS As Short
        NDAYS = CShort(tb_ndays.Text)
        mont = month
        Dim days As Short = 0
        ' Counts how many calendar months the run touches, subtracting each month's length until
        ' the days run out or September is passed; e.g. July with 40 days subtracts 31 twice and
        ' ends with days at 2.
        While (NDAYS > 0 And mont < 10)
            Select Case mont
                Case 6, 9
                    NDAYS = NDAYS - 30
                Case 5, 7, 8
                    NDAYS = NDAYS - 31
            End Select
            mont = CShort(mont + 1)
            days = CShort(days + 1)
        End While

        ' If any required input is missing, the handler ends quietly after saving, with no message
        ' and no run.
        If Not FileExists("fbp.grd") Then Exit Sub
        If Not FileExists("fbp.ini") Then Exit Sub
        If Not FileExists("wxstn.dat") Then Exit Sub
        If Not FileExists("climate.dat") Then Exit Sub
        If Not FileExists("psp.dat", 2) Then Exit Sub
        If Not FileExists("pex.dat", 2) Then Exit Sub

        ' sim.ini is overwritten with the settings just saved before RUNPMAP is called.
        File.Copy(InitFile, FoldPath & "\sim.ini", True)


        RUNPMAP()
        Exit Sub

BadSave:
        error_msg = "Error # " & Str(Err.Number) & " was generated by " & Err.Source & vbCr & Err.Description
        MsgBox(error_msg, , "Error")
        FileClose()
        ' Resume clears the error state and leaves through ExitSave.
        Resume ExitSave
ExitSave:
    End Sub

    ''' <summary>
    ''' Applies the same caps as the month handler on each edit of the day. Setting the text here
    ''' raises TextChanged again, but the second pass finds the value already within the cap.
    ''' </summary>
    Private Sub tb_day_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb_day.TextChanged
        If (Len(tb_day.Text) > 1) Then
            Select Case ddb_month.SelectedIndex
                Case 1, 4
                    If CShort(tb_day.Text) > 30 Then tb_day.Text = 30
                Case 0, 2, 3
                    If CShort(tb_day.Text) > 31 Then tb_day.Text = 31
            End Select
        End If
        If (Len(tb_ndays.Text) > 0 And Len(tb_day.Text) > 0) Then
            Dim ud As Object
            Select Case ddb_month.SelectedIndex
                Case 0
                    ud = 155 - CShort(tb_day.Text)
                    If CShort(tb_ndays.Text) > ud Then tb_ndays.Text = ud
                Case 1
                    ud = 124 - CShort(tb_day.Text)
                    If CShort(tb_ndays.Text) > ud Then tb_ndays.Text = ud
                Case 2
                    ud = 93 - CShort(tb_day.Text)
                    If CShort(tb_ndays.Text) > ud Then tb_ndays.Text = ud
                Case 3
                    ud = 62 - CShort(tb_day.Text)
                    If CShort(tb_ndays.Text) > ud Then tb_ndays.Text = ud
                Case 4
                    ud = 31 - CShort(tb_day.Text)
                    If CShort(tb_ndays.Text) > ud Then tb_ndays.Text = ud
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Allows only digits and Backspace, so the day cannot hold a sign or decimal point. Enter is
    ''' swallowed and moves focus to the duration box, and any other key beeps and is discarded.
    ''' </summary>
    Private Sub tb_day_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tb_day.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 8 'Backspace
                'Do nothing - KeyAscii = KeyAscii
            Case 13
                KeyAscii = 0
                tb_ndays.Focus() 'Return
            Case 48 To 57 '0 To 9
                'Do nothing - KeyAscii = KeyAscii
            Case Else
                KeyAscii = 0
                Beep()
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Caps the duration as it is typed, using the same month constants; e.g. with May and day 1,
    ''' anything over 154 is cut to 154.
    ''' </summary>
    Private Sub tb_ndays_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb_ndays.TextChanged
        If (Len(tb_ndays.Text) > 0 And Len(tb_day.Text) > 0) Then
            Select Case ddb_month.SelectedIndex
                Case 0
                    If CShort(tb_ndays.Text) > (155 - CShort(tb_day.Text)) Then tb_ndays.Text = CStr(155 - CShort(tb_day.Text))
                Case 1
                    If CShort(tb_ndays.Text) > (124 - CShort(tb_day.Text)) Then tb_ndays.Text = CStr(124 - CShort(tb_day.Text))
                Case 2
                    If CShort(tb_ndays.Text) > (93 - CShort(tb_day.Text)) Then tb_ndays.Text = CStr(93 - CShort(tb_day.Text))
                Case 3
                    If CShort(tb_ndays.Text) > (62 - CShort(tb_day.Text)) Then tb_ndays.Text = CStr(62 - CShort(tb_day.Text))
                Case 4
                    If CShort(tb_ndays.Text) > (31 - CShort(tb_day.Text)) Then tb_ndays.Text = CStr(31 - CShort(tb_day.Text))
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Applies the same filter as the day box, with Enter moving focus to the DMC box.
    ''' </summary>
    Private Sub tb_ndays_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tb_ndays.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 8 'Backspace
                'Do nothing - KeyAscii = KeyAscii
            Case 13
                KeyAscii = 0
                tb_dmc.Focus() 'Return
            Case 48 To 57 '0 To 9
                'Do nothing - KeyAscii = KeyAscii
            Case Else
                KeyAscii = 0
                Beep()
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Toggles the displayed unit and rescales the value, e.g. 2500 meters shows as 2.5 km and
    ''' back; Save converts km back before writing.
    ''' </summary>
    Private Sub trim_units_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b_trim_units.Click
        If b_trim_units.Text = "meters" Then
            b_trim_units.Text = "km"
            tb_trim_mapext.Text = CDbl(tb_trim_mapext.Text) / 1000
        Else
            b_trim_units.Text = "meters"
            tb_trim_mapext.Text = CDbl(tb_trim_mapext.Text) * 1000
        End If
    End Sub
    ''' <summary>
    ''' Typing in the trim box selects the trim option, so the entered extent is written on save.
    ''' </summary>
    Private Sub mapextkey(ByVal sender As System.Object, ByVal ex As System.Windows.Forms.KeyPressEventArgs) Handles tb_trim_mapext.KeyPress
        rb_trim_mapext.Checked = True
        rb_exist_mapext.Checked = False
    End Sub
    ''' <summary>
    ''' Typing a size selects the location option over the ignition grid, as typing a longitude or
    ''' latitude does in the two handlers below.
    ''' </summary>
    Private Sub sizekey(ByVal sender As System.Object, ByVal ex As System.Windows.Forms.KeyPressEventArgs) Handles tb_size.KeyPress
        rb_use_loc.Checked = True
        rb_use_igngrid.Checked = False
    End Sub
    Private Sub longkey(ByVal sender As System.Object, ByVal ex As System.Windows.Forms.KeyPressEventArgs) Handles tb_longitude.KeyPress
        rb_use_loc.Checked = True
        rb_use_igngrid.Checked = False
    End Sub
    Private Sub latkey(ByVal sender As System.Object, ByVal ex As System.Windows.Forms.KeyPressEventArgs) Handles tb_latitude.KeyPress
        rb_use_loc.Checked = True
        rb_use_igngrid.Checked = False
    End Sub
End Class
