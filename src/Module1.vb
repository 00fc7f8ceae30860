' Shared helpers run external command-line tools against the working folder held in FoldPath and
' show the images they produce on the main form. Each RUN routine checks its required executables
' in the application folder, writes a batch script @.bat into FoldPath that runs the tools in a
' fixed order with FoldPath as their argument, and starts it without waiting. The grid routines
' also delete stale outputs first and, when the conversion tools are present, turn the final grid
' into contour shapefiles and KML. PlotMap and PlotGraph first try ShowImage on an existing gif,
' and only when none exists do they script its creation, wait for it, and show it. FileExists
' resolves bare names and reports missing files with a readable description, and CheckFiles writes
' default parameter files that are absent. FoldPath, binpath, logoption and MainForm are shared by
' all of these, and MainForm must be set by Main before ShowImage can run.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Module Module1
    '-------------------------------------------------------------------------------------------------------------
    'This module contains subroutines that are used by more than one form
    '-------------------------------------------------------------------------------------------------------------

    Public InitFile As String
    Public DataFlag As Short
    Public CounterLoop As Short
    ''' <summary>
    ''' Working folder for all inputs, outputs, logs and the @.bat script. It is used without a
    ''' trailing backslash, because every path is built as FoldPath &amp; "\name".
    ''' </summary>
    Public FoldPath As String
    Private Const q As String = """"
    ''' <summary>
    ''' Closes one quoted path, adds a space and opens the next, so an executable and its argument
    ''' can be written as two quoted words. For example, """" &amp; exe &amp; qsq &amp; FoldPath
    ''' &amp; """" gives "C:\app\tool.exe" "C:\work".
    ''' </summary>
    Private Const qsq As String = """ """
    Public startmon As Object
    Public CancelFlag As Short
    ''' <summary>
    ''' Folder the application runs from. Every tool executable, plus geo.prj and kmlpoly, is looked
    ''' up here, and FileExists resolves bare .exe names against it.
    ''' </summary>
    Private binpath As String = VB6.GetPath()
    ''' <summary>
    ''' Set once in Main. ShowImage reads this form's size and finds its picture box and scale label
    ''' through it.
    ''' </summary>
    Public MainForm As Form
    ''' <summary>
    ''' When True, each generated script appends every tool's stdout and stderr to a per-routine log
    ''' file and stamps the date and time. When False, any old log is deleted instead.
    ''' </summary>
    Public logoption As Boolean

    ''' <summary>
    ''' Creates the main form, stores it in MainForm for ShowImage, and runs the message loop until
    ''' that form closes.
    ''' </summary>
    Public Sub Main()
        MainForm = New Predict
        Application.Run(MainForm)
    End Sub

    ''' <summary>
    ''' Shows the contents of error.txt from the working folder in one message box. It does nothing
    ''' when the file is absent.
    ''' </summary>
    Public Sub ErrorBox()
        If IO.File.Exists(FoldPath & "\error.txt") Then
            Dim A As Integer, ERRORS As String
            A = FreeFile
            ERRORS = ""
            FileOpen(A, FoldPath & "\error.txt", OpenMode.Input)
            ' Each line is prefixed with a carriage return, so the lines appear one per row in the
            ' message box.
            Do While Not EOF(A)
                ERRORS = ERRORS & vbCr & LineInput(A)
            Loop
            FileClose(A)
            MsgBox(Trim(ERRORS))
        End If
    End Sub

    ''' <summary>
    ''' Writes and launches a script that runs pex.exe and then psp.exe on the working folder. Shell
    ''' is called with Wait False, so this returns at once while the script runs in its own console
    ''' window.
    ''' </summary>
    Public Sub RUNEXE()
        Dim pexexe As String, pspexe As String
        Dim pathfile As String
        Dim outline As String
        Dim runlog As String
        Dim fileno As Integer
        Dim retval As Integer

        outline = ""
        pexexe = binpath & "\pex.exe"
        pspexe = binpath & "\psp.exe"
        runlog = FoldPath & "\calibrate.log"
        ' FileExists shows a message naming the missing tool before the routine quits, so no
        ' script is written when either tool is absent.
        If Not FileExists(pexexe) Then
            Exit Sub
        End If
        If Not FileExists(pspexe) Then
            Exit Sub
        End If
        ' Appended to each tool command line. With FoldPath C:\work it becomes  >>
        ' "C:\work\calibrate.log" 2>&1, which collects both output streams in the log.
        If logoption Then outline = " >> """ & runlog & """ 2>&1"
        fileno = FreeFile
        pathfile = FoldPath & "\@.bat"
        FileOpen(fileno, pathfile, OpenMode.Output)
        PrintLine(fileno, "@ECHO OFF")
        ' The single > starts a fresh log for this run, and every later write uses >> to append to
        ' it.
        If logoption Then PrintLine(fileno, "date /t > """ & runlog & """")
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")
        ' Without logging, a calibrate.log from an earlier run is removed so it cannot be read as
        ' this run's output.
        If Not logoption Then PrintLine(fileno, "if exist """ & runlog & """ del """ & runlog & """")

        'Run pex.exe
        PrintLine(fileno, "echo ---Running pex.exe")
        If logoption Then PrintLine(fileno, "echo ---Starting pex.exe >> """ & runlog & """")
        ' Each tool receives the working folder as its only, quoted argument, so paths containing
        ' spaces survive cmd parsing.
        PrintLine(fileno, """" & pexexe & qsq & FoldPath & """" & outline)
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")

        'Run psp.exe
        PrintLine(fileno, "echo ---Running psp.exe")
        If logoption Then PrintLine(fileno, "echo ---Starting psp.exe >> """ & runlog & """")
        PrintLine(fileno, """" & pspexe & qsq & FoldPath & """" & outline)
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")
        PrintLine(fileno, "echo ---Process complete")
        If logoption Then PrintLine(fileno, "echo ---Process complete >> """ & runlog & """")
        PrintLine(fileno, "pause")
        FileClose(fileno)
        ' The trailing pause in the script keeps the console open until a key is pressed, so the
        ' user can read the output.
        retval = Shell(("""" & FoldPath & "\@.bat"""), AppWinStyle.NormalFocus, False)

    End Sub

    ''' <summary>
    ''' Runs pspgrid, pexgrid and pfingrid in that order. It then exports pfin.grd to long.shp
    ''' contours and, when ogr2ogr and fbp.prj exist, to long.l.kml. Only the three grid tools are
    ''' required. The export tools are tested silently with IO.File.Exists, so missing ones just
    ''' shorten the script.
    ''' </summary>
    Public Sub RUNPMAP()
        Dim pspexe As String, pexexe As String, pfinexe As String
        Dim pathfile As String
        Dim outline As String
        Dim contour As String, ogr2ogr As String, grdproc As String, projfile As String
        Dim runlog As String
        Dim fileno As Integer
        Dim retval As Integer

        outline = ""
        pspexe = binpath & "\pspgrid.exe"
        pexexe = binpath & "\pexgrid.exe"
        pfinexe = binpath & "\pfingrid.exe"
        contour = binpath & "\gdal_contour.exe"
        ogr2ogr = binpath & "\ogr2ogr.exe"
        grdproc = binpath & "\grdproc.exe"
        projfile = FoldPath & "\fbp.prj"

        runlog = FoldPath & "\long.log"
        If Not FileExists(pspexe) Then
            Exit Sub
        End If
        If Not FileExists(pexexe) Then
            Exit Sub
        End If
        If Not FileExists(pfinexe) Then
            Exit Sub
        End If

        If logoption Then outline = " >> """ & runlog & """ 2>&1"
        ' values.rpt is removed right away, before the script starts, and the script deletes it
        ' again in case it reappears.
        IO.File.Delete(FoldPath & "\" & "values.rpt")

        fileno = FreeFile
        pathfile = FoldPath & "\@.bat"
        FileOpen(fileno, pathfile, OpenMode.Output)
        PrintLine(fileno, "@ECHO OFF")
        ' Stale gifs and grids are deleted first. PlotMap reuses any gif it finds, so removing
        ' them makes the next PlotMap redraw from the new grids, and a tool that fails leaves no
        ' old grid behind for the export checks to pick up.
        PrintLine(fileno, "if exist """ & FoldPath & "\psp.gif"" del """ & FoldPath & "\psp.gif" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\pex.gif"" del """ & FoldPath & "\pex.gif" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\pfin.gif"" del """ & FoldPath & "\pfin.gif" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\psp.grd"" del """ & FoldPath & "\psp.grd" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\pex.grd"" del """ & FoldPath & "\pex.grd" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\pfin.grd"" del """ & FoldPath & "\pfin.grd" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\stats.rpt"" del """ & FoldPath & "\stats.rpt" & """")

        PrintLine(fileno, "if exist """ & FoldPath & "\values.rpt"" del """ & FoldPath & "\values.rpt" & """")

        If logoption Then PrintLine(fileno, "date /t > """ & runlog & """")
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")
        If Not logoption Then PrintLine(fileno, "if exist """ & runlog & """ del """ & runlog & """")

        'Run pspgrid.exe
        PrintLine(fileno, "echo ---Running pspgrid.exe")
        If logoption Then PrintLine(fileno, "echo ---Starting pspgrid.exe >> """ & runlog & """")
        ' The three tools run strictly one after another, because a batch script waits for each
        ' console program before running the next line.
        PrintLine(fileno, """" & pspexe & qsq & FoldPath & """" & outline)
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")

        'Run pexgrid.exe
        PrintLine(fileno, "echo ---Running pexgrid.exe")
        If logoption Then PrintLine(fileno, "echo ---Starting pexgrid.exe >> """ & runlog & """")
        PrintLine(fileno, """" & pexexe & qsq & FoldPath & """" & outline)
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")

        'Run pfingrid.exe
        PrintLine(fileno, "echo ---Running pfingrid.exe")
        If logoption Then PrintLine(fileno, "echo ---Starting pfingrid.exe >> """ & runlog & """")
        PrintLine(fileno, """" & pfinexe & qsq & FoldPath & """" & outline)
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")

        ' The export block is emitted only when both gdal_contour and grdproc are present. It is
        ' guarded at run time by the pfin.grd check below.
        If IO.File.Exists(contour) And IO.File.Exists(grdproc) Then
            ' If pfingrid produced no grid, the script jumps to the :end label and skips every
            ' export step.
            PrintLine(fileno, "if not exist """ & FoldPath & "\pfin.grd"" goto end")

            'Run grdproc.exe
            PrintLine(fileno, "echo ---Exporting shape file")
            If logoption Then PrintLine(fileno, "echo ---Exporting shape file >> """ & runlog & """")
            ' grdproc is given pfin.grd, and the contour step that follows reads pfin.asc from the
            ' same folder.
            PrintLine(fileno, """" & grdproc & qsq & FoldPath & "\pfin.grd""" & outline)

            'Contour Pfin grid to shape
            PrintLine(fileno, "if exist """ & FoldPath & "\long.shp"" del """ & FoldPath & "\long.s*""")
            PrintLine(fileno, "if exist """ & FoldPath & "\long.dbf"" del """ & FoldPath & "\long.dbf""")
            ' gdal_contour -a pfin names the attribute field that holds each contour's level,
            ' -inodata ignores the grid's nodata value, and -i 10 sets a contour interval of 10
            ' grid units.
            PrintLine(fileno, """" & contour & """ -a pfin -inodata -i 10 """ & FoldPath & "\pfin.asc"" """ & FoldPath & "\long.shp""" & outline)
            If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")

            'Convert shp to kml
            If IO.File.Exists(ogr2ogr) And IO.File.Exists(projfile) Then
                ' The old long.shp was deleted earlier, so its absence here means contouring
                ' failed, and the KML steps are skipped.
                PrintLine(fileno, "if not exist """ & FoldPath & "\long.shp"" goto end")
                PrintLine(fileno, "echo ---Converting to KML")
                If logoption Then PrintLine(fileno, "echo ---Converting to KML >> """ & runlog & """")
                ' fbp.prj is copied as long.prj only when no .prj exists yet, giving ogr2ogr the
                ' source projection of the shapefile.
                PrintLine(fileno, "if not exist """ & FoldPath & "\long.prj"" copy """ & projfile & qsq & FoldPath & "\long.prj""")
                ' ogr2ogr reprojects the polygons to the projection in geo.prj from the
                ' application folder and writes long.l.kml. kmlpoly then processes that KML file
                ' in place.
                PrintLine(fileno, """" & ogr2ogr & """ -f KML -nlt POLYGON -t_srs """ & binpath & "\geo.prj"" """ & FoldPath & "\long.l.kml"" """ & FoldPath & "\long.shp""" & outline)
                PrintLine(fileno, """" & binpath & "\kmlpoly"" """ & FoldPath & "\long.l.kml""" & outline)
                If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")
            End If
        End If

        ' Target of every goto end. The completion message and pause are always reached, even when
        ' the exports are skipped.
        PrintLine(fileno, ":end")
        PrintLine(fileno, "echo ---Process complete")
        If logoption Then PrintLine(fileno, "echo ---Process complete >> """ & runlog & """")
        PrintLine(fileno, "pause")
        FileClose(fileno)
        ' Not waited on, so the grids and gifs may not exist yet when this routine returns.
        retval = Shell(("""" & FoldPath & "\@.bat"""), AppWinStyle.NormalFocus, False)

    End Sub

    ''' <summary>
    ''' Runs wxcalc and then fgmgrid, and exports one grid to contours and KML. ensemble selects
    ''' which grid and which output names are used. Only wxcalc and fgmgrid are required.
    ''' </summary>
    Public Sub RUNFGM(ByVal ensemble As Boolean)
        Dim gridname As String, outname As String
        Dim interval As String
        Dim fgmexe As String, wxcalcexe As String
        Dim pathfile As String
        Dim outline As String
        Dim contour As String, ogr2ogr As String, projfile As String
        Dim runlog As String
        Dim fileno As Integer
        Dim retval As Integer
        Dim dissolve_field As String

        ' ensemble True contours pens.grd into ensemble.shp on field pens every 10 units. False
        ' contours ign.grd into short.shp on field firebnd every 1 unit. The log becomes
        ' ensemble.log or short.log to match.
        If ensemble Then
            gridname = "pens"
            outname = "ensemble"
            dissolve_field = "pens"
            interval = "10"
        Else
            gridname = "ign"
            outname = "short"
            dissolve_field = "firebnd"
            interval = "1"
        End If

        runlog = FoldPath & "\" & outname & ".log"

        wxcalcexe = binpath & "\wxcalc.exe"
        fgmexe = binpath & "\fgmgrid.exe"
        contour = binpath & "\gdal_contour.exe"
        ogr2ogr = binpath & "\ogr2ogr.exe"
        projfile = FoldPath & "\fbp.prj"
        ' Both tools must be present, or a message is shown and no script is written.
        If Not FileExists(wxcalcexe) Then
            Exit Sub
        End If
        If Not FileExists(fgmexe) Then
            Exit Sub
        End If

        outline = ""
        If logoption Then outline = " >> """ & runlog & """ 2>&1"
        fileno = FreeFile
        pathfile = FoldPath & "\@.bat"
        FileOpen(fileno, pathfile, OpenMode.Output)
        PrintLine(fileno, "@ECHO OFF")

        ' Only the gifs are removed, so PlotMap and PlotGraph regenerate them from the new
        ' outputs. The grids themselves are left for fgmgrid to overwrite.
        PrintLine(fileno, "if exist """ & FoldPath & "\ign.gif"" del """ & FoldPath & "\ign.gif" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\hfi.gif"" del """ & FoldPath & "\hfi.gif" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\cfb.gif"" del """ & FoldPath & "\cfb.gif" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\sfc.gif"" del """ & FoldPath & "\sfc.gif" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\smo.gif"" del """ & FoldPath & "\smo.gif" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\ffmct.gif"" del """ & FoldPath & "\ffmct.gif" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\pens.gif"" del """ & FoldPath & "\pens.gif" & """")

        If logoption Then PrintLine(fileno, "date /t > """ & runlog & """")
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")
        If Not logoption Then PrintLine(fileno, "if exist """ & runlog & """ del """ & runlog & """")

        'Run wxcalc.exe
        PrintLine(fileno, "echo ---Running wxcalc.exe")
        If logoption Then PrintLine(fileno, "echo ---Starting wxcalc.exe >> """ & runlog & """")
        PrintLine(fileno, """" & wxcalcexe & qsq & FoldPath & """" & outline)
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")

        'Run fgmgrid.exe
        PrintLine(fileno, "echo ---Running fgmgrid.exe")
        If logoption Then PrintLine(fileno, "echo ---Starting fgmgrid.exe >> """ & runlog & """")
        ' fgmgrid runs after wxcalc within the same script, so it sees whatever wxcalc has just
        ' written to the working folder.
        PrintLine(fileno, """" & fgmexe & qsq & FoldPath & """" & outline)
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")

        'Convert grd to shape
        If IO.File.Exists(contour) Then
            ' With ensemble False this tests ign.grd, and a missing grid jumps to :end.
            PrintLine(fileno, "if not exist """ & FoldPath & "\" & gridname & ".grd"" goto end")
            PrintLine(fileno, "echo ---Exporting shape file")
            If logoption Then PrintLine(fileno, "echo ---Exporting shape file >> """ & runlog & """")
            ' The s* wildcard deletes the .shp together with its companion files that start with
            ' .s, and the .dbf is deleted separately. This way a stale outname.shp cannot pass the
            ' check before the KML step.
            PrintLine(fileno, "if exist """ & FoldPath & "\" & outname & ".shp"" del """ & FoldPath & "\" & outname & ".s*""")
            PrintLine(fileno, "if exist """ & FoldPath & "\" & outname & ".dbf"" del """ & FoldPath & "\" & outname & ".dbf""")

            'Run grdproc.exe
            PrintLine(fileno, """" & binpath & "\grdproc"" """ & FoldPath & "\" & gridname & ".grd""" & outline)


            ' Traced with ensemble False, this becomes "…\gdal_contour.exe" -a firebnd -inodata -i
            ' 1 "FoldPath\ign.asc" "FoldPath\short.shp", with the log redirection appended when
            ' enabled.
            PrintLine(fileno, """" & contour & """ -a " & dissolve_field & " -inodata -i " & interval & " """ & FoldPath & "\" & gridname & ".asc"" """ & FoldPath & "\" & outname & ".shp""" & outline)
            If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")

            'Convert shp to kml
            If IO.File.Exists(ogr2ogr) And IO.File.Exists(projfile) Then
                PrintLine(fileno, "if not exist """ & FoldPath & "\" & outname & ".shp"" goto end")
                PrintLine(fileno, "echo ---Converting to KML")
                If logoption Then PrintLine(fileno, "echo ---Converting to KML >> """ & runlog & """")
                ' Gives the shapefile the projection in fbp.prj when it has none, before ogr2ogr
                ' reprojects it to geo.prj.
                PrintLine(fileno, "if not exist """ & FoldPath & "\" & outname & ".prj"" copy """ & projfile & qsq & FoldPath & "\" & outname & ".prj""")
                PrintLine(fileno, """" & ogr2ogr & """ -f KML -nlt POLYGON -t_srs """ & binpath & "\geo.prj"" """ & FoldPath & "\" & outname & ".l.kml"" """ & FoldPath & "\" & outname & ".shp""" & outline)
                PrintLine(fileno, """" & binpath & "\kmlpoly"" """ & FoldPath & "\" & outname & ".l.kml""" & outline)
                If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")
            End If
        End If
        PrintLine(fileno, ":end")
        PrintLine(fileno, "echo ---Process complete")
        If logoption Then PrintLine(fileno, "echo ---Process complete >> """ & runlog & """")
        PrintLine(fileno, "pause")
        FileClose(fileno)
        ' The Wait argument is omitted, so the script starts without the call waiting for it.
        retval = Shell(("""" & FoldPath & "\@.bat"""), AppWinStyle.NormalFocus)

    End Sub

    ''' <summary>
    ''' Follows the same steps as RUNPMAP, but also needs sim.ini in the working folder. It runs
    ''' pexgrid before pspgrid, leaves values.rpt alone, and writes risk.shp and risk.l.kml.
    ''' </summary>
    Public Sub RUNPRISK()
        Dim pspexe As String, pexexe As String, pfinexe As String
        Dim pathfile As String
        Dim outline As String
        Dim contour As String, ogr2ogr As String, grdproc As String, projfile As String
        Dim runlog As String
        Dim fileno As Integer
        Dim retval As Integer
        Dim simfile As String

        outline = ""
        simfile = FoldPath & "\sim.ini"
        pspexe = binpath & "\pspgrid.exe"
        pexexe = binpath & "\pexgrid.exe"
        pfinexe = binpath & "\pfingrid.exe"
        contour = binpath & "\gdal_contour.exe"
        ogr2ogr = binpath & "\ogr2ogr.exe"
        grdproc = binpath & "\grdproc.exe"
        projfile = FoldPath & "\fbp.prj"

        runlog = FoldPath & "\risk.log"
        If Not FileExists(pspexe) Then
            Exit Sub
        End If
        If Not FileExists(pexexe) Then
            Exit Sub
        End If
        If Not FileExists(pfinexe) Then
            Exit Sub
        End If
        ' sim.ini must already exist, and CheckFiles writes no default for it. When it is missing,
        ' FileExists reports it and no script is written.
        If Not FileExists(simfile) Then
            Exit Sub
        End If

        If logoption Then outline = " >> """ & runlog & """ 2>&1"

        fileno = FreeFile
        pathfile = FoldPath & "\@.bat"
        FileOpen(fileno, pathfile, OpenMode.Output)
        PrintLine(fileno, "@ECHO OFF")
        PrintLine(fileno, "if exist """ & FoldPath & "\psp.gif"" del """ & FoldPath & "\psp.gif" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\pex.gif"" del """ & FoldPath & "\pex.gif" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\pfin.gif"" del """ & FoldPath & "\pfin.gif" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\psp.grd"" del """ & FoldPath & "\psp.grd" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\pex.grd"" del """ & FoldPath & "\pex.grd" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\pfin.grd"" del """ & FoldPath & "\pfin.grd" & """")
        PrintLine(fileno, "if exist """ & FoldPath & "\stats.rpt"" del """ & FoldPath & "\stats.rpt" & """")

        If logoption Then PrintLine(fileno, "date /t > """ & runlog & """")
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")
        If Not logoption Then PrintLine(fileno, "if exist """ & runlog & """ del """ & runlog & """")

        'Run pexgrid.exe
        PrintLine(fileno, "echo ---Running pexgrid.exe")
        If logoption Then PrintLine(fileno, "echo ---Starting pexgrid.exe >> """ & runlog & """")
        ' Here pexgrid runs first, then pspgrid, then pfingrid.
        PrintLine(fileno, """" & pexexe & qsq & FoldPath & """" & outline)
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")

        'Run pspgrid.exe
        PrintLine(fileno, "echo ---Running pspgrid.exe")
        If logoption Then PrintLine(fileno, "echo ---Starting pspgrid.exe >> """ & runlog & """")
        PrintLine(fileno, """" & pspexe & qsq & FoldPath & """" & outline)
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")

        'Run pfingrid.exe
        PrintLine(fileno, "echo ---Running pfingrid.exe")
        If logoption Then PrintLine(fileno, "echo ---Starting pfingrid.exe >> """ & runlog & """")
        PrintLine(fileno, """" & pfinexe & qsq & FoldPath & """" & outline)
        If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")

        If IO.File.Exists(contour) And IO.File.Exists(grdproc) Then
            ' The risk contours are still cut from the pfin grid, so a missing pfin.grd skips all
            ' export steps.
            PrintLine(fileno, "if not exist """ & FoldPath & "\pfin.grd"" goto end")

            'Run grdproc.exe
            PrintLine(fileno, "echo ---Exporting shape file")
            If logoption Then PrintLine(fileno, "echo ---Exporting shape file >> """ & runlog & """")
            PrintLine(fileno, """" & binpath & "\grdproc"" """ & FoldPath & "\pfin.grd""" & outline)

            'Contour Pfin grid to shape
            PrintLine(fileno, "if exist """ & FoldPath & "\risk.shp"" del """ & FoldPath & "\risk.s*""")
            PrintLine(fileno, "if exist """ & FoldPath & "\risk.dbf"" del """ & FoldPath & "\risk.dbf""")
            ' Contours on pfin.asc every 10 units, with the level field named prisk, written to
            ' risk.shp.
            PrintLine(fileno, """" & contour & """ -a prisk -inodata -i 10 """ & FoldPath & "\pfin.asc"" """ & FoldPath & "\risk.shp""" & outline)
            If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")

            'Convert shp to kml
            If IO.File.Exists(ogr2ogr) And IO.File.Exists(projfile) Then
                ' risk.shp was deleted before contouring, so its absence means contouring failed
                ' and the KML steps are skipped.
                PrintLine(fileno, "if not exist """ & FoldPath & "\risk.shp"" goto end")
                PrintLine(fileno, "echo ---Converting to KML")
                If logoption Then PrintLine(fileno, "echo ---Converting to KML >> """ & runlog & """")
                PrintLine(fileno, "if not exist """ & FoldPath & "\risk.prj"" copy """ & projfile & qsq & FoldPath & "\risk.prj""")
                PrintLine(fileno, """" & ogr2ogr & """ -f KML -nlt POLYGON -t_srs """ & binpath & "\geo.prj"" """ & FoldPath & "\risk.l.kml"" """ & FoldPath & "\risk.shp""" & outline)
                PrintLine(fileno, """" & binpath & "\kmlpoly"" """ & FoldPath & "\risk.l.kml""" & outline)
                If logoption Then PrintLine(fileno, "time /t >> """ & runlog & """")
            End If
        End If

        PrintLine(fileno, ":end")
        PrintLine(fileno, "echo ---Process complete")
        If logoption Then PrintLine(fileno, "echo ---Process complete >> """ & runlog & """")
        PrintLine(fileno, "pause")
        FileClose(fileno)
        ' Started without waiting, like the other RUN routines.
        retval = Shell(("""" & FoldPath & "\@.bat"""), AppWinStyle.NormalFocus)

    End Sub

    ''' <summary>
    ''' Shows FoldPath\filename.gif. When no gif exists it builds one from filename.grd: it reads
    ''' the grid header, writes a .gfw world file, runs pplot on the grid and waits for it, then
    ''' shows the result with the cell size and column count attached.
    ''' </summary>
    Public Sub PlotMap(ByRef filename As String)
        Dim txtline As String, ispace As Integer, ans As String
        Dim pplot As String, gifname As String
        Dim pathfile As String
        Dim gridfile, gfwfile As String
        Dim cellsize, ncols, nrows As Single
        Dim xcorner, ycorner As Single
        Dim xstring As String, varname As String
        Dim fileno As Integer
        Dim retval As Integer
        Dim justread As Boolean

        On Error GoTo ErrHandler

        gifname = FoldPath & "\" & filename & ".gif"
        gfwfile = FoldPath & "\" & filename & ".gfw"
        gridfile = FoldPath & "\" & filename & ".grd"

        ' elev and fbp gifs are deleted when they are older than their grid, so a replaced grid
        ' gets a new picture. Other gifs are only refreshed when a RUN script deletes them.
        If filename = "elev" Or filename = "fbp" Then
            If IO.File.Exists(gifname) And IO.File.Exists(gridfile) Then
                Dim x As DateTime, y As DateTime
                x = IO.File.GetLastWriteTime(gifname)
                y = IO.File.GetLastWriteTime(gridfile)
                If x < y Then
                    IO.File.Delete(gifname)
                End If
            End If
        End If
        ' When the gif exists it is displayed here with cellsize 0, and nothing else is done.
        justread = ShowImage(gifname, 0, 0)

        ' AndAlso means FileExists, and its missing-file message, is reached only when no gif was
        ' shown.
        If Not justread AndAlso FileExists(gridfile) Then
            pplot = binpath & "\pplot.exe"
            If Not FileExists(pplot) Then
                Exit Sub
            End If
            ' The world file is always rewritten from the current grid header.
            If IO.File.Exists(gfwfile) Then IO.File.Delete(gfwfile)
            fileno = FreeFile
            'read header information
            FileOpen(fileno, gridfile, OpenMode.Input)
            ' Reads the text header of an ESRI ASCII-style grid. Keys are compared
            ' case-sensitively. Keys that are not wanted are ignored, and their values are still
            ' parsed.
            While Not EOF(fileno)
                ' A tab between key and value counts as a space.
                txtline = Replace(LineInput(fileno), vbTab, " ")
                ' InStr gives the 1-based position of the first space. Text before it is the key
                ' and the rest is the value; a line with no space has an empty key.
                ispace = InStr(txtline, " ")
                varname = Trim(Mid(txtline, 1, ispace))
                xstring = Trim(Mid(txtline, ispace + 1))
                ' A value that is not numeric becomes 0, so a missing or bad header field leaves
                ' that dimension at 0.
                If IsNumeric(xstring) Then
                    ans = xstring
                Else
                    ans = 0
                End If
                ' ans is a string, so each assignment below converts it to Single under Option
                ' Strict Off.
                If varname = "ncols" Then
                    ncols = ans
                ElseIf varname = "nrows" Then
                    nrows = ans
                ElseIf varname = "xllcorner" Then
                    xcorner = ans
                ElseIf varname = "yllcorner" Then
                    ycorner = ans
                ElseIf varname = "cellsize" Then
                    cellsize = ans
                ElseIf varname = "nodata_value" Then
                    ' nodata_value is taken as the last header key, and reading stops before the
                    ' data rows.
                    Exit While
                ElseIf IsNumeric(varname) Then
                    ' A numeric first word means a data row has been reached without a
                    ' nodata_value line, so reading also stops here.
                    Exit While
                End If
            End While
            FileClose(fileno)

            'create gif .gfw
            fileno = FreeFile
            ' World file lines: pixel width, two rotation terms, negative pixel height because
            ' rows run downwards, then x and y of the centre of the top-left pixel. It matches the
            ' gif only when the gif has one pixel per grid cell.
            FileOpen(fileno, gfwfile, OpenMode.Output)
            PrintLine(fileno, CStr(cellsize))
            PrintLine(fileno, "0.0")
            PrintLine(fileno, "0.0")
            PrintLine(fileno, "-" & CStr(cellsize))
            ' xllcorner is the left edge of the grid, so adding half a cell gives the centre of
            ' the first column. For example, xllcorner 500 and cellsize 100 give 550.
            xcorner = xcorner + cellsize * 0.5
            PrintLine(fileno, CStr(xcorner))
            ' Moves from the bottom edge to the centre of the top row. For example, yllcorner
            ' 1000, cellsize 100 and nrows 50 give 1000 + 100 × 49.5 = 5950, half a cell below the
            ' top edge at 6000.
            ycorner = ycorner + cellsize * (nrows - 0.5)
            PrintLine(fileno, CStr(ycorner))
            FileClose(fileno)

            'create bat file
            fileno = FreeFile
            pathfile = FoldPath & "\@.bat"
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "@ECHO OFF")
            ' pplot gets the full grid path as its single argument and is expected to write the
            ' gif beside it.
            PrintLine(fileno, """" & pplot & qsq & gridfile & """")

            FileClose(fileno)

            'run bat file to create gif and wait up to 2 minutes for it to finish
            retval = Shell(("""" & FoldPath & "\@.bat" & """"), AppWinStyle.NormalNoFocus, True, 120000)

            'Read gif for display
            ShowImage(gifname, cellsize, ncols)
        End If
        ' Normal exit, which skips the error handler.
        Exit Sub

' Any runtime error in this routine is reported with its number, source and text.
ErrHandler:
        ans = "Error # " & Str(Err.Number) & " was generated by " & Err.Source & vbCr & Err.Description
        MsgBox(ans, , "Error")
        ' FileClose with no arguments closes every file opened with FileOpen. A header read that
        ' fails part-way therefore leaves no file number held open.
        FileClose()
        Resume Finish
Finish:
    End Sub

    ''' <summary>
    ''' Loads a gif into the main form's picture box and sizes the box to fit the form while keeping
    ''' the image's aspect ratio. It returns False only when the file does not exist, and then
    ''' leaves the display unchanged.
    ''' </summary>
    Public Function ShowImage(ByVal gif As String, ByVal cellsize As Single, ByVal ncols As Single) As Boolean
        Dim nrows, newrows, newcols As Integer
        Dim rowmult As Single
        Dim mainrows, maincols As Integer
        Dim ratio1, ratio2 As Single
        With MainForm
            If Not IO.File.Exists(gif) Then
                ShowImage = False
                Exit Function
            End If
            Dim objptr As Control
            Dim PB As PictureBox
            Dim LB As Label
            ' Only the direct children of MainForm are searched. PictureBox1 and l_scalebar must
            ' sit directly on the form to be found.
            For Each objptr In .Controls
                If objptr.Name = "PictureBox1" Then
                    PB = objptr
                End If
                If objptr.Name = "l_scalebar" Then
                    LB = objptr
                End If
            Next objptr
            If PB.Enabled Then
                ' The previous image is released here. Enabled doubles as the flag that an image
                ' is loaded, so it must only be True while Image is set.
                PB.Image.Dispose()
            End If
            ' The gif is read into memory, so it is not kept locked and the run scripts and
            ' PlotMap can delete and rewrite it while it is shown.
            PB.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(gif)))
            ' The picture box's Tag records which gif file is on screen.
            PB.Tag = gif

            ' Marks that an image is now loaded, so the next call disposes it before replacing it.
            PB.Enabled = True
            newcols = PB.Image.Size.Width
            nrows = PB.Image.Size.Height()
            ' The fixed 10 and 42 pixel margins leave room for the form's border and the space
            ' above the picture.
            maincols = .Size.Width - 10
            mainrows = .Size.Height() - 42
            ' rowmult is the image's width-to-height ratio, and ratio2 is the same ratio for the
            ' available area.
            rowmult = newcols / nrows
            ratio1 = rowmult
            ratio2 = maincols / mainrows
            newcols = maincols
            newrows = mainrows
            ' For example, a 400×200 image (ratio 2) in an 800×500 area (ratio 1.6) is wider, so
            ' it gets width 800 and height CInt(800 / 2) = 400. With equal ratios the whole area
            ' is used.
            If ratio1 > ratio2 Then
                newcols = maincols
                newrows = CInt(newcols / rowmult)
            ElseIf ratio1 < ratio2 Then
                newrows = mainrows
                newcols = CInt(rowmult * newrows)
            End If

            ' StretchImage then scales the gif to exactly this client size, so the aspect ratio
            ' kept above is what prevents distortion.
            PB.ClientSize = New Size(newcols, newrows)
            PB.SizeMode = PictureBoxSizeMode.StretchImage
            ' A positive cell size stores "cellsize ncols" in the label's Tag, for example "100
            ' 400". The calls with 0, used for gifs already on disk and for graphs, store the text
            ' Nothing.
            If cellsize > 0 Then
                LB.Tag = CStr(cellsize) & " " & CStr(ncols)
            Else
                LB.Tag = "Nothing"
            End If

            ' The scale label is hidden each time a new image is shown.
            LB.Visible = False
            ShowImage = True
        End With
    End Function

    ''' <summary>
    ''' Shows ffmct.gif. If it is absent, it runs timeline on the working folder to draw the graph
    ''' from FFMCt.dat, waits up to a minute, and then shows the result. RUNFGM deletes this gif, so
    ''' a new run forces a redraw.
    ''' </summary>
    Public Sub PlotGraph()
        Dim runexe As String
        Dim pathfile As String, gifname As String
        Dim gridfile As String
        Dim fileno As Integer
        Dim retval As Integer
        Dim justread As Boolean

        gifname = FoldPath & "\ffmct.gif"
        ' When the gif exists it is shown here and nothing else is done.
        justread = ShowImage(gifname, 0, 0)

        If Not justread Then
            gridfile = FoldPath & "\FFMCt.dat"
            ' A missing FFMCt.dat is reported by FileExists with the generic description "file",
            ' because the name is not in its table.
            If FileExists(gridfile) Then
                runexe = binpath & "\timeline.exe"
                If Not FileExists(runexe) Then
                    Exit Sub
                End If
                'create bat file
                fileno = FreeFile
                pathfile = FoldPath & "\@.bat"
                FileOpen(fileno, pathfile, OpenMode.Output)
                PrintLine(fileno, "@ECHO OFF")
                PrintLine(fileno, "echo Plotting graph...")
                ' timeline receives the working folder as its only argument.
                PrintLine(fileno, """" & runexe & qsq & FoldPath & """")
                FileClose(fileno)

                'run bat file to create gif and wait up to 1 minute for it to finish
                retval = Shell(("""" & FoldPath & "\@.bat" & """"), AppWinStyle.NormalFocus, True, 60000)

                'Read gif for display
                ShowImage(gifname, 0, 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes built-in default contents for any listed parameter or data file that does not exist.
    ''' Existing files are never overwritten. instring is either a folder, in which case every
    ''' missing file is written, or the full path of one .ini or .dat file, in which case only that
    ''' file is written, and only if it is one of the names below.
    ''' </summary>
    Public Sub CheckFiles(ByVal instring As String)
        Dim fileno As Integer, pathfile As String, filename As String
        Dim infile As String, indir As String

        ' One file number serves every file, because each file is closed before the next one is
        ' opened.
        fileno = FreeFile()
        On Error GoTo ErrHandler

        ' The extension test is case-sensitive, so a path ending in .INI is treated as a folder.
        If Right(instring, 4) = ".ini" Or Right(instring, 4) = ".dat" Then
            ' For C:\work\fgm.ini, infile becomes fgm.ini and indir becomes C:\work, so only the
            ' fgm.ini block below can run. A path with no backslash makes Substring(0, -1) raise,
            ' and the handler reports that error.
            infile = instring.Substring(instring.LastIndexOf("\") + 1)
            indir = instring.Substring(0, instring.LastIndexOf("\"))
        Else
            infile = ""
            indir = instring
        End If

        filename = "pfas.ini"
        pathfile = indir & "\" & filename
        ' Both conditions must hold: the file is missing, and either no single file was named or
        ' this is the one that was named. The same test guards every block below.
        If Not IO.File.Exists(pathfile) And (infile = "" Or infile = filename) Then
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "DMCex 20")
            PrintLine(fileno, "WxFactor 1.5")
            PrintLine(fileno, "WnFactor 0.6")
            PrintLine(fileno, "idw_pow 2")
            PrintLine(fileno, "minyears 25")
            PrintLine(fileno, "Diurnal EQ")
            FileClose(fileno)
        End If
        filename = "wxstn.dat"
        pathfile = indir & "\" & filename
        If Not IO.File.Exists(pathfile) And (infile = "" Or infile = filename) Then
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "Clover_Bar 53.57 -113.35 1073")
            PrintLine(fileno, "Joyce_Lake 59.65 -108.19 205")
            PrintLine(fileno, "Peace_River 56.23 -117.45 634")
            FileClose(fileno)
        End If
        filename = "climate.dat"
        pathfile = indir & "\" & filename
        If Not IO.File.Exists(pathfile) And (infile = "" Or infile = filename) Then
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "Jan -18.3 -26.5 -25.4 -9 9 M1 O1a 100")
            PrintLine(fileno, "Feb -11.3 -23.4 -21.2 -9 11 M1 O1a 100")
            PrintLine(fileno, "Mar -4.9 -21.3 -14.0 -9 11 M1 O1a 100")
            PrintLine(fileno, "Apr 7.0 -7.90 -1.4 -9 12 M1 O1a 100")
            PrintLine(fileno, "May 16.7 1.4 8.1 -9 13 M2 O1a 80")
            PrintLine(fileno, "Jun 22.6 7.4 14.0 -9 16 M2 O1b 60")
            PrintLine(fileno, "Jul 24.7 9.8 18.3 -9 14 M2 O1b 60")
            PrintLine(fileno, "Aug 22.7 7.8 16.3 -9 12 M2 O1b 60")
            PrintLine(fileno, "Sep 14.9 2.3 7.6 -9 11 M2 O1b 80")
            PrintLine(fileno, "Oct 6.5 1.8 0.4 -9 11 M2 O1b 100")
            PrintLine(fileno, "Nov -6.5 -12.9 -12.6 -9 11 M1 O1a 100")
            PrintLine(fileno, "Dec -15.2 -22.3 -21.7 -9 9 M1 O1a 100")
            FileClose(fileno)
        End If
        ' simb.ini gets defaults here, but sim.ini, which RUNPRISK requires, does not.
        filename = "simb.ini"
        pathfile = indir & "\" & filename
        If Not IO.File.Exists(pathfile) And (infile = "" Or infile = filename) Then
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "YEAR 2011")
            PrintLine(fileno, "MONTH 7")
            PrintLine(fileno, "DAY 31")
            PrintLine(fileno, "NDAYS 1")
            PrintLine(fileno, "DMSOURCE User")
            PrintLine(fileno, "USERDMC 50")
            PrintLine(fileno, "LAT 60.0")
            PrintLine(fileno, "LON -110.0")
            PrintLine(fileno, "MINPROB 0.1")
            PrintLine(fileno, "SIZE 0.1")
            FileClose(fileno)
        End If
        filename = "values.dat"
        pathfile = indir & "\" & filename
        If Not IO.File.Exists(pathfile) And (infile = "" Or infile = filename) Then
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "Cabin  66.23  -128.65")
            PrintLine(fileno, "Mine  51.517  -109.183")
            PrintLine(fileno, "Tower  53.317  -132.767")
            FileClose(fileno)
        End If
        filename = "risk.ini"
        pathfile = indir & "\" & filename
        If Not IO.File.Exists(pathfile) And (infile = "" Or infile = filename) Then
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "YEAR 2011")
            PrintLine(fileno, "MONTH 7")
            PrintLine(fileno, "DAY 31")
            PrintLine(fileno, "NDAYS 1")
            PrintLine(fileno, "DMSOURCE User")
            PrintLine(fileno, "USERDMC 50")
            PrintLine(fileno, "MINPROB 0.3")
            FileClose(fileno)
        End If
        filename = "beck.dat"
        pathfile = indir & "\" & filename
        If Not IO.File.Exists(pathfile) And (infile = "" Or infile = filename) Then
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "alphaT 0.88")
            PrintLine(fileno, "betaT 1.86")
            PrintLine(fileno, "gammaT -2.2")
            PrintLine(fileno, "alphaW 1")
            PrintLine(fileno, "betaW 1.24")
            PrintLine(fileno, "gammaW -3.5")
            FileClose(fileno)
        End If
        filename = "ensemble.ini"
        pathfile = indir & "\" & filename
        If Not IO.File.Exists(pathfile) And (infile = "" Or infile = filename) Then
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "TEMP 2")
            PrintLine(fileno, "HUM 10")
            PrintLine(fileno, "WS 10")
            PrintLine(fileno, "WD 45")
            FileClose(fileno)
        End If
        filename = "fbp.ini"
        pathfile = indir & "\" & filename
        If Not IO.File.Exists(pathfile) And (infile = "" Or infile = filename) Then
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "M1  13")
            PrintLine(fileno, "M2  13")
            PrintLine(fileno, "M3  14")
            PrintLine(fileno, "M4  14")
            PrintLine(fileno, "C1   1")
            PrintLine(fileno, "C2   2")
            PrintLine(fileno, "C3   3")
            PrintLine(fileno, "C4   4")
            PrintLine(fileno, "C5   5")
            PrintLine(fileno, "C6   6")
            PrintLine(fileno, "C7   7")
            PrintLine(fileno, "D1   8")
            PrintLine(fileno, "O1  12")
            PrintLine(fileno, "S1   9")
            PrintLine(fileno, "S2  10")
            PrintLine(fileno, "S3  11")
            PrintLine(fileno, "NF 101")
            PrintLine(fileno, "WA 102")
            FileClose(fileno)
        End If
        filename = "fgm.ini"
        pathfile = indir & "\" & filename
        If Not IO.File.Exists(pathfile) And (infile = "" Or infile = filename) Then
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "YEAR 2011")
            PrintLine(fileno, "MONTH 7")
            PrintLine(fileno, "DAY 31")
            PrintLine(fileno, "TIME 1500")
            PrintLine(fileno, "LAT 59.5")
            PrintLine(fileno, "LNG -113")
            PrintLine(fileno, "SIZE 32")
            PrintLine(fileno, "NDAYS 4")
            PrintLine(fileno, "DMCEX 20")
            PrintLine(fileno, "TIMESTEP 5")
            PrintLine(fileno, "SLOPE ON")
            PrintLine(fileno, "ENSEMBLE ON")
            PrintLine(fileno, "EXTINCTION ON")
            PrintLine(fileno, "HFIGRID HFI.GRD")
            PrintLine(fileno, "CFBGRID CFB.GRD")
            PrintLine(fileno, "SFCGRID SFC.GRD")
            PrintLine(fileno, "TFCGRID TFC.GRD")
            FileClose(fileno)
        End If
        filename = "odbc.ini"
        pathfile = indir & "\" & filename
        If Not IO.File.Exists(pathfile) And (infile = "" Or infile = filename) Then
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "dsn WBNP")
            PrintLine(fileno, "tablename noon_weather")
            PrintLine(fileno, "idfield stn")
            PrintLine(fileno, "tempfield temp")
            PrintLine(fileno, "rhfield rh")
            PrintLine(fileno, "wsfield wspd")
            PrintLine(fileno, "wdfield wdir")
            PrintLine(fileno, "precipfield rn24")
            PrintLine(fileno, "ffmcfield ffmc")
            PrintLine(fileno, "dmcfield dmc")
            PrintLine(fileno, "dcfield dc")
            PrintLine(fileno, "isifield isi")
            PrintLine(fileno, "buifield bui")
            PrintLine(fileno, "fwifield fwi")
            PrintLine(fileno, "datefield date")
            PrintLine(fileno, "whereclause where date between insertstartdatehere and insertenddatehere and stn = 'insertstationidhere'")
            PrintLine(fileno, "daily where date = insertdatehere")
            FileClose(fileno)
        End If

        filename = "wx.ini"
        pathfile = indir & "\" & filename
        If Not IO.File.Exists(pathfile) And (infile = "" Or infile = filename) Then
            FileOpen(fileno, pathfile, OpenMode.Output)
            PrintLine(fileno, "YEAR 2011")
            PrintLine(fileno, "MONTH 7")
            PrintLine(fileno, "DAY 31")
            PrintLine(fileno, "NDAYS 4")
            PrintLine(fileno, "LAT 49.42")
            PrintLine(fileno, "LNG -118.12")
            PrintLine(fileno, "FFMC 87")
            PrintLine(fileno, "DMC 24")
            PrintLine(fileno, "DC 144")
            PrintLine(fileno, "DIURNAL EQ")
            PrintLine(fileno, "TEMP 24")
            PrintLine(fileno, "HUM 70")
            PrintLine(fileno, "WS 12")
            PrintLine(fileno, "WD 144")
            PrintLine(fileno, "TMAX 28")
            PrintLine(fileno, "TMIN 19")
            PrintLine(fileno, "WMAX 20")
            PrintLine(fileno, "WMIN 8")
            FileClose(fileno)
        End If
        ' Normal exit, which skips the error handler.
        Exit Sub

