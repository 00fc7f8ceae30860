Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The jobs that compute, started from the main window and its dialogs as a user starts them, each
''' reaching the calculator stand-ins through the @.bat script that the program writes.
''' </summary>
Public Class RunTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own workspace.
    ''' </summary>
    Private ReadOnly folder As String = Workspace.Make()
    Private ReadOnly main As New PFAS.Predict()

    Public Sub New()
        ' PlotMap and ShowImage draw into the main window, so the tests read their results from
        ' main.PictureBox1.
        PFAS.MainForm = main
        ' Values are 1 + row \ 10: rows 0 to 9 hold 1, rows 10 to 19 hold 2 and rows 20 to 29 hold
        ' 3. Later runs copy this grid's header.
        Workspace.WriteGrid(folder, "fbp.grd", Function(row, col) 1 + row \ 10)
    End Sub

    <Fact>
    Public Sub RecalibrateWritesTheStatisticsFilesAndTheLog()
        ' Make turns logging off; it is turned back on here so the run writes the log that WaitFor
        ' polls.
        PFAS.logoption = True
        main.mi_recalculate.PerformClick()
        ' The script runs without being waited on, so the test polls the log for its closing
        ' marker for up to a minute.
        Dim log As String = WaitFor(folder, "calibrate.log", "---Process complete")
        Assert.Contains("---Starting psp.exe", log)
        ' Each statistics file holds 12 lines, one for each month.
        Assert.Equal(12, Lines(folder, "pex.dat").Length)
        Assert.Equal(12, Lines(folder, "psp.dat").Length)
    End Sub

    <Fact>
    Public Sub LongRangeRunWritesTheProbableExtentsGrid()
        ' Seeding July rows lets the run find its statistics without running Recalibrate first.
        File.WriteAllText(Path.Combine(folder, "pex.dat"), "Jul 0.5")
        File.WriteAllText(Path.Combine(folder, "psp.dat"), "Jul 0.5")
        PFAS.logoption = True
        Dim form As New PFAS.frmPmapEdit()
        form.Show()
        ' The longest run the dialog allows, from June 1, ends with September.
        form.ddb_month.SelectedIndex = 1
        form.tb_day.Text = "1"
        form.tb_ndays.Text = "200"
        ' The dialog cuts the typed 200 to 123 as soon as it is entered, before any click.
        Assert.Equal("123", form.tb_ndays.Text)
        Using Workspace.AnswerDialogs()
            form.b_run.PerformClick()
        End Using
        WaitFor(folder, "long.log", "---Process complete")
        Dim pfin As String() = Lines(folder, "pfin.grd")
        ' The six header lines of fbp.grd plus 30 data rows make 36 lines, and the first three
        ' cells of the first row are nodata, like the western columns of fbp.grd.
        Assert.Equal(Lines(folder, "fbp.grd").Take(6), pfin.Take(6))
        Assert.Equal(36, pfin.Length)
        Assert.StartsWith("-9999 -9999 -9999 ", pfin(6))
        ' After the run, sim.ini matches simb.ini line for line.
        Assert.Equal(Lines(folder, "simb.ini"), Lines(folder, "sim.ini"))
    End Sub

    <Fact>
    Public Sub ProbableThreatsRunSavesItsValuesAndWritesTheProbableExtentsGrid()
        File.WriteAllText(Path.Combine(folder, "pex.dat"), "Aug 0.5")
        File.WriteAllText(Path.Combine(folder, "psp.dat"), "Aug 0.5")
        PFAS.logoption = True
        Dim form As New PFAS.frmRiskEdit()
        form.Show()
        ' A probability that is only a point is refused before risk.ini is rewritten.
        form.tb_minprob.Text = "."
        Using Workspace.AnswerDialogs()
            form.b_run.PerformClick()
        End Using
        ' MINPROB is still the default 0.3, so the refused value left risk.ini untouched.
        Assert.Contains("MINPROB 0.3", Lines(folder, "risk.ini"))
        ' The percentage 30 is stored in risk.ini as the fraction 0.3.
        form.tb_minprob.Text = "30"
        ' The longest run the dialog allows, from June 1, ends with September.
        form.ddb_month.SelectedIndex = 1
        form.tb_day.Text = "1"
        form.tb_ndays.Text = "200"
        form.tb_dmc.Text = "40"
        Using Workspace.AnswerDialogs()
            form.b_run.PerformClick()
        End Using
        WaitFor(folder, "risk.log", "---Process complete")
        ' Month index 1 is saved as MONTH 6, the typed 200 days as NDAYS 123, and the 30 percent
        ' as MINPROB 0.3.
        Assert.Equal({"YEAR 2011", "MONTH 6", "DAY 1", "NDAYS 123", "DMC 40", "MINPROB 0.3", "Direction Reverse", "Values values.dat"}, Lines(folder, "risk.ini"))
        ' The run's sim.ini is a copy of the risk.ini just written.
        Assert.Equal(Lines(folder, "risk.ini"), Lines(folder, "sim.ini"))
        Assert.Equal(Lines(folder, "fbp.grd").Take(6), Lines(folder, "pfin.grd").Take(6))
    End Sub

    <Fact>
    Public Sub ShortRangeRunWritesTheHourlyWeatherAndTheBurnedArea()
        Dim form As New PFAS.frmFgmEdit()
        form.Show()
        ' The ODBC source goes straight to the run; the Diurnal one first asks for the weather.
        form.rb_odbc.Checked = True
        PFAS.logoption = True
        ' No message box closer is needed here, because this path shows no modal window.
        form.b_run.PerformClick()
        WaitFor(folder, "short.log", "---Process complete")
        Assert.Equal(Lines(folder, "fbp.grd").Take(6), Lines(folder, "ign.grd").Take(6))
        Dim hours As String() = Lines(folder, "FFMCt.dat")
        ' There are 96 hourly lines, 4 days of 24. Ending at Aug 3 2300, they begin at Jul 31
        ' 0000.
        Assert.Equal(4 * 24, hours.Length)
        Assert.Equal("Aug 3 2011 2300 24 70 12 144 0 87", hours.Last())
        ' The chosen source is recorded in wx.ini as File ODBC.
        Assert.Contains("File ODBC", Lines(folder, "wx.ini"))
    End Sub

    <Fact>
    Public Sub StatisticsReportsTheProbableExtentsGrid()
        ' Each row holds its row number in the 37 columns east of the nodata ones. That gives 30 ×
        ' 37 = 1110 cells with data, and row 29 holds the highest value.
        Workspace.WriteGrid(folder, "pfin.grd", Function(row, col) row)
        Using Workspace.AnswerDialogs()
            main.mi_statistics.PerformClick()
        End Using
        Dim report As String() = Lines(folder, "stats.rpt")
        Assert.Contains("Cells with data: 1110", report)
        Assert.Contains("Highest: 29", report)
    End Sub

    <Fact>
    Public Sub ValuesAtRiskReportsTheCellOfEachPlace()
        For Each name As String In {"pex.grd", "psp.grd", "pfin.grd"}
            ' Each cell holds 100 × row + col, so a reported value reads back as the row and
            ' column that were picked.
            Workspace.WriteGrid(folder, name, Function(row, col) 100 * row + col)
        Next
        File.WriteAllLines(Path.Combine(folder, "values.dat"), {"Lake 52.2 -120.3", "Cabin 66.23 -128.65"})
        Using Workspace.AnswerDialogs()
            main.mi_report_values.PerformClick()
        End Using
        ' Lake: col = (-120.3 + 130) / 0.5 = 19.4, giving 19; the top edge is 50 + 30 × 0.5 = 65,
        ' so row = (65 - 52.2) / 0.5 = 25.6, giving 25; the value is 2519. Cabin's 66.23 lies
        ' north of the top edge at 65.
        Assert.Equal({"Lake: 2519", "Cabin: outside the grid"}, Lines(folder, "values.rpt"))
    End Sub

    <Fact>
    Public Sub LogFileShowsTheLog()
        File.WriteAllLines(Path.Combine(folder, "long.log"), {"---Starting pexgrid.exe", "---Process complete"})
        Dim shown As New List(Of String)
        ' The log is shown in a modal window, and the text of its controls is collected as that
        ' window is closed.
        Using Workspace.AnswerDialogs(shown)
            main.mi_lr_log.PerformClick()
        End Using
        Assert.Contains(shown, Function(text) text.Contains("---Starting pexgrid.exe") AndAlso text.Contains("---Process complete"))
    End Sub

    <Fact>
    Public Sub HourlyDataGraphShowsTheFFMCGraph()
        File.WriteAllLines(Path.Combine(folder, "FFMCt.dat"), {"Jul 31 2011 0000 24 70 12 144 0 87", "Jul 31 2011 0100 25 68 12 144 0 87.5"})
        main.mi_time_line.PerformClick()
        Assert.True(File.Exists(Path.Combine(folder, "ffmct.gif")))
        ' The picture box's Tag holds the path of the image it shows; clearing it sets the Tag to
        ' "Nothing".
        Assert.Equal(folder & "\ffmct.gif", main.PictureBox1.Tag)
        Assert.Equal(New Size(480, 240), main.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub HourlyDataTableShowsTheRunsHourlyWeather()
        ' The last line starts with a tab and has a tab beside a space.
        File.WriteAllLines(Path.Combine(folder, "FFMCt.dat"), {"Jul 31 2011 0000 24 70 12 144 0 87", "Jul 31 2011 0100 25.04 68 12 144 0 87.5", vbTab & "Jul 31 2011 0200" & vbTab & " 26 66 12 144 0 88"})
        Using Workspace.AnswerDialogs()
            main.mi_hourly_data.PerformClick()
        End Using
        Dim hours As DataTable = PFAS.frmWxRpt.DefInstance.DataGrid1.DataSource
        Assert.Equal(3, hours.Rows.Count)
        ' A temperature of 25.04 is shown as 25, while an FFMC of 87.5 keeps its decimal.
        Assert.Equal("25", hours.Rows(1)("Temp"))
        Assert.Equal("87.5", hours.Rows(1)("FFMC"))
        ' A leading tab and a tab next to a space still split the line into the same fields.
        Assert.Equal({"Jul", "26", "88"}, {hours.Rows(2)("Month"), hours.Rows(2)("Temp"), hours.Rows(2)("FFMC")})
    End Sub

    <Fact>
    Public Sub PlotMapShowsTheGridAndWritesItsWorldFile()
        Workspace.WriteGrid(folder, "elev.grd", Function(row, col) 500 + row)
        PFAS.PlotMap("elev")
        ' The map has one pixel per cell.
        Assert.Equal(New Size(40, 30), main.PictureBox1.Image.Size)
        Assert.Equal(folder & "\elev.gif", main.PictureBox1.Tag)
        ' The scale bar Tag holds the cell size and the column count from the grid header.
        Assert.Equal("0.5 40", main.l_scalebar.Tag)
        ' Cell size, no rotation, the negative cell size, then the centre of the upper-left cell.
        Assert.Equal({"0.5", "0.0", "0.0", "-0.5", "-129.75", "64.75"}, Lines(folder, "elev.gfw"))

        ' A header with a tab between key and value reads the same.
        TabbedHeader(folder, "elev.grd")
        ' Deleting the map makes PlotMap read the tabbed grid again instead of reusing the map.
        File.Delete(Path.Combine(folder, "elev.gif"))
        Using Workspace.AnswerDialogs()
            PFAS.PlotMap("elev")
        End Using
        Assert.Equal({"0.5", "0.0", "0.0", "-0.5", "-129.75", "64.75"}, Lines(folder, "elev.gfw"))
    End Sub

    <Fact>
    Public Sub PlotMapReusesAnExistingMap()
        Workspace.WriteGrid(folder, "pfin.grd", Function(row, col) row)
        Using drawn As New Bitmap(7, 5)
            drawn.Save(Path.Combine(folder, "pfin.gif"), Imaging.ImageFormat.Gif)
        End Using
        PFAS.PlotMap("pfin")
        ' The existing map is shown at its own 7 × 5 size.
        Assert.Equal(New Size(7, 5), main.PictureBox1.Image.Size)
        Assert.Equal("Nothing", main.l_scalebar.Tag)
        ' With the map reused, no world file is written and the scale bar Tag stays "Nothing".
        Assert.False(File.Exists(Path.Combine(folder, "pfin.gfw")))
        ' The scale bar then reads the grid's header, here with a tab between key and value.
        TabbedHeader(folder, "pfin.grd")
        main.cm_scalebar.PerformClick()
        ' The scale bar menu item fills the Tag from the grid header instead.
        Assert.Equal("0.5 40", main.l_scalebar.Tag)
    End Sub

    <Fact>
    Public Sub StaticMapsAreRedrawnOnlyWhenOlderThanTheirGrid()
        Dim gif As String = Path.Combine(folder, "fbp.gif")
        Using drawn As New Bitmap(7, 5)
            drawn.Save(gif, Imaging.ImageFormat.Gif)
        End Using
        ' The map is a minute newer than its grid, so it is kept.
        File.SetLastWriteTime(gif, File.GetLastWriteTime(Path.Combine(folder, "fbp.grd")).AddMinutes(1))
        PFAS.PlotMap("fbp")
        Assert.Equal(New Size(7, 5), main.PictureBox1.Image.Size)

        ' Once the map is a minute older than its grid, PlotMap redraws it from the grid at 40 ×
        ' 30.
        File.SetLastWriteTime(gif, File.GetLastWriteTime(Path.Combine(folder, "fbp.grd")).AddMinutes(-1))
        PFAS.PlotMap("fbp")
        Assert.Equal(New Size(40, 30), main.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub MapViewZoomsAtTheRightClickedPointFitsAndClears()
        Using drawn As New Bitmap(400, 100)
            drawn.Save(Path.Combine(folder, "hfi.gif"), Imaging.ImageFormat.Gif)
        End Using
        PFAS.ShowImage(folder & "\hfi.gif", 100, 400)
        Dim fitted As Size = main.PictureBox1.ClientSize
        ' A right-click near the right edge, then Zoom in from the context menu, keeps that edge in
        ' the window.
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(main.PictureBox1, {New MouseEventArgs(MouseButtons.Right, 1, fitted.Width - 5, 10, 0)})
        main.cm_zoomin.PerformClick()
        Assert.Equal(New Size(fitted.Width * 1.5, fitted.Height * 1.5), main.PictureBox1.ClientSize)
        ' Left is fitted.Width minus the new width, which is negative, so the box's right edge
        ' stays at the old right edge.
        Assert.Equal(fitted.Width - main.PictureBox1.Width, main.PictureBox1.Left)

        main.cm_fit.PerformClick()
        Assert.Equal(fitted, main.PictureBox1.ClientSize)
        main.cm_zoomout.PerformClick()
        ' Zoom out after Fit scales down from the fitted size, not from the zoomed one.
        Assert.Equal(New Size(fitted.Width * 0.66667, fitted.Height * 0.66667), main.PictureBox1.ClientSize)

        main.cm_clear.PerformClick()
        Assert.Equal("Nothing", main.PictureBox1.Tag)
        ' Clearing resets the Tag but leaves an image in the box.
        Assert.NotNull(main.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub ScaleBarLengthFollowsTheShownWidth()
        Using drawn As New Bitmap(500, 250)
            drawn.Save(Path.Combine(folder, "hfi.gif"), Imaging.ImageFormat.Gif)
        End Using
        PFAS.ShowImage(folder & "\hfi.gif", 100, 500)
        ' Widening the box to 750 pixels makes each pixel 50 km / 750, about 66.7 m. The scale bar
        ' uses this shown width, not the image's 500 pixels.
        main.PictureBox1.ClientSize = New Size(750, 375)
        ' 500 cells of 100 m over 750 pixels: 168 pixels are 11.2 km, labelled 10 km on 150 pixels.
        main.cm_scalebar.PerformClick()
        Assert.Equal("10 km", main.l_scalebar.Text)
        Assert.Equal(150, main.l_scalebar.Width)

        ' At actual size a pixel is a cell: 168 cells of 2 m are 336 m, labelled 300 m on 150 pixels.
        PFAS.ShowImage(folder & "\hfi.gif", 2, 500)
        main.cm_actual.PerformClick()
        main.cm_scalebar.PerformClick()
        Assert.Equal("300 m", main.l_scalebar.Text)
        Assert.Equal(150, main.l_scalebar.Width)
    End Sub
End Class
