Imports System.IO
Imports Xunit

''' <summary>
''' The editors of Edit > Weather Stations and Edit > Diurnal Values, and the weather dialog of a
''' Diurnal short-range run, each shown on a workspace and saved through its own buttons; the
''' Month lists of the three run dialogs.
''' </summary>
Public Class DialogTests
    Private ReadOnly folder As String = Workspace.Make()

    <Fact>
    Public Sub WeatherStationsSavesAnEditedStation()
        Dim form As New PFAS.frmWxEdit()
        form.Show()
        Dim stations As DataTable = form.DataGrid1.DataSource
        stations.Rows(1)("Elevation") = 300
        form.Save.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.Equal({"Clover_Bar 53.57 -113.35 1073", "Joyce_Lake 59.65 -108.19 300", "Peace_River 56.23 -117.45 634"}, Lines(folder, "wxstn.dat"))
        Assert.Equal({"Cabin  66.23  -128.65", "Mine  51.517  -109.183", "Tower  53.317  -132.767"}, Lines(folder, "values.dat"))
    End Sub

    <Fact>
    Public Sub DiurnalValuesSavesAnEditedValue()
        Dim form As New PFAS.frmBeckEdit()
        form.Show()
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
        Assert.Equal("24", form.tb_temp.Text)
        form.tb_temp.Text = "30"
        form.tb_wmin.Text = "5"
        form.b_run.PerformClick()
        Dim wx As String() = Lines(folder, "wx.ini")
        Assert.Equal(18, wx.Length)
        Assert.Equal("YEAR 2011", wx(0))
        Assert.Equal("DIURNAL EQ", wx(9))
        Assert.Equal({"Temp 30", "Hum 70", "WS 12", "WD 144", "TMax 28", "TMin 19", "WMax 20", "WMin 5"}, wx.Skip(10).ToArray())
    End Sub

    <Fact>
    Public Sub WeatherCancelStopsTheRun()
        PFAS.CancelFlag = 0
        Dim form As New PFAS.FrmWxCalc()
        form.Show()
        form.b_cancel.PerformClick()
        Assert.NotEqual(0, PFAS.CancelFlag)
        Assert.Equal("TEMP 24", Lines(folder, "wx.ini")(10))
    End Sub

    <Fact>
    Public Sub RunDialogsListFiveMonthsOnEachOpening()
        Using Workspace.AnswerDialogs()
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
