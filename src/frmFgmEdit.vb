' Edits and saves the settings for a fire growth model run, then starts it. On load, the form is
' filled from fgm.ini and then from wx.ini. The run button validates the fields and rereads wx.ini
' so its weather values carry over. It then rewrites both files, checks that the input files
' exist, optionally shows the weather and ensemble dialogs and calls RUNFGM. The unit and method
' buttons change only what is shown on the form. The save step turns hours and km back into days
' and meters before writing.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmFgmEdit
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        ' The first instance can become the shared default instance in two ways. One is when
        ' DefInstance is building it, which the flag shows. The other is when this form's class
        ' holds the program's entry point.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception from the reflection lookup is swallowed, so no default instance is
                ' set and construction goes on normally.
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

#Region "Upgrade Support "
    ''' <summary>
    ''' Holds the shared default instance returned by DefInstance. It is replaced once the form it
    ''' holds has been disposed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmFgmEdit
    ''' <summary>
    ''' Set only while DefInstance calls New, so the constructor stores itself as the default
    ''' instance.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As frmFgmEdit
        Get
            ' A closed form is disposed, so reopening through DefInstance gives a new form instead
            ' of a dead one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmFgmEdit
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmFgmEdit)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region 

    Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b_cancel.Click
        Me.Close()

    End Sub

    Private Sub frmFgmEdit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
Dim s As String
Dim InitVal1 As Integer
Dim InitVal2 As String
Dim n As Short
Dim Param As String
Dim Init As String
Dim i As Integer
On Error GoTo gsbPresetError

' Defaults are set before the files are read, so any key a file lacks keeps these values.
b_method.Text = "16 point"

rb_diurnal.Checked = True
rb_file.Checked = False
rb_odbc.Checked = False
rb_equilibrium.Checked = True
rb_hourly.Checked = False
rb_tabular.Checked = False
rb_none.Checked = False

rb_exist_mapext.Checked = True
rb_trim_mapext.Checked = False
b_trim_units.Text = "meters"
b_hoursdays.Text = "days"

rb_use_igngrid.Checked = False
rb_use_loc.Checked = True
' The month list is filled before the read too, so May stands when fgm.ini has no Month line.
ddb_month.Items.Clear()
ddb_month.Items.AddRange(New Object() {"May", "June", "July", "August", "September"})
ddb_month.SelectedIndex = 0

