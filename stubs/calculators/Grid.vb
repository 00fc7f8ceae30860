' Part of the calculator stand-ins (see Program.vb): an ESRI ASCII grid, its header lines (ncols,
' nrows, xllcorner, yllcorner, cellsize, nodata_value) and its rows of cell values, top row first.
Imports System.Globalization
Imports System.IO

Class Grid
    Public ReadOnly Header As New List(Of String)
    Public NCols, NRows As Integer
    Public XllCorner, YllCorner, CellSize As Double
    Public NoData As Double = -9999
    Public Values(,) As Double

    Public Sub New(ByVal file As String)
        Dim cells As New List(Of Double)
        For Each line As String In IO.File.ReadAllLines(file)
            Dim words As String() = line.Split({" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If words.Length = 0 Then Continue For
            If Double.TryParse(words(0), NumberStyles.Float, CultureInfo.InvariantCulture, Nothing) Then
                cells.AddRange(words.Select(AddressOf Number))
                Continue For
            End If
            Header.Add(line)
            Select Case words(0).ToLowerInvariant()
                Case "ncols" : NCols = CInt(Number(words(1)))
                Case "nrows" : NRows = CInt(Number(words(1)))
                Case "xllcorner" : XllCorner = Number(words(1))
                Case "yllcorner" : YllCorner = Number(words(1))
                Case "cellsize" : CellSize = Number(words(1))
                Case "nodata_value" : NoData = Number(words(1))
            End Select
        Next
        ReDim Values(NRows - 1, NCols - 1)
        For i As Integer = 0 To Math.Min(cells.Count, NRows * NCols) - 1
            Values(i \ NCols, i Mod NCols) = cells(i)
        Next
    End Sub

    ''' <summary>
    ''' The values of the cells that hold data.
    ''' </summary>
    Public Function Data() As List(Of Double)
        Return Values.Cast(Of Double)().Where(Function(v) v <> NoData).ToList()
    End Function

    ''' <summary>
    ''' Writes a grid with this header, nodata where this grid has it, and value(row, col) elsewhere.
    ''' </summary>
    Public Sub Write(ByVal file As String, ByVal value As Func(Of Integer, Integer, Double))
        Dim lines As New List(Of String)(Header)
        For row As Integer = 0 To NRows - 1
            Dim cells(NCols - 1) As String
            For col As Integer = 0 To NCols - 1
                cells(col) = If(Values(row, col) = NoData, NoData, value(row, col)).ToString(CultureInfo.InvariantCulture)
            Next
            lines.Add(String.Join(" ", cells))
        Next
        IO.File.WriteAllLines(file, lines)
    End Sub
End Class