' Reports the error, closes every file opened with FileOpen, and leaves through Finish, so a
' partly written file is at least closed.
ErrHandler:
        Dim errmess As String
        errmess = "Error # " & Str(Err.Number) & " was generated by " & Err.Source & vbCr & Err.Description
        MsgBox(errmess, , "Error")
        FileClose()
        Resume Finish
Finish:
    End Sub

    ''' <summary>
    ''' Same as the two-argument form with extra 0, so a missing file is always reported in a
    ''' message box.
    ''' </summary>
    Public Function FileExists(ByVal infile As String) As Boolean
        FileExists = FileExists(infile, 0)
    End Function

    ''' <summary>
    ''' Returns whether the file exists. A name without a backslash is looked up in the application
    ''' folder when it ends in .exe, and in the working folder otherwise. When the file is missing,
    ''' extra selects the message: -1 shows none, 0 shows the plain message, and 1, 2 or 3 add a
    ''' follow-up line.
    ''' </summary>
    Public Function FileExists(ByVal infile As String, ByVal extra As Integer) As Boolean
        Dim filemess As String, filetype As String, filename As String
        Dim dirname As String

        Dim indir As Integer
        ' LastIndexOf gives -1 when there is no backslash, which marks a bare file name.
        indir = infile.LastIndexOf("\")
        If indir < 0 Then
            ' The .exe test is case-sensitive, so TOOL.EXE would be looked for in the working
            ' folder.
            If Right(infile, 4) = ".exe" Then
                dirname = binpath
            Else
                dirname = FoldPath
            End If
            filename = infile
            infile = dirname & "\" & filename
        Else
            filename = infile.Substring(indir + 1)
            dirname = infile.Substring(0, indir)
        End If

        ' A full path passed in is tested exactly as given. infile is ByVal, so the resolved path
        ' stays local.
        If IO.File.Exists(infile) Then
            FileExists = True
        Else
            ' Maps known file names to a readable description for the message. Matching is exact
            ' and case-sensitive, and any other name is described simply as file.
            If filename = "climate.dat" Then
                filetype = "climate data file"
            ElseIf filename = "beck.dat" Then
                filetype = "diurnal parameters file"
            ElseIf filename = "pex.exe" Then
                filetype = "extinction calibration tool"
            ElseIf filename = "psp.exe" Then
                filetype = "spread calibration tool"
            ElseIf filename = "pexgrid.exe" Then
                filetype = "probability of extinction calculator"
            ElseIf filename = "pspgrid.exe" Then
                filetype = "probability of spread calculator"
            ElseIf filename = "pfingrid.exe" Then
                filetype = "probable extents calculator"
            ElseIf filename = "fgmgrid.exe" Then
                filetype = "fire growth simulator"
            ElseIf filename = "wx.ini" Then
                filetype = "weather initialization file"
            ElseIf filename = "wxstn.dat" Then
                filetype = "weather stations data file"
            ElseIf filename = "fgm.ini" Then
                filetype = "short-range model parameters"
            ElseIf filename = "sim.ini" Then
                filetype = "long-range model parameters"
            ElseIf filename = "simb.ini" Then
                filetype = "long-range model parameters backup"
            ElseIf filename = "pfas.ini" Then
                filetype = "analysis parameters file"
            ElseIf filename = "odbc.ini" Then
                filetype = "database parameters file"
            ElseIf filename = "pens.grd" Then
                filetype = "ensemble grid"
            ElseIf filename = "pex.grd" Then
                filetype = "probability of extinction grid"
            ElseIf filename = "pfin.grd" Then
                filetype = "probable extents grid"
            ElseIf filename = "psp.grd" Then
                filetype = "probability of spread grid"
            ElseIf filename = "pex.dat" Then
                filetype = "extinction statistics file"
            ElseIf filename = "psp.dat" Then
                filetype = "spread statistics file"
            ElseIf filename = "risk.ini" Then
                filetype = "probable threats parameters"
            ElseIf filename = "smo.grd" Then
                filetype = "smoldering grid"
            ElseIf filename = "stats.rpt" Then
                filetype = "statistics report"
            ElseIf filename = "values.dat" Then
                filetype = "values at risk data"
            ElseIf filename = "values.rpt" Then
                filetype = "values at risk report"
            ElseIf filename = "i_view32.exe" Then
                filetype = "irfanview executable"
            ElseIf filename = "pplot.exe" Then
                filetype = "map image generator"
            ElseIf filename = "prskgrid.exe" Then
                filetype = "probable threats calculator"
            ElseIf filename = "pstats.exe" Then
                filetype = "statistics calculator"
            ElseIf filename = "pval.exe" Then
                filetype = "threat report generator"
            ElseIf filename = "timeline.exe" Then
                filetype = "hourly weather plotter"
            ElseIf filename = "wxcalc.exe" Then
                filetype = "hourly weather calculator"
            ElseIf filename = "elev.grd" Then
                filetype = "elevation grid"
            ElseIf filename = "fbp.grd" Then
                filetype = "fuel types grid"
            ElseIf filename = "fbp.ini" Then
                filetype = "fuel type grid codes"
            Else
                filetype = "file"
            End If
            ' extra -1 gives a silent check, which callers can use just to test for a file.
            If extra = -1 Then
                FileExists = False
            Else
                ' For example, a missing bare pex.exe gives "Unable to find extinction calibration
                ' tool (binpath\pex.exe) in binpath", with binpath shown as the real folder.
                filemess = "Unable to find " & filetype & " (" & infile & ") in " & dirname
                ' Values of extra other than -1 to 3 show only the plain message.
                If extra = 1 Then
                    filemess = filemess & vbCr & "Default values will be displayed"
                ElseIf extra = 2 Then
                    filemess = filemess & vbCr & "To generate this file, click Edit/Calibrate in the menu."
                ElseIf extra = 3 Then
                    filemess = filemess & vbCr & "Yikes!"
                End If ' extra = 0
                MsgBox(filemess)
                FileExists = False
            End If 'extra = -1
        End If
    End Function

    ''' <summary>
    ''' Informs the user that changed settings take effect only after recalibration. It does not
    ''' start the recalibration itself.
    ''' </summary>
    Public Sub RecalNotice()
        MsgBox("Note: Changes made require recalibration of the modelling environment " & vbCr & "in order to be reflected in model outputs. " & vbCr & "To recalibrate, click ""Edit/Recalibrate Modelling Environment"" in the menu.", MsgBoxStyle.Information, "PFAS")
    End Sub

End Module