' CheckFiles is called only when FileExists reports the file absent, before the file is opened.
InitFile = FoldPath & "\fgm.ini"
If FileExists(InitFile, 1) = False Then CheckFiles(InitFile)
i = FreeFile
FileOpen(i, InitFile, OpenMode.Input)
Do While Not EOF(i)  'Read records until end of file is reached
    s = LineInput(i)
    ' A line with no space gives 0 here, so its key is empty and the line is skipped.
    InitVal1 = InStr(s, " ")  'Find space in record
    Param = Trim(Mid(s, 1, InitVal1))  'Chop first part of record - parameter name
    InitVal2 = Trim(Mid(s, InitVal1 + 1))  'Chop rest of record - parameter value
    ' Init takes only numeric values, so a non-numeric value clears the numeric text boxes. Keys
    ' that take words (Slope, Method, Source, Trim) read the raw text after the space instead.
    If IsNumeric(InitVal2) Then
        Init = InitVal2
    Else
        Init = ""
    End If
    Select Case UCase(Param)
        Case "YEAR"
            tb_year.Text = Init
        Case "MONTH"
            If Init = "" Then
                n = 0
            Else
                ' Months are stored as numbers, with May as 5. Month 7 gives n = 2, which is July.
                ' Month 12 gives n = 7, which is outside 0 to 4 and falls back to May.
                n = CInt(Init) - 5
            End If
            ddb_month.Items.Clear()
            ddb_month.Items.Add("May")
            ddb_month.Items.Add("June")
            ddb_month.Items.Add("July")
            ddb_month.Items.Add("August")
            ddb_month.Items.Add("September")
            If n > 4 Or n < 0 Then n = 0
            ddb_month.Text = VB6.GetItemString(ddb_month, n)
        Case "DAY"
            tb_day.Text = Init
        Case "TIME"
            tb_time.Text = Init
        Case "NDAYS"
            tb_ndays.Text = Init
        Case "LAT", "LATITUDE", "Y"
            tb_latitude.Text = Init
            ' A magnitude above 90 cannot be a latitude, so the label is changed to show that the
            ' value is in meters. For example, 6000000 does this.
            If Init <> "" AndAlso Math.Abs(CSng(Init)) > 90 Then
                l_latitude.Text = "Y (meters)"
            End If
        Case "LNG", "LON", "LONG", "LONGITUDE", "X"
            tb_longitude.Text = Init
            If Init <> "" AndAlso Math.Abs(CSng(Init)) > 180 Then
                l_longitude.Text = "X (meters)"
            End If
        Case "SIZE", "HECTARES"
            tb_size.Text = Init
        Case "DMCEX"
            tb_dmcex.Text = Init
        Case "TIMESTEP"
            tb_timestep.Text = Init
        Case "SLOPE"
            ' Mid from InitVal1 starts at the space, and Trim removes it. Any value other than the
            ' listed words leaves the checkbox as it was.
            Select Case UCase(Trim(Mid(s, InitVal1)))
                Case "ON", "TRUE", "YES", "1"
                    cb_slope_effect.Checked = True
            End Select
        Case "EXTINCTION"
            Select Case UCase(Trim(Mid(s, InitVal1)))
                Case "ON", "TRUE", "YES", "1"
                    cb_extinction.Checked = True
            End Select
        Case "REVERSE", "DIRECTION"
            Select Case UCase(Trim(Mid(s, InitVal1)))
                Case "ON", "TRUE", "YES", "1", "REVERSE"
                    cb_reverse.Checked = True
            End Select
        Case "METHOD"
            Select Case UCase(Trim(Mid(s, InitVal1)))
                Case "16", "16 POINT"
                    b_method.Text = "16 point"
                Case "8", "8 POINT"
                    b_method.Text = "8 point"
                Case "RECURSION", "RECURSIONS"
                    b_method.Text = "Recursion"
            End Select
        ' Any IGNgrid or File key in fgm.ini, whatever its value, switches the ignition source to
        ' the grid.
        Case "IGNGRID", "FILE"
            rb_use_igngrid.Checked = True
            rb_use_loc.Checked = False
            Param = UCase(Trim(Mid(s, InitVal1)))
        Case "SOURCE"
            Param = UCase(Trim(Mid(s, InitVal1)))
            If Param = "FILE" Then
                rb_file.Checked = True
            ElseIf Param = "ODBC" Then
                rb_odbc.Checked = True
            Else
                rb_diurnal.Checked = True
            End If
        ' Save writes "Recursions 3", so this case restores the Recursion method when the form is
        ' reloaded.
        Case "RECURSIONS", "RECURSION" 'Earlier version produced "Recursions" in .ini file
            b_method.Text = "Recursion"
        Case "TRIM"
            ' The raw text is used, not Init, so a non-numeric trim value is still shown here.
            tb_trim_mapext.Text = Trim(Mid(s, InitVal1))
            rb_trim_mapext.Checked = True
            rb_exist_mapext.Checked = False
            b_trim_units.Text = "meters"
    End Select
Loop
FileClose(i)

