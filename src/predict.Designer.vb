Partial Class Predict
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mi_file As System.Windows.Forms.MenuItem
    Friend WithEvents mi_open_workspace As System.Windows.Forms.MenuItem
    Friend WithEvents mi_new_workspace As System.Windows.Forms.MenuItem
    Friend WithEvents mi_file_space As System.Windows.Forms.MenuItem
    Friend WithEvents mi_exit As System.Windows.Forms.MenuItem
    Friend WithEvents mi_edit As System.Windows.Forms.MenuItem
    Friend WithEvents mi_initial_conditions As System.Windows.Forms.MenuItem
    Friend WithEvents mi_odbc_connection As System.Windows.Forms.MenuItem
    Friend WithEvents mi_weather_stations As System.Windows.Forms.MenuItem
    Friend WithEvents mi_climate_data As System.Windows.Forms.MenuItem
    Friend WithEvents mi_diurnal_values As System.Windows.Forms.MenuItem
    Friend WithEvents mi_edit_values As System.Windows.Forms.MenuItem
    Friend WithEvents mi_fuel_type_codes As System.Windows.Forms.MenuItem
    Friend WithEvents mi_edit_space As System.Windows.Forms.MenuItem
    Friend WithEvents mi_recalculate As System.Windows.Forms.MenuItem
    Friend WithEvents mi_short_range As System.Windows.Forms.MenuItem
    Friend WithEvents mi_fire_growth_model As System.Windows.Forms.MenuItem
    Friend WithEvents mi_sr_space1 As System.Windows.Forms.MenuItem
    Friend WithEvents mi_ignition As System.Windows.Forms.MenuItem
    Friend WithEvents mi_hfi As System.Windows.Forms.MenuItem
    Friend WithEvents mi_cfb As System.Windows.Forms.MenuItem
    Friend WithEvents mi_sfc As System.Windows.Forms.MenuItem
    Friend WithEvents mi_smoldering As System.Windows.Forms.MenuItem
    Friend WithEvents mi_sr_space2 As System.Windows.Forms.MenuItem
    Friend WithEvents mi_ensemble_spread As System.Windows.Forms.MenuItem
    Friend WithEvents mi_long_range As System.Windows.Forms.MenuItem
    Friend WithEvents mi_p_extents_map As System.Windows.Forms.MenuItem
    Friend WithEvents mi_p_threats_map As System.Windows.Forms.MenuItem
    Friend WithEvents mi_lr_space As System.Windows.Forms.MenuItem
    Friend WithEvents mi_p_spread As System.Windows.Forms.MenuItem
    Friend WithEvents mi_p_extinction As System.Windows.Forms.MenuItem
    Friend WithEvents mi_p_extents As System.Windows.Forms.MenuItem
    Friend WithEvents mi_static_grids As System.Windows.Forms.MenuItem
    Friend WithEvents mi_fuels As System.Windows.Forms.MenuItem
    Friend WithEvents mi_elevation As System.Windows.Forms.MenuItem
    Friend WithEvents mi_reports As System.Windows.Forms.MenuItem
    Friend WithEvents mi_statistics As System.Windows.Forms.MenuItem
    Friend WithEvents mi_report_values As System.Windows.Forms.MenuItem
    Friend WithEvents mi_hourly_data As System.Windows.Forms.MenuItem
    Friend WithEvents mi_time_line As System.Windows.Forms.MenuItem
    Friend WithEvents mi_reports_space As System.Windows.Forms.MenuItem
    Friend WithEvents mi_error_text As System.Windows.Forms.MenuItem
    Friend WithEvents mi_log_file As System.Windows.Forms.MenuItem
    Friend WithEvents mi_cal_log As System.Windows.Forms.MenuItem
    Friend WithEvents mi_sr_log As System.Windows.Forms.MenuItem
    Friend WithEvents mi_ens_log As System.Windows.Forms.MenuItem
    Friend WithEvents mi_lr_log As System.Windows.Forms.MenuItem
    Friend WithEvents mi_risk_log As System.Windows.Forms.MenuItem
    Friend WithEvents mi_help As System.Windows.Forms.MenuItem
    Friend WithEvents mi_about_pfas As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents cm_irfan As System.Windows.Forms.MenuItem
    Friend WithEvents cm_fit As System.Windows.Forms.MenuItem
    Friend WithEvents cm_actual As System.Windows.Forms.MenuItem
    Friend WithEvents cm_zoomin As System.Windows.Forms.MenuItem
    Friend WithEvents cm_zoomout As System.Windows.Forms.MenuItem
    Friend WithEvents cm_scalebar As System.Windows.Forms.MenuItem
    Friend WithEvents cm_clear As System.Windows.Forms.MenuItem
    Friend WithEvents l_scalebar As System.Windows.Forms.Label

    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Predict))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mi_file = New System.Windows.Forms.MenuItem
        Me.mi_open_workspace = New System.Windows.Forms.MenuItem
        Me.mi_new_workspace = New System.Windows.Forms.MenuItem
        Me.mi_file_space = New System.Windows.Forms.MenuItem
        Me.mi_exit = New System.Windows.Forms.MenuItem
        Me.mi_edit = New System.Windows.Forms.MenuItem
        Me.mi_initial_conditions = New System.Windows.Forms.MenuItem
        Me.mi_odbc_connection = New System.Windows.Forms.MenuItem
        Me.mi_weather_stations = New System.Windows.Forms.MenuItem
        Me.mi_climate_data = New System.Windows.Forms.MenuItem
        Me.mi_diurnal_values = New System.Windows.Forms.MenuItem
        Me.mi_edit_values = New System.Windows.Forms.MenuItem
        Me.mi_fuel_type_codes = New System.Windows.Forms.MenuItem
        Me.mi_edit_space = New System.Windows.Forms.MenuItem
        Me.mi_recalculate = New System.Windows.Forms.MenuItem
        Me.mi_short_range = New System.Windows.Forms.MenuItem
        Me.mi_fire_growth_model = New System.Windows.Forms.MenuItem
        Me.mi_sr_space1 = New System.Windows.Forms.MenuItem
        Me.mi_ignition = New System.Windows.Forms.MenuItem
        Me.mi_hfi = New System.Windows.Forms.MenuItem
        Me.mi_cfb = New System.Windows.Forms.MenuItem
        Me.mi_sfc = New System.Windows.Forms.MenuItem
        Me.mi_smoldering = New System.Windows.Forms.MenuItem
        Me.mi_sr_space2 = New System.Windows.Forms.MenuItem
        Me.mi_ensemble_spread = New System.Windows.Forms.MenuItem
        Me.mi_long_range = New System.Windows.Forms.MenuItem
        Me.mi_p_extents_map = New System.Windows.Forms.MenuItem
        Me.mi_p_threats_map = New System.Windows.Forms.MenuItem
        Me.mi_lr_space = New System.Windows.Forms.MenuItem
        Me.mi_p_spread = New System.Windows.Forms.MenuItem
        Me.mi_p_extinction = New System.Windows.Forms.MenuItem
        Me.mi_p_extents = New System.Windows.Forms.MenuItem
        Me.mi_static_grids = New System.Windows.Forms.MenuItem
        Me.mi_fuels = New System.Windows.Forms.MenuItem
        Me.mi_elevation = New System.Windows.Forms.MenuItem
        Me.mi_reports = New System.Windows.Forms.MenuItem
        Me.mi_statistics = New System.Windows.Forms.MenuItem
        Me.mi_report_values = New System.Windows.Forms.MenuItem
        Me.mi_hourly_data = New System.Windows.Forms.MenuItem
        Me.mi_time_line = New System.Windows.Forms.MenuItem
        Me.mi_reports_space = New System.Windows.Forms.MenuItem
        Me.mi_error_text = New System.Windows.Forms.MenuItem
        Me.mi_log_file = New System.Windows.Forms.MenuItem
        Me.mi_cal_log = New System.Windows.Forms.MenuItem
        Me.mi_sr_log = New System.Windows.Forms.MenuItem
        Me.mi_ens_log = New System.Windows.Forms.MenuItem
        Me.mi_lr_log = New System.Windows.Forms.MenuItem
        Me.mi_risk_log = New System.Windows.Forms.MenuItem
        Me.mi_help = New System.Windows.Forms.MenuItem
        Me.mi_about_pfas = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.cm_irfan = New System.Windows.Forms.MenuItem
        Me.cm_fit = New System.Windows.Forms.MenuItem
        Me.cm_actual = New System.Windows.Forms.MenuItem
        Me.cm_zoomin = New System.Windows.Forms.MenuItem
        Me.cm_zoomout = New System.Windows.Forms.MenuItem
        Me.cm_scalebar = New System.Windows.Forms.MenuItem
        Me.cm_clear = New System.Windows.Forms.MenuItem
        Me.l_scalebar = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mi_file, Me.mi_edit, Me.mi_short_range, Me.mi_long_range, Me.mi_static_grids, Me.mi_reports, Me.mi_help, Me.MenuItem1})
        '
        'mi_file
        '
        Me.mi_file.Index = 0
        Me.mi_file.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mi_open_workspace, Me.mi_new_workspace, Me.mi_file_space, Me.mi_exit})
        Me.mi_file.Text = "File"
        '
        'mi_open_workspace
        '
        Me.mi_open_workspace.Index = 0
        Me.mi_open_workspace.Text = "Open Workspace"
        '
        'mi_new_workspace
        '
        Me.mi_new_workspace.Index = 1
        Me.mi_new_workspace.Text = "New Workspace"
        '
        'mi_file_space
        '
        Me.mi_file_space.Index = 2
        Me.mi_file_space.Text = "-"
        '
        'mi_exit
        '
        Me.mi_exit.Index = 3
        Me.mi_exit.Text = "Exit"
        '
        'mi_edit
        '
        Me.mi_edit.Enabled = False
        Me.mi_edit.Index = 1
        Me.mi_edit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mi_initial_conditions, Me.mi_odbc_connection, Me.mi_weather_stations, Me.mi_climate_data, Me.mi_diurnal_values, Me.mi_edit_values, Me.mi_fuel_type_codes, Me.mi_edit_space, Me.mi_recalculate})
        Me.mi_edit.Text = "Edit"
        '
        'mi_initial_conditions
        '
        Me.mi_initial_conditions.Index = 0
        Me.mi_initial_conditions.Text = "Analysis Parameters"
        '
        'mi_odbc_connection
        '
        Me.mi_odbc_connection.Index = 1
        Me.mi_odbc_connection.Text = "Database Parameters"
        '
        'mi_weather_stations
        '
        Me.mi_weather_stations.Index = 2
        Me.mi_weather_stations.Text = "Weather Stations"
        '
        'mi_climate_data
        '
        Me.mi_climate_data.Index = 3
        Me.mi_climate_data.Text = "Climate Data"
        '
        'mi_diurnal_values
        '
        Me.mi_diurnal_values.Index = 4
        Me.mi_diurnal_values.Text = "Diurnal Values"
        '
        'mi_edit_values
        '
        Me.mi_edit_values.Index = 5
        Me.mi_edit_values.Text = "Values at Risk"
        '
        'mi_fuel_type_codes
        '
        Me.mi_fuel_type_codes.Index = 6
        Me.mi_fuel_type_codes.Text = "Fuel Type Codes"
        '
        'mi_edit_space
        '
        Me.mi_edit_space.Index = 7
        Me.mi_edit_space.Text = "-"
        '
        'mi_recalculate
        '
        Me.mi_recalculate.Index = 8
        Me.mi_recalculate.Text = "Recalibrate Modelling Environment"
        '
        'mi_short_range
        '
        Me.mi_short_range.Enabled = False
        Me.mi_short_range.Index = 2
        Me.mi_short_range.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mi_fire_growth_model, Me.mi_sr_space1, Me.mi_ignition, Me.mi_hfi, Me.mi_cfb, Me.mi_sfc, Me.mi_smoldering, Me.mi_sr_space2, Me.mi_ensemble_spread})
        Me.mi_short_range.Text = "Short-range"
        '
        'mi_fire_growth_model
        '
        Me.mi_fire_growth_model.Index = 0
        Me.mi_fire_growth_model.Text = "Run Fire Growth Model"
        '
        'mi_sr_space1
        '
        Me.mi_sr_space1.Index = 1
        Me.mi_sr_space1.Text = "-"
        '
        'mi_ignition
        '
        Me.mi_ignition.Index = 2
        Me.mi_ignition.Text = "Display burned area map"
        '
        'mi_hfi
        '
        Me.mi_hfi.Index = 3
        Me.mi_hfi.Text = "Display Head Fire Intensity map"
        '
        'mi_cfb
        '
        Me.mi_cfb.Index = 4
        Me.mi_cfb.Text = "Display Crown Fraction Burned map"
        '
        'mi_sfc
        '
        Me.mi_sfc.Index = 5
        Me.mi_sfc.Text = "Display Surface Fuel Consumption map"
        '
        'mi_smoldering
        '
        Me.mi_smoldering.Index = 6
        Me.mi_smoldering.Text = "Display Smoldering Conditions map"
        '
        'mi_sr_space2
        '
        Me.mi_sr_space2.Index = 7
        Me.mi_sr_space2.Text = "-"
        '
        'mi_ensemble_spread
        '
        Me.mi_ensemble_spread.Index = 8
        Me.mi_ensemble_spread.Text = "Display Ensemble Spread map"
        '
        'mi_long_range
        '
        Me.mi_long_range.Enabled = False
        Me.mi_long_range.Index = 3
        Me.mi_long_range.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mi_p_extents_map, Me.mi_p_threats_map, Me.mi_lr_space, Me.mi_p_spread, Me.mi_p_extinction, Me.mi_p_extents})
        Me.mi_long_range.Text = "Long-range"
        '
        'mi_p_extents_map
        '
        Me.mi_p_extents_map.Index = 0
        Me.mi_p_extents_map.Text = "Run Fire Growth Model"
        '
        'mi_p_threats_map
        '
        Me.mi_p_threats_map.Index = 1
        Me.mi_p_threats_map.Text = "Run Probable Threats Model"
        '
        'mi_lr_space
        '
        Me.mi_lr_space.Index = 2
        Me.mi_lr_space.Text = "-"
        '
        'mi_p_spread
        '
        Me.mi_p_spread.Index = 3
        Me.mi_p_spread.Text = "Display Probability of Spread map"
        '
        'mi_p_extinction
        '
        Me.mi_p_extinction.Index = 4
        Me.mi_p_extinction.Text = "Display Probability of Extinction map"
        '
        'mi_p_extents
        '
        Me.mi_p_extents.Index = 5
        Me.mi_p_extents.Text = "Display Probable Extents map"
        '
        'mi_static_grids
        '
        Me.mi_static_grids.Enabled = False
        Me.mi_static_grids.Index = 4
        Me.mi_static_grids.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mi_fuels, Me.mi_elevation})
        Me.mi_static_grids.Text = "Static Grids"
        '
        'mi_fuels
        '
        Me.mi_fuels.Index = 0
        Me.mi_fuels.Text = "Display Fuels map"
        '
        'mi_elevation
        '
        Me.mi_elevation.Index = 1
        Me.mi_elevation.Text = "Display Elevation map"
        '
        'mi_reports
        '
        Me.mi_reports.Enabled = False
        Me.mi_reports.Index = 5
        Me.mi_reports.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mi_statistics, Me.mi_report_values, Me.mi_hourly_data, Me.mi_time_line, Me.mi_reports_space, Me.mi_error_text, Me.mi_log_file})
        Me.mi_reports.Text = "Reports"
        '
        'mi_statistics
        '
        Me.mi_statistics.Index = 0
        Me.mi_statistics.Text = "Statistics"
        '
        'mi_report_values
        '
        Me.mi_report_values.Index = 1
        Me.mi_report_values.Text = "Values at Risk"
        '
        'mi_hourly_data
        '
        Me.mi_hourly_data.Index = 2
        Me.mi_hourly_data.Text = "Hourly Data Table"
        '
        'mi_time_line
        '
        Me.mi_time_line.Index = 3
        Me.mi_time_line.Text = "Hourly Data Graph"
        '
        'mi_reports_space
        '
        Me.mi_reports_space.Index = 4
        Me.mi_reports_space.Text = "-"
        '
        'mi_error_text
        '
        Me.mi_error_text.Index = 5
        Me.mi_error_text.Text = "Error Text"
        '
        'mi_log_file
        '
        Me.mi_log_file.Index = 6
        Me.mi_log_file.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mi_cal_log, Me.mi_sr_log, Me.mi_ens_log, Me.mi_lr_log, Me.mi_risk_log})
        Me.mi_log_file.Text = "Log File"
        '
        'mi_cal_log
        '
        Me.mi_cal_log.Index = 0
        Me.mi_cal_log.Text = "Calibration"
        '
        'mi_sr_log
        '
        Me.mi_sr_log.Index = 1
        Me.mi_sr_log.Text = "Short Range"
        '
        'mi_ens_log
        '
        Me.mi_ens_log.Index = 2
        Me.mi_ens_log.Text = "Ensemble"
        '
        'mi_lr_log
        '
        Me.mi_lr_log.Index = 3
        Me.mi_lr_log.Text = "Long Range"
        '
        'mi_risk_log
        '
        Me.mi_risk_log.Index = 4
        Me.mi_risk_log.Text = "Risk"
        '
        'mi_help
        '
        Me.mi_help.Index = 6
        Me.mi_help.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mi_about_pfas})
        Me.mi_help.Text = "Help"
        '
        'mi_about_pfas
        '
        Me.mi_about_pfas.Index = 0
        Me.mi_about_pfas.Text = "About PFAS"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 7
        Me.MenuItem1.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox1.ContextMenu = Me.ContextMenu1
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(750, 557)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Tag = "Nothing"
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cm_irfan, Me.cm_fit, Me.cm_actual, Me.cm_zoomin, Me.cm_zoomout, Me.cm_scalebar, Me.cm_clear})
        '
        'cm_irfan
        '
        Me.cm_irfan.Index = 0
        Me.cm_irfan.Text = "Open in irfanview (i)"
        '
        'cm_fit
        '
        Me.cm_fit.Index = 1
        Me.cm_fit.Text = "Fit to window (f)"
        '
        'cm_actual
        '
        Me.cm_actual.Index = 2
        Me.cm_actual.Text = "Actual size (a)"
        '
        'cm_zoomin
        '
        Me.cm_zoomin.Index = 3
        Me.cm_zoomin.Text = "Zoom in (+)"
        '
        'cm_zoomout
        '
        Me.cm_zoomout.Index = 4
        Me.cm_zoomout.Text = "Zoom out (-)"
        '
        'cm_scalebar
        '
        Me.cm_scalebar.Index = 5
        Me.cm_scalebar.Text = "Show scale bar (s)"
        '
        'cm_clear
        '
        Me.cm_clear.Index = 6
        Me.cm_clear.Text = "Clear (Esc)"
        '
        'l_scalebar
        '
        Me.l_scalebar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.l_scalebar.BackColor = System.Drawing.Color.White
        Me.l_scalebar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_scalebar.Location = New System.Drawing.Point(16, 520)
        Me.l_scalebar.Name = "l_scalebar"
        Me.l_scalebar.Size = New System.Drawing.Size(168, 16)
        Me.l_scalebar.TabIndex = 1
        Me.l_scalebar.Tag = "Nothing"
        Me.l_scalebar.Text = "Scale"
        Me.l_scalebar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l_scalebar.Visible = False
        '
        'Predict
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(752, 553)
        Me.Controls.Add(Me.l_scalebar)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "Predict"
        Me.Text = "PFAS"
        Me.ResumeLayout(False)

    End Sub

End Class
