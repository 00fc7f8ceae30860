' Main window of the workspace program: it opens or creates a workspace folder, opens modal editor
' dialogs, runs helper executables through a generated batch file to build reports, and shows
' maps, logs and reports. The shared FoldPath holds the workspace folder; most actions refuse to
' run while it is empty, so a workspace must be opened first. Map display keeps its state in
' control tags: PictureBox1.Tag is the string "Nothing" when no map is shown and otherwise the
' image path, l_scalebar.Tag caches the grid cell size and column count, and MainForm.Tag holds
' the last right-click point. Zoom, pan, fit and scale-bar methods all measure the visible area as
' the main form size less 10 pixels wide and 42 high, and MoveOrigin keeps the picture positioned
' inside that area.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class Predict

    '********************************************************************************
    Private Const qsq As String = """ """

    ''' <summary>
    ''' q is a single double-quote character and qsq is quote, space, quote; joined around paths
    ''' they make two quoted arguments on one batch or shell command line, e.g. q &amp; exe &amp;
    ''' qsq &amp; folder &amp; q gives "exe" "folder".
    ''' </summary>
    Private Const q As String = """"
    '*********************************************************************************
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    '*********************************************************************************
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)
        ' A shown scale bar is recomputed on every resize, because in stretch mode its length in
        ' ground units depends on the current picture box width.
        If l_scalebar.Visible Then cm_scalebar_click(Me, e)
    End Sub
    '*********************************************************************************
    Sub cfb_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_cfb.Click
        ' Each map menu item passes PlotMap a short code, here "cfb"; the other PlotMap handlers
        ' below differ only in that code.
        PlotMap("cfb")
    End Sub
    '*********************************************************************************
    Sub CLIMDAT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_climate_data.Click
        ' An empty FoldPath means no workspace has been opened; this same guard, with the same
        ' message, comes before each editor dialog below.
        If Len(FoldPath) < 1 Then
            MsgBox("You have not opened a workspace." & vbCr & _
            "Choose the Open Workspace option from the FILE menu.")
            Exit Sub
        End If

        ' The editor opens modally, so this handler does not return until the dialog is closed.
        frmClimEdit.DefInstance.ShowDialog()
    End Sub
    '*********************************************************************************
    Sub elev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_elevation.Click
        PlotMap("elev")
    End Sub
    '*********************************************************************************
    Sub errortext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_error_text.Click
        ' error.txt in the workspace is the signal for errors; ErrorBox is only reached when that
        ' file exists, otherwise the user is told there are none.
        If System.IO.File.Exists(FoldPath & "\error.txt") Then
            ErrorBox()
        Else
            MsgBox("No recent errors.")
        End If
    End Sub
    '*********************************************************************************
    Sub EXIT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_exit.Click
        ' Close alone would only close this form; End then stops the whole application.
        Me.Close()
        End
    End Sub
    '*********************************************************************************
    Sub FBP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_fuels.Click
        PlotMap("fbp")
    End Sub
    '*********************************************************************************
    Sub FFMCt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_time_line.Click
        PlotGraph()
    End Sub
    '*********************************************************************************


    Sub FGM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_fire_growth_model.Click
        ' A leftover error.txt is removed before the run, so a file found afterwards was written
        ' after this point.
        System.IO.File.Delete(FoldPath & "\error.txt")
        If Len(FoldPath) < 1 Then
            MsgBox("You have not opened a workspace." & vbCr & _
            "Choose the Open Workspace option from the FILE menu.")
            Exit Sub
        End If
        frmFgmEdit.DefInstance.ShowDialog()
        ' The displayed map is cleared after editing, so a map drawn before the edit is not left
        ' on screen.
        cm_clear_click()
    End Sub
    '*********************************************************************************
    Sub hfi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_hfi.Click
        PlotMap("hfi")
    End Sub
    '*********************************************************************************
    Sub HPFAS_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_about_pfas.Click
        pfashelp.DefInstance.ShowDialog()
    End Sub
    '*********************************************************************************
    Sub HrlyData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_hourly_data.Click
        frmWxRpt.DefInstance.ShowDialog()
    End Sub
    '*********************************************************************************
    Sub ign_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_ignition.Click
        PlotMap("ign")
    End Sub
    '*********************************************************************************
    Sub INITCON_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_initial_conditions.Click
        If Len(FoldPath) < 1 Then
            MsgBox("You have not opened a workspace." & vbCr & _
            "Choose the Open Workspace option from the FILE menu.")
            Exit Sub
        End If

        frmPfasEdit.DefInstance.ShowDialog()
        ' Clearing after the dialog removes any map drawn before these conditions were edited.
        cm_clear_click()
    End Sub
    '*********************************************************************************
    Sub BECK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_diurnal_values.Click
        If Len(FoldPath) < 1 Then
            MsgBox("You have not opened a workspace." & vbCr & _
            "Choose the Open Workspace option from the FILE menu.")
            Exit Sub
        End If
        frmBeckEdit.DefInstance.ShowDialog()
    End Sub
    '********************************************************************************
    Private Sub Fuels_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_fuel_type_codes.Click
        If Len(FoldPath) < 1 Then
            MsgBox("You have not opened a workspace." & vbCr & _
            "Choose the Open Workspace option from the FILE menu.")
            Exit Sub
        End If
        frmFuelEdit.DefInstance.ShowDialog()
    End Sub
    '*********************************************************************************
    Sub NEWWORK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_new_workspace.Click

        ' Creating a workspace only picks a folder; a cancelled dialog exits and leaves FoldPath
        ' and the menus unchanged.
        Dim fbdlg As New FolderBrowserDialog

        fbdlg.Description = "Select or create new workspace folder:"
        fbdlg.ShowNewFolderButton = True

        If fbdlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            FoldPath = fbdlg.SelectedPath
        Else
            Exit Sub
        End If

        cm_clear_click()


        ' Only a non-empty path (longer than one character) gets its files checked and unlocks the
        ' menus that need a workspace.
        If Len(FoldPath) > 1 Then
            CheckFiles(FoldPath)
            mi_edit.Enabled = True
            mi_short_range.Enabled = True
            mi_long_range.Enabled = True
            mi_static_grids.Enabled = True
            mi_reports.Enabled = True
        End If
    End Sub
    '*********************************************************************************
    Sub ODBC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_odbc_connection.Click
        System.IO.File.Delete(FoldPath & "\error.txt")
        If Len(FoldPath) < 1 Then
            MsgBox("You have not opened a workspace." & vbCr & _
            "Choose the Open Workspace option from the FILE menu.")
            Exit Sub
        End If
        ' This dialog gets the same stale error.txt removal as the run-starting handlers above.
        frmOdbcEdit.DefInstance.ShowDialog()
    End Sub
    '*********************************************************************************
    Sub OPENWORK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_open_workspace.Click
        Dim FoundFile As String
        ' MainForm is set here to this form; the map methods below read MainForm for the visible
        ' area size and for the right-click point stored in its Tag.
        MainForm = Me
        Dim dlg As New OpenFileDialog
        dlg.CheckFileExists = True
        dlg.CheckPathExists = True
        dlg.Filter = "PFAS initialization (pfas.ini)|pfas.ini|All files (*.*)|*.*"

        dlg.Multiselect = False
        dlg.ShowHelp = False
        dlg.Title = "Select PFAS initialization file"
        If dlg.ShowDialog() = DialogResult.OK Then
            FoundFile = dlg.FileName
            Dim index As Integer = FoundFile.LastIndexOf(IO.Path.DirectorySeparatorChar)
            ' The workspace is the folder holding the chosen file, taken up to the last
            ' directory separator. If the dialog is cancelled, FoldPath keeps its previous value and the
            ' steps below still run.
            FoldPath = FoundFile.Substring(0, index)
        End If

        cm_clear_click()

        If Len(FoldPath) > 1 Then
            CheckFiles(FoldPath)
            mi_edit.Enabled = True
            mi_short_range.Enabled = True
            mi_long_range.Enabled = True
            mi_static_grids.Enabled = True
            mi_reports.Enabled = True
            ' The initialization file is always taken from the workspace folder, whatever file
            ' name was picked in the dialog.
            InitFile = FoldPath & "\" & "pfas.ini"

            ' Logging starts switched off and is only switched on when pfas.ini has a recognized
            ' logfile setting, so a missing file leaves the log menu disabled.
            logoption = False
            If FileExists(InitFile, 1) Then
                Dim abc As System.IO.FileInfo
                Dim fileNumber As Integer = FreeFile()
                FileOpen(fileNumber, InitFile, OpenMode.Input)
                abc = New System.IO.FileInfo(InitFile)
                Dim _FileData As String = LCase(InputString(fileNumber, abc.Length))   'Added LCase to fix case sensitive problem.
                ' InStr is 1-based and returns 0 when the word is absent, so _Temp is the position
                ' just after "logfile" when found and exactly 7 when not; e.g. "logfile=t" at the
                ' start gives 8.
                Dim _Temp As Integer = InStr(_FileData, "logfile") + 7
                Dim logresponse As String
                If _Temp > 7 Then
                    ' Only the first two characters of the next ten (fewer at the end of the
                    ' file), after trimming spaces, are compared, with a line break after a
                    ' one-character value trimmed too. So "true" is read as "tr", and "on" as "on".
                    logresponse = Strings.Left(Trim(Mid(_FileData, _Temp + 1, 10)), 2).Trim()
                    ' Starting at _Temp + 1 skips the one character right after the word, so in
                    ' "logfile=on" the "=" is skipped and "on" is compared.
                    logoption = logresponse = "t" Or logresponse = "1" Or logresponse = "tr" Or logresponse = "on"
                End If
                ' The file number from FreeFile is released only here, after the whole file was
                ' read into _FileData.
                FileClose(fileNumber)
            End If
            mi_log_file.Enabled = logoption
        End If
    End Sub
    '*********************************************************************************
    Sub Pens_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_ensemble_spread.Click
        PlotMap("pens")
    End Sub
    '*********************************************************************************
    Sub Pex_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_p_extinction.Click
        PlotMap("pex")
    End Sub
    '*********************************************************************************
    Sub Pfin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_p_extents.Click
        PlotMap("pfin")
    End Sub
    '*********************************************************************************
    Sub PMAP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_p_extents_map.Click
        System.IO.File.Delete(FoldPath & "\error.txt")
        If Len(FoldPath) < 1 Then
            MsgBox("You have not opened a workspace." & vbCr & _
            "Choose the Open Workspace option from the FILE menu.")
            Exit Sub
        End If
        frmPmapEdit.DefInstance.ShowDialog()
        cm_clear_click()
        ErrorBox()
    End Sub
    '*********************************************************************************
    Sub Psp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_p_spread.Click
        PlotMap("psp")
    End Sub
    '*********************************************************************************
    Sub PTHREAT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_p_threats_map.Click
        System.IO.File.Delete(FoldPath & "\error.txt")
        If Len(FoldPath) < 1 Then
            MsgBox("You have not opened a workspace." & vbCr & _
            "Choose the Open Workspace option from the FILE menu.")
            Exit Sub
        End If
        frmRiskEdit.DefInstance.ShowDialog()
    End Sub
    '*********************************************************************************
    Sub pval_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_report_values.Click
        Dim apath As String
        Dim aout As String
        Dim file As Integer
        Dim frm As frmReport
        Dim retval As Integer
        ' VB6.GetPath gives the folder of the running application, so pval.exe must sit beside the
        ' program; if it is missing the handler quietly returns.
        apath = VB6.GetPath()

        apath = apath & "\" & "pval.exe"
        If Not (FileExists(apath)) Then
            Exit Sub
        End If

        aout = FoldPath & "\values.rpt"

        ' An existing values.rpt is shown as it is; the helper only runs when no report is present
        ' yet.
        If Not System.IO.File.Exists(aout) Then
            ' All three grids pex.grd, psp.grd and pfin.grd must be reported by FileExists,
            ' otherwise the handler returns without any message.
            If FileExists("pex.grd") Then
            Else
                Exit Sub
            End If

            If FileExists("psp.grd") Then
            Else
                Exit Sub
            End If

            If FileExists("pfin.grd") Then
            Else
                Exit Sub
            End If


            file = FreeFile()
            FileOpen(file, FoldPath & "\@.bat", OpenMode.Output)
            PrintLine(file, "@ECHO OFF")
            PrintLine(file, "echo Estimating threat to values at risk...")
            ' With the helper and workspace in place this writes a line of the form
            ' "<app>\pval.exe" "<workspace>" > "<workspace>\values.rpt", so the helper's console
            ' output becomes the report file.
            PrintLine(file, q & apath & qsq & FoldPath & """ > " & q & aout & q)
            PrintLine(file, "if not exist " & q & aout & q & " (echo Unable to find " & q & aout & q & ")")
            ' The pause keeps the console window open until a key is pressed, so the echoed
            ' messages can be read.
            PrintLine(file, "pause")
            FileClose(file)
            ' Shell waits for the batch file, for at most 120000 milliseconds (two minutes),
            ' before the report form opens; the report is shown whether or not the run finished.
            retval = Shell(q & FoldPath & "\@.bat" & q, AppWinStyle.NormalFocus, True, 120000)
        End If

        ' The report path is passed to the report form through TextBox1.Tag; the form is disposed
        ' after its modal display because ShowDialog does not dispose it.
        frm = New frmReport
        frm.TextBox1.Tag = aout
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub
    '*********************************************************************************
    Sub ReCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_recalculate.Click
        ' RUNEXE runs only after the stale error file is removed and a workspace is confirmed.
        System.IO.File.Delete(FoldPath & "\error.txt")
        If Len(FoldPath) < 1 Then
            MsgBox("You have not opened a workspace." & vbCr & _
            "Choose the Open Workspace option from the FILE menu.")
            Exit Sub
        End If
        RUNEXE()
    End Sub
    '***********************************************************************************
    Sub RISK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_edit_values.Click
        System.IO.File.Delete(FoldPath & "\error.txt")
        If Len(FoldPath) < 1 Then
            MsgBox("You have not opened a workspace." & vbCr & _
            "Choose the Open Workspace option from the FILE menu.")
            Exit Sub
        End If
        frmTarEdit.DefInstance.ShowDialog()
    End Sub
    '*********************************************************************************
    Sub sfc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_sfc.Click
        PlotMap("sfc")
    End Sub
    '*********************************************************************************
    Sub smo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_smoldering.Click
        PlotMap("smo")
    End Sub
    '*********************************************************************************
    Sub stats_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_statistics.Click
        Dim apath As String
        Dim aout As String
        Dim ain As String
        Dim retval As Integer
        Dim frm As frmReport
        Dim file As Integer

        ' Statistics follow the same cached-report pattern as pval_Click, but with pfin.grd from
        ' the workspace as the helper's input argument.
        apath = VB6.GetPath()

        apath = apath & "\" & "pstats.exe"
        If Not (FileExists(apath)) Then
            Exit Sub
        End If

        ain = FoldPath & "\pfin.grd"
        If Not (FileExists(ain)) Then
            Exit Sub
        End If

        aout = FoldPath & "\stats.rpt"

        ' stats.rpt is regenerated only when it is missing; delete it to force a fresh
        ' calculation.
        If Not System.IO.File.Exists(aout) Then
            file = FreeFile()
            FileOpen(file, FoldPath & "\@.bat", OpenMode.Output)
            PrintLine(file, "@ECHO OFF")
            PrintLine(file, "echo Calculating statistics...")
            ' The written command has the form "<app>\pstats.exe" "<workspace>\pfin.grd" >
            ' "<workspace>\stats.rpt".
            PrintLine(file, q & apath & qsq & ain & """ > " & q & aout & q)
            PrintLine(file, "if not exist " & q & aout & q & " (echo Unable to find " & q & aout & q & ")")
            PrintLine(file, "pause")
            FileClose(file)
            retval = Shell(q & FoldPath & "\@.bat" & q, AppWinStyle.NormalFocus, True, 120000)
        End If

        frm = New frmReport
        frm.TextBox1.Tag = aout
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub
    '*********************************************************************************
    Sub WXSTN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mi_weather_stations.Click
        If Len(FoldPath) < 1 Then
            MsgBox("You have not opened a workspace." & vbCr & _
            "Choose the Open Workspace option from the FILE menu.")
            Exit Sub
        End If
        frmWxEdit.DefInstance.ShowDialog()
    End Sub

    '********************************************************************************************
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' The tag string "Nothing" marks that no map is loaded, so clicks on the placeholder image
        ' are ignored.
        If PictureBox1.Tag = "Nothing" Then
            Exit Sub
        End If
        If e.Button = MouseButtons.Right Then
            ' A right click only records the click point, as "x y" in picture coordinates, for the
            ' zoom menu items that follow it.
            MainForm.Tag = CStr(e.X) & " " & CStr(e.Y)
        ElseIf e.Button = MouseButtons.Left Then
            Dim xin As Integer = e.X
            Dim yin As Integer = e.Y
            Dim xneworigin As Integer
            Dim yneworigin As Integer
            ' A left click centres the clicked point: e.g. a visible width of 790 and a click at x
            ' = 600 give an origin of 395 - 600 = -205, which brings that point to x = 395.
            xneworigin = (MainForm.Size.Width - 10) / 2 - xin
            yneworigin = (MainForm.Size.Height - 42) / 2 - yin
            MoveOrigin(xneworigin, yneworigin)
        End If
    End Sub

    '******************************************************************************************
    Private Sub MoveOrigin(ByVal xneworigin As Integer, ByVal yneworigin As Integer)

        'Check that picturebox bounds don't shift outside mainform...

        Dim wpb As Integer = PictureBox1.Size.Width
        ' xr and by are the right and bottom edges the picture would have at the requested origin.
        Dim xr As Integer = xneworigin + wpb

        Dim hpb As Integer = PictureBox1.Size.Height
        Dim by As Integer = yneworigin + hpb

        Dim wform As Integer = MainForm.Size.Width - 10
        Dim hform As Integer = MainForm.Size.Height - 42

        ' A negative wshift means the picture's right edge would end short of the visible area's
        ' right edge by that many pixels; hshift is the same test for the bottom edge.
        Dim wshift As Object = wpb - wform + xneworigin
        Dim hshift As Object = hpb - hform + yneworigin


        ' The cases are tested in order: a picture narrower than the area, or one with a gap on
        ' its left, or one pushed wholly off to the left, is pinned at 0; otherwise a right-hand
        ' gap is closed, e.g. width 1200, area 790, origin -500 gives wshift -90 and origin -410,
        ' so the right edge sits at 790.
        If wpb < wform Then
            xneworigin = 0
        ElseIf xneworigin > 0 Then
            xneworigin = 0
        ElseIf xneworigin < 0 And xr < 0 Then
            xneworigin = 0
        ElseIf wshift < 0 Then
            xneworigin = xneworigin - wshift
        End If

        ' The vertical origin is clamped by the same four cases as the horizontal one, using the
        ' picture and area heights.
        If hpb < hform Then
            yneworigin = 0
        ElseIf yneworigin > 0 Then
            yneworigin = 0
        ElseIf yneworigin < 0 And by < 0 Then
            yneworigin = 0
        ElseIf hshift < 0 Then
            yneworigin = yneworigin - hshift
        End If

        PictureBox1.Location = New System.Drawing.Point(xneworigin, yneworigin)

    End Sub


    '********************************************************************************************
    '**************************************************************************************************
    Private Sub mi_sr_log_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mi_sr_log.Click
        Dim sLogfile As String
        Dim frm As frmReport
        ' Each log viewer below opens its own log file from the workspace in the report form and
        ' quietly does nothing when that file is missing.
        sLogfile = FoldPath & "\short.log"
        If Not (FileExists(sLogfile)) Then
            Exit Sub
        End If

        frm = New frmReport
        frm.TextBox1.Tag = sLogfile
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub
    '**************************************************************************************************
    '**************************************************************************************************
    Private Sub mi_ens_log_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mi_ens_log.Click
        Dim sLogfile As String
        Dim frm As frmReport

        sLogfile = FoldPath & "\ensemble.log"
        If Not (FileExists(sLogfile)) Then
            Exit Sub
        End If

        frm = New frmReport
        frm.TextBox1.Tag = sLogfile
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub
    '***********************************************************************************************
    '***********************************************************************************************
    Private Sub mi_lr_log_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mi_lr_log.Click
        Dim sLogfile As String
        Dim frm As frmReport

        sLogfile = FoldPath & "\long.log"
        If Not (FileExists(sLogfile)) Then
            Exit Sub
        End If

        frm = New frmReport
        frm.TextBox1.Tag = sLogfile
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub
    '***********************************************************************************************
    '***********************************************************************************************
    Private Sub mi_risk_log_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mi_risk_log.Click
        Dim sLogfile As String
        Dim frm As frmReport

        sLogfile = FoldPath & "\risk.log"
        If Not (FileExists(sLogfile)) Then
            Exit Sub
        End If

        frm = New frmReport
        frm.TextBox1.Tag = sLogfile
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub
    '***********************************************************************************************
    '***********************************************************************************************
    Private Sub mi_cal_log_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mi_cal_log.Click
        Dim sLogfile As String
        Dim frm As frmReport

        sLogfile = FoldPath & "\calibrate.log"
        If Not (FileExists(sLogfile)) Then
            Exit Sub
        End If

        frm = New frmReport
        frm.TextBox1.Tag = sLogfile
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub
    '***********************************************************************************************
    Private Sub cm_clear_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_clear.Click
        ' This wrapper lets the menu item share the argument-free clear routine that the other
        ' handlers call directly.
        cm_clear_click()
    End Sub
    '****************************************************************************************************
    Private Sub cm_clear_click()
        ' Disposing a Nothing image would raise an exception, so clearing happens only while an
        ' image is present.
        If PictureBox1.Image Is Nothing Then
            ' Do nothing - need this first test!
        Else
            PictureBox1.Image.Dispose()
            PictureBox1.Image = Nothing
            ' Resetting both tags marks that no map is shown and drops the cached grid scale, so
            ' the next scale bar reads its grid file again.
            PictureBox1.Tag = "Nothing"
            PictureBox1.Enabled = False
            l_scalebar.Visible = False
            l_scalebar.Tag = "Nothing"

            ' The picture box goes back to the full visible area at the top-left and shows the
            ' form's stored resource image centred as a placeholder.
            PictureBox1.ClientSize = New System.Drawing.Size(MainForm.Size.Width - 10, MainForm.Size.Height - 42)
            PictureBox1.Location = New System.Drawing.Point(0, 0)
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Predict))
            PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)

            PictureBox1.SizeMode = PictureBoxSizeMode.CenterImage
        End If
    End Sub
    '****************************************************************************************************
    '****************************************************************************************************
    Private Sub cm_fit_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_fit.Click
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        Dim wpb As Integer = PictureBox1.Image.Size.Width
        Dim hpb As Integer = PictureBox1.Image.Size.Height
        Dim wform As Integer = MainForm.Size.Width - 10
        Dim hform As Integer = MainForm.Size.Height - 42
        Dim ratiopb As Single
        Dim ratioform As Single
        ' The image and the area aspect ratios decide which side fills the area: e.g. a 1000x500
        ' image (ratio 2) in a 790x558 area (ratio about 1.42) becomes 790 wide and 395 high.
        ratiopb = wpb / hpb
        ratioform = wform / hform
        Dim wnewpb As Integer = wform
        Dim hnewpb As Integer = hform
        ' When the ratios are equal neither branch runs and the picture takes the full area size.
        If ratiopb > ratioform Then
            wnewpb = wform
            hnewpb = wnewpb / ratiopb
        ElseIf ratiopb < ratioform Then
            hnewpb = hform
            wnewpb = hnewpb * ratiopb
        End If
        PictureBox1.ClientSize = New System.Drawing.Size(wnewpb, hnewpb)
        PictureBox1.Location = New System.Drawing.Point(0, 0)

        ' The scale bar is recomputed because stretching changes how many ground units each screen
        ' pixel covers.
        If l_scalebar.Visible Then cm_scalebar_click(sender, e)
    End Sub
    '****************************************************************************************************
    '****************************************************************************************************
    Private Sub cm_actual_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_actual.Click
        PictureBox1.Location = New System.Drawing.Point(0, 0)
        ' AutoSize sizes the picture box to the image, so one screen pixel shows one grid cell,
        ' which is the case the scale bar handles without stretching.
        PictureBox1.SizeMode = PictureBoxSizeMode.AutoSize

        If l_scalebar.Visible Then cm_scalebar_click(sender, e)
    End Sub
    '****************************************************************************************************
    '****************************************************************************************************
    Private Sub cm_zoomin_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_zoomin.Click
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        ' Zooming in stops once either side of the picture box is over 5000 pixels.
        If PictureBox1.Size.Width > 5000 Then Exit Sub
        If PictureBox1.Size.Height > 5000 Then Exit Sub

        Dim xin As Integer
        Dim yin As Integer
        ' A plain EventArgs comes from the menu, so the zoom centres on the last right-click point
        ' stored in MainForm.Tag; a KeyPressEventArgs comes from the "+" key and uses the point
        ' now at the centre of the area; any other argument type leaves both at 0.
        If e.GetType.Name = "EventArgs" Then
            Dim charin As String
            charin = CStr(MainForm.Tag)
            Dim chararray As System.Array
            chararray = Split(charin, " ")
            xin = chararray(0)
            yin = chararray(1)
        ElseIf e.GetType.Name = "KeyPressEventArgs" Then
            ' The centre point in picture coordinates is half the area size minus the picture's
            ' offset; e.g. half-width 395 and location x -105 give xin = 500.
            xin = (MainForm.Size.Width - 10) / 2 - PictureBox1.Location.X
            yin = (MainForm.Size.Height - 42) / 2 - PictureBox1.Location.Y
        End If
        ' The picture grows by half, and the chosen point scaled by 1.5 is placed at the area
        ' centre: with xin = 500 and half-width 395, the new origin is 395 - 750 = -355, which
        ' MoveOrigin then clamps.
        PictureBox1.ClientSize = New System.Drawing.Size(PictureBox1.Size.Width * 1.5, PictureBox1.Size.Height * 1.5)
        Dim xneworigin As Integer = (MainForm.Size.Width - 10) / 2 - (xin * 1.5)
        Dim yneworigin As Integer = (MainForm.Size.Height - 42) / 2 - (yin * 1.5)
        MoveOrigin(xneworigin, yneworigin)

        If l_scalebar.Visible Then cm_scalebar_click(sender, e)
    End Sub
    '****************************************************************************************************
    '****************************************************************************************************
    Private Sub cm_zoomout_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_zoomout.Click
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage

        ' Zooming out stops once either side of the picture box is under 20 pixels.
        If PictureBox1.Size.Width < 20 Then Exit Sub
        If PictureBox1.Size.Height < 20 Then Exit Sub

        Dim xin As Integer
        Dim yin As Integer
        If e.GetType.Name = "EventArgs" Then
            Dim charin As String
            charin = CStr(MainForm.Tag)
            Dim chararray As System.Array
            chararray = Split(charin, " ")
            xin = chararray(0)
            yin = chararray(1)
        ElseIf e.GetType.Name = "KeyPressEventArgs" Then
            xin = (MainForm.Size.Width - 10) / 2 - PictureBox1.Location.X
            yin = (MainForm.Size.Height - 42) / 2 - PictureBox1.Location.Y
        End If
        ' The factor 0.66667 is close to the inverse of the 1.5 zoom-in step, so one zoom-out
        ' roughly undoes one zoom-in around the same point.
        PictureBox1.ClientSize = New System.Drawing.Size(PictureBox1.Size.Width * 0.66667, PictureBox1.Size.Height * 0.66667)
        Dim xneworigin As Integer = (MainForm.Size.Width - 10) / 2 - (xin * 0.66667)
        Dim yneworigin As Integer = ((MainForm.Size.Height - 42) / 2) - (yin * 0.66667)
        MoveOrigin(xneworigin, yneworigin)

        If l_scalebar.Visible Then cm_scalebar_click(sender, e)
    End Sub
    '****************************************************************************************************
    '****************************************************************************************************
    Private Sub cm_irfan_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_irfan.Click
        Dim apath As String
        Dim irfanpath As String
        Dim name As String
        apath = VB6.GetPath()

        irfanpath = apath & "\" & "i_view32.exe"
        ' The external viewer is given the current map's image path from PictureBox1.Tag.
        name = PictureBox1.Tag


        If Not (FileExists(irfanpath)) Then
            MsgBox("Unable to find " & irfanpath)
            Exit Sub
        End If

        ' The viewer starts without waiting, so it stays open alongside this form.
        Shell(q & irfanpath & qsq & name & q, AppWinStyle.NormalFocus, False)

    End Sub
    '****************************************************************************************************
    '*****************************************************************************************************
    Private Sub cm_scalebar_click(ByVal sender As Object, ByVal e As EventArgs) Handles cm_scalebar.Click
        Dim csize As Single   ' cell size
        Dim size As Single     ' number of cells
        Dim pathname As String  ' path\filename
        Dim gridname As String  ' path\filename with ".grd" extension
        Dim fn As Integer
        Dim name As String
        Dim value As Single
        Dim svalue As String
        Dim units As String
        Dim lab As Single
        Dim s As String
        Dim ispace As Integer
        Dim bar As Single
        Dim barwidth As Integer = 168   'Pixels
        Dim scalelist() As String
        Dim pbsize As Integer

        ' The grid file is taken to have the same path as the shown image with ".gif" replaced by
        ' ".grd".
        pathname = PictureBox1.Tag

        gridname = Replace(pathname, ".gif", ".grd", 1, -1, CompareMethod.Binary)
        ' Appending " a b" gives Split at least three items, so a placeholder tag such as
        ' "Nothing" fails the numeric test, while a cached "25 400" yields 25 and 400 at the
        ' front.
        scalelist = Split(l_scalebar.Tag & " a b", " ")

        If IsNumeric(scalelist(0)) And IsNumeric(scalelist(1)) Then
            csize = CSng(scalelist(0))
            size = CSng(scalelist(1))
            ' With the cell size and column count cached, the jump skips re-reading the grid file.
            GoTo CalcSize
        End If

        ' Without cached values or a grid file there is no cell size to use, so the user is told
        ' and no scale bar is shown.
        If Not (System.IO.File.Exists(gridname)) Then
            MsgBox("Unable to determine grid cell size", , "Sorry")
            Exit Sub
        End If

        fn = FreeFile()
        FileOpen(fn, gridname, OpenMode.Input)
        ' Each header line is split at its first space or tab into a key and a value. A value
        ' that is not numeric is taken as 0.
        While Not EOF(fn)
            s = Replace(LineInput(fn), vbTab, " ")
            ispace = InStr(s, " ")
            name = Trim(Mid(s, 1, ispace))
            svalue = Trim(Mid(s, ispace + 1))
            If IsNumeric(svalue) Then
                value = CSng(svalue)
            Else
                value = 0.0
            End If
            ' Only ncols and cellsize are kept from the header; reading stops at nodata_value or
            ' at the first line that starts with a number, which is taken as the start of the grid
            ' data.
            If name = "ncols" Then
                size = value
            ElseIf name = "cellsize" Then
                csize = value
            ElseIf name = "nodata_value" Then
                Exit While
            ElseIf IsNumeric(name) Then
                Exit While
            End If
        End While
        FileClose(fn)
        ' The cache is written even when a key was not found, in which case its value stays 0.
        l_scalebar.Tag = CStr(csize) & " " & CStr(size)   'Save in tag to avoid re-reading gridname

CalcSize:
        ' Stretched, the picture's width in pixels shows ncols * cellsize ground units, so the
        ' bar's ground length scales by barwidth / width; e.g. 400 columns of 25 across 800 pixels
        ' give 400 * 25 * 168 / 800 = 2100.
        If PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage Then
            pbsize = PictureBox1.Width
            bar = size * csize * barwidth / pbsize
        Else
            ' Not stretched, one pixel shows one cell, so a 168-pixel bar covers cellsize * 168.
            bar = csize * barwidth
        End If

        ' Lengths over 1000 are labelled in km, so 2100 becomes 2.1 km; smaller lengths are
        ' labelled m.
        If bar > 1000 Then
            units = "km"
            bar = bar * 0.001
        Else
            units = "m"
        End If
        ' The label is rounded to a round value at the bar's scale; Math.Round rounds halves to
        ' even, so 2.1 becomes 2 and 2.5 also becomes 2.
        If bar >= 800 Then
            lab = 1000 * System.Math.Round(bar / 1000)
        ElseIf bar >= 80 Then
            lab = 100 * System.Math.Round(bar / 100)
        ElseIf bar >= 8 Then
            lab = 10 * System.Math.Round(bar / 10)
        ElseIf bar >= 0.8 Then
            lab = System.Math.Round(bar)
        Else
            lab = bar
        End If

        ' The bar is resized so its width matches the rounded label: 168 * 2 / 2.1 gives 160
        ' pixels for "2 km".
        l_scalebar.Width = barwidth * lab / bar
        l_scalebar.Text = CStr(lab) & " " & units

        l_scalebar.Visible = True

    End Sub
    '****************************************************************************************************
    ' Force PFAS to pick up "+" and "-" keypresses even if PFAS form not active...

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If PictureBox1.Tag = "Nothing" Then Exit Sub   'no map drawn yet - skip keypress
        ' Each shortcut passes its KeyPressEventArgs on, which lets the zoom handlers centre on
        ' the middle of the area instead of the right-click point.
        If CStr(e.KeyChar) = "+" Then cm_zoomin_click("+", e)
        If CStr(e.KeyChar) = "-" Then cm_zoomout_click("-", e)
        If CStr(e.KeyChar) = "i" Then cm_irfan_click("i", e)
        If CStr(e.KeyChar) = "a" Then cm_actual_click("a", e)
        If CStr(e.KeyChar) = "f" Then cm_fit_click("f", e)
        If CStr(e.KeyChar) = "s" Then cm_scalebar_click("s", e)

        ' Esc clears the map.
        If e.KeyChar = ChrW(Keys.Escape) Then cm_clear_click("c", e)
    End Sub

    '****************************************************************************************************
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Arrow keys pan by 15 pixels; the picture moves opposite to the arrow, so Down raises it
        ' and reveals its lower part, and MoveOrigin stops it from leaving the area.
        If PictureBox1.Tag = "Nothing" Then Exit Sub   'no map drawn yet - skip keypress
        Dim x As Object = PictureBox1.Location.X
        Dim y As Object = PictureBox1.Location.Y
        If e.KeyCode = Keys.Down Then MoveOrigin(x, y - 15)
        If e.KeyCode = Keys.Up Then MoveOrigin(x, y + 15)
        If e.KeyCode = Keys.Left Then MoveOrigin(x + 15, y)
        If e.KeyCode = Keys.Right Then MoveOrigin(x - 15, y)
    End Sub
    '****************************************************************************************************

End Class