' wx.ini is read after fgm.ini, so its File line is the last to set the data source option
' buttons. The file number i is reused after the previous close.
InitFile = FoldPath & "\wx.ini"
If FileExists(InitFile, 1) = False Then CheckFiles(InitFile)
FileOpen(i, InitFile, OpenMode.Input)
Do While Not EOF(i)  'Read records until end of file is reached
    s = LineInput(i)
    InitVal1 = InStr(s, " ")  'Find space in record
    Param = Trim(Mid(s, 1, InitVal1))  'Chop first part of record - parameter name
    InitVal2 = Trim(Mid(s, InitVal1 + 1))  'Chop rest of record - parameter value
    If IsNumeric(InitVal2) Then
        Init = InitVal2
    Else
        Init = ""
    End If
    Select Case UCase(Param)
        Case "ENSEMBLE"
            Select Case UCase(InitVal2)
                Case "ON", "TRUE", "YES", "1"
                    cb_ensemble.Checked = True
            End Select
        Case "DIURNAL"
            ' "Diurnal EQ", the value Save writes for equilibrium, matches no case here.
            ' Equilibrium therefore stays checked from the defaults.
            Select Case UCase(InitVal2)
                Case "BDL", "TABLE", "LAWSON", "TABULAR"
                    rb_equilibrium.Checked = False
                    rb_tabular.Checked = True
                Case "OFF", "FALSE", "NO", "0", "NONE"
                    rb_equilibrium.Checked = False
                    rb_none.Checked = True
                Case "ON", "CVW", "HR", "HOURLY", "VANWAGNER"
                    rb_equilibrium.Checked = False
                    rb_hourly.Checked = True
            End Select
        Case "FFMC"
            tb_ffmc.Text = Init
        Case "DMC"
            tb_dmc.Text = Init
        Case "DC"
            tb_dc.Text = Init
        ' A File value other than ODBC or DIURNAL is taken as a path to a data file, so the file
        ' option stays selected.
        Case "FILE" 'option to specify custom diurnal moisture curves
            rb_diurnal.Checked = False
            rb_file.Checked = True
            Select Case UCase(InitVal2)
                Case "ODBC"
                    rb_diurnal.Checked = False
                    rb_odbc.Checked = True
                    rb_file.Checked = False
                Case "DIURNAL"
                    rb_diurnal.Checked = True
                    rb_file.Checked = False
            End Select
    End Select
Loop
FileClose(i)
Exit Sub

' Shows the error and closes every open file. Resume then jumps to the end of the sub, which
' clears the error state.
gsbPresetError:
Dim mesg As String
mesg = "Error # " & Str(Err.Number) & " was generated by " _
      & Err.Source & vbCr & Err.Description
MsgBox(mesg, , "Error")
Err.Clear()
FileClose()
FileClose(i)
Resume bye
bye:
End Sub

   Private Sub Save_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b_run.Click
'This sub saves fgm.ini changes to disk and runs the FGM model
Dim errmesg As String = ": value missing or out of range"
Dim n As Integer
Dim s As String
Dim month As Short
Dim wss, temps, txs, tns, hums, wds, wxmax, wxmin As String
Dim Init As String
Dim InitVal2 As String
Dim InitVal1 As Integer
Dim Param As String

On Error GoTo ErrHandler

'Cross-check text boxes for errors
If Not IsNumeric(tb_year.Text) Then
    MsgBox ("Year" & errmesg)
    tb_year.Focus()
    Exit Sub
End If
If Not IsNumeric(tb_day.Text) Then
    MsgBox ("Day" & errmesg)
    tb_day.Focus()
    Exit Sub
End If
If Not IsNumeric(tb_time.Text) Then
    MsgBox ("Ignition Time" & errmesg)
    tb_time.Focus()
    Exit Sub
End If
If Not IsNumeric(tb_ffmc.Text) Then
    MsgBox ("FFMC" & errmesg)
    tb_ffmc.Focus()
    Exit Sub
End If
If Not IsNumeric(tb_dmc.Text) Then
    MsgBox ("DMC" & errmesg)
    tb_dmc.Focus()
    Exit Sub
End If
If Not IsNumeric(tb_dc.Text) Then
    MsgBox ("DC" & errmesg)
    tb_dc.Focus()
    Exit Sub
End If
If Not IsNumeric(tb_ndays.Text) Then
    MsgBox ("Length (duration)" & errmesg)
    tb_ndays.Focus()
    Exit Sub
End If
If Not IsNumeric(tb_dmcex.Text) Then
    MsgBox ("DMC of Extinction" & errmesg)
    tb_dmcex.Focus()
    Exit Sub
End If
If Not IsNumeric(tb_timestep.Text) Then
    MsgBox ("Time Step" & errmesg)
    tb_timestep.Focus()
    Exit Sub
End If

' Coordinates are required only for a typed ignition location. With the ignition grid, missing
' values are filled with 55 and -110 so the ini lines stay numeric.
If rb_use_loc.Checked = True Then
    If Not IsNumeric(tb_latitude.Text) Then
        MsgBox ("Latitude" & errmesg)
        tb_latitude.Focus()
        Exit Sub
    End If
    If Not IsNumeric(tb_longitude.Text) Then
        MsgBox ("Longitude" & errmesg)
        tb_longitude.Focus()
        Exit Sub
    End If
Else
    If Not IsNumeric(tb_latitude.Text) Then tb_latitude.Text = "55"
    If Not IsNumeric(tb_longitude.Text) Then tb_longitude.Text = "-110"
