Imports System.Drawing
Imports System.IO
Imports Xunit

''' <summary>
''' The jobs that compute, started from the main window and its dialogs as a user starts them, each
''' reaching the calculator stand-ins through the @.bat script that the program writes.
''' </summary>
Public Class RunTests
    Private ReadOnly folder As String = Workspace.Make()
    Private ReadOnly main As New PFAS.Predict()

    Public Sub New()
        PFAS.MainForm = main
        Workspace.WriteGrid(folder, "fbp.grd", Function(row, col) 1 + row \ 10)
    End Sub

    <Fact>
    Public Sub RecalibrateWritesTheStatisticsFilesAndTheLog()
        PFAS.logoption = True
        main.mi_recalculate.PerformClick()
        Dim log As String = WaitFor(folder, "calibrate.log", "---Process complete")
        Assert.Contains("---Starting psp.exe", log)
        Assert.Equal(12, Lines(folder, "pex.dat").Length)
        Assert.Equal(12, Lines(folder, "psp.dat").Length)
    End Sub

    <Fact>
    Public Sub LongRangeRunWritesTheProbableExtentsGrid()
        File.WriteAllText(Path.Combine(folder, "pex.dat"), "Jul 0.5")
        File.WriteAllText(Path.Combine(folder, "psp.dat"), "Jul 0.5")
        PFAS.logoption = True
        Dim form As New PFAS.frmPmapEdit()
        form.Show()
        form.b_run.PerformClick()
        WaitFor(folder, "long.log", "---Process complete")
        Dim pfin As String() = Lines(folder, "pfin.grd")
        Assert.Equal(Lines(folder, "fbp.grd").Take(6), pfin.Take(6))
        Assert.Equal(36, pfin.Length)
        Assert.StartsWith("-9999 -9999 -9999 ", pfin(6))
        Assert.Equal(Lines(folder, "simb.ini"), Lines(folder, "sim.ini"))
    End Sub

    <Fact>
    Public Sub ShortRangeRunWritesTheHourlyWeatherAndTheBurnedArea()
        Dim form As New PFAS.frmFgmEdit()
        form.Show()
        ' The ODBC source goes straight to the run; the Diurnal one first asks for the weather.
        form.rb_odbc.Checked = True
        PFAS.logoption = True
        form.b_run.PerformClick()
        WaitFor(folder, "short.log", "---Process complete")
        Assert.Equal(Lines(folder, "fbp.grd").Take(6), Lines(folder, "ign.grd").Take(6))
        Dim hours As String() = Lines(folder, "FFMCt.dat")
        Assert.Equal(4 * 24, hours.Length)
        Assert.Equal("Aug 3 2011 2300 24 70 12 144 0 87", hours.Last())
        Assert.Contains("File ODBC", Lines(folder, "wx.ini"))
    End Sub

    <Fact>
    Public Sub StatisticsReportsTheProbableExtentsGrid()
        Workspace.WriteGrid(folder, "pfin.grd", Function(row, col) row)
        Using Workspace.AnswerDialogs()
            main.mi_statistics.PerformClick()
        End Using
        Dim report As String() = Lines(folder, "stats.rpt")
        Assert.Contains("Cells with data: 1110", report)
        Assert.Contains("Highest: 29", report)
    End Sub

    <Fact>
    Public Sub HourlyDataTableShowsTheRunsHourlyWeather()
        File.WriteAllLines(Path.Combine(folder, "FFMCt.dat"), {"Jul 31 2011 0000 24 70 12 144 0 87", "Jul 31 2011 0100 25.04 68 12 144 0 87.5"})
        Using Workspace.AnswerDialogs()
            main.mi_hourly_data.PerformClick()
        End Using
        Dim hours As DataTable = PFAS.frmWxRpt.DefInstance.DataGrid1.DataSource
        Assert.Equal(2, hours.Rows.Count)
        Assert.Equal("25", hours.Rows(1)("Temp"))
        Assert.Equal("87.5", hours.Rows(1)("FFMC"))
    End Sub

    <Fact>
    Public Sub PlotMapShowsTheGridAndWritesItsWorldFile()
        Workspace.WriteGrid(folder, "elev.grd", Function(row, col) 500 + row)
        PFAS.PlotMap("elev")
        Assert.Equal(New Size(40, 30), main.PictureBox1.Image.Size)
        Assert.Equal(folder & "\elev.gif", main.PictureBox1.Tag)
        Assert.Equal("0.5 40", main.l_scalebar.Tag)
        ' Cell size, no rotation, the negative cell size, then the centre of the upper-left cell.
        Assert.Equal({"0.5", "0.0", "0.0", "-0.5", "-129.75", "64.75"}, Lines(folder, "elev.gfw"))
    End Sub

    <Fact>
    Public Sub PlotMapReusesAnExistingMap()
        Workspace.WriteGrid(folder, "pfin.grd", Function(row, col) row)
        Using drawn As New Bitmap(7, 5)
            drawn.Save(Path.Combine(folder, "pfin.gif"), Imaging.ImageFormat.Gif)
        End Using
        PFAS.PlotMap("pfin")
        Assert.Equal(New Size(7, 5), main.PictureBox1.Image.Size)
        Assert.Equal("Nothing", main.l_scalebar.Tag)
        Assert.False(File.Exists(Path.Combine(folder, "pfin.gfw")))
    End Sub

    <Fact>
    Public Sub StaticMapsAreRedrawnOnlyWhenOlderThanTheirGrid()
        Dim gif As String = Path.Combine(folder, "fbp.gif")
        Using drawn As New Bitmap(7, 5)
            drawn.Save(gif, Imaging.ImageFormat.Gif)
        End Using
        File.SetLastWriteTime(gif, File.GetLastWriteTime(Path.Combine(folder, "fbp.grd")).AddMinutes(1))
        PFAS.PlotMap("fbp")
        Assert.Equal(New Size(7, 5), main.PictureBox1.Image.Size)

        File.SetLastWriteTime(gif, File.GetLastWriteTime(Path.Combine(folder, "fbp.grd")).AddMinutes(-1))
        PFAS.PlotMap("fbp")
        Assert.Equal(New Size(40, 30), main.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub ScaleBarLengthFollowsTheShownWidth()
        Using drawn As New Bitmap(500, 250)
            drawn.Save(Path.Combine(folder, "hfi.gif"), Imaging.ImageFormat.Gif)
        End Using
        PFAS.ShowImage(folder & "\hfi.gif", 100, 500)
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
