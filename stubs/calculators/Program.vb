' Plain stand-ins for the PFAS calculators (pex, psp, pexgrid, pspgrid, pfingrid, wxcalc, fgmgrid,
' pplot, timeline, pstats, pval) and for the image viewer i_view32, which are not to be had here.
' The model engines and the renderer are not rebuilt: each stand-in writes the files that PFAS reads
' next, from its own inputs, with plain values. The build copies this one program beside PFAS.exe
' under each of those names, and as cmd.exe for the command processor; the name it is started
' under picks the job. An input that is missing is reported in the workspace's error.txt.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.IO

Module Program
    Private ReadOnly Invariant As CultureInfo = CultureInfo.InvariantCulture
    Private name As String

    Function Main(ByVal args As String()) As Integer
        Dim self As String = Reflection.Assembly.GetEntryAssembly().Location
        name = Path.GetFileNameWithoutExtension(self.Substring(self.LastIndexOfAny({"\"c, "/"c}) + 1)).ToLowerInvariant()
        Dim argument As String = Local(Unquote(args(args.Length - 1)))
        Select Case name
            Case "cmd"
                Return RunScript(argument)
            Case "pex", "psp"
                Return Calibrate(argument)
            Case "pexgrid", "pspgrid", "pfingrid"
                Return LongRange(argument)
            Case "wxcalc"
                Return HourlyWeather(argument)
            Case "fgmgrid"
                Return FireGrowth(argument)
            Case "pplot"
                Return Plot(argument)
            Case "timeline"
                Return Timeline(argument)
            Case "pstats"
                Return Statistics(argument)
            Case "pval"
                Return ValuesAtRisk(argument)
            Case "i_view32"
                Using image As Image = Image.FromFile(argument)
                    Console.WriteLine(argument & ": " & image.Width & " x " & image.Height & " pixels")
                End Using
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' pex.dat or psp.dat: a line per climate.dat month, its name and a probability that grows (psp)
    ''' or falls (pex) with the month's first temperature.
    ''' </summary>
    Private Function Calibrate(ByVal workspace As String) As Integer
        If Missing(workspace, "climate.dat") Then Return 1
        Dim lines As New List(Of String)
        For Each month As String() In Rows(Path.Combine(workspace, "climate.dat"))
            Dim p As Double = Math.Min(1, Math.Max(0, (Number(month(1)) + 30) / 60))
            lines.Add(month(0) & " " & Math.Round(If(name = "psp", p, 1 - p), 3).ToString(Invariant))
        Next
        File.WriteAllLines(Path.Combine(workspace, name & ".dat"), lines)
        Return 0
    End Function

    ''' <summary>
    ''' pex.grd, psp.grd or pfin.grd on fbp.grd's cells: psp rises from west to east, pex from south
    ''' to north, and pfin is psp where the fire does not go out.
    ''' </summary>
    Private Function LongRange(ByVal workspace As String) As Integer
        If Missing(workspace, "fbp.grd") Then Return 1
        Dim fuels As New Grid(Path.Combine(workspace, "fbp.grd"))
        Dim spread, extinction As Grid
        If name = "pfingrid" Then
            If Missing(workspace, "psp.grd") OrElse Missing(workspace, "pex.grd") Then Return 1
            spread = New Grid(Path.Combine(workspace, "psp.grd"))
            extinction = New Grid(Path.Combine(workspace, "pex.grd"))
        End If
        Dim kind As String = name.Replace("grid", "")
        fuels.Write(Path.Combine(workspace, kind & ".grd"),
                    Function(row, col)
                        Select Case kind
                            Case "psp"
                                Return Math.Round(100.0 * col / Math.Max(1, fuels.NCols - 1))
                            Case "pex"
                                Return Math.Round(100.0 * (fuels.NRows - 1 - row) / Math.Max(1, fuels.NRows - 1))
                            Case Else
                                Return Math.Round(spread.Values(row, col) * (100 - extinction.Values(row, col)) / 100)
                        End Select
                    End Function)
        Return 0
    End Function

    ''' <summary>
    ''' FFMCt.dat: an hourly line "Mon Day Year HHMM Temp RH WS WD Precip FFMC" for NDays from
    ''' wx.ini's date, with the weather and FFMC that wx.ini holds.
    ''' </summary>
    Private Function HourlyWeather(ByVal workspace As String) As Integer
        If Missing(workspace, "wx.ini") Then Return 1
        Dim wx As Dictionary(Of String, String) = Settings(Path.Combine(workspace, "wx.ini"))
        Dim start As New DateTime(CInt(Number(wx("YEAR"))), CInt(Number(wx("MONTH"))), CInt(Number(wx("DAY"))))
        Dim lines As New List(Of String)
        For hour As Integer = 0 To CInt(Number(wx("NDAYS")) * 24) - 1
            Dim time As DateTime = start.AddHours(hour)
            lines.Add(String.Join(" ", time.ToString("MMM d yyyy HHmm", Invariant), wx("TEMP"), wx("HUM"), wx("WS"), wx("WD"), "0", wx("FFMC")))
        Next
        File.WriteAllLines(Path.Combine(workspace, "FFMCt.dat"), lines)
        Return 0
    End Function

    ''' <summary>
    ''' ign.grd (1 within a quarter of the grid's size of its centre, else 0), hfi.grd, cfb.grd,
    ''' sfc.grd and smo.grd on fbp.grd's cells, and pens.grd when wx.ini says Ensemble ON.
    ''' </summary>
    Private Function FireGrowth(ByVal workspace As String) As Integer
        If Missing(workspace, "fbp.grd") OrElse Missing(workspace, "wx.ini") Then Return 1
        Dim fuels As New Grid(Path.Combine(workspace, "fbp.grd"))
        Dim reach As Double = Math.Max(1, Math.Min(fuels.NCols, fuels.NRows) / 4)
        Dim nearness As Func(Of Integer, Integer, Double) =
            Function(row, col) Math.Max(0, 1 - Math.Sqrt((row - fuels.NRows / 2) ^ 2 + (col - fuels.NCols / 2) ^ 2) / reach)
        Dim outputs As New Dictionary(Of String, Func(Of Integer, Integer, Double)) From {
            {"ign", Function(row, col) If(nearness(row, col) > 0, 1, 0)},
            {"hfi", Function(row, col) Math.Round(100 * nearness(row, col))},
            {"cfb", Function(row, col) Math.Round(50 * nearness(row, col))},
            {"sfc", Function(row, col) Math.Round(100.0 * row / Math.Max(1, fuels.NRows - 1))},
            {"smo", Function(row, col) Math.Round(100.0 * col / Math.Max(1, fuels.NCols - 1))}}
        Dim ensemble As String = Nothing
        If Settings(Path.Combine(workspace, "wx.ini")).TryGetValue("ENSEMBLE", ensemble) AndAlso ensemble.ToUpperInvariant() = "ON" Then
            outputs.Add("pens", Function(row, col) Math.Round(100 * Math.Sqrt(nearness(row, col))))
        End If
        For Each output In outputs
            fuels.Write(Path.Combine(workspace, output.Key & ".grd"), output.Value)
        Next
        Return 0
    End Function

    ''' <summary>
    ''' The grid's map as a .gif beside it, a pixel a cell, grey from its lowest value (black) to its
    ''' highest, nodata white.
    ''' </summary>
    Private Function Plot(ByVal gridfile As String) As Integer
        If Missing(Path.GetDirectoryName(gridfile), Path.GetFileName(gridfile)) Then Return 1
        Dim map As New Grid(gridfile)
        Dim data As List(Of Double) = map.Data()
        Dim lowest As Double = If(data.Count > 0, data.Min(), 0)
        Dim range As Double = If(data.Count > 0, data.Max() - lowest, 0)
        Using picture As New Bitmap(map.NCols, map.NRows)
            For row As Integer = 0 To map.NRows - 1
                For col As Integer = 0 To map.NCols - 1
                    Dim v As Double = map.Values(row, col)
                    Dim grey As Integer = If(range > 0, CInt(220 * (v - lowest) / range), 0)
                    picture.SetPixel(col, row, If(v = map.NoData, Color.White, Color.FromArgb(grey, grey, grey)))
                Next
            Next
            picture.Save(Path.ChangeExtension(gridfile, ".gif"), ImageFormat.Gif)
        End Using
        Return 0
    End Function

    ''' <summary>
    ''' ffmct.gif: FFMCt.dat's FFMC column, hour by hour, as a line graph.
    ''' </summary>
    Private Function Timeline(ByVal workspace As String) As Integer
        If Missing(workspace, "FFMCt.dat") Then Return 1
        Dim ffmc As List(Of Double) = Rows(Path.Combine(workspace, "FFMCt.dat")).Select(Function(hour) Number(hour(9))).ToList()
        Const width As Integer = 480, height As Integer = 240
        Dim lowest As Double = ffmc.Min() - 1, highest As Double = ffmc.Max() + 1
        Dim points As PointF() = ffmc.Select(Function(v, hour) New PointF(20 + CSng((width - 40) * hour / Math.Max(1, ffmc.Count - 1)),
                                                                          20 + CSng((height - 40) * (highest - v) / (highest - lowest)))).ToArray()
        Using picture As New Bitmap(width, height)
            Using g As Graphics = Graphics.FromImage(picture)
                g.Clear(Color.White)
                g.DrawRectangle(Pens.Black, 20, 20, width - 40, height - 40)
                If points.Length > 1 Then g.DrawLines(Pens.Blue, points)
            End Using
            picture.Save(Path.Combine(workspace, "ffmct.gif"), ImageFormat.Gif)
        End Using
        Return 0
    End Function

    Private Function Statistics(ByVal gridfile As String) As Integer
        If Missing(Path.GetDirectoryName(gridfile), Path.GetFileName(gridfile)) Then Return 1
        Dim data As List(Of Double) = New Grid(gridfile).Data()
        Console.WriteLine("Statistics of " & gridfile)
        Console.WriteLine("Cells with data: " & data.Count)
        If data.Count > 0 Then
            Console.WriteLine("Lowest: " & data.Min().ToString(Invariant))
            Console.WriteLine("Highest: " & data.Max().ToString(Invariant))
            Console.WriteLine("Mean: " & Math.Round(data.Average(), 2).ToString(Invariant))
        End If
        Return 0
    End Function

    ''' <summary>
    ''' A line per values.dat entry: its name and the pfin.grd value of the cell that holds its
    ''' coordinates (longitude as x, latitude as y), or that it lies outside the grid.
    ''' </summary>
    Private Function ValuesAtRisk(ByVal workspace As String) As Integer
        If Missing(workspace, "values.dat") OrElse Missing(workspace, "pfin.grd") Then Return 1
        Dim extents As New Grid(Path.Combine(workspace, "pfin.grd"))
        For Each entry As String() In Rows(Path.Combine(workspace, "values.dat"))
            Dim first As Integer = Array.FindIndex(entry, Function(word) Double.TryParse(word, NumberStyles.Float, Invariant, Nothing))
            If first < 1 OrElse first + 1 >= entry.Length Then Continue For
            Dim label As String = String.Join(" ", entry.Take(first))
            Dim col As Integer = CInt(Math.Floor((Number(entry(first + 1)) - extents.XllCorner) / extents.CellSize))
            Dim row As Integer = extents.NRows - 1 - CInt(Math.Floor((Number(entry(first)) - extents.YllCorner) / extents.CellSize))
            If row < 0 OrElse col < 0 OrElse row >= extents.NRows OrElse col >= extents.NCols Then
                Console.WriteLine(label & ": outside the grid")
            Else
                Console.WriteLine(label & ": " & extents.Values(row, col).ToString(Invariant))
            End If
        Next
        Return 0
    End Function

    ''' <summary>
    ''' True, with the reason written to error.txt, when the workspace lacks the file.
    ''' </summary>
    Private Function Missing(ByVal workspace As String, ByVal file As String) As Boolean
        If IO.File.Exists(Path.Combine(workspace, file)) Then Return False
        Dim reason As String = name & ": unable to find " & file & " in " & workspace
        Console.Error.WriteLine(reason)
        IO.File.AppendAllText(Path.Combine(workspace, "error.txt"), reason & Environment.NewLine)
        Return True
    End Function

    ''' <summary>
    ''' The lines of a data file that hold anything, each split into its words.
    ''' </summary>
    Function Rows(ByVal file As String) As List(Of String())
        Return IO.File.ReadAllLines(file).
            Select(Function(line) line.Split({" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)).
            Where(Function(words) words.Length > 0).ToList()
    End Function

    ''' <summary>
    ''' The "key value" lines of a settings file, keys in upper case.
    ''' </summary>
    Private Function Settings(ByVal file As String) As Dictionary(Of String, String)
        Dim values As New Dictionary(Of String, String)
        For Each words As String() In Rows(file)
            If words.Length > 1 Then values(words(0).ToUpperInvariant()) = words(1)
        Next
        Return values
    End Function

    Function Number(ByVal word As String) As Double
        Return Double.Parse(word, NumberStyles.Float, Invariant)
    End Function

End Module