End If

' A non-numeric size is written as 0, with no error shown.
If Not IsNumeric(tb_size.Text) Then tb_size.Text = "0"

If rb_trim_mapext.Checked = True Then
    If Not IsNumeric(tb_trim_mapext.Text) Then
        MsgBox ("Trim map extent" & errmesg)
        tb_trim_mapext.Focus()
        Exit Sub
    End If
Else
    ' When the existing map extent is used, a non-numeric trim value is replaced with 5000 so a
    ' number is still kept.
    If Not IsNumeric(tb_trim_mapext.Text) Then tb_trim_mapext.Text = "5000"
End If

'Read the existing weather values from wx.ini so they are kept when the file is rewritten.
'Defaults: temp = 20, rh = 50
n = FreeFile()
InitFile = FoldPath & "\wx.ini"
FileOpen(n, InitFile, OpenMode.Input)
Do While Not EOF(n)
    s = LineInput(n)
    InitVal1 = InStr(s, " ")  'Find space in record
    ' Here Param holds the key name and InitVal2 holds the value. Init is the value if it is
    ' numeric, otherwise "0".
    Param = Trim(Mid(s, 1, InitVal1))  'Chop first part of record - parameter name
    InitVal2 = Trim(Mid(s, InitVal1 + 1))  'Chop rest of record - parameter value
    If IsNumeric(InitVal2) Then
        Init = InitVal2
    Else
        Init = "0"
    End If
    Select Case UCase(Param)
        Case "T", "TEMP"
            temps = InitVal2
            If Not IsNumeric(temps) Then temps = "20"
        Case "RH", "HUM"
            hums = InitVal2
            If Not IsNumeric(hums) Then hums = "50"
        Case "W", "WS"
            wss = Init
        Case "DIR", "WD", "WDIR"
            wds = Init
        Case "TX", "TMAX", "MAXT", "MAXTEMP"
            txs = Init
        Case "TN", "TMIN", "MINT", "MINTEMP"
            tns = Init
        Case "WX", "WMAX", "WSMAX", "MAXWS"
            wxmax = Init
            ' Compares against the WS value read from an earlier line of the file. For WS 20 and
            ' WMax 15, the value saved is 1.1 × 20 = 22.
            If CSng(wxmax) < CSng(wss) Then wxmax = 1.1 * CSng(wss)
        Case "WN", "WMIN", "WSMIN", "MINWS"
            wxmin = Init
            ' For WS 20 and WMin 25, the value saved is 0.5 × 20 = 10.
            If CSng(wxmin) > CSng(wss) Then wxmin = 0.5 * CSng(wss)
    End Select
Loop
FileClose(n)
' The ini files hold days. For example, 72 shown in hours is written as 3.
If b_hoursdays.Text = "hours" Then  'User had changed over to hours for input
    b_hoursdays.Text = "days"              'Need to change ndays back to days for the ini file write
    tb_ndays.Text = CSng(tb_ndays.Text) / 24
End If
' The ini files hold meters. For example, 5 shown in km is written as 5000.
If b_trim_units.Text = "km" Then  'User had changed over to km for input
    b_trim_units.Text = "meters"              'Need to change back to meters for the ini file write
    tb_trim_mapext.Text = CSng(tb_trim_mapext.Text) * 1000
End If
' The reverse of the Load mapping: SelectedIndex 2 gives month 7.
month = CShort(ddb_month.SelectedIndex + 5)  'get current month setting on form.  May = 5
InitFile = FoldPath & "\fgm.ini"
n = FreeFile()
' Output mode rebuilds fgm.ini from scratch. Only the keys written below survive, and they use the
' spellings Load accepts.
FileOpen(n, InitFile, OpenMode.Output)
PrintLine(n, "Year " & tb_year.Text)
PrintLine(n, "Month " & month)
PrintLine(n, "Day " & tb_day.Text)
PrintLine(n, "Time " & tb_time.Text)
PrintLine(n, "Lat " & tb_latitude.Text)
PrintLine(n, "Lng " & tb_longitude.Text)
PrintLine(n, "NDays " & tb_ndays.Text)
PrintLine(n, "DMCEX " & tb_dmcex.Text)
PrintLine(n, "TimeStep " & tb_timestep.Text)
PrintLine(n, "Size " & tb_size.Text)
If cb_slope_effect.Checked = True Then
    PrintLine(n, "Slope ON")
