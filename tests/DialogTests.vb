Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The editors of the Edit menu and the weather dialog of a Diurnal short-range run, each shown on
''' a workspace and saved through its own buttons; the Month lists of the three run dialogs.
''' </summary>
Public Class DialogTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so the expected file contents below start from a
    ''' fresh Workspace.Make folder each time.
    ''' </summary>
    Private ReadOnly folder As String = Workspace.Make()

    <Fact>
    Public Sub WeatherStationsSavesAnEditedStation()
        Dim form As New PFAS.frmWxEdit()
        form.Show()
        ' The grid's DataSource is a DataTable of the stations. Row 1 is the second line,
        ' Joyce_Lake, so only that saved line's last field changes to 300.
        Dim stations As DataTable = form.DataGrid1.DataSource
        stations.Rows(1)("Elevation") = 300
        form.Save.PerformClick()
        ' Pressing Save closes and disposes the form as well as writing the file.
        Assert.True(form.IsDisposed)
        Assert.Equal({"Clover_Bar 53.57 -113.35 1073", "Joyce_Lake 59.65 -108.19 300", "Peace_River 56.23 -117.45 634"}, Lines(folder, "wxstn.dat"))
        ' values.dat keeps its double spaces untouched, which shows that frmWxEdit's DataFile of
        ' wxstn.dat sends the save to that file alone.
        Assert.Equal({"Cabin  66.23  -128.65", "Mine  51.517  -109.183", "Tower  53.317  -132.767"}, Lines(folder, "values.dat"))
    End Sub

    <Fact>
    Public Sub ValuesAtRiskSavesAnEditedPlace()
        ' A name of five words, and tabs beside spaces and beside each other.
        File.WriteAllLines(Path.Combine(folder, "values.dat"), {"Cabin 66.23 -128.65 300", "Fire Tower  53.317 -132.767 450", vbTab & "Old Mill on the River" & vbTab & " 52.1" & vbTab & vbTab & "-120.5 610"})
        ' A plain frmTarEdit with no DataFile set here reads and writes values.dat.
        Dim form As New PFAS.frmTarEdit()
        ' Any dialog raised while the form loads falls inside the AnswerDialogs block instead of
        ' waiting for a user.
        Using Workspace.AnswerDialogs()
            form.Show()
        End Using
        Dim places As DataTable = form.DataGrid1.DataSource
        places.Rows(1)("Elevation") = 500
        form.Save.PerformClick()
        ' Multi-word names are rejoined with single spaces, and each run of spaces or tabs between
        ' fields becomes one space. Only row 1's elevation differs from the input.
        Assert.Equal({"Cabin 66.23 -128.65 300", "Fire Tower 53.317 -132.767 500", "Old Mill on the River 52.1 -120.5 610"}, Lines(folder, "values.dat"))
    End Sub

    <Fact>
    Public Sub AnalysisParametersSavesAnEditedValueAndKeepsTheOthers()
        Dim main As New PFAS.Predict()
        ' MainForm is set to this Predict so the save acts on its menu, which the last assertion
        ' reads.
        PFAS.MainForm = main
        Dim form As New PFAS.frmPfasEdit()
        form.Show()
        form.Text1.Text = "33"
        Using Workspace.AnswerDialogs()
            form.Save.PerformClick()
        End Using
        ' Text1 holds the DMCex value; the other five lines come back unchanged and in the same
        ' order.
        Assert.Equal({"DMCex 33", "WxFactor 1.5", "WnFactor 0.6", "idw_pow 2", "minyears 25", "Diurnal EQ"}, Lines(folder, "pfas.ini"))
        ' Without Logfile true, the Reports menu's Log File item is turned off.
        Assert.False(main.mi_log_file.Enabled)
    End Sub

    <Fact>
    Public Sub OpenWorkspaceTurnsTheLogOnFromTheLogfileLine()
        Dim main As New PFAS.Predict()
        ' Cancelling the file dialog keeps the workspace that is open, which is read again.
        For Each ending As String In {"Logfile 1", "Logfile t" & vbCrLf & "Diurnal EQ" & vbCrLf}
            ' Two spellings of a true Logfile value are tried, "1" and "t". The second is not the
            ' file's last line and ends with a CRLF.
            File.WriteAllText(Path.Combine(folder, "pfas.ini"), "DMCex 33" & vbCrLf & ending)
            ' logoption is reset on each pass so the assertion proves that this pass's reading of
            ' pfas.ini set it.
            PFAS.logoption = False
            Using Workspace.AnswerDialogs()
                main.mi_open_workspace.PerformClick()
            End Using
            Assert.True(PFAS.logoption, ending)
            Assert.True(main.mi_log_file.Enabled, ending)
        Next
    End Sub

    <Fact>
    Public Sub EditorsReadTheLinesAfterABlankOrOneWordLine()
        ' Each file gets a blank line and a key with no value before the lines checked.
        Dim added As New Dictionary(Of String, String) From {
            {"ensemble.ini", "TEMP 9"}, {"pfas.ini", "DMCex 41"}, {"simb.ini", "YEAR 1999"}, {"risk.ini", "YEAR 1999"},
            {"odbc.ini", "dsn other"}, {"beck.dat", "gammaW -9"}, {"wx.ini", "FFMC 77" & vbCrLf & "TEMP 9"}, {"fgm.ini", "YEAR 1999"}}
        For Each pair As KeyValuePair(Of String, String) In added
            File.AppendAllText(Path.Combine(folder, pair.Key), vbCrLf & "Logfile" & vbCrLf & pair.Value & vbCrLf)
        Next
        Dim ensemble As New PFAS.frmEnsembleEdit(), analysis As New PFAS.frmPfasEdit(), longRange As New PFAS.frmPmapEdit()
        Dim threats As New PFAS.frmRiskEdit(), database As New PFAS.frmOdbcEdit(), diurnal As New PFAS.frmBeckEdit()
        Dim weather As New PFAS.FrmWxCalc(), shortRange As New PFAS.frmFgmEdit()
        Using Workspace.AnswerDialogs()
            For Each form As Form In {ensemble, analysis, longRange, threats, database, diurnal, weather, shortRange}
                form.Show()
            Next
        End Using
        ' Expected values pair with the controls in order. wx.ini feeds FrmWxCalc's tb_temp (9)
        ' and frmFgmEdit's tb_ffmc (77), while fgm.ini feeds frmFgmEdit's tb_year.
        Assert.Equal({"9", "41", "1999", "1999", "other", "-9", "9", "1999", "77"},
                     {ensemble.t.Text, analysis.Text1.Text, longRange.tb_year.Text, threats.tb_year.Text, database.t_database.Text,
                      diurnal.gammaW.Text, weather.tb_temp.Text, shortRange.tb_year.Text, shortRange.tb_ffmc.Text})
    End Sub

    <Fact>
    Public Sub DatabaseParametersSavesAnEditedValue()
        Dim form As New PFAS.frmOdbcEdit()
        form.Show()
        form.t_table.Text = "daily_weather"
        Using Workspace.AnswerDialogs()
            form.b_save.PerformClick()
        End Using
        Dim odbc As String() = Lines(folder, "odbc.ini")
        ' Editing the table name keeps all 17 lines of odbc.ini, with dsn, tablename and idfield
        ' first.
        Assert.Equal(17, odbc.Length)
        Assert.Equal({"dsn WBNP", "tablename daily_weather", "idfield stn"}, odbc.Take(3))

        ' An edit of the annual query alone is a change too, so the recalibration notice shows.
        Dim again As New PFAS.frmOdbcEdit()
        again.Show()
        again.t_annual_query.Text = "where year = 2011"
        Dim shown As New List(Of String)
        ' The save must pass exactly one entry, "OK", to the shown list.
        Using Workspace.AnswerDialogs(shown)
            again.b_save.PerformClick()
        End Using
        Assert.Equal({"OK"}, shown)
        ' The annual query is saved on the sixteenth line under the key whereclause.
        Assert.Equal("whereclause where year = 2011", Lines(folder, "odbc.ini")(15))
    End Sub

    <Fact>
    Public Sub ClimateDataSavesAnEditedValueAndAGreenUpToggle()
        Dim form As New PFAS.frmClimEdit()
        form.Show()
        ' Text1 and Command1 are control arrays indexed through BaseControlArray's Item. Index 0
        ' is January's first value, which the saved Jan line shows as -20.
        form.Text1(0).Text = "-20"
        form.Command1(0).PerformClick()
        Using Workspace.AnswerDialogs()
            form.Save.PerformClick()
        End Using
        Dim months As String() = Lines(folder, "climate.dat")
        ' Lines are trimmed before comparing, so only the fields are checked, not any padding.
        Assert.Equal("Jan -20 -26.5 -25.4 -999 9 M2 O1a 100", months(0).Trim())
        Assert.Equal("May 16.7 1.4 8.1 -999 13 M2 O1a 80", months(4).Trim())
    End Sub

    <Fact>
    Public Sub DiurnalValuesSavesAnEditedValue()
        Dim form As New PFAS.frmBeckEdit()
        form.Show()
        ' Showing the form leaves DataFlag at 0; only an edit made afterward raises it to 1.
        Assert.Equal(0, PFAS.DataFlag)
        form.gammaW.Text = "-3.1"
        Assert.Equal(1, PFAS.DataFlag)
        ' The recalibration notice is a message box, which would block the test.
        PFAS.DataFlag = 0
        form.Save.PerformClick()
        Assert.Equal({"alphaT 0.88", "betaT 1.86", "gammaT -2.2", "alphaW 1", "betaW 1.24", "gammaW -3.1"}, Lines(folder, "beck.dat"))
    End Sub

    <Fact>
    Public Sub WeatherRunWritesItsValuesAndKeepsTheOtherLines()
        Dim form As New PFAS.FrmWxCalc()
        form.Show()
        ' 24 is the TEMP value already in the workspace's wx.ini.
        Assert.Equal("24", form.tb_temp.Text)
        form.tb_temp.Text = "30"
        form.tb_wmin.Text = "5"
        form.b_run.PerformClick()
        Dim wx As String() = Lines(folder, "wx.ini")
        Assert.Equal(18, wx.Length)
        Assert.Equal("YEAR 2011", wx(0))
        Assert.Equal("DIURNAL EQ", wx(9))
        ' From the eleventh line on, the run writes its eight values with keys in mixed case,
        ' after ten lines kept from before, including DIURNAL EQ.
        Assert.Equal({"Temp 30", "Hum 70", "WS 12", "WD 144", "TMax 28", "TMin 19", "WMax 20", "WMin 5"}, wx.Skip(10).ToArray())
    End Sub

    <Fact>
    Public Sub WeatherCancelStopsTheRun()
        ' CancelFlag is cleared first so the assertion shows that Cancel set it.
        PFAS.CancelFlag = 0
        Dim form As New PFAS.FrmWxCalc()
        form.Show()
        form.b_cancel.PerformClick()
        Assert.NotEqual(0, PFAS.CancelFlag)
        ' The eleventh line still reads the upper-case TEMP 24, so Cancel wrote nothing to wx.ini.
        Assert.Equal("TEMP 24", Lines(folder, "wx.ini")(10))
    End Sub

    <Fact>
    Public Sub RunDialogsListFiveMonthsOnEachOpening()
        Using Workspace.AnswerDialogs()
            ' DefInstance returns the same undisposed form on both passes, so a count of five
            ' after the second opening shows the Month list is refilled rather than added to.
            For opening As Integer = 1 To 2
                PFAS.frmFgmEdit.DefInstance.ShowDialog()
                PFAS.frmPmapEdit.DefInstance.ShowDialog()
                PFAS.frmRiskEdit.DefInstance.ShowDialog()
            Next
        End Using
        Assert.Equal(5, PFAS.frmFgmEdit.DefInstance.ddb_month.Items.Count)
        Assert.Equal(5, PFAS.frmPmapEdit.DefInstance.ddb_month.Items.Count)
        Assert.Equal(5, PFAS.frmRiskEdit.DefInstance.ddb_month.Items.Count)
    End Sub
End Class
