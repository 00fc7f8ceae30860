Imports System.IO
Imports Xunit

Public Class FuelTests
    ''' <summary>
    ''' Each instance gets its own folder filled with the default files, and Make points FoldPath at
    ''' it, so this test reads and writes nothing shared.
    ''' </summary>
    Private ReadOnly folder As String = Workspace.Make()

    <Fact>
    Public Sub SavingAChangedCodeRemovesTheCachedFuelsMap()
        ' The map is seeded first so its removal shows that the save happened.
        File.WriteAllText(Path.Combine(folder, "fbp.gif"), "old map")
        Dim form As New PFAS.frmFuelEdit()
        form.Show()
        Dim codes As DataTable = form.DataGrid1.DataSource
        codes.Rows(0)("Code") = 15
        ' Every save of a changed code ends in the recalibration notice.
        Using Workspace.AnswerDialogs()
            form.b_save.PerformClick()
        End Using
        Assert.False(File.Exists(Path.Combine(folder, "fbp.gif")))
        ' The changed code appears after M1.
        Assert.Equal("M1 15", Lines(folder, "fbp.ini")(0))
    End Sub
End Class