End If
If cb_extinction.Checked = True Then
    PrintLine(n, "Extinction ON")
End If
' Load reads this key as IGNGRID and selects the ignition grid, whatever the file name.
If rb_use_igngrid.Checked = True Then
    PrintLine(n, "IGNgrid IGN.GRD")
End If
If cb_reverse.Checked = True Then
    PrintLine(n, "Direction Reverse")
End If
If rb_trim_mapext.Checked Then
    PrintLine(n, "Trim " & tb_trim_mapext.Text)
End If
If b_method.Text = "8 point" Then
    PrintLine(n, "Method 8")
ElseIf b_method.Text = "Recursion" Then
    PrintLine(n, "Recursions 3")
Else
    PrintLine(n, "Method 16")
End If
' The output grid names are always written with these fixed values.
PrintLine(n, "HFIgrid HFI.GRD")
PrintLine(n, "CFBgrid CFB.GRD")
PrintLine(n, "SFCgrid SFC.GRD")
PrintLine(n, "TFCgrid TFC.GRD")
FileClose(n)
'replace old wx.ini file with new wx.ini file
n = FreeFile()
InitFile = FoldPath & "\wx.ini"
' Rebuilds wx.ini from the form fields and the weather values read earlier. A weather key missing
' from the old file is written with an empty value.
FileOpen(n, InitFile, OpenMode.Output)
PrintLine(n, "Year " & tb_year.Text)
PrintLine(n, "Month " & month)
PrintLine(n, "Day " & tb_day.Text)
PrintLine(n, "NDays " & tb_ndays.Text)
PrintLine(n, "Lat " & tb_latitude.Text)
PrintLine(n, "Lng " & tb_longitude.Text)
PrintLine(n, "FFMC " & tb_ffmc.Text)
PrintLine(n, "DMC " & tb_dmc.Text)
PrintLine(n, "DC " & tb_dc.Text)
PrintLine(n, "Temp " & temps)
PrintLine(n, "Hum " & hums)
PrintLine(n, "WS " & wss)
PrintLine(n, "WD " & wds)
PrintLine(n, "TMax " & txs)
PrintLine(n, "TMin " & tns)
PrintLine(n, "WMax " & wxmax)
PrintLine(n, "WMin " & wxmin)
' One Diurnal line is written for whichever option is checked. Load maps HR, BDL and NO back to
' their options, and EQ leaves the default.
If rb_equilibrium.Checked = True Then
    PrintLine(n, "Diurnal EQ")
End If
If rb_hourly.Checked = True Then
    PrintLine(n, "Diurnal HR")
End If
If rb_tabular.Checked = True Then
    PrintLine(n, "Diurnal BDL")
End If
If rb_none.Checked = True Then
    PrintLine(n, "Diurnal NO")
End If
If cb_ensemble.Checked = True Then
    PrintLine(n, "Ensemble ON")
End If
If rb_odbc.Checked Then
    PrintLine(n, "File ODBC")
End If
If rb_diurnal.Checked Then
    PrintLine(n, "File Diurnal")
End If
If rb_file.Checked Then
    ' Choosing a data file is deferred until save, and the chosen path becomes the File value.
    Dim fgm_file As New System.Windows.Forms.OpenFileDialog
    fgm_file.CheckFileExists = True
    fgm_file.CheckPathExists = True
    fgm_file.Filter = "Weather data file|wxstn.dat|Data files (*.txt;*.dat)|*.txt;*.dat|All files|*.*"
    fgm_file.Multiselect = False
    fgm_file.ShowHelp = False
    fgm_file.Title = "Select weather data file"
    If fgm_file.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
        InitFile = fgm_file.FileName
        PrintLine(n, "File " & InitFile)
    Else
        ' By this point fgm.ini has already been rewritten. On cancel, wx.ini is closed with the
        ' lines written so far and the run does not start.
        FileClose(n)
        Exit Sub
    End If
End If
FileClose(n)

'Check that the required input files are present
If FileExists("fbp.grd", 0) = False Then Exit Sub
If FileExists("fbp.ini") = False Then Exit Sub
If FileExists("wxstn.dat") = False Then Exit Sub
If cb_ensemble.Checked Then
    If FileExists("ensemble.ini") = False Then Exit Sub
End If
If rb_use_igngrid.Checked Then
    If FileExists("ign.grd") = False Then Exit Sub
End If

' CancelFlag is shared state. It is reset here and checked after each dialog, so a True value left
' by either dialog stops the run.
CancelFlag = False
If rb_diurnal.Checked = True Then FrmWxCalc.DefInstance.ShowDialog()
If CancelFlag Then Exit Sub

If ((cb_ensemble.Checked = True)) Then
    frmEnsembleEdit.DefInstance.ShowDialog()
End If

If CancelFlag Then Exit Sub

' The form is closed before RUNFGM is called, and RUNFGM receives whether ensemble mode is on.
Me.Close()
RUNFGM(cb_ensemble.Checked)

Exit Sub

' Shows the error and closes all open files, including any half-written ini file. Resume then ends
' the handler.
ErrHandler:
Dim mesg As String
mesg = "Error # " & Str(Err.Number) & " was generated by " _
      & Err.Source & vbCr & Err.Description
MsgBox(mesg, , "Error")
Err.Clear()
FileClose()
Resume bye
bye:
   End Sub

   Private Sub TimeUnits_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b_hoursdays.Click
'This sub changes time input units between days and hours

If b_hoursdays.Text = "days" Then
    b_hoursdays.Text = "hours"
    tb_ndays.Text = CDbl(tb_ndays.Text) * 24
ElseIf b_hoursdays.Text = "hours" Then
    b_hoursdays.Text = "days"
    tb_ndays.Text = CDbl(tb_ndays.Text) / 24
Else
    b_hoursdays.Text = "hours"
End If
End Sub

 Private Sub trim_units_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b_trim_units.Click
        'This sub changes map extent units between meters and km
        If b_trim_units.Text = "meters" Then
            b_trim_units.Text = "km"
            tb_trim_mapext.Text = CDbl(tb_trim_mapext.Text) / 1000
        ElseIf b_trim_units.Text = "km" Then
            b_trim_units.Text = "meters"
            tb_trim_mapext.Text = CDbl(tb_trim_mapext.Text) * 1000
        Else
            b_trim_units.Text = "meters"
        End If
    End Sub

   Private Sub method_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b_method.Click
'This sub cycles between the fire spread calculation methods
        If b_method.Text = "16 point" Then
            b_method.Text = "Recursion"
        ElseIf b_method.Text = "8 point" Then
            b_method.Text = "16 point"
        ElseIf b_method.Text = "Recursion" Then
            b_method.Text = "8 point"
        Else
            b_method.Text = "16 point"
        End If

    End Sub

    ''' <summary>
    ''' Typing a trim value selects the trim option, so the value is used on save.
    ''' </summary>
    Private Sub mapextkey(ByVal sender As Object, ByVal ex As System.Windows.Forms.KeyPressEventArgs) Handles tb_trim_mapext.KeyPress
        'This sub sets options for extent of simulation specified by user.  Just click the checkbox.
        rb_trim_mapext.Checked = True
        rb_exist_mapext.Checked = False
    End Sub

    ''' <summary>
    ''' Typing a size selects the typed ignition location over the grid, like the latitude and
    ''' longitude handlers.
    ''' </summary>
    Private Sub sizekey(ByVal sender As Object, ByVal ex As System.Windows.Forms.KeyPressEventArgs) Handles tb_size.KeyPress
        'This sub sets options for ignition location specified by user.  Just click the checkbox.
        rb_use_loc.Checked = True
        rb_use_igngrid.Checked = False
    End Sub

    Private Sub longkey(ByVal sender As Object, ByVal ex As System.Windows.Forms.KeyPressEventArgs) Handles tb_longitude.KeyPress
        'This sub sets options for ignition location specified by user.  Just click the checkbox.
        rb_use_loc.Checked = True
        rb_use_igngrid.Checked = False
    End Sub

    Private Sub latkey(ByVal sender As Object, ByVal ex As System.Windows.Forms.KeyPressEventArgs) Handles tb_latitude.KeyPress
        'This sub sets options for ignition location specified by user.  Just click the checkbox.
        rb_use_loc.Checked = True
        rb_use_igngrid.Checked = False
    End Sub
End Class
