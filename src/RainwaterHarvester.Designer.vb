Partial Class RainwaterHarvester
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RainwaterHarvester))
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.TabSystemDesign = New System.Windows.Forms.TabPage
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TB_BackupStop = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TB_BackupTrigger = New System.Windows.Forms.TextBox
        Me.CB_WaterBackup = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TB_SewerCost = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TB_Nitrogen = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TB_WaterCost = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.CB_City = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TB_FirstFlush = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TB_CisternCost = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TB_CaptureFactor = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TB_RoofArea = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TB_MaxVolume = New System.Windows.Forms.TextBox
        Me.TB_RainFileName = New System.Windows.Forms.TextBox
        Me.OpenBut = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabBasicUsage = New System.Windows.Forms.TabPage
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.But_NovtoDecAlt = New System.Windows.Forms.Button
        Me.But_OcttoNovAlt = New System.Windows.Forms.Button
        Me.But_SeptoOctAlt = New System.Windows.Forms.Button
        Me.But_AugtoSepAlt = New System.Windows.Forms.Button
        Me.But_JultoAugAlt = New System.Windows.Forms.Button
        Me.But_JuntoJulAlt = New System.Windows.Forms.Button
        Me.But_MaytoJunAlt = New System.Windows.Forms.Button
        Me.But_AprtoMayAlt = New System.Windows.Forms.Button
        Me.But_MartoAprAlt = New System.Windows.Forms.Button
        Me.But_FebtoMarAlt = New System.Windows.Forms.Button
        Me.But_JantoFebAlt = New System.Windows.Forms.Button
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.TB_Dec = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.TB_Nov = New System.Windows.Forms.TextBox
        Me.TB_Oct = New System.Windows.Forms.TextBox
        Me.TB_Sep = New System.Windows.Forms.TextBox
        Me.TB_Aug = New System.Windows.Forms.TextBox
        Me.TB_Jul = New System.Windows.Forms.TextBox
        Me.TB_Jun = New System.Windows.Forms.TextBox
        Me.TB_May = New System.Windows.Forms.TextBox
        Me.TB_Apr = New System.Windows.Forms.TextBox
        Me.TB_Mar = New System.Windows.Forms.TextBox
        Me.TB_Feb = New System.Windows.Forms.TextBox
        Me.TB_Jan = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ChkWeekend = New System.Windows.Forms.CheckBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TB_DailyUsage = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TB_GallonsFlush = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TB_PeopleFlushing = New System.Windows.Forms.TextBox
        Me.TabCustomUsage = New System.Windows.Forms.TabPage
        Me.Label19 = New System.Windows.Forms.Label
        Me.ClearTimesBut = New System.Windows.Forms.Button
        Me.LateAfternoonBut = New System.Windows.Forms.Button
        Me.EarlyAfternoonBut = New System.Windows.Forms.Button
        Me.LateMorningBut = New System.Windows.Forms.Button
        Me.EarlyMorningBut = New System.Windows.Forms.Button
        Me.CB_11PM = New System.Windows.Forms.CheckBox
        Me.CB_10PM = New System.Windows.Forms.CheckBox
        Me.CB_9PM = New System.Windows.Forms.CheckBox
        Me.CB_8PM = New System.Windows.Forms.CheckBox
        Me.CB_7PM = New System.Windows.Forms.CheckBox
        Me.CB_6PM = New System.Windows.Forms.CheckBox
        Me.CB_5PM = New System.Windows.Forms.CheckBox
        Me.CB_4PM = New System.Windows.Forms.CheckBox
        Me.CB_3PM = New System.Windows.Forms.CheckBox
        Me.CB_2PM = New System.Windows.Forms.CheckBox
        Me.CB_1PM = New System.Windows.Forms.CheckBox
        Me.CB_Noon = New System.Windows.Forms.CheckBox
        Me.CB_11AM = New System.Windows.Forms.CheckBox
        Me.CB_10AM = New System.Windows.Forms.CheckBox
        Me.CB_9AM = New System.Windows.Forms.CheckBox
        Me.CB_8AM = New System.Windows.Forms.CheckBox
        Me.CB_7AM = New System.Windows.Forms.CheckBox
        Me.CB_6AM = New System.Windows.Forms.CheckBox
        Me.CB_5AM = New System.Windows.Forms.CheckBox
        Me.CB_4AM = New System.Windows.Forms.CheckBox
        Me.CB_3AM = New System.Windows.Forms.CheckBox
        Me.CB_2AM = New System.Windows.Forms.CheckBox
        Me.CB_1AM = New System.Windows.Forms.CheckBox
        Me.CB_Midnight = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.NovtoDecBut = New System.Windows.Forms.Button
        Me.OcttoNovBut = New System.Windows.Forms.Button
        Me.SeptoOctBut = New System.Windows.Forms.Button
        Me.AugtoSepBut = New System.Windows.Forms.Button
        Me.JultoAugBut = New System.Windows.Forms.Button
        Me.JuntoJulBut = New System.Windows.Forms.Button
        Me.MaytoJunBut = New System.Windows.Forms.Button
        Me.AprtoMayBut = New System.Windows.Forms.Button
        Me.MartoAprBut = New System.Windows.Forms.Button
        Me.FebtoMarBut = New System.Windows.Forms.Button
        Me.JantoFebBut = New System.Windows.Forms.Button
        Me.TB_Sat_Dec = New System.Windows.Forms.TextBox
        Me.TB_Fri_Dec = New System.Windows.Forms.TextBox
        Me.TB_Thu_Dec = New System.Windows.Forms.TextBox
        Me.TB_Wed_Dec = New System.Windows.Forms.TextBox
        Me.TB_Tue_Dec = New System.Windows.Forms.TextBox
        Me.TB_Mon_Dec = New System.Windows.Forms.TextBox
        Me.TB_Sun_Dec = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.TB_Sat_Nov = New System.Windows.Forms.TextBox
        Me.TB_Fri_Nov = New System.Windows.Forms.TextBox
        Me.TB_Thu_Nov = New System.Windows.Forms.TextBox
        Me.TB_Wed_Nov = New System.Windows.Forms.TextBox
        Me.TB_Tue_Nov = New System.Windows.Forms.TextBox
        Me.TB_Mon_Nov = New System.Windows.Forms.TextBox
        Me.TB_Sun_Nov = New System.Windows.Forms.TextBox
        Me.TB_Sat_Oct = New System.Windows.Forms.TextBox
        Me.TB_Fri_Oct = New System.Windows.Forms.TextBox
        Me.TB_Thu_Oct = New System.Windows.Forms.TextBox
        Me.TB_Wed_Oct = New System.Windows.Forms.TextBox
        Me.TB_Tue_Oct = New System.Windows.Forms.TextBox
        Me.TB_Mon_Oct = New System.Windows.Forms.TextBox
        Me.TB_Sun_Oct = New System.Windows.Forms.TextBox
        Me.TB_Sat_Sep = New System.Windows.Forms.TextBox
        Me.TB_Fri_Sep = New System.Windows.Forms.TextBox
        Me.TB_Thu_Sep = New System.Windows.Forms.TextBox
        Me.TB_Wed_Sep = New System.Windows.Forms.TextBox
        Me.TB_Tue_Sep = New System.Windows.Forms.TextBox
        Me.TB_Mon_Sep = New System.Windows.Forms.TextBox
        Me.TB_Sun_Sep = New System.Windows.Forms.TextBox
        Me.TB_Sat_Aug = New System.Windows.Forms.TextBox
        Me.TB_Fri_Aug = New System.Windows.Forms.TextBox
        Me.TB_Thu_Aug = New System.Windows.Forms.TextBox
        Me.TB_Wed_Aug = New System.Windows.Forms.TextBox
        Me.TB_Tue_Aug = New System.Windows.Forms.TextBox
        Me.TB_Mon_Aug = New System.Windows.Forms.TextBox
        Me.TB_Sun_Aug = New System.Windows.Forms.TextBox
        Me.TB_Sat_Jul = New System.Windows.Forms.TextBox
        Me.TB_Fri_Jul = New System.Windows.Forms.TextBox
        Me.TB_Thu_Jul = New System.Windows.Forms.TextBox
        Me.TB_Wed_Jul = New System.Windows.Forms.TextBox
        Me.TB_Tue_Jul = New System.Windows.Forms.TextBox
        Me.TB_Mon_Jul = New System.Windows.Forms.TextBox
        Me.TB_Sun_Jul = New System.Windows.Forms.TextBox
        Me.TB_Sat_Jun = New System.Windows.Forms.TextBox
        Me.TB_Fri_Jun = New System.Windows.Forms.TextBox
        Me.TB_Thu_Jun = New System.Windows.Forms.TextBox
        Me.TB_Wed_Jun = New System.Windows.Forms.TextBox
        Me.TB_Tue_Jun = New System.Windows.Forms.TextBox
        Me.TB_Mon_Jun = New System.Windows.Forms.TextBox
        Me.TB_Sun_Jun = New System.Windows.Forms.TextBox
        Me.TB_Sat_May = New System.Windows.Forms.TextBox
        Me.TB_Fri_May = New System.Windows.Forms.TextBox
        Me.TB_Thu_May = New System.Windows.Forms.TextBox
        Me.TB_Wed_May = New System.Windows.Forms.TextBox
        Me.TB_Tue_May = New System.Windows.Forms.TextBox
        Me.TB_Mon_May = New System.Windows.Forms.TextBox
        Me.TB_Sun_May = New System.Windows.Forms.TextBox
        Me.TB_Sat_Apr = New System.Windows.Forms.TextBox
        Me.TB_Fri_Apr = New System.Windows.Forms.TextBox
        Me.TB_Thu_Apr = New System.Windows.Forms.TextBox
        Me.TB_Wed_Apr = New System.Windows.Forms.TextBox
        Me.TB_Tue_Apr = New System.Windows.Forms.TextBox
        Me.TB_Mon_Apr = New System.Windows.Forms.TextBox
        Me.TB_Sun_Apr = New System.Windows.Forms.TextBox
        Me.TB_Sat_Mar = New System.Windows.Forms.TextBox
        Me.TB_Fri_Mar = New System.Windows.Forms.TextBox
        Me.TB_Thu_Mar = New System.Windows.Forms.TextBox
        Me.TB_Wed_Mar = New System.Windows.Forms.TextBox
        Me.TB_Tue_Mar = New System.Windows.Forms.TextBox
        Me.TB_Mon_Mar = New System.Windows.Forms.TextBox
        Me.TB_Sun_Mar = New System.Windows.Forms.TextBox
        Me.TB_Sat_Feb = New System.Windows.Forms.TextBox
        Me.TB_Fri_Feb = New System.Windows.Forms.TextBox
        Me.TB_Thu_Feb = New System.Windows.Forms.TextBox
        Me.TB_Wed_Feb = New System.Windows.Forms.TextBox
        Me.TB_Tue_Feb = New System.Windows.Forms.TextBox
        Me.TB_Mon_Feb = New System.Windows.Forms.TextBox
        Me.TB_Sun_Feb = New System.Windows.Forms.TextBox
        Me.TB_Sat_Jan = New System.Windows.Forms.TextBox
        Me.TB_Fri_Jan = New System.Windows.Forms.TextBox
        Me.TB_Thu_Jan = New System.Windows.Forms.TextBox
        Me.TB_Wed_Jan = New System.Windows.Forms.TextBox
        Me.TB_Tue_Jan = New System.Windows.Forms.TextBox
        Me.TB_Mon_Jan = New System.Windows.Forms.TextBox
        Me.TB_Sun_Jan = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.TabIrrigation = New System.Windows.Forms.TabPage
        Me.BUT_PETFilename = New System.Windows.Forms.Button
        Me.Label90 = New System.Windows.Forms.Label
        Me.But_NovtoDecIrr = New System.Windows.Forms.Button
        Me.But_OcttoNovIrr = New System.Windows.Forms.Button
        Me.But_SeptoOctIrr = New System.Windows.Forms.Button
        Me.But_AugtoSepIrr = New System.Windows.Forms.Button
        Me.But_JultoAugIrr = New System.Windows.Forms.Button
        Me.But_JuntoJulIrr = New System.Windows.Forms.Button
        Me.But_MaytoJunIrr = New System.Windows.Forms.Button
        Me.But_AprtoMayIrr = New System.Windows.Forms.Button
        Me.But_MartoAprIrr = New System.Windows.Forms.Button
        Me.But_FebtoMarIrr = New System.Windows.Forms.Button
        Me.But_JantoFebIrr = New System.Windows.Forms.Button
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.TB_Dec_PET = New System.Windows.Forms.TextBox
        Me.TB_Nov_PET = New System.Windows.Forms.TextBox
        Me.TB_Oct_PET = New System.Windows.Forms.TextBox
        Me.TB_Sep_PET = New System.Windows.Forms.TextBox
        Me.TB_Aug_PET = New System.Windows.Forms.TextBox
        Me.TB_Jul_PET = New System.Windows.Forms.TextBox
        Me.TB_Jun_PET = New System.Windows.Forms.TextBox
        Me.TB_May_PET = New System.Windows.Forms.TextBox
        Me.TB_Apr_PET = New System.Windows.Forms.TextBox
        Me.TB_Mar_PET = New System.Windows.Forms.TextBox
        Me.TB_Feb_PET = New System.Windows.Forms.TextBox
        Me.TB_Jan_PET = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.TB_Irr_Eff = New System.Windows.Forms.TextBox
        Me.CB_Irr_Dec = New System.Windows.Forms.CheckBox
        Me.CB_Irr_Nov = New System.Windows.Forms.CheckBox
        Me.CB_Irr_Oct = New System.Windows.Forms.CheckBox
        Me.CB_Irr_Sep = New System.Windows.Forms.CheckBox
        Me.CB_Irr_Aug = New System.Windows.Forms.CheckBox
        Me.CB_Irr_Jul = New System.Windows.Forms.CheckBox
        Me.CB_Irr_Jun = New System.Windows.Forms.CheckBox
        Me.CB_Irr_May = New System.Windows.Forms.CheckBox
        Me.CB_Irr_Apr = New System.Windows.Forms.CheckBox
        Me.CB_Irr_Mar = New System.Windows.Forms.CheckBox
        Me.CB_Irr_Feb = New System.Windows.Forms.CheckBox
        Me.CB_Irr_Jan = New System.Windows.Forms.CheckBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.CB_Crop = New System.Windows.Forms.ComboBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.TB_AllowableDepletion = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.CB_SoilTexture = New System.Windows.Forms.ComboBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.TB_PlantAvailWater = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.TB_RootDepth = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.TB_IrrigatedArea = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.CB_Irr_Sys = New System.Windows.Forms.ComboBox
        Me.Outputs = New System.Windows.Forms.TabPage
        Me.But_Graph = New System.Windows.Forms.Button
        Me.Label115 = New System.Windows.Forms.Label
        Me.TB_BackupWaterCost_Prev = New System.Windows.Forms.TextBox
        Me.TB_BackupWaterUsed_Prev = New System.Windows.Forms.TextBox
        Me.TB_UsageReplaced_Prev = New System.Windows.Forms.TextBox
        Me.TB_VolCapt_Prev = New System.Windows.Forms.TextBox
        Me.TB_PaybackPeriod_Prev = New System.Windows.Forms.TextBox
        Me.TB_NitrogenOut_Prev = New System.Windows.Forms.TextBox
        Me.TB_Savings_Prev = New System.Windows.Forms.TextBox
        Me.TB_TotalUsed_Prev = New System.Windows.Forms.TextBox
        Me.TB_Failure_Prev = New System.Windows.Forms.TextBox
        Me.TB_OverflowEvents_Prev = New System.Windows.Forms.TextBox
        Me.TB_FirstFlushVol_Prev = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TB_BackupWaterCost = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TB_BackupWaterUsed = New System.Windows.Forms.TextBox
        Me.AniResetBut = New System.Windows.Forms.Button
        Me.SimulationModeLabel = New System.Windows.Forms.Label
        Me.TB_UsageReplaced = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.SaveBrowse_But = New System.Windows.Forms.Button
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.ScrollSpeed = New System.Windows.Forms.HScrollBar
        Me.But_Stop = New System.Windows.Forms.Button
        Me.Lbl_AnimDate = New System.Windows.Forms.Label
        Me.CisternGraph = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TB_VolCapt = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TB_PaybackPeriod = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TB_NitrogenOut = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TB_Savings = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TB_TotalUsed = New System.Windows.Forms.TextBox
        Me.But_Animate = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.TB_Failure = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TB_OverflowEvents = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TB_FirstFlushVol = New System.Windows.Forms.TextBox
        Me.SimulateBut = New System.Windows.Forms.Button
        Me.RainOpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.OutSaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.SystemTimer = New System.Windows.Forms.Timer(Me.components)
        Me.XMLOpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.XMLSaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.Label_LoadedXMLFile = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenInputFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveInputFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PETOpenFileDialog = New System.Windows.Forms.OpenFileDialog
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.TabSystemDesign.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabBasicUsage.SuspendLayout()
        Me.TabCustomUsage.SuspendLayout()
        Me.TabIrrigation.SuspendLayout()
        Me.Outputs.SuspendLayout()
        CType(Me.CisternGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(115, 562)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(43, 13)
        Me.StatusLabel.TabIndex = 13
        Me.StatusLabel.Text = " Status:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(458, 25)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(250, 32)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(9, 557)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar.TabIndex = 11
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabSystemDesign)
        Me.MainTabControl.Controls.Add(Me.TabBasicUsage)
        Me.MainTabControl.Controls.Add(Me.TabCustomUsage)
        Me.MainTabControl.Controls.Add(Me.TabIrrigation)
        Me.MainTabControl.Controls.Add(Me.Outputs)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 37)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(698, 492)
        Me.MainTabControl.TabIndex = 9
        '
        'TabSystemDesign
        '
        Me.TabSystemDesign.Controls.Add(Me.Label113)
        Me.TabSystemDesign.Controls.Add(Me.Label15)
        Me.TabSystemDesign.Controls.Add(Me.Label16)
        Me.TabSystemDesign.Controls.Add(Me.TB_BackupStop)
        Me.TabSystemDesign.Controls.Add(Me.Label14)
        Me.TabSystemDesign.Controls.Add(Me.Label13)
        Me.TabSystemDesign.Controls.Add(Me.TB_BackupTrigger)
        Me.TabSystemDesign.Controls.Add(Me.CB_WaterBackup)
        Me.TabSystemDesign.Controls.Add(Me.Label12)
        Me.TabSystemDesign.Controls.Add(Me.Label11)
        Me.TabSystemDesign.Controls.Add(Me.TB_SewerCost)
        Me.TabSystemDesign.Controls.Add(Me.PictureBox1)
        Me.TabSystemDesign.Controls.Add(Me.Label29)
        Me.TabSystemDesign.Controls.Add(Me.Label28)
        Me.TabSystemDesign.Controls.Add(Me.Label27)
        Me.TabSystemDesign.Controls.Add(Me.Label26)
        Me.TabSystemDesign.Controls.Add(Me.Label25)
        Me.TabSystemDesign.Controls.Add(Me.Label24)
        Me.TabSystemDesign.Controls.Add(Me.Label9)
        Me.TabSystemDesign.Controls.Add(Me.TB_Nitrogen)
        Me.TabSystemDesign.Controls.Add(Me.Label8)
        Me.TabSystemDesign.Controls.Add(Me.TB_WaterCost)
        Me.TabSystemDesign.Controls.Add(Me.Label7)
        Me.TabSystemDesign.Controls.Add(Me.CB_City)
        Me.TabSystemDesign.Controls.Add(Me.Label6)
        Me.TabSystemDesign.Controls.Add(Me.TB_FirstFlush)
        Me.TabSystemDesign.Controls.Add(Me.Label5)
        Me.TabSystemDesign.Controls.Add(Me.TB_CisternCost)
        Me.TabSystemDesign.Controls.Add(Me.Label4)
        Me.TabSystemDesign.Controls.Add(Me.TB_CaptureFactor)
        Me.TabSystemDesign.Controls.Add(Me.Label3)
        Me.TabSystemDesign.Controls.Add(Me.TB_RoofArea)
        Me.TabSystemDesign.Controls.Add(Me.Label2)
        Me.TabSystemDesign.Controls.Add(Me.TB_MaxVolume)
        Me.TabSystemDesign.Controls.Add(Me.TB_RainFileName)
        Me.TabSystemDesign.Controls.Add(Me.OpenBut)
        Me.TabSystemDesign.Controls.Add(Me.Label1)
        Me.TabSystemDesign.Location = New System.Drawing.Point(4, 22)
        Me.TabSystemDesign.Name = "TabSystemDesign"
        Me.TabSystemDesign.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSystemDesign.Size = New System.Drawing.Size(690, 466)
        Me.TabSystemDesign.TabIndex = 0
        Me.TabSystemDesign.Text = "System Design"
        Me.TabSystemDesign.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(3, 3)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(124, 19)
        Me.Label113.TabIndex = 441
        Me.Label113.Text = "System Design"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(257, 394)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 13)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "% of Cistern Vol."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(90, 394)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 13)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Stop Backup"
        '
        'TB_BackupStop
        '
        Me.TB_BackupStop.Location = New System.Drawing.Point(176, 391)
        Me.TB_BackupStop.Name = "TB_BackupStop"
        Me.TB_BackupStop.Size = New System.Drawing.Size(69, 20)
        Me.TB_BackupStop.TabIndex = 34
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(257, 368)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 13)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "% of Cistern Vol."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(92, 368)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 13)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Start Trigger"
        '
        'TB_BackupTrigger
        '
        Me.TB_BackupTrigger.Location = New System.Drawing.Point(176, 365)
        Me.TB_BackupTrigger.Name = "TB_BackupTrigger"
        Me.TB_BackupTrigger.Size = New System.Drawing.Size(69, 20)
        Me.TB_BackupTrigger.TabIndex = 31
        '
        'CB_WaterBackup
        '
        Me.CB_WaterBackup.AutoSize = True
        Me.CB_WaterBackup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_WaterBackup.Location = New System.Drawing.Point(177, 342)
        Me.CB_WaterBackup.Name = "CB_WaterBackup"
        Me.CB_WaterBackup.Size = New System.Drawing.Size(149, 17)
        Me.CB_WaterBackup.TabIndex = 30
        Me.CB_WaterBackup.Text = "Backup Water Supply"
        Me.CB_WaterBackup.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(258, 204)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "$ / gal."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(101, 204)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Sewer Cost"
        '
        'TB_SewerCost
        '
        Me.TB_SewerCost.Location = New System.Drawing.Point(177, 201)
        Me.TB_SewerCost.Name = "TB_SewerCost"
        Me.TB_SewerCost.Size = New System.Drawing.Size(74, 20)
        Me.TB_SewerCost.TabIndex = 27
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(213, -31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(248, 25)
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(257, 230)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 13)
        Me.Label29.TabIndex = 25
        Me.Label29.Text = "mg / l"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(258, 178)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 13)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "$ / gal."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(257, 256)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(39, 13)
        Me.Label27.TabIndex = 23
        Me.Label27.Text = "Inches"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(257, 308)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 22
        Me.Label26.Text = "$"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(257, 99)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(33, 13)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "sq. ft."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(257, 282)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 13)
        Me.Label24.TabIndex = 20
        Me.Label24.Text = "Gallons"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(115, 230)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Nitrogen"
        '
        'TB_Nitrogen
        '
        Me.TB_Nitrogen.Location = New System.Drawing.Point(176, 227)
        Me.TB_Nitrogen.Name = "TB_Nitrogen"
        Me.TB_Nitrogen.Size = New System.Drawing.Size(75, 20)
        Me.TB_Nitrogen.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(100, 178)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Water Cost"
        '
        'TB_WaterCost
        '
        Me.TB_WaterCost.Location = New System.Drawing.Point(177, 175)
        Me.TB_WaterCost.Name = "TB_WaterCost"
        Me.TB_WaterCost.Size = New System.Drawing.Size(74, 20)
        Me.TB_WaterCost.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(142, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "City"
        '
        'CB_City
        '
        Me.CB_City.FormattingEnabled = True
        Me.CB_City.Items.AddRange(New Object() {"Asheville", "Boone", "Charlotte", "Fayetteville", "Greensboro", "Nags Head", "Rocky Mount", "Raleigh", "Wilmington", "Other"})
        Me.CB_City.Location = New System.Drawing.Point(176, 148)
        Me.CB_City.Name = "CB_City"
        Me.CB_City.Size = New System.Drawing.Size(100, 21)
        Me.CB_City.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 256)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(148, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Water Quality Vol. Depth"
        '
        'TB_FirstFlush
        '
        Me.TB_FirstFlush.Location = New System.Drawing.Point(176, 253)
        Me.TB_FirstFlush.Name = "TB_FirstFlush"
        Me.TB_FirstFlush.Size = New System.Drawing.Size(75, 20)
        Me.TB_FirstFlush.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(95, 308)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Cistern Cost"
        '
        'TB_CisternCost
        '
        Me.TB_CisternCost.Location = New System.Drawing.Point(176, 305)
        Me.TB_CisternCost.Name = "TB_CisternCost"
        Me.TB_CisternCost.Size = New System.Drawing.Size(75, 20)
        Me.TB_CisternCost.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(79, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Capture Factor"
        '
        'TB_CaptureFactor
        '
        Me.TB_CaptureFactor.Location = New System.Drawing.Point(176, 122)
        Me.TB_CaptureFactor.Name = "TB_CaptureFactor"
        Me.TB_CaptureFactor.Size = New System.Drawing.Size(75, 20)
        Me.TB_CaptureFactor.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(106, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Roof Area"
        '
        'TB_RoofArea
        '
        Me.TB_RoofArea.Location = New System.Drawing.Point(176, 96)
        Me.TB_RoofArea.Name = "TB_RoofArea"
        Me.TB_RoofArea.Size = New System.Drawing.Size(75, 20)
        Me.TB_RoofArea.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(79, 282)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Cistern Volume"
        '
        'TB_MaxVolume
        '
        Me.TB_MaxVolume.Location = New System.Drawing.Point(176, 279)
        Me.TB_MaxVolume.Name = "TB_MaxVolume"
        Me.TB_MaxVolume.Size = New System.Drawing.Size(75, 20)
        Me.TB_MaxVolume.TabIndex = 8
        '
        'TB_RainFileName
        '
        Me.TB_RainFileName.Location = New System.Drawing.Point(97, 45)
        Me.TB_RainFileName.Name = "TB_RainFileName"
        Me.TB_RainFileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TB_RainFileName.Size = New System.Drawing.Size(177, 20)
        Me.TB_RainFileName.TabIndex = 0
        Me.TB_RainFileName.WordWrap = False
        '
        'OpenBut
        '
        Me.OpenBut.Location = New System.Drawing.Point(280, 43)
        Me.OpenBut.Name = "OpenBut"
        Me.OpenBut.Size = New System.Drawing.Size(75, 23)
        Me.OpenBut.TabIndex = 1
        Me.OpenBut.Text = "Browse"
        Me.OpenBut.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(94, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Rainfall Input File:"
        '
        'TabBasicUsage
        '
        Me.TabBasicUsage.Controls.Add(Me.Label116)
        Me.TabBasicUsage.Controls.Add(Me.Label112)
        Me.TabBasicUsage.Controls.Add(Me.But_NovtoDecAlt)
        Me.TabBasicUsage.Controls.Add(Me.But_OcttoNovAlt)
        Me.TabBasicUsage.Controls.Add(Me.But_SeptoOctAlt)
        Me.TabBasicUsage.Controls.Add(Me.But_AugtoSepAlt)
        Me.TabBasicUsage.Controls.Add(Me.But_JultoAugAlt)
        Me.TabBasicUsage.Controls.Add(Me.But_JuntoJulAlt)
        Me.TabBasicUsage.Controls.Add(Me.But_MaytoJunAlt)
        Me.TabBasicUsage.Controls.Add(Me.But_AprtoMayAlt)
        Me.TabBasicUsage.Controls.Add(Me.But_MartoAprAlt)
        Me.TabBasicUsage.Controls.Add(Me.But_FebtoMarAlt)
        Me.TabBasicUsage.Controls.Add(Me.But_JantoFebAlt)
        Me.TabBasicUsage.Controls.Add(Me.Label98)
        Me.TabBasicUsage.Controls.Add(Me.Label99)
        Me.TabBasicUsage.Controls.Add(Me.TB_Dec)
        Me.TabBasicUsage.Controls.Add(Me.Label100)
        Me.TabBasicUsage.Controls.Add(Me.Label101)
        Me.TabBasicUsage.Controls.Add(Me.Label102)
        Me.TabBasicUsage.Controls.Add(Me.Label103)
        Me.TabBasicUsage.Controls.Add(Me.Label104)
        Me.TabBasicUsage.Controls.Add(Me.Label105)
        Me.TabBasicUsage.Controls.Add(Me.Label106)
        Me.TabBasicUsage.Controls.Add(Me.Label107)
        Me.TabBasicUsage.Controls.Add(Me.Label108)
        Me.TabBasicUsage.Controls.Add(Me.Label109)
        Me.TabBasicUsage.Controls.Add(Me.Label110)
        Me.TabBasicUsage.Controls.Add(Me.Label111)
        Me.TabBasicUsage.Controls.Add(Me.TB_Nov)
        Me.TabBasicUsage.Controls.Add(Me.TB_Oct)
        Me.TabBasicUsage.Controls.Add(Me.TB_Sep)
        Me.TabBasicUsage.Controls.Add(Me.TB_Aug)
        Me.TabBasicUsage.Controls.Add(Me.TB_Jul)
        Me.TabBasicUsage.Controls.Add(Me.TB_Jun)
        Me.TabBasicUsage.Controls.Add(Me.TB_May)
        Me.TabBasicUsage.Controls.Add(Me.TB_Apr)
        Me.TabBasicUsage.Controls.Add(Me.TB_Mar)
        Me.TabBasicUsage.Controls.Add(Me.TB_Feb)
        Me.TabBasicUsage.Controls.Add(Me.TB_Jan)
        Me.TabBasicUsage.Controls.Add(Me.Label10)
        Me.TabBasicUsage.Controls.Add(Me.ChkWeekend)
        Me.TabBasicUsage.Controls.Add(Me.Label37)
        Me.TabBasicUsage.Controls.Add(Me.Label36)
        Me.TabBasicUsage.Controls.Add(Me.Label23)
        Me.TabBasicUsage.Controls.Add(Me.TB_DailyUsage)
        Me.TabBasicUsage.Controls.Add(Me.Label22)
        Me.TabBasicUsage.Controls.Add(Me.TB_GallonsFlush)
        Me.TabBasicUsage.Controls.Add(Me.Label21)
        Me.TabBasicUsage.Controls.Add(Me.TB_PeopleFlushing)
        Me.TabBasicUsage.Location = New System.Drawing.Point(4, 22)
        Me.TabBasicUsage.Name = "TabBasicUsage"
        Me.TabBasicUsage.Padding = New System.Windows.Forms.Padding(3)
        Me.TabBasicUsage.Size = New System.Drawing.Size(690, 466)
        Me.TabBasicUsage.TabIndex = 1
        Me.TabBasicUsage.Text = "Basic Usage"
        Me.TabBasicUsage.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(29, 298)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(210, 13)
        Me.Label116.TabIndex = 442
        Me.Label116.Text = "-- Click the arrows to copy between months"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(6, 3)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(153, 19)
        Me.Label112.TabIndex = 441
        Me.Label112.Text = "Basic Water Usage"
        '
        'But_NovtoDecAlt
        '
        Me.But_NovtoDecAlt.Location = New System.Drawing.Point(492, 271)
        Me.But_NovtoDecAlt.Name = "But_NovtoDecAlt"
        Me.But_NovtoDecAlt.Size = New System.Drawing.Size(40, 23)
        Me.But_NovtoDecAlt.TabIndex = 234
        Me.But_NovtoDecAlt.Text = "--->"
        Me.But_NovtoDecAlt.UseVisualStyleBackColor = True
        '
        'But_OcttoNovAlt
        '
        Me.But_OcttoNovAlt.Location = New System.Drawing.Point(446, 271)
        Me.But_OcttoNovAlt.Name = "But_OcttoNovAlt"
        Me.But_OcttoNovAlt.Size = New System.Drawing.Size(40, 23)
        Me.But_OcttoNovAlt.TabIndex = 233
        Me.But_OcttoNovAlt.Text = "--->"
        Me.But_OcttoNovAlt.UseVisualStyleBackColor = True
        '
        'But_SeptoOctAlt
        '
        Me.But_SeptoOctAlt.Location = New System.Drawing.Point(400, 271)
        Me.But_SeptoOctAlt.Name = "But_SeptoOctAlt"
        Me.But_SeptoOctAlt.Size = New System.Drawing.Size(40, 23)
        Me.But_SeptoOctAlt.TabIndex = 232
        Me.But_SeptoOctAlt.Text = "--->"
        Me.But_SeptoOctAlt.UseVisualStyleBackColor = True
        '
        'But_AugtoSepAlt
        '
        Me.But_AugtoSepAlt.Location = New System.Drawing.Point(354, 272)
        Me.But_AugtoSepAlt.Name = "But_AugtoSepAlt"
        Me.But_AugtoSepAlt.Size = New System.Drawing.Size(40, 23)
        Me.But_AugtoSepAlt.TabIndex = 231
        Me.But_AugtoSepAlt.Text = "--->"
        Me.But_AugtoSepAlt.UseVisualStyleBackColor = True
        '
        'But_JultoAugAlt
        '
        Me.But_JultoAugAlt.Location = New System.Drawing.Point(308, 272)
        Me.But_JultoAugAlt.Name = "But_JultoAugAlt"
        Me.But_JultoAugAlt.Size = New System.Drawing.Size(40, 23)
        Me.But_JultoAugAlt.TabIndex = 230
        Me.But_JultoAugAlt.Text = "--->"
        Me.But_JultoAugAlt.UseVisualStyleBackColor = True
        '
        'But_JuntoJulAlt
        '
        Me.But_JuntoJulAlt.Location = New System.Drawing.Point(262, 272)
        Me.But_JuntoJulAlt.Name = "But_JuntoJulAlt"
        Me.But_JuntoJulAlt.Size = New System.Drawing.Size(40, 23)
        Me.But_JuntoJulAlt.TabIndex = 229
        Me.But_JuntoJulAlt.Text = "--->"
        Me.But_JuntoJulAlt.UseVisualStyleBackColor = True
        '
        'But_MaytoJunAlt
        '
        Me.But_MaytoJunAlt.Location = New System.Drawing.Point(216, 272)
        Me.But_MaytoJunAlt.Name = "But_MaytoJunAlt"
        Me.But_MaytoJunAlt.Size = New System.Drawing.Size(40, 23)
        Me.But_MaytoJunAlt.TabIndex = 228
        Me.But_MaytoJunAlt.Text = "--->"
        Me.But_MaytoJunAlt.UseVisualStyleBackColor = True
        '
        'But_AprtoMayAlt
        '
        Me.But_AprtoMayAlt.Location = New System.Drawing.Point(170, 272)
        Me.But_AprtoMayAlt.Name = "But_AprtoMayAlt"
        Me.But_AprtoMayAlt.Size = New System.Drawing.Size(40, 23)
        Me.But_AprtoMayAlt.TabIndex = 227
        Me.But_AprtoMayAlt.Text = "--->"
        Me.But_AprtoMayAlt.UseVisualStyleBackColor = True
        '
        'But_MartoAprAlt
        '
        Me.But_MartoAprAlt.Location = New System.Drawing.Point(124, 272)
        Me.But_MartoAprAlt.Name = "But_MartoAprAlt"
        Me.But_MartoAprAlt.Size = New System.Drawing.Size(40, 23)
        Me.But_MartoAprAlt.TabIndex = 226
        Me.But_MartoAprAlt.Text = "--->"
        Me.But_MartoAprAlt.UseVisualStyleBackColor = True
        '
        'But_FebtoMarAlt
        '
        Me.But_FebtoMarAlt.Location = New System.Drawing.Point(78, 272)
        Me.But_FebtoMarAlt.Name = "But_FebtoMarAlt"
        Me.But_FebtoMarAlt.Size = New System.Drawing.Size(40, 23)
        Me.But_FebtoMarAlt.TabIndex = 225
        Me.But_FebtoMarAlt.Text = "--->"
        Me.But_FebtoMarAlt.UseVisualStyleBackColor = True
        '
        'But_JantoFebAlt
        '
        Me.But_JantoFebAlt.Location = New System.Drawing.Point(32, 272)
        Me.But_JantoFebAlt.Name = "But_JantoFebAlt"
        Me.But_JantoFebAlt.Size = New System.Drawing.Size(40, 23)
        Me.But_JantoFebAlt.TabIndex = 224
        Me.But_JantoFebAlt.Text = "--->"
        Me.But_JantoFebAlt.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(6, 194)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(185, 19)
        Me.Label98.TabIndex = 223
        Me.Label98.Text = "Constant Water Supply"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(561, 248)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(52, 13)
        Me.Label99.TabIndex = 222
        Me.Label99.Text = "gal. / day"
        '
        'TB_Dec
        '
        Me.TB_Dec.Location = New System.Drawing.Point(515, 245)
        Me.TB_Dec.Name = "TB_Dec"
        Me.TB_Dec.Size = New System.Drawing.Size(40, 20)
        Me.TB_Dec.TabIndex = 221
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(521, 229)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(34, 13)
        Me.Label100.TabIndex = 220
        Me.Label100.Text = "Dec."
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(474, 230)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(34, 13)
        Me.Label101.TabIndex = 219
        Me.Label101.Text = "Nov."
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(432, 229)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(31, 13)
        Me.Label102.TabIndex = 218
        Me.Label102.Text = "Oct."
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(386, 230)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(33, 13)
        Me.Label103.TabIndex = 217
        Me.Label103.Text = "Sep."
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(339, 229)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(33, 13)
        Me.Label104.TabIndex = 216
        Me.Label104.Text = "Aug."
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(294, 230)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(27, 13)
        Me.Label105.TabIndex = 215
        Me.Label105.Text = "Jul."
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(244, 229)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(31, 13)
        Me.Label106.TabIndex = 214
        Me.Label106.Text = "Jun."
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(201, 230)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(30, 13)
        Me.Label107.TabIndex = 213
        Me.Label107.Text = "May"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(156, 229)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(30, 13)
        Me.Label108.TabIndex = 212
        Me.Label108.Text = "Apr."
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(110, 230)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(32, 13)
        Me.Label109.TabIndex = 211
        Me.Label109.Text = "Mar."
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(63, 230)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(32, 13)
        Me.Label110.TabIndex = 210
        Me.Label110.Text = "Feb."
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(6, 230)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(31, 13)
        Me.Label111.TabIndex = 209
        Me.Label111.Text = "Jan."
        '
        'TB_Nov
        '
        Me.TB_Nov.Location = New System.Drawing.Point(468, 245)
        Me.TB_Nov.Name = "TB_Nov"
        Me.TB_Nov.Size = New System.Drawing.Size(40, 20)
        Me.TB_Nov.TabIndex = 208
        '
        'TB_Oct
        '
        Me.TB_Oct.Location = New System.Drawing.Point(422, 245)
        Me.TB_Oct.Name = "TB_Oct"
        Me.TB_Oct.Size = New System.Drawing.Size(40, 20)
        Me.TB_Oct.TabIndex = 207
        '
        'TB_Sep
        '
        Me.TB_Sep.Location = New System.Drawing.Point(376, 246)
        Me.TB_Sep.Name = "TB_Sep"
        Me.TB_Sep.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sep.TabIndex = 206
        '
        'TB_Aug
        '
        Me.TB_Aug.Location = New System.Drawing.Point(330, 246)
        Me.TB_Aug.Name = "TB_Aug"
        Me.TB_Aug.Size = New System.Drawing.Size(40, 20)
        Me.TB_Aug.TabIndex = 205
        '
        'TB_Jul
        '
        Me.TB_Jul.Location = New System.Drawing.Point(284, 246)
        Me.TB_Jul.Name = "TB_Jul"
        Me.TB_Jul.Size = New System.Drawing.Size(40, 20)
        Me.TB_Jul.TabIndex = 204
        '
        'TB_Jun
        '
        Me.TB_Jun.Location = New System.Drawing.Point(238, 246)
        Me.TB_Jun.Name = "TB_Jun"
        Me.TB_Jun.Size = New System.Drawing.Size(40, 20)
        Me.TB_Jun.TabIndex = 203
        '
        'TB_May
        '
        Me.TB_May.Location = New System.Drawing.Point(192, 246)
        Me.TB_May.Name = "TB_May"
        Me.TB_May.Size = New System.Drawing.Size(40, 20)
        Me.TB_May.TabIndex = 202
        '
        'TB_Apr
        '
        Me.TB_Apr.Location = New System.Drawing.Point(146, 246)
        Me.TB_Apr.Name = "TB_Apr"
        Me.TB_Apr.Size = New System.Drawing.Size(40, 20)
        Me.TB_Apr.TabIndex = 201
        '
        'TB_Mar
        '
        Me.TB_Mar.Location = New System.Drawing.Point(100, 246)
        Me.TB_Mar.Name = "TB_Mar"
        Me.TB_Mar.Size = New System.Drawing.Size(40, 20)
        Me.TB_Mar.TabIndex = 200
        '
        'TB_Feb
        '
        Me.TB_Feb.Location = New System.Drawing.Point(55, 246)
        Me.TB_Feb.Name = "TB_Feb"
        Me.TB_Feb.Size = New System.Drawing.Size(39, 20)
        Me.TB_Feb.TabIndex = 199
        '
        'TB_Jan
        '
        Me.TB_Jan.Location = New System.Drawing.Point(9, 246)
        Me.TB_Jan.Name = "TB_Jan"
        Me.TB_Jan.Size = New System.Drawing.Size(40, 20)
        Me.TB_Jan.TabIndex = 198
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(63, 37)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 13)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "Toilet Flushing"
        '
        'ChkWeekend
        '
        Me.ChkWeekend.AutoSize = True
        Me.ChkWeekend.Checked = True
        Me.ChkWeekend.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkWeekend.Location = New System.Drawing.Point(233, 88)
        Me.ChkWeekend.Name = "ChkWeekend"
        Me.ChkWeekend.Size = New System.Drawing.Size(113, 17)
        Me.ChkWeekend.TabIndex = 54
        Me.ChkWeekend.Text = "Weekend Usage?"
        Me.ChkWeekend.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(233, 61)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(67, 13)
        Me.Label37.TabIndex = 46
        Me.Label37.Text = "people / day"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(233, 137)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 13)
        Me.Label36.TabIndex = 45
        Me.Label36.Text = "gal. / day"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(15, 137)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(138, 13)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Consistent Daily Usage"
        '
        'TB_DailyUsage
        '
        Me.TB_DailyUsage.Location = New System.Drawing.Point(159, 134)
        Me.TB_DailyUsage.Name = "TB_DailyUsage"
        Me.TB_DailyUsage.Size = New System.Drawing.Size(68, 20)
        Me.TB_DailyUsage.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(67, 88)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 13)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Gal. per Flush"
        '
        'TB_GallonsFlush
        '
        Me.TB_GallonsFlush.Location = New System.Drawing.Point(159, 85)
        Me.TB_GallonsFlush.Name = "TB_GallonsFlush"
        Me.TB_GallonsFlush.Size = New System.Drawing.Size(68, 20)
        Me.TB_GallonsFlush.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(56, 60)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(97, 13)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "People Flushing"
        '
        'TB_PeopleFlushing
        '
        Me.TB_PeopleFlushing.Location = New System.Drawing.Point(159, 58)
        Me.TB_PeopleFlushing.Name = "TB_PeopleFlushing"
        Me.TB_PeopleFlushing.Size = New System.Drawing.Size(68, 20)
        Me.TB_PeopleFlushing.TabIndex = 0
        '
        'TabCustomUsage
        '
        Me.TabCustomUsage.Controls.Add(Me.Label19)
        Me.TabCustomUsage.Controls.Add(Me.ClearTimesBut)
        Me.TabCustomUsage.Controls.Add(Me.LateAfternoonBut)
        Me.TabCustomUsage.Controls.Add(Me.EarlyAfternoonBut)
        Me.TabCustomUsage.Controls.Add(Me.LateMorningBut)
        Me.TabCustomUsage.Controls.Add(Me.EarlyMorningBut)
        Me.TabCustomUsage.Controls.Add(Me.CB_11PM)
        Me.TabCustomUsage.Controls.Add(Me.CB_10PM)
        Me.TabCustomUsage.Controls.Add(Me.CB_9PM)
        Me.TabCustomUsage.Controls.Add(Me.CB_8PM)
        Me.TabCustomUsage.Controls.Add(Me.CB_7PM)
        Me.TabCustomUsage.Controls.Add(Me.CB_6PM)
        Me.TabCustomUsage.Controls.Add(Me.CB_5PM)
        Me.TabCustomUsage.Controls.Add(Me.CB_4PM)
        Me.TabCustomUsage.Controls.Add(Me.CB_3PM)
        Me.TabCustomUsage.Controls.Add(Me.CB_2PM)
        Me.TabCustomUsage.Controls.Add(Me.CB_1PM)
        Me.TabCustomUsage.Controls.Add(Me.CB_Noon)
        Me.TabCustomUsage.Controls.Add(Me.CB_11AM)
        Me.TabCustomUsage.Controls.Add(Me.CB_10AM)
        Me.TabCustomUsage.Controls.Add(Me.CB_9AM)
        Me.TabCustomUsage.Controls.Add(Me.CB_8AM)
        Me.TabCustomUsage.Controls.Add(Me.CB_7AM)
        Me.TabCustomUsage.Controls.Add(Me.CB_6AM)
        Me.TabCustomUsage.Controls.Add(Me.CB_5AM)
        Me.TabCustomUsage.Controls.Add(Me.CB_4AM)
        Me.TabCustomUsage.Controls.Add(Me.CB_3AM)
        Me.TabCustomUsage.Controls.Add(Me.CB_2AM)
        Me.TabCustomUsage.Controls.Add(Me.CB_1AM)
        Me.TabCustomUsage.Controls.Add(Me.CB_Midnight)
        Me.TabCustomUsage.Controls.Add(Me.Label20)
        Me.TabCustomUsage.Controls.Add(Me.Label38)
        Me.TabCustomUsage.Controls.Add(Me.Label44)
        Me.TabCustomUsage.Controls.Add(Me.Label43)
        Me.TabCustomUsage.Controls.Add(Me.Label42)
        Me.TabCustomUsage.Controls.Add(Me.Label41)
        Me.TabCustomUsage.Controls.Add(Me.Label40)
        Me.TabCustomUsage.Controls.Add(Me.Label39)
        Me.TabCustomUsage.Controls.Add(Me.Label55)
        Me.TabCustomUsage.Controls.Add(Me.NovtoDecBut)
        Me.TabCustomUsage.Controls.Add(Me.OcttoNovBut)
        Me.TabCustomUsage.Controls.Add(Me.SeptoOctBut)
        Me.TabCustomUsage.Controls.Add(Me.AugtoSepBut)
        Me.TabCustomUsage.Controls.Add(Me.JultoAugBut)
        Me.TabCustomUsage.Controls.Add(Me.JuntoJulBut)
        Me.TabCustomUsage.Controls.Add(Me.MaytoJunBut)
        Me.TabCustomUsage.Controls.Add(Me.AprtoMayBut)
        Me.TabCustomUsage.Controls.Add(Me.MartoAprBut)
        Me.TabCustomUsage.Controls.Add(Me.FebtoMarBut)
        Me.TabCustomUsage.Controls.Add(Me.JantoFebBut)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sat_Dec)
        Me.TabCustomUsage.Controls.Add(Me.TB_Fri_Dec)
        Me.TabCustomUsage.Controls.Add(Me.TB_Thu_Dec)
        Me.TabCustomUsage.Controls.Add(Me.TB_Wed_Dec)
        Me.TabCustomUsage.Controls.Add(Me.TB_Tue_Dec)
        Me.TabCustomUsage.Controls.Add(Me.TB_Mon_Dec)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sun_Dec)
        Me.TabCustomUsage.Controls.Add(Me.Label56)
        Me.TabCustomUsage.Controls.Add(Me.Label57)
        Me.TabCustomUsage.Controls.Add(Me.Label58)
        Me.TabCustomUsage.Controls.Add(Me.Label59)
        Me.TabCustomUsage.Controls.Add(Me.Label60)
        Me.TabCustomUsage.Controls.Add(Me.Label61)
        Me.TabCustomUsage.Controls.Add(Me.Label62)
        Me.TabCustomUsage.Controls.Add(Me.Label63)
        Me.TabCustomUsage.Controls.Add(Me.Label64)
        Me.TabCustomUsage.Controls.Add(Me.Label65)
        Me.TabCustomUsage.Controls.Add(Me.Label66)
        Me.TabCustomUsage.Controls.Add(Me.Label67)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sat_Nov)
        Me.TabCustomUsage.Controls.Add(Me.TB_Fri_Nov)
        Me.TabCustomUsage.Controls.Add(Me.TB_Thu_Nov)
        Me.TabCustomUsage.Controls.Add(Me.TB_Wed_Nov)
        Me.TabCustomUsage.Controls.Add(Me.TB_Tue_Nov)
        Me.TabCustomUsage.Controls.Add(Me.TB_Mon_Nov)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sun_Nov)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sat_Oct)
        Me.TabCustomUsage.Controls.Add(Me.TB_Fri_Oct)
        Me.TabCustomUsage.Controls.Add(Me.TB_Thu_Oct)
        Me.TabCustomUsage.Controls.Add(Me.TB_Wed_Oct)
        Me.TabCustomUsage.Controls.Add(Me.TB_Tue_Oct)
        Me.TabCustomUsage.Controls.Add(Me.TB_Mon_Oct)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sun_Oct)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sat_Sep)
        Me.TabCustomUsage.Controls.Add(Me.TB_Fri_Sep)
        Me.TabCustomUsage.Controls.Add(Me.TB_Thu_Sep)
        Me.TabCustomUsage.Controls.Add(Me.TB_Wed_Sep)
        Me.TabCustomUsage.Controls.Add(Me.TB_Tue_Sep)
        Me.TabCustomUsage.Controls.Add(Me.TB_Mon_Sep)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sun_Sep)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sat_Aug)
        Me.TabCustomUsage.Controls.Add(Me.TB_Fri_Aug)
        Me.TabCustomUsage.Controls.Add(Me.TB_Thu_Aug)
        Me.TabCustomUsage.Controls.Add(Me.TB_Wed_Aug)
        Me.TabCustomUsage.Controls.Add(Me.TB_Tue_Aug)
        Me.TabCustomUsage.Controls.Add(Me.TB_Mon_Aug)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sun_Aug)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sat_Jul)
        Me.TabCustomUsage.Controls.Add(Me.TB_Fri_Jul)
        Me.TabCustomUsage.Controls.Add(Me.TB_Thu_Jul)
        Me.TabCustomUsage.Controls.Add(Me.TB_Wed_Jul)
        Me.TabCustomUsage.Controls.Add(Me.TB_Tue_Jul)
        Me.TabCustomUsage.Controls.Add(Me.TB_Mon_Jul)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sun_Jul)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sat_Jun)
        Me.TabCustomUsage.Controls.Add(Me.TB_Fri_Jun)
        Me.TabCustomUsage.Controls.Add(Me.TB_Thu_Jun)
        Me.TabCustomUsage.Controls.Add(Me.TB_Wed_Jun)
        Me.TabCustomUsage.Controls.Add(Me.TB_Tue_Jun)
        Me.TabCustomUsage.Controls.Add(Me.TB_Mon_Jun)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sun_Jun)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sat_May)
        Me.TabCustomUsage.Controls.Add(Me.TB_Fri_May)
        Me.TabCustomUsage.Controls.Add(Me.TB_Thu_May)
        Me.TabCustomUsage.Controls.Add(Me.TB_Wed_May)
        Me.TabCustomUsage.Controls.Add(Me.TB_Tue_May)
        Me.TabCustomUsage.Controls.Add(Me.TB_Mon_May)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sun_May)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sat_Apr)
        Me.TabCustomUsage.Controls.Add(Me.TB_Fri_Apr)
        Me.TabCustomUsage.Controls.Add(Me.TB_Thu_Apr)
        Me.TabCustomUsage.Controls.Add(Me.TB_Wed_Apr)
        Me.TabCustomUsage.Controls.Add(Me.TB_Tue_Apr)
        Me.TabCustomUsage.Controls.Add(Me.TB_Mon_Apr)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sun_Apr)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sat_Mar)
        Me.TabCustomUsage.Controls.Add(Me.TB_Fri_Mar)
        Me.TabCustomUsage.Controls.Add(Me.TB_Thu_Mar)
        Me.TabCustomUsage.Controls.Add(Me.TB_Wed_Mar)
        Me.TabCustomUsage.Controls.Add(Me.TB_Tue_Mar)
        Me.TabCustomUsage.Controls.Add(Me.TB_Mon_Mar)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sun_Mar)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sat_Feb)
        Me.TabCustomUsage.Controls.Add(Me.TB_Fri_Feb)
        Me.TabCustomUsage.Controls.Add(Me.TB_Thu_Feb)
        Me.TabCustomUsage.Controls.Add(Me.TB_Wed_Feb)
        Me.TabCustomUsage.Controls.Add(Me.TB_Tue_Feb)
        Me.TabCustomUsage.Controls.Add(Me.TB_Mon_Feb)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sun_Feb)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sat_Jan)
        Me.TabCustomUsage.Controls.Add(Me.TB_Fri_Jan)
        Me.TabCustomUsage.Controls.Add(Me.TB_Thu_Jan)
        Me.TabCustomUsage.Controls.Add(Me.TB_Wed_Jan)
        Me.TabCustomUsage.Controls.Add(Me.TB_Tue_Jan)
        Me.TabCustomUsage.Controls.Add(Me.TB_Mon_Jan)
        Me.TabCustomUsage.Controls.Add(Me.TB_Sun_Jan)
        Me.TabCustomUsage.Controls.Add(Me.Label68)
        Me.TabCustomUsage.Controls.Add(Me.Label69)
        Me.TabCustomUsage.Controls.Add(Me.Label70)
        Me.TabCustomUsage.Controls.Add(Me.Label71)
        Me.TabCustomUsage.Controls.Add(Me.Label72)
        Me.TabCustomUsage.Controls.Add(Me.Label73)
        Me.TabCustomUsage.Controls.Add(Me.Label74)
        Me.TabCustomUsage.Location = New System.Drawing.Point(4, 22)
        Me.TabCustomUsage.Name = "TabCustomUsage"
        Me.TabCustomUsage.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCustomUsage.Size = New System.Drawing.Size(690, 466)
        Me.TabCustomUsage.TabIndex = 4
        Me.TabCustomUsage.Text = "Custom Usage"
        Me.TabCustomUsage.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(91, 269)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(121, 17)
        Me.Label19.TabIndex = 471
        Me.Label19.Text = "Times of Usage"
        '
        'ClearTimesBut
        '
        Me.ClearTimesBut.Location = New System.Drawing.Point(464, 289)
        Me.ClearTimesBut.Name = "ClearTimesBut"
        Me.ClearTimesBut.Size = New System.Drawing.Size(93, 23)
        Me.ClearTimesBut.TabIndex = 470
        Me.ClearTimesBut.Text = "Clear All Times"
        Me.ClearTimesBut.UseVisualStyleBackColor = True
        '
        'LateAfternoonBut
        '
        Me.LateAfternoonBut.Location = New System.Drawing.Point(373, 436)
        Me.LateAfternoonBut.Name = "LateAfternoonBut"
        Me.LateAfternoonBut.Size = New System.Drawing.Size(93, 23)
        Me.LateAfternoonBut.TabIndex = 469
        Me.LateAfternoonBut.Text = "6PM - 11PM"
        Me.LateAfternoonBut.UseVisualStyleBackColor = True
        '
        'EarlyAfternoonBut
        '
        Me.EarlyAfternoonBut.Location = New System.Drawing.Point(274, 436)
        Me.EarlyAfternoonBut.Name = "EarlyAfternoonBut"
        Me.EarlyAfternoonBut.Size = New System.Drawing.Size(93, 23)
        Me.EarlyAfternoonBut.TabIndex = 468
        Me.EarlyAfternoonBut.Text = "Noon - 5PM"
        Me.EarlyAfternoonBut.UseVisualStyleBackColor = True
        '
        'LateMorningBut
        '
        Me.LateMorningBut.Location = New System.Drawing.Point(175, 436)
        Me.LateMorningBut.Name = "LateMorningBut"
        Me.LateMorningBut.Size = New System.Drawing.Size(93, 23)
        Me.LateMorningBut.TabIndex = 467
        Me.LateMorningBut.Text = "6AM - 11AM"
        Me.LateMorningBut.UseVisualStyleBackColor = True
        '
        'EarlyMorningBut
        '
        Me.EarlyMorningBut.Location = New System.Drawing.Point(76, 436)
        Me.EarlyMorningBut.Name = "EarlyMorningBut"
        Me.EarlyMorningBut.Size = New System.Drawing.Size(93, 23)
        Me.EarlyMorningBut.TabIndex = 466
        Me.EarlyMorningBut.Text = "Midnight-5AM"
        Me.EarlyMorningBut.UseVisualStyleBackColor = True
        '
        'CB_11PM
        '
        Me.CB_11PM.AutoSize = True
        Me.CB_11PM.Location = New System.Drawing.Point(394, 409)
        Me.CB_11PM.Name = "CB_11PM"
        Me.CB_11PM.Size = New System.Drawing.Size(57, 17)
        Me.CB_11PM.TabIndex = 465
        Me.CB_11PM.Text = "11 PM"
        Me.CB_11PM.UseVisualStyleBackColor = True
        '
        'CB_10PM
        '
        Me.CB_10PM.AutoSize = True
        Me.CB_10PM.Location = New System.Drawing.Point(394, 385)
        Me.CB_10PM.Name = "CB_10PM"
        Me.CB_10PM.Size = New System.Drawing.Size(57, 17)
        Me.CB_10PM.TabIndex = 464
        Me.CB_10PM.Text = "10 PM"
        Me.CB_10PM.UseVisualStyleBackColor = True
        '
        'CB_9PM
        '
        Me.CB_9PM.AutoSize = True
        Me.CB_9PM.Location = New System.Drawing.Point(394, 361)
        Me.CB_9PM.Name = "CB_9PM"
        Me.CB_9PM.Size = New System.Drawing.Size(51, 17)
        Me.CB_9PM.TabIndex = 463
        Me.CB_9PM.Text = "9 PM"
        Me.CB_9PM.UseVisualStyleBackColor = True
        '
        'CB_8PM
        '
        Me.CB_8PM.AutoSize = True
        Me.CB_8PM.Location = New System.Drawing.Point(394, 337)
        Me.CB_8PM.Name = "CB_8PM"
        Me.CB_8PM.Size = New System.Drawing.Size(51, 17)
        Me.CB_8PM.TabIndex = 462
        Me.CB_8PM.Text = "8 PM"
        Me.CB_8PM.UseVisualStyleBackColor = True
        '
        'CB_7PM
        '
        Me.CB_7PM.AutoSize = True
        Me.CB_7PM.Location = New System.Drawing.Point(394, 313)
        Me.CB_7PM.Name = "CB_7PM"
        Me.CB_7PM.Size = New System.Drawing.Size(51, 17)
        Me.CB_7PM.TabIndex = 461
        Me.CB_7PM.Text = "7 PM"
        Me.CB_7PM.UseVisualStyleBackColor = True
        '
        'CB_6PM
        '
        Me.CB_6PM.AutoSize = True
        Me.CB_6PM.Location = New System.Drawing.Point(394, 289)
        Me.CB_6PM.Name = "CB_6PM"
        Me.CB_6PM.Size = New System.Drawing.Size(51, 17)
        Me.CB_6PM.TabIndex = 460
        Me.CB_6PM.Text = "6 PM"
        Me.CB_6PM.UseVisualStyleBackColor = True
        '
        'CB_5PM
        '
        Me.CB_5PM.AutoSize = True
        Me.CB_5PM.Location = New System.Drawing.Point(296, 409)
        Me.CB_5PM.Name = "CB_5PM"
        Me.CB_5PM.Size = New System.Drawing.Size(51, 17)
        Me.CB_5PM.TabIndex = 459
        Me.CB_5PM.Text = "5 PM"
        Me.CB_5PM.UseVisualStyleBackColor = True
        '
        'CB_4PM
        '
        Me.CB_4PM.AutoSize = True
        Me.CB_4PM.Location = New System.Drawing.Point(296, 385)
        Me.CB_4PM.Name = "CB_4PM"
        Me.CB_4PM.Size = New System.Drawing.Size(51, 17)
        Me.CB_4PM.TabIndex = 458
        Me.CB_4PM.Text = "4 PM"
        Me.CB_4PM.UseVisualStyleBackColor = True
        '
        'CB_3PM
        '
        Me.CB_3PM.AutoSize = True
        Me.CB_3PM.Location = New System.Drawing.Point(296, 361)
        Me.CB_3PM.Name = "CB_3PM"
        Me.CB_3PM.Size = New System.Drawing.Size(51, 17)
        Me.CB_3PM.TabIndex = 457
        Me.CB_3PM.Text = "3 PM"
        Me.CB_3PM.UseVisualStyleBackColor = True
        '
        'CB_2PM
        '
        Me.CB_2PM.AutoSize = True
        Me.CB_2PM.Location = New System.Drawing.Point(296, 337)
        Me.CB_2PM.Name = "CB_2PM"
        Me.CB_2PM.Size = New System.Drawing.Size(51, 17)
        Me.CB_2PM.TabIndex = 456
        Me.CB_2PM.Text = "2 PM"
        Me.CB_2PM.UseVisualStyleBackColor = True
        '
        'CB_1PM
        '
        Me.CB_1PM.AutoSize = True
        Me.CB_1PM.Location = New System.Drawing.Point(296, 313)
        Me.CB_1PM.Name = "CB_1PM"
        Me.CB_1PM.Size = New System.Drawing.Size(48, 17)
        Me.CB_1PM.TabIndex = 455
        Me.CB_1PM.Text = "1PM"
        Me.CB_1PM.UseVisualStyleBackColor = True
        '
        'CB_Noon
        '
        Me.CB_Noon.AutoSize = True
        Me.CB_Noon.Location = New System.Drawing.Point(296, 289)
        Me.CB_Noon.Name = "CB_Noon"
        Me.CB_Noon.Size = New System.Drawing.Size(52, 17)
        Me.CB_Noon.TabIndex = 454
        Me.CB_Noon.Text = "Noon"
        Me.CB_Noon.UseVisualStyleBackColor = True
        '
        'CB_11AM
        '
        Me.CB_11AM.AutoSize = True
        Me.CB_11AM.Location = New System.Drawing.Point(188, 409)
        Me.CB_11AM.Name = "CB_11AM"
        Me.CB_11AM.Size = New System.Drawing.Size(57, 17)
        Me.CB_11AM.TabIndex = 453
        Me.CB_11AM.Text = "11 AM"
        Me.CB_11AM.UseVisualStyleBackColor = True
        '
        'CB_10AM
        '
        Me.CB_10AM.AutoSize = True
        Me.CB_10AM.Location = New System.Drawing.Point(188, 385)
        Me.CB_10AM.Name = "CB_10AM"
        Me.CB_10AM.Size = New System.Drawing.Size(57, 17)
        Me.CB_10AM.TabIndex = 452
        Me.CB_10AM.Text = "10 AM"
        Me.CB_10AM.UseVisualStyleBackColor = True
        '
        'CB_9AM
        '
        Me.CB_9AM.AutoSize = True
        Me.CB_9AM.Location = New System.Drawing.Point(188, 361)
        Me.CB_9AM.Name = "CB_9AM"
        Me.CB_9AM.Size = New System.Drawing.Size(51, 17)
        Me.CB_9AM.TabIndex = 451
        Me.CB_9AM.Text = "9 AM"
        Me.CB_9AM.UseVisualStyleBackColor = True
        '
        'CB_8AM
        '
        Me.CB_8AM.AutoSize = True
        Me.CB_8AM.Location = New System.Drawing.Point(188, 337)
        Me.CB_8AM.Name = "CB_8AM"
        Me.CB_8AM.Size = New System.Drawing.Size(51, 17)
        Me.CB_8AM.TabIndex = 450
        Me.CB_8AM.Text = "8 AM"
        Me.CB_8AM.UseVisualStyleBackColor = True
        '
        'CB_7AM
        '
        Me.CB_7AM.AutoSize = True
        Me.CB_7AM.Location = New System.Drawing.Point(188, 313)
        Me.CB_7AM.Name = "CB_7AM"
        Me.CB_7AM.Size = New System.Drawing.Size(51, 17)
        Me.CB_7AM.TabIndex = 449
        Me.CB_7AM.Text = "7 AM"
        Me.CB_7AM.UseVisualStyleBackColor = True
        '
        'CB_6AM
        '
        Me.CB_6AM.AutoSize = True
        Me.CB_6AM.Location = New System.Drawing.Point(188, 289)
        Me.CB_6AM.Name = "CB_6AM"
        Me.CB_6AM.Size = New System.Drawing.Size(51, 17)
        Me.CB_6AM.TabIndex = 448
        Me.CB_6AM.Text = "6 AM"
        Me.CB_6AM.UseVisualStyleBackColor = True
        '
        'CB_5AM
        '
        Me.CB_5AM.AutoSize = True
        Me.CB_5AM.Location = New System.Drawing.Point(94, 409)
        Me.CB_5AM.Name = "CB_5AM"
        Me.CB_5AM.Size = New System.Drawing.Size(51, 17)
        Me.CB_5AM.TabIndex = 447
        Me.CB_5AM.Text = "5 AM"
        Me.CB_5AM.UseVisualStyleBackColor = True
        '
        'CB_4AM
        '
        Me.CB_4AM.AutoSize = True
        Me.CB_4AM.Location = New System.Drawing.Point(94, 385)
        Me.CB_4AM.Name = "CB_4AM"
        Me.CB_4AM.Size = New System.Drawing.Size(51, 17)
        Me.CB_4AM.TabIndex = 446
        Me.CB_4AM.Text = "4 AM"
        Me.CB_4AM.UseVisualStyleBackColor = True
        '
        'CB_3AM
        '
        Me.CB_3AM.AutoSize = True
        Me.CB_3AM.Location = New System.Drawing.Point(94, 361)
        Me.CB_3AM.Name = "CB_3AM"
        Me.CB_3AM.Size = New System.Drawing.Size(51, 17)
        Me.CB_3AM.TabIndex = 445
        Me.CB_3AM.Text = "3 AM"
        Me.CB_3AM.UseVisualStyleBackColor = True
        '
        'CB_2AM
        '
        Me.CB_2AM.AutoSize = True
        Me.CB_2AM.Location = New System.Drawing.Point(94, 337)
        Me.CB_2AM.Name = "CB_2AM"
        Me.CB_2AM.Size = New System.Drawing.Size(51, 17)
        Me.CB_2AM.TabIndex = 444
        Me.CB_2AM.Text = "2 AM"
        Me.CB_2AM.UseVisualStyleBackColor = True
        '
        'CB_1AM
        '
        Me.CB_1AM.AutoSize = True
        Me.CB_1AM.Location = New System.Drawing.Point(94, 313)
        Me.CB_1AM.Name = "CB_1AM"
        Me.CB_1AM.Size = New System.Drawing.Size(51, 17)
        Me.CB_1AM.TabIndex = 443
        Me.CB_1AM.Text = "1 AM"
        Me.CB_1AM.UseVisualStyleBackColor = True
        '
        'CB_Midnight
        '
        Me.CB_Midnight.AutoSize = True
        Me.CB_Midnight.Location = New System.Drawing.Point(94, 289)
        Me.CB_Midnight.Name = "CB_Midnight"
        Me.CB_Midnight.Size = New System.Drawing.Size(66, 17)
        Me.CB_Midnight.TabIndex = 442
        Me.CB_Midnight.Text = "Midnight"
        Me.CB_Midnight.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(390, 260)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(210, 13)
        Me.Label20.TabIndex = 441
        Me.Label20.Text = "-- Click the arrows to copy between months"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(170, 19)
        Me.Label38.TabIndex = 440
        Me.Label38.Text = "Custom Water Usage"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(631, 210)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(52, 13)
        Me.Label44.TabIndex = 437
        Me.Label44.Text = "gal. / day"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(631, 183)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(52, 13)
        Me.Label43.TabIndex = 436
        Me.Label43.Text = "gal. / day"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(631, 156)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(52, 13)
        Me.Label42.TabIndex = 435
        Me.Label42.Text = "gal. / day"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(631, 129)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(52, 13)
        Me.Label41.TabIndex = 434
        Me.Label41.Text = "gal. / day"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(631, 102)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(52, 13)
        Me.Label40.TabIndex = 433
        Me.Label40.Text = "gal. / day"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(631, 75)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(52, 13)
        Me.Label39.TabIndex = 432
        Me.Label39.Text = "gal. / day"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(631, 48)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(52, 13)
        Me.Label55.TabIndex = 431
        Me.Label55.Text = "gal. / day"
        '
        'NovtoDecBut
        '
        Me.NovtoDecBut.Location = New System.Drawing.Point(560, 233)
        Me.NovtoDecBut.Name = "NovtoDecBut"
        Me.NovtoDecBut.Size = New System.Drawing.Size(40, 23)
        Me.NovtoDecBut.TabIndex = 430
        Me.NovtoDecBut.Text = "--->"
        Me.NovtoDecBut.UseVisualStyleBackColor = True
        '
        'OcttoNovBut
        '
        Me.OcttoNovBut.Location = New System.Drawing.Point(514, 233)
        Me.OcttoNovBut.Name = "OcttoNovBut"
        Me.OcttoNovBut.Size = New System.Drawing.Size(40, 23)
        Me.OcttoNovBut.TabIndex = 429
        Me.OcttoNovBut.Text = "--->"
        Me.OcttoNovBut.UseVisualStyleBackColor = True
        '
        'SeptoOctBut
        '
        Me.SeptoOctBut.Location = New System.Drawing.Point(468, 233)
        Me.SeptoOctBut.Name = "SeptoOctBut"
        Me.SeptoOctBut.Size = New System.Drawing.Size(40, 23)
        Me.SeptoOctBut.TabIndex = 428
        Me.SeptoOctBut.Text = "--->"
        Me.SeptoOctBut.UseVisualStyleBackColor = True
        '
        'AugtoSepBut
        '
        Me.AugtoSepBut.Location = New System.Drawing.Point(422, 234)
        Me.AugtoSepBut.Name = "AugtoSepBut"
        Me.AugtoSepBut.Size = New System.Drawing.Size(40, 23)
        Me.AugtoSepBut.TabIndex = 427
        Me.AugtoSepBut.Text = "--->"
        Me.AugtoSepBut.UseVisualStyleBackColor = True
        '
        'JultoAugBut
        '
        Me.JultoAugBut.Location = New System.Drawing.Point(376, 234)
        Me.JultoAugBut.Name = "JultoAugBut"
        Me.JultoAugBut.Size = New System.Drawing.Size(40, 23)
        Me.JultoAugBut.TabIndex = 426
        Me.JultoAugBut.Text = "--->"
        Me.JultoAugBut.UseVisualStyleBackColor = True
        '
        'JuntoJulBut
        '
        Me.JuntoJulBut.Location = New System.Drawing.Point(330, 234)
        Me.JuntoJulBut.Name = "JuntoJulBut"
        Me.JuntoJulBut.Size = New System.Drawing.Size(40, 23)
        Me.JuntoJulBut.TabIndex = 425
        Me.JuntoJulBut.Text = "--->"
        Me.JuntoJulBut.UseVisualStyleBackColor = True
        '
        'MaytoJunBut
        '
        Me.MaytoJunBut.Location = New System.Drawing.Point(284, 234)
        Me.MaytoJunBut.Name = "MaytoJunBut"
        Me.MaytoJunBut.Size = New System.Drawing.Size(40, 23)
        Me.MaytoJunBut.TabIndex = 424
        Me.MaytoJunBut.Text = "--->"
        Me.MaytoJunBut.UseVisualStyleBackColor = True
        '
        'AprtoMayBut
        '
        Me.AprtoMayBut.Location = New System.Drawing.Point(238, 234)
        Me.AprtoMayBut.Name = "AprtoMayBut"
        Me.AprtoMayBut.Size = New System.Drawing.Size(40, 23)
        Me.AprtoMayBut.TabIndex = 423
        Me.AprtoMayBut.Text = "--->"
        Me.AprtoMayBut.UseVisualStyleBackColor = True
        '
        'MartoAprBut
        '
        Me.MartoAprBut.Location = New System.Drawing.Point(192, 234)
        Me.MartoAprBut.Name = "MartoAprBut"
        Me.MartoAprBut.Size = New System.Drawing.Size(40, 23)
        Me.MartoAprBut.TabIndex = 422
        Me.MartoAprBut.Text = "--->"
        Me.MartoAprBut.UseVisualStyleBackColor = True
        '
        'FebtoMarBut
        '
        Me.FebtoMarBut.Location = New System.Drawing.Point(146, 234)
        Me.FebtoMarBut.Name = "FebtoMarBut"
        Me.FebtoMarBut.Size = New System.Drawing.Size(40, 23)
        Me.FebtoMarBut.TabIndex = 421
        Me.FebtoMarBut.Text = "--->"
        Me.FebtoMarBut.UseVisualStyleBackColor = True
        '
        'JantoFebBut
        '
        Me.JantoFebBut.Location = New System.Drawing.Point(100, 234)
        Me.JantoFebBut.Name = "JantoFebBut"
        Me.JantoFebBut.Size = New System.Drawing.Size(40, 23)
        Me.JantoFebBut.TabIndex = 420
        Me.JantoFebBut.Text = "--->"
        Me.JantoFebBut.UseVisualStyleBackColor = True
        '
        'TB_Sat_Dec
        '
        Me.TB_Sat_Dec.Location = New System.Drawing.Point(585, 207)
        Me.TB_Sat_Dec.Name = "TB_Sat_Dec"
        Me.TB_Sat_Dec.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sat_Dec.TabIndex = 419
        '
        'TB_Fri_Dec
        '
        Me.TB_Fri_Dec.Location = New System.Drawing.Point(585, 180)
        Me.TB_Fri_Dec.Name = "TB_Fri_Dec"
        Me.TB_Fri_Dec.Size = New System.Drawing.Size(40, 20)
        Me.TB_Fri_Dec.TabIndex = 418
        '
        'TB_Thu_Dec
        '
        Me.TB_Thu_Dec.Location = New System.Drawing.Point(585, 153)
        Me.TB_Thu_Dec.Name = "TB_Thu_Dec"
        Me.TB_Thu_Dec.Size = New System.Drawing.Size(40, 20)
        Me.TB_Thu_Dec.TabIndex = 417
        '
        'TB_Wed_Dec
        '
        Me.TB_Wed_Dec.Location = New System.Drawing.Point(585, 126)
        Me.TB_Wed_Dec.Name = "TB_Wed_Dec"
        Me.TB_Wed_Dec.Size = New System.Drawing.Size(40, 20)
        Me.TB_Wed_Dec.TabIndex = 416
        '
        'TB_Tue_Dec
        '
        Me.TB_Tue_Dec.Location = New System.Drawing.Point(585, 99)
        Me.TB_Tue_Dec.Name = "TB_Tue_Dec"
        Me.TB_Tue_Dec.Size = New System.Drawing.Size(40, 20)
        Me.TB_Tue_Dec.TabIndex = 415
        '
        'TB_Mon_Dec
        '
        Me.TB_Mon_Dec.Location = New System.Drawing.Point(585, 72)
        Me.TB_Mon_Dec.Name = "TB_Mon_Dec"
        Me.TB_Mon_Dec.Size = New System.Drawing.Size(40, 20)
        Me.TB_Mon_Dec.TabIndex = 414
        '
        'TB_Sun_Dec
        '
        Me.TB_Sun_Dec.Location = New System.Drawing.Point(585, 45)
        Me.TB_Sun_Dec.Name = "TB_Sun_Dec"
        Me.TB_Sun_Dec.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sun_Dec.TabIndex = 413
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(591, 29)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(34, 13)
        Me.Label56.TabIndex = 412
        Me.Label56.Text = "Dec."
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(544, 30)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(34, 13)
        Me.Label57.TabIndex = 411
        Me.Label57.Text = "Nov."
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(502, 29)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(31, 13)
        Me.Label58.TabIndex = 410
        Me.Label58.Text = "Oct."
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(456, 30)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(33, 13)
        Me.Label59.TabIndex = 409
        Me.Label59.Text = "Sep."
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(409, 29)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(33, 13)
        Me.Label60.TabIndex = 408
        Me.Label60.Text = "Aug."
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(364, 30)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(27, 13)
        Me.Label61.TabIndex = 407
        Me.Label61.Text = "Jul."
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(314, 29)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(31, 13)
        Me.Label62.TabIndex = 406
        Me.Label62.Text = "Jun."
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(271, 30)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(30, 13)
        Me.Label63.TabIndex = 405
        Me.Label63.Text = "May"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(226, 29)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(30, 13)
        Me.Label64.TabIndex = 404
        Me.Label64.Text = "Apr."
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(180, 30)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(32, 13)
        Me.Label65.TabIndex = 403
        Me.Label65.Text = "Mar."
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(133, 30)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(32, 13)
        Me.Label66.TabIndex = 402
        Me.Label66.Text = "Feb."
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(76, 30)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(31, 13)
        Me.Label67.TabIndex = 401
        Me.Label67.Text = "Jan."
        '
        'TB_Sat_Nov
        '
        Me.TB_Sat_Nov.Location = New System.Drawing.Point(538, 207)
        Me.TB_Sat_Nov.Name = "TB_Sat_Nov"
        Me.TB_Sat_Nov.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sat_Nov.TabIndex = 400
        '
        'TB_Fri_Nov
        '
        Me.TB_Fri_Nov.Location = New System.Drawing.Point(538, 180)
        Me.TB_Fri_Nov.Name = "TB_Fri_Nov"
        Me.TB_Fri_Nov.Size = New System.Drawing.Size(40, 20)
        Me.TB_Fri_Nov.TabIndex = 399
        '
        'TB_Thu_Nov
        '
        Me.TB_Thu_Nov.Location = New System.Drawing.Point(538, 153)
        Me.TB_Thu_Nov.Name = "TB_Thu_Nov"
        Me.TB_Thu_Nov.Size = New System.Drawing.Size(40, 20)
        Me.TB_Thu_Nov.TabIndex = 398
        '
        'TB_Wed_Nov
        '
        Me.TB_Wed_Nov.Location = New System.Drawing.Point(538, 126)
        Me.TB_Wed_Nov.Name = "TB_Wed_Nov"
        Me.TB_Wed_Nov.Size = New System.Drawing.Size(40, 20)
        Me.TB_Wed_Nov.TabIndex = 397
        '
        'TB_Tue_Nov
        '
        Me.TB_Tue_Nov.Location = New System.Drawing.Point(538, 99)
        Me.TB_Tue_Nov.Name = "TB_Tue_Nov"
        Me.TB_Tue_Nov.Size = New System.Drawing.Size(40, 20)
        Me.TB_Tue_Nov.TabIndex = 396
        '
        'TB_Mon_Nov
        '
        Me.TB_Mon_Nov.Location = New System.Drawing.Point(538, 72)
        Me.TB_Mon_Nov.Name = "TB_Mon_Nov"
        Me.TB_Mon_Nov.Size = New System.Drawing.Size(40, 20)
        Me.TB_Mon_Nov.TabIndex = 395
        '
        'TB_Sun_Nov
        '
        Me.TB_Sun_Nov.Location = New System.Drawing.Point(538, 45)
        Me.TB_Sun_Nov.Name = "TB_Sun_Nov"
        Me.TB_Sun_Nov.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sun_Nov.TabIndex = 394
        '
        'TB_Sat_Oct
        '
        Me.TB_Sat_Oct.Location = New System.Drawing.Point(492, 207)
        Me.TB_Sat_Oct.Name = "TB_Sat_Oct"
        Me.TB_Sat_Oct.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sat_Oct.TabIndex = 393
        '
        'TB_Fri_Oct
        '
        Me.TB_Fri_Oct.Location = New System.Drawing.Point(492, 180)
        Me.TB_Fri_Oct.Name = "TB_Fri_Oct"
        Me.TB_Fri_Oct.Size = New System.Drawing.Size(40, 20)
        Me.TB_Fri_Oct.TabIndex = 392
        '
        'TB_Thu_Oct
        '
        Me.TB_Thu_Oct.Location = New System.Drawing.Point(492, 153)
        Me.TB_Thu_Oct.Name = "TB_Thu_Oct"
        Me.TB_Thu_Oct.Size = New System.Drawing.Size(40, 20)
        Me.TB_Thu_Oct.TabIndex = 391
        '
        'TB_Wed_Oct
        '
        Me.TB_Wed_Oct.Location = New System.Drawing.Point(492, 126)
        Me.TB_Wed_Oct.Name = "TB_Wed_Oct"
        Me.TB_Wed_Oct.Size = New System.Drawing.Size(40, 20)
        Me.TB_Wed_Oct.TabIndex = 390
        '
        'TB_Tue_Oct
        '
        Me.TB_Tue_Oct.Location = New System.Drawing.Point(492, 99)
        Me.TB_Tue_Oct.Name = "TB_Tue_Oct"
        Me.TB_Tue_Oct.Size = New System.Drawing.Size(40, 20)
        Me.TB_Tue_Oct.TabIndex = 389
        '
        'TB_Mon_Oct
        '
        Me.TB_Mon_Oct.Location = New System.Drawing.Point(492, 72)
        Me.TB_Mon_Oct.Name = "TB_Mon_Oct"
        Me.TB_Mon_Oct.Size = New System.Drawing.Size(40, 20)
        Me.TB_Mon_Oct.TabIndex = 388
        '
        'TB_Sun_Oct
        '
        Me.TB_Sun_Oct.Location = New System.Drawing.Point(492, 45)
        Me.TB_Sun_Oct.Name = "TB_Sun_Oct"
        Me.TB_Sun_Oct.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sun_Oct.TabIndex = 387
        '
        'TB_Sat_Sep
        '
        Me.TB_Sat_Sep.Location = New System.Drawing.Point(446, 208)
        Me.TB_Sat_Sep.Name = "TB_Sat_Sep"
        Me.TB_Sat_Sep.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sat_Sep.TabIndex = 386
        '
        'TB_Fri_Sep
        '
        Me.TB_Fri_Sep.Location = New System.Drawing.Point(446, 181)
        Me.TB_Fri_Sep.Name = "TB_Fri_Sep"
        Me.TB_Fri_Sep.Size = New System.Drawing.Size(40, 20)
        Me.TB_Fri_Sep.TabIndex = 385
        '
        'TB_Thu_Sep
        '
        Me.TB_Thu_Sep.Location = New System.Drawing.Point(446, 154)
        Me.TB_Thu_Sep.Name = "TB_Thu_Sep"
        Me.TB_Thu_Sep.Size = New System.Drawing.Size(40, 20)
        Me.TB_Thu_Sep.TabIndex = 384
        '
        'TB_Wed_Sep
        '
        Me.TB_Wed_Sep.Location = New System.Drawing.Point(446, 127)
        Me.TB_Wed_Sep.Name = "TB_Wed_Sep"
        Me.TB_Wed_Sep.Size = New System.Drawing.Size(40, 20)
        Me.TB_Wed_Sep.TabIndex = 383
        '
        'TB_Tue_Sep
        '
        Me.TB_Tue_Sep.Location = New System.Drawing.Point(446, 100)
        Me.TB_Tue_Sep.Name = "TB_Tue_Sep"
        Me.TB_Tue_Sep.Size = New System.Drawing.Size(40, 20)
        Me.TB_Tue_Sep.TabIndex = 382
        '
        'TB_Mon_Sep
        '
        Me.TB_Mon_Sep.Location = New System.Drawing.Point(446, 73)
        Me.TB_Mon_Sep.Name = "TB_Mon_Sep"
        Me.TB_Mon_Sep.Size = New System.Drawing.Size(40, 20)
        Me.TB_Mon_Sep.TabIndex = 381
        '
        'TB_Sun_Sep
        '
        Me.TB_Sun_Sep.Location = New System.Drawing.Point(446, 46)
        Me.TB_Sun_Sep.Name = "TB_Sun_Sep"
        Me.TB_Sun_Sep.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sun_Sep.TabIndex = 380
        '
        'TB_Sat_Aug
        '
        Me.TB_Sat_Aug.Location = New System.Drawing.Point(400, 208)
        Me.TB_Sat_Aug.Name = "TB_Sat_Aug"
        Me.TB_Sat_Aug.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sat_Aug.TabIndex = 379
        '
        'TB_Fri_Aug
        '
        Me.TB_Fri_Aug.Location = New System.Drawing.Point(400, 181)
        Me.TB_Fri_Aug.Name = "TB_Fri_Aug"
        Me.TB_Fri_Aug.Size = New System.Drawing.Size(40, 20)
        Me.TB_Fri_Aug.TabIndex = 378
        '
        'TB_Thu_Aug
        '
        Me.TB_Thu_Aug.Location = New System.Drawing.Point(400, 154)
        Me.TB_Thu_Aug.Name = "TB_Thu_Aug"
        Me.TB_Thu_Aug.Size = New System.Drawing.Size(40, 20)
        Me.TB_Thu_Aug.TabIndex = 377
        '
        'TB_Wed_Aug
        '
        Me.TB_Wed_Aug.Location = New System.Drawing.Point(400, 127)
        Me.TB_Wed_Aug.Name = "TB_Wed_Aug"
        Me.TB_Wed_Aug.Size = New System.Drawing.Size(40, 20)
        Me.TB_Wed_Aug.TabIndex = 376
        '
        'TB_Tue_Aug
        '
        Me.TB_Tue_Aug.Location = New System.Drawing.Point(400, 100)
        Me.TB_Tue_Aug.Name = "TB_Tue_Aug"
        Me.TB_Tue_Aug.Size = New System.Drawing.Size(40, 20)
        Me.TB_Tue_Aug.TabIndex = 375
        '
        'TB_Mon_Aug
        '
        Me.TB_Mon_Aug.Location = New System.Drawing.Point(400, 73)
        Me.TB_Mon_Aug.Name = "TB_Mon_Aug"
        Me.TB_Mon_Aug.Size = New System.Drawing.Size(40, 20)
        Me.TB_Mon_Aug.TabIndex = 374
        '
        'TB_Sun_Aug
        '
        Me.TB_Sun_Aug.Location = New System.Drawing.Point(400, 46)
        Me.TB_Sun_Aug.Name = "TB_Sun_Aug"
        Me.TB_Sun_Aug.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sun_Aug.TabIndex = 373
        '
        'TB_Sat_Jul
        '
        Me.TB_Sat_Jul.Location = New System.Drawing.Point(354, 208)
        Me.TB_Sat_Jul.Name = "TB_Sat_Jul"
        Me.TB_Sat_Jul.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sat_Jul.TabIndex = 372
        '
        'TB_Fri_Jul
        '
        Me.TB_Fri_Jul.Location = New System.Drawing.Point(354, 181)
        Me.TB_Fri_Jul.Name = "TB_Fri_Jul"
        Me.TB_Fri_Jul.Size = New System.Drawing.Size(40, 20)
        Me.TB_Fri_Jul.TabIndex = 371
        '
        'TB_Thu_Jul
        '
        Me.TB_Thu_Jul.Location = New System.Drawing.Point(354, 154)
        Me.TB_Thu_Jul.Name = "TB_Thu_Jul"
        Me.TB_Thu_Jul.Size = New System.Drawing.Size(40, 20)
        Me.TB_Thu_Jul.TabIndex = 370
        '
        'TB_Wed_Jul
        '
        Me.TB_Wed_Jul.Location = New System.Drawing.Point(354, 127)
        Me.TB_Wed_Jul.Name = "TB_Wed_Jul"
        Me.TB_Wed_Jul.Size = New System.Drawing.Size(40, 20)
        Me.TB_Wed_Jul.TabIndex = 369
        '
        'TB_Tue_Jul
        '
        Me.TB_Tue_Jul.Location = New System.Drawing.Point(354, 100)
        Me.TB_Tue_Jul.Name = "TB_Tue_Jul"
        Me.TB_Tue_Jul.Size = New System.Drawing.Size(40, 20)
        Me.TB_Tue_Jul.TabIndex = 368
        '
        'TB_Mon_Jul
        '
        Me.TB_Mon_Jul.Location = New System.Drawing.Point(354, 73)
        Me.TB_Mon_Jul.Name = "TB_Mon_Jul"
        Me.TB_Mon_Jul.Size = New System.Drawing.Size(40, 20)
        Me.TB_Mon_Jul.TabIndex = 367
        '
        'TB_Sun_Jul
        '
        Me.TB_Sun_Jul.Location = New System.Drawing.Point(354, 46)
        Me.TB_Sun_Jul.Name = "TB_Sun_Jul"
        Me.TB_Sun_Jul.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sun_Jul.TabIndex = 366
        '
        'TB_Sat_Jun
        '
        Me.TB_Sat_Jun.Location = New System.Drawing.Point(308, 208)
        Me.TB_Sat_Jun.Name = "TB_Sat_Jun"
        Me.TB_Sat_Jun.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sat_Jun.TabIndex = 365
        '
        'TB_Fri_Jun
        '
        Me.TB_Fri_Jun.Location = New System.Drawing.Point(308, 181)
        Me.TB_Fri_Jun.Name = "TB_Fri_Jun"
        Me.TB_Fri_Jun.Size = New System.Drawing.Size(40, 20)
        Me.TB_Fri_Jun.TabIndex = 364
        '
        'TB_Thu_Jun
        '
        Me.TB_Thu_Jun.Location = New System.Drawing.Point(308, 154)
        Me.TB_Thu_Jun.Name = "TB_Thu_Jun"
        Me.TB_Thu_Jun.Size = New System.Drawing.Size(40, 20)
        Me.TB_Thu_Jun.TabIndex = 363
        '
        'TB_Wed_Jun
        '
        Me.TB_Wed_Jun.Location = New System.Drawing.Point(308, 127)
        Me.TB_Wed_Jun.Name = "TB_Wed_Jun"
        Me.TB_Wed_Jun.Size = New System.Drawing.Size(40, 20)
        Me.TB_Wed_Jun.TabIndex = 362
        '
        'TB_Tue_Jun
        '
        Me.TB_Tue_Jun.Location = New System.Drawing.Point(308, 100)
        Me.TB_Tue_Jun.Name = "TB_Tue_Jun"
        Me.TB_Tue_Jun.Size = New System.Drawing.Size(40, 20)
        Me.TB_Tue_Jun.TabIndex = 361
        '
        'TB_Mon_Jun
        '
        Me.TB_Mon_Jun.Location = New System.Drawing.Point(308, 73)
        Me.TB_Mon_Jun.Name = "TB_Mon_Jun"
        Me.TB_Mon_Jun.Size = New System.Drawing.Size(40, 20)
        Me.TB_Mon_Jun.TabIndex = 360
        '
        'TB_Sun_Jun
        '
        Me.TB_Sun_Jun.Location = New System.Drawing.Point(308, 46)
        Me.TB_Sun_Jun.Name = "TB_Sun_Jun"
        Me.TB_Sun_Jun.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sun_Jun.TabIndex = 359
        '
        'TB_Sat_May
        '
        Me.TB_Sat_May.Location = New System.Drawing.Point(262, 208)
        Me.TB_Sat_May.Name = "TB_Sat_May"
        Me.TB_Sat_May.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sat_May.TabIndex = 358
        '
        'TB_Fri_May
        '
        Me.TB_Fri_May.Location = New System.Drawing.Point(262, 181)
        Me.TB_Fri_May.Name = "TB_Fri_May"
        Me.TB_Fri_May.Size = New System.Drawing.Size(40, 20)
        Me.TB_Fri_May.TabIndex = 357
        '
        'TB_Thu_May
        '
        Me.TB_Thu_May.Location = New System.Drawing.Point(262, 154)
        Me.TB_Thu_May.Name = "TB_Thu_May"
        Me.TB_Thu_May.Size = New System.Drawing.Size(40, 20)
        Me.TB_Thu_May.TabIndex = 356
        '
        'TB_Wed_May
        '
        Me.TB_Wed_May.Location = New System.Drawing.Point(262, 127)
        Me.TB_Wed_May.Name = "TB_Wed_May"
        Me.TB_Wed_May.Size = New System.Drawing.Size(40, 20)
        Me.TB_Wed_May.TabIndex = 355
        '
        'TB_Tue_May
        '
        Me.TB_Tue_May.Location = New System.Drawing.Point(262, 100)
        Me.TB_Tue_May.Name = "TB_Tue_May"
        Me.TB_Tue_May.Size = New System.Drawing.Size(40, 20)
        Me.TB_Tue_May.TabIndex = 354
        '
        'TB_Mon_May
        '
        Me.TB_Mon_May.Location = New System.Drawing.Point(262, 73)
        Me.TB_Mon_May.Name = "TB_Mon_May"
        Me.TB_Mon_May.Size = New System.Drawing.Size(40, 20)
        Me.TB_Mon_May.TabIndex = 353
        '
        'TB_Sun_May
        '
        Me.TB_Sun_May.Location = New System.Drawing.Point(262, 46)
        Me.TB_Sun_May.Name = "TB_Sun_May"
        Me.TB_Sun_May.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sun_May.TabIndex = 352
        '
        'TB_Sat_Apr
        '
        Me.TB_Sat_Apr.Location = New System.Drawing.Point(216, 208)
        Me.TB_Sat_Apr.Name = "TB_Sat_Apr"
        Me.TB_Sat_Apr.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sat_Apr.TabIndex = 351
        '
        'TB_Fri_Apr
        '
        Me.TB_Fri_Apr.Location = New System.Drawing.Point(216, 181)
        Me.TB_Fri_Apr.Name = "TB_Fri_Apr"
        Me.TB_Fri_Apr.Size = New System.Drawing.Size(40, 20)
        Me.TB_Fri_Apr.TabIndex = 350
        '
        'TB_Thu_Apr
        '
        Me.TB_Thu_Apr.Location = New System.Drawing.Point(216, 154)
        Me.TB_Thu_Apr.Name = "TB_Thu_Apr"
        Me.TB_Thu_Apr.Size = New System.Drawing.Size(40, 20)
        Me.TB_Thu_Apr.TabIndex = 349
        '
        'TB_Wed_Apr
        '
        Me.TB_Wed_Apr.Location = New System.Drawing.Point(216, 127)
        Me.TB_Wed_Apr.Name = "TB_Wed_Apr"
        Me.TB_Wed_Apr.Size = New System.Drawing.Size(40, 20)
        Me.TB_Wed_Apr.TabIndex = 348
        '
        'TB_Tue_Apr
        '
        Me.TB_Tue_Apr.Location = New System.Drawing.Point(216, 100)
        Me.TB_Tue_Apr.Name = "TB_Tue_Apr"
        Me.TB_Tue_Apr.Size = New System.Drawing.Size(40, 20)
        Me.TB_Tue_Apr.TabIndex = 347
        '
        'TB_Mon_Apr
        '
        Me.TB_Mon_Apr.Location = New System.Drawing.Point(216, 73)
        Me.TB_Mon_Apr.Name = "TB_Mon_Apr"
        Me.TB_Mon_Apr.Size = New System.Drawing.Size(40, 20)
        Me.TB_Mon_Apr.TabIndex = 346
        '
        'TB_Sun_Apr
        '
        Me.TB_Sun_Apr.Location = New System.Drawing.Point(216, 46)
        Me.TB_Sun_Apr.Name = "TB_Sun_Apr"
        Me.TB_Sun_Apr.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sun_Apr.TabIndex = 345
        '
        'TB_Sat_Mar
        '
        Me.TB_Sat_Mar.Location = New System.Drawing.Point(170, 208)
        Me.TB_Sat_Mar.Name = "TB_Sat_Mar"
        Me.TB_Sat_Mar.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sat_Mar.TabIndex = 344
        '
        'TB_Fri_Mar
        '
        Me.TB_Fri_Mar.Location = New System.Drawing.Point(170, 181)
        Me.TB_Fri_Mar.Name = "TB_Fri_Mar"
        Me.TB_Fri_Mar.Size = New System.Drawing.Size(40, 20)
        Me.TB_Fri_Mar.TabIndex = 343
        '
        'TB_Thu_Mar
        '
        Me.TB_Thu_Mar.Location = New System.Drawing.Point(170, 154)
        Me.TB_Thu_Mar.Name = "TB_Thu_Mar"
        Me.TB_Thu_Mar.Size = New System.Drawing.Size(40, 20)
        Me.TB_Thu_Mar.TabIndex = 342
        '
        'TB_Wed_Mar
        '
        Me.TB_Wed_Mar.Location = New System.Drawing.Point(170, 127)
        Me.TB_Wed_Mar.Name = "TB_Wed_Mar"
        Me.TB_Wed_Mar.Size = New System.Drawing.Size(40, 20)
        Me.TB_Wed_Mar.TabIndex = 341
        '
        'TB_Tue_Mar
        '
        Me.TB_Tue_Mar.Location = New System.Drawing.Point(170, 100)
        Me.TB_Tue_Mar.Name = "TB_Tue_Mar"
        Me.TB_Tue_Mar.Size = New System.Drawing.Size(40, 20)
        Me.TB_Tue_Mar.TabIndex = 340
        '
        'TB_Mon_Mar
        '
        Me.TB_Mon_Mar.Location = New System.Drawing.Point(170, 73)
        Me.TB_Mon_Mar.Name = "TB_Mon_Mar"
        Me.TB_Mon_Mar.Size = New System.Drawing.Size(40, 20)
        Me.TB_Mon_Mar.TabIndex = 339
        '
        'TB_Sun_Mar
        '
        Me.TB_Sun_Mar.Location = New System.Drawing.Point(170, 46)
        Me.TB_Sun_Mar.Name = "TB_Sun_Mar"
        Me.TB_Sun_Mar.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sun_Mar.TabIndex = 338
        '
        'TB_Sat_Feb
        '
        Me.TB_Sat_Feb.Location = New System.Drawing.Point(125, 208)
        Me.TB_Sat_Feb.Name = "TB_Sat_Feb"
        Me.TB_Sat_Feb.Size = New System.Drawing.Size(39, 20)
        Me.TB_Sat_Feb.TabIndex = 337
        '
        'TB_Fri_Feb
        '
        Me.TB_Fri_Feb.Location = New System.Drawing.Point(125, 181)
        Me.TB_Fri_Feb.Name = "TB_Fri_Feb"
        Me.TB_Fri_Feb.Size = New System.Drawing.Size(39, 20)
        Me.TB_Fri_Feb.TabIndex = 336
        '
        'TB_Thu_Feb
        '
        Me.TB_Thu_Feb.Location = New System.Drawing.Point(125, 154)
        Me.TB_Thu_Feb.Name = "TB_Thu_Feb"
        Me.TB_Thu_Feb.Size = New System.Drawing.Size(39, 20)
        Me.TB_Thu_Feb.TabIndex = 335
        '
        'TB_Wed_Feb
        '
        Me.TB_Wed_Feb.Location = New System.Drawing.Point(125, 127)
        Me.TB_Wed_Feb.Name = "TB_Wed_Feb"
        Me.TB_Wed_Feb.Size = New System.Drawing.Size(39, 20)
        Me.TB_Wed_Feb.TabIndex = 334
        '
        'TB_Tue_Feb
        '
        Me.TB_Tue_Feb.Location = New System.Drawing.Point(125, 100)
        Me.TB_Tue_Feb.Name = "TB_Tue_Feb"
        Me.TB_Tue_Feb.Size = New System.Drawing.Size(39, 20)
        Me.TB_Tue_Feb.TabIndex = 333
        '
        'TB_Mon_Feb
        '
        Me.TB_Mon_Feb.Location = New System.Drawing.Point(125, 73)
        Me.TB_Mon_Feb.Name = "TB_Mon_Feb"
        Me.TB_Mon_Feb.Size = New System.Drawing.Size(39, 20)
        Me.TB_Mon_Feb.TabIndex = 332
        '
        'TB_Sun_Feb
        '
        Me.TB_Sun_Feb.Location = New System.Drawing.Point(125, 46)
        Me.TB_Sun_Feb.Name = "TB_Sun_Feb"
        Me.TB_Sun_Feb.Size = New System.Drawing.Size(39, 20)
        Me.TB_Sun_Feb.TabIndex = 331
        '
        'TB_Sat_Jan
        '
        Me.TB_Sat_Jan.Location = New System.Drawing.Point(79, 208)
        Me.TB_Sat_Jan.Name = "TB_Sat_Jan"
        Me.TB_Sat_Jan.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sat_Jan.TabIndex = 330
        '
        'TB_Fri_Jan
        '
        Me.TB_Fri_Jan.Location = New System.Drawing.Point(79, 181)
        Me.TB_Fri_Jan.Name = "TB_Fri_Jan"
        Me.TB_Fri_Jan.Size = New System.Drawing.Size(40, 20)
        Me.TB_Fri_Jan.TabIndex = 329
        '
        'TB_Thu_Jan
        '
        Me.TB_Thu_Jan.Location = New System.Drawing.Point(79, 154)
        Me.TB_Thu_Jan.Name = "TB_Thu_Jan"
        Me.TB_Thu_Jan.Size = New System.Drawing.Size(40, 20)
        Me.TB_Thu_Jan.TabIndex = 328
        '
        'TB_Wed_Jan
        '
        Me.TB_Wed_Jan.Location = New System.Drawing.Point(79, 127)
        Me.TB_Wed_Jan.Name = "TB_Wed_Jan"
        Me.TB_Wed_Jan.Size = New System.Drawing.Size(40, 20)
        Me.TB_Wed_Jan.TabIndex = 327
        '
        'TB_Tue_Jan
        '
        Me.TB_Tue_Jan.Location = New System.Drawing.Point(79, 100)
        Me.TB_Tue_Jan.Name = "TB_Tue_Jan"
        Me.TB_Tue_Jan.Size = New System.Drawing.Size(40, 20)
        Me.TB_Tue_Jan.TabIndex = 326
        '
        'TB_Mon_Jan
        '
        Me.TB_Mon_Jan.Location = New System.Drawing.Point(79, 73)
        Me.TB_Mon_Jan.Name = "TB_Mon_Jan"
        Me.TB_Mon_Jan.Size = New System.Drawing.Size(40, 20)
        Me.TB_Mon_Jan.TabIndex = 325
        '
        'TB_Sun_Jan
        '
        Me.TB_Sun_Jan.Location = New System.Drawing.Point(79, 46)
        Me.TB_Sun_Jan.Name = "TB_Sun_Jan"
        Me.TB_Sun_Jan.Size = New System.Drawing.Size(40, 20)
        Me.TB_Sun_Jan.TabIndex = 324
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(15, 216)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(57, 13)
        Me.Label68.TabIndex = 323
        Me.Label68.Text = "Saturday"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(31, 189)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(41, 13)
        Me.Label69.TabIndex = 322
        Me.Label69.Text = "Friday"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(13, 162)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(59, 13)
        Me.Label70.TabIndex = 321
        Me.Label70.Text = "Thursday"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(-1, 135)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(73, 13)
        Me.Label71.TabIndex = 320
        Me.Label71.Text = "Wednesday"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(17, 108)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(55, 13)
        Me.Label72.TabIndex = 319
        Me.Label72.Text = "Tuesday"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(21, 81)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(51, 13)
        Me.Label73.TabIndex = 318
        Me.Label73.Text = "Monday"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(23, 54)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(49, 13)
        Me.Label74.TabIndex = 317
        Me.Label74.Text = "Sunday"
        '
        'TabIrrigation
        '
        Me.TabIrrigation.Controls.Add(Me.BUT_PETFilename)
        Me.TabIrrigation.Controls.Add(Me.Label90)
        Me.TabIrrigation.Controls.Add(Me.But_NovtoDecIrr)
        Me.TabIrrigation.Controls.Add(Me.But_OcttoNovIrr)
        Me.TabIrrigation.Controls.Add(Me.But_SeptoOctIrr)
        Me.TabIrrigation.Controls.Add(Me.But_AugtoSepIrr)
        Me.TabIrrigation.Controls.Add(Me.But_JultoAugIrr)
        Me.TabIrrigation.Controls.Add(Me.But_JuntoJulIrr)
        Me.TabIrrigation.Controls.Add(Me.But_MaytoJunIrr)
        Me.TabIrrigation.Controls.Add(Me.But_AprtoMayIrr)
        Me.TabIrrigation.Controls.Add(Me.But_MartoAprIrr)
        Me.TabIrrigation.Controls.Add(Me.But_FebtoMarIrr)
        Me.TabIrrigation.Controls.Add(Me.But_JantoFebIrr)
        Me.TabIrrigation.Controls.Add(Me.Label75)
        Me.TabIrrigation.Controls.Add(Me.Label76)
        Me.TabIrrigation.Controls.Add(Me.Label77)
        Me.TabIrrigation.Controls.Add(Me.Label78)
        Me.TabIrrigation.Controls.Add(Me.Label79)
        Me.TabIrrigation.Controls.Add(Me.Label80)
        Me.TabIrrigation.Controls.Add(Me.Label81)
        Me.TabIrrigation.Controls.Add(Me.Label82)
        Me.TabIrrigation.Controls.Add(Me.Label83)
        Me.TabIrrigation.Controls.Add(Me.Label84)
        Me.TabIrrigation.Controls.Add(Me.Label85)
        Me.TabIrrigation.Controls.Add(Me.Label86)
        Me.TabIrrigation.Controls.Add(Me.Label87)
        Me.TabIrrigation.Controls.Add(Me.TB_Dec_PET)
        Me.TabIrrigation.Controls.Add(Me.TB_Nov_PET)
        Me.TabIrrigation.Controls.Add(Me.TB_Oct_PET)
        Me.TabIrrigation.Controls.Add(Me.TB_Sep_PET)
        Me.TabIrrigation.Controls.Add(Me.TB_Aug_PET)
        Me.TabIrrigation.Controls.Add(Me.TB_Jul_PET)
        Me.TabIrrigation.Controls.Add(Me.TB_Jun_PET)
        Me.TabIrrigation.Controls.Add(Me.TB_May_PET)
        Me.TabIrrigation.Controls.Add(Me.TB_Apr_PET)
        Me.TabIrrigation.Controls.Add(Me.TB_Mar_PET)
        Me.TabIrrigation.Controls.Add(Me.TB_Feb_PET)
        Me.TabIrrigation.Controls.Add(Me.TB_Jan_PET)
        Me.TabIrrigation.Controls.Add(Me.Label88)
        Me.TabIrrigation.Controls.Add(Me.Label89)
        Me.TabIrrigation.Controls.Add(Me.TB_Irr_Eff)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_Dec)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_Nov)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_Oct)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_Sep)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_Aug)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_Jul)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_Jun)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_May)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_Apr)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_Mar)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_Feb)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_Jan)
        Me.TabIrrigation.Controls.Add(Me.Label91)
        Me.TabIrrigation.Controls.Add(Me.CB_Crop)
        Me.TabIrrigation.Controls.Add(Me.Label92)
        Me.TabIrrigation.Controls.Add(Me.TB_AllowableDepletion)
        Me.TabIrrigation.Controls.Add(Me.Label93)
        Me.TabIrrigation.Controls.Add(Me.CB_SoilTexture)
        Me.TabIrrigation.Controls.Add(Me.Label94)
        Me.TabIrrigation.Controls.Add(Me.TB_PlantAvailWater)
        Me.TabIrrigation.Controls.Add(Me.Label95)
        Me.TabIrrigation.Controls.Add(Me.TB_RootDepth)
        Me.TabIrrigation.Controls.Add(Me.Label96)
        Me.TabIrrigation.Controls.Add(Me.TB_IrrigatedArea)
        Me.TabIrrigation.Controls.Add(Me.Label97)
        Me.TabIrrigation.Controls.Add(Me.CB_Irr_Sys)
        Me.TabIrrigation.Location = New System.Drawing.Point(4, 22)
        Me.TabIrrigation.Name = "TabIrrigation"
        Me.TabIrrigation.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIrrigation.Size = New System.Drawing.Size(690, 466)
        Me.TabIrrigation.TabIndex = 3
        Me.TabIrrigation.Text = "Irrigation"
        Me.TabIrrigation.UseVisualStyleBackColor = True
        '
        'BUT_PETFilename
        '
        Me.BUT_PETFilename.Location = New System.Drawing.Point(509, 100)
        Me.BUT_PETFilename.Name = "BUT_PETFilename"
        Me.BUT_PETFilename.Size = New System.Drawing.Size(98, 23)
        Me.BUT_PETFilename.TabIndex = 443
        Me.BUT_PETFilename.Text = "Load PET Data"
        Me.BUT_PETFilename.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(6, 3)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(162, 19)
        Me.Label90.TabIndex = 441
        Me.Label90.Text = "Irrigation Estimation"
        '
        'But_NovtoDecIrr
        '
        Me.But_NovtoDecIrr.Location = New System.Drawing.Point(371, 126)
        Me.But_NovtoDecIrr.Name = "But_NovtoDecIrr"
        Me.But_NovtoDecIrr.Size = New System.Drawing.Size(25, 20)
        Me.But_NovtoDecIrr.TabIndex = 335
        Me.But_NovtoDecIrr.Text = "->"
        Me.But_NovtoDecIrr.UseVisualStyleBackColor = True
        '
        'But_OcttoNovIrr
        '
        Me.But_OcttoNovIrr.Location = New System.Drawing.Point(293, 125)
        Me.But_OcttoNovIrr.Name = "But_OcttoNovIrr"
        Me.But_OcttoNovIrr.Size = New System.Drawing.Size(25, 20)
        Me.But_OcttoNovIrr.TabIndex = 334
        Me.But_OcttoNovIrr.Text = "->"
        Me.But_OcttoNovIrr.UseVisualStyleBackColor = True
        '
        'But_SeptoOctIrr
        '
        Me.But_SeptoOctIrr.Location = New System.Drawing.Point(214, 125)
        Me.But_SeptoOctIrr.Name = "But_SeptoOctIrr"
        Me.But_SeptoOctIrr.Size = New System.Drawing.Size(25, 20)
        Me.But_SeptoOctIrr.TabIndex = 333
        Me.But_SeptoOctIrr.Text = "->"
        Me.But_SeptoOctIrr.UseVisualStyleBackColor = True
        '
        'But_AugtoSepIrr
        '
        Me.But_AugtoSepIrr.Location = New System.Drawing.Point(136, 125)
        Me.But_AugtoSepIrr.Name = "But_AugtoSepIrr"
        Me.But_AugtoSepIrr.Size = New System.Drawing.Size(25, 20)
        Me.But_AugtoSepIrr.TabIndex = 332
        Me.But_AugtoSepIrr.Text = "->"
        Me.But_AugtoSepIrr.UseVisualStyleBackColor = True
        '
        'But_JultoAugIrr
        '
        Me.But_JultoAugIrr.Location = New System.Drawing.Point(58, 126)
        Me.But_JultoAugIrr.Name = "But_JultoAugIrr"
        Me.But_JultoAugIrr.Size = New System.Drawing.Size(25, 20)
        Me.But_JultoAugIrr.TabIndex = 331
        Me.But_JultoAugIrr.Text = "->"
        Me.But_JultoAugIrr.UseVisualStyleBackColor = True
        '
        'But_JuntoJulIrr
        '
        Me.But_JuntoJulIrr.Location = New System.Drawing.Point(448, 80)
        Me.But_JuntoJulIrr.Name = "But_JuntoJulIrr"
        Me.But_JuntoJulIrr.Size = New System.Drawing.Size(25, 20)
        Me.But_JuntoJulIrr.TabIndex = 330
        Me.But_JuntoJulIrr.Text = "->"
        Me.But_JuntoJulIrr.UseVisualStyleBackColor = True
        '
        'But_MaytoJunIrr
        '
        Me.But_MaytoJunIrr.Location = New System.Drawing.Point(371, 80)
        Me.But_MaytoJunIrr.Name = "But_MaytoJunIrr"
        Me.But_MaytoJunIrr.Size = New System.Drawing.Size(25, 20)
        Me.But_MaytoJunIrr.TabIndex = 329
        Me.But_MaytoJunIrr.Text = "->"
        Me.But_MaytoJunIrr.UseVisualStyleBackColor = True
        '
        'But_AprtoMayIrr
        '
        Me.But_AprtoMayIrr.Location = New System.Drawing.Point(292, 80)
        Me.But_AprtoMayIrr.Name = "But_AprtoMayIrr"
        Me.But_AprtoMayIrr.Size = New System.Drawing.Size(25, 20)
        Me.But_AprtoMayIrr.TabIndex = 328
        Me.But_AprtoMayIrr.Text = "->"
        Me.But_AprtoMayIrr.UseVisualStyleBackColor = True
        '
        'But_MartoAprIrr
        '
        Me.But_MartoAprIrr.Location = New System.Drawing.Point(213, 80)
        Me.But_MartoAprIrr.Name = "But_MartoAprIrr"
        Me.But_MartoAprIrr.Size = New System.Drawing.Size(25, 20)
        Me.But_MartoAprIrr.TabIndex = 327
        Me.But_MartoAprIrr.Text = "->"
        Me.But_MartoAprIrr.UseVisualStyleBackColor = True
        '
        'But_FebtoMarIrr
        '
        Me.But_FebtoMarIrr.Location = New System.Drawing.Point(137, 80)
        Me.But_FebtoMarIrr.Name = "But_FebtoMarIrr"
        Me.But_FebtoMarIrr.Size = New System.Drawing.Size(25, 20)
        Me.But_FebtoMarIrr.TabIndex = 326
        Me.But_FebtoMarIrr.Text = "->"
        Me.But_FebtoMarIrr.UseVisualStyleBackColor = True
        '
        'But_JantoFebIrr
        '
        Me.But_JantoFebIrr.Location = New System.Drawing.Point(58, 79)
        Me.But_JantoFebIrr.Name = "But_JantoFebIrr"
        Me.But_JantoFebIrr.Size = New System.Drawing.Size(25, 20)
        Me.But_JantoFebIrr.TabIndex = 325
        Me.But_JantoFebIrr.Text = "->"
        Me.But_JantoFebIrr.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(3, 44)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(445, 17)
        Me.Label75.TabIndex = 324
        Me.Label75.Text = "Typical Daily Potential Evapotranspiration (PET) Depths (in)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(394, 110)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(56, 13)
        Me.Label76.TabIndex = 323
        Me.Label76.Text = "December"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(316, 110)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(56, 13)
        Me.Label77.TabIndex = 322
        Me.Label77.Text = "November"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(244, 110)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(45, 13)
        Me.Label78.TabIndex = 321
        Me.Label78.Text = "October"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(159, 110)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(58, 13)
        Me.Label79.TabIndex = 320
        Me.Label79.Text = "September"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(90, 110)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(40, 13)
        Me.Label80.TabIndex = 319
        Me.Label80.Text = "August"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(20, 110)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(25, 13)
        Me.Label81.TabIndex = 318
        Me.Label81.Text = "July"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(406, 64)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(30, 13)
        Me.Label82.TabIndex = 317
        Me.Label82.Text = "June"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(330, 64)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(27, 13)
        Me.Label83.TabIndex = 316
        Me.Label83.Text = "May"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(252, 64)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(27, 13)
        Me.Label84.TabIndex = 315
        Me.Label84.Text = "April"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(169, 64)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(37, 13)
        Me.Label85.TabIndex = 314
        Me.Label85.Text = "March"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(85, 64)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(48, 13)
        Me.Label86.TabIndex = 313
        Me.Label86.Text = "February"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(9, 64)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(44, 13)
        Me.Label87.TabIndex = 312
        Me.Label87.Text = "January"
        '
        'TB_Dec_PET
        '
        Me.TB_Dec_PET.Location = New System.Drawing.Point(397, 126)
        Me.TB_Dec_PET.Name = "TB_Dec_PET"
        Me.TB_Dec_PET.Size = New System.Drawing.Size(50, 20)
        Me.TB_Dec_PET.TabIndex = 281
        '
        'TB_Nov_PET
        '
        Me.TB_Nov_PET.Location = New System.Drawing.Point(319, 126)
        Me.TB_Nov_PET.Name = "TB_Nov_PET"
        Me.TB_Nov_PET.Size = New System.Drawing.Size(50, 20)
        Me.TB_Nov_PET.TabIndex = 280
        '
        'TB_Oct_PET
        '
        Me.TB_Oct_PET.Location = New System.Drawing.Point(241, 126)
        Me.TB_Oct_PET.Name = "TB_Oct_PET"
        Me.TB_Oct_PET.Size = New System.Drawing.Size(50, 20)
        Me.TB_Oct_PET.TabIndex = 279
        '
        'TB_Sep_PET
        '
        Me.TB_Sep_PET.Location = New System.Drawing.Point(163, 126)
        Me.TB_Sep_PET.Name = "TB_Sep_PET"
        Me.TB_Sep_PET.Size = New System.Drawing.Size(50, 20)
        Me.TB_Sep_PET.TabIndex = 278
        '
        'TB_Aug_PET
        '
        Me.TB_Aug_PET.Location = New System.Drawing.Point(85, 126)
        Me.TB_Aug_PET.Name = "TB_Aug_PET"
        Me.TB_Aug_PET.Size = New System.Drawing.Size(50, 20)
        Me.TB_Aug_PET.TabIndex = 277
        '
        'TB_Jul_PET
        '
        Me.TB_Jul_PET.Location = New System.Drawing.Point(7, 126)
        Me.TB_Jul_PET.Name = "TB_Jul_PET"
        Me.TB_Jul_PET.Size = New System.Drawing.Size(50, 20)
        Me.TB_Jul_PET.TabIndex = 276
        '
        'TB_Jun_PET
        '
        Me.TB_Jun_PET.Location = New System.Drawing.Point(396, 80)
        Me.TB_Jun_PET.Name = "TB_Jun_PET"
        Me.TB_Jun_PET.Size = New System.Drawing.Size(50, 20)
        Me.TB_Jun_PET.TabIndex = 275
        '
        'TB_May_PET
        '
        Me.TB_May_PET.Location = New System.Drawing.Point(318, 80)
        Me.TB_May_PET.Name = "TB_May_PET"
        Me.TB_May_PET.Size = New System.Drawing.Size(50, 20)
        Me.TB_May_PET.TabIndex = 274
        '
        'TB_Apr_PET
        '
        Me.TB_Apr_PET.Location = New System.Drawing.Point(240, 80)
        Me.TB_Apr_PET.Name = "TB_Apr_PET"
        Me.TB_Apr_PET.Size = New System.Drawing.Size(50, 20)
        Me.TB_Apr_PET.TabIndex = 272
        '
        'TB_Mar_PET
        '
        Me.TB_Mar_PET.Location = New System.Drawing.Point(162, 80)
        Me.TB_Mar_PET.Name = "TB_Mar_PET"
        Me.TB_Mar_PET.Size = New System.Drawing.Size(50, 20)
        Me.TB_Mar_PET.TabIndex = 270
        '
        'TB_Feb_PET
        '
        Me.TB_Feb_PET.Location = New System.Drawing.Point(84, 80)
        Me.TB_Feb_PET.Name = "TB_Feb_PET"
        Me.TB_Feb_PET.Size = New System.Drawing.Size(50, 20)
        Me.TB_Feb_PET.TabIndex = 269
        '
        'TB_Jan_PET
        '
        Me.TB_Jan_PET.Location = New System.Drawing.Point(6, 80)
        Me.TB_Jan_PET.Name = "TB_Jan_PET"
        Me.TB_Jan_PET.Size = New System.Drawing.Size(50, 20)
        Me.TB_Jan_PET.TabIndex = 268
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(4, 313)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(149, 17)
        Me.Label88.TabIndex = 311
        Me.Label88.Text = "Months of Irrigation"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(129, 199)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(84, 13)
        Me.Label89.TabIndex = 310
        Me.Label89.Text = "Irrigation System"
        '
        'TB_Irr_Eff
        '
        Me.TB_Irr_Eff.Location = New System.Drawing.Point(272, 197)
        Me.TB_Irr_Eff.Name = "TB_Irr_Eff"
        Me.TB_Irr_Eff.Size = New System.Drawing.Size(90, 20)
        Me.TB_Irr_Eff.TabIndex = 284
        '
        'CB_Irr_Dec
        '
        Me.CB_Irr_Dec.AutoSize = True
        Me.CB_Irr_Dec.Location = New System.Drawing.Point(355, 356)
        Me.CB_Irr_Dec.Name = "CB_Irr_Dec"
        Me.CB_Irr_Dec.Size = New System.Drawing.Size(75, 17)
        Me.CB_Irr_Dec.TabIndex = 301
        Me.CB_Irr_Dec.Text = "December"
        Me.CB_Irr_Dec.UseVisualStyleBackColor = True
        '
        'CB_Irr_Nov
        '
        Me.CB_Irr_Nov.AutoSize = True
        Me.CB_Irr_Nov.Location = New System.Drawing.Point(274, 356)
        Me.CB_Irr_Nov.Name = "CB_Irr_Nov"
        Me.CB_Irr_Nov.Size = New System.Drawing.Size(75, 17)
        Me.CB_Irr_Nov.TabIndex = 300
        Me.CB_Irr_Nov.Text = "November"
        Me.CB_Irr_Nov.UseVisualStyleBackColor = True
        '
        'CB_Irr_Oct
        '
        Me.CB_Irr_Oct.AutoSize = True
        Me.CB_Irr_Oct.Location = New System.Drawing.Point(204, 356)
        Me.CB_Irr_Oct.Name = "CB_Irr_Oct"
        Me.CB_Irr_Oct.Size = New System.Drawing.Size(64, 17)
        Me.CB_Irr_Oct.TabIndex = 299
        Me.CB_Irr_Oct.Text = "October"
        Me.CB_Irr_Oct.UseVisualStyleBackColor = True
        '
        'CB_Irr_Sep
        '
        Me.CB_Irr_Sep.AutoSize = True
        Me.CB_Irr_Sep.Location = New System.Drawing.Point(121, 356)
        Me.CB_Irr_Sep.Name = "CB_Irr_Sep"
        Me.CB_Irr_Sep.Size = New System.Drawing.Size(77, 17)
        Me.CB_Irr_Sep.TabIndex = 298
        Me.CB_Irr_Sep.Text = "September"
        Me.CB_Irr_Sep.UseVisualStyleBackColor = True
        '
        'CB_Irr_Aug
        '
        Me.CB_Irr_Aug.AutoSize = True
        Me.CB_Irr_Aug.Location = New System.Drawing.Point(56, 356)
        Me.CB_Irr_Aug.Name = "CB_Irr_Aug"
        Me.CB_Irr_Aug.Size = New System.Drawing.Size(59, 17)
        Me.CB_Irr_Aug.TabIndex = 297
        Me.CB_Irr_Aug.Text = "August"
        Me.CB_Irr_Aug.UseVisualStyleBackColor = True
        '
        'CB_Irr_Jul
        '
        Me.CB_Irr_Jul.AutoSize = True
        Me.CB_Irr_Jul.Location = New System.Drawing.Point(6, 356)
        Me.CB_Irr_Jul.Name = "CB_Irr_Jul"
        Me.CB_Irr_Jul.Size = New System.Drawing.Size(44, 17)
        Me.CB_Irr_Jul.TabIndex = 296
        Me.CB_Irr_Jul.Text = "July"
        Me.CB_Irr_Jul.UseVisualStyleBackColor = True
        '
        'CB_Irr_Jun
        '
        Me.CB_Irr_Jun.AutoSize = True
        Me.CB_Irr_Jun.Location = New System.Drawing.Point(315, 333)
        Me.CB_Irr_Jun.Name = "CB_Irr_Jun"
        Me.CB_Irr_Jun.Size = New System.Drawing.Size(49, 17)
        Me.CB_Irr_Jun.TabIndex = 295
        Me.CB_Irr_Jun.Text = "June"
        Me.CB_Irr_Jun.UseVisualStyleBackColor = True
        '
        'CB_Irr_May
        '
        Me.CB_Irr_May.AutoSize = True
        Me.CB_Irr_May.Location = New System.Drawing.Point(263, 333)
        Me.CB_Irr_May.Name = "CB_Irr_May"
        Me.CB_Irr_May.Size = New System.Drawing.Size(46, 17)
        Me.CB_Irr_May.TabIndex = 294
        Me.CB_Irr_May.Text = "May"
        Me.CB_Irr_May.UseVisualStyleBackColor = True
        '
        'CB_Irr_Apr
        '
        Me.CB_Irr_Apr.AutoSize = True
        Me.CB_Irr_Apr.Location = New System.Drawing.Point(211, 333)
        Me.CB_Irr_Apr.Name = "CB_Irr_Apr"
        Me.CB_Irr_Apr.Size = New System.Drawing.Size(46, 17)
        Me.CB_Irr_Apr.TabIndex = 293
        Me.CB_Irr_Apr.Text = "April"
        Me.CB_Irr_Apr.UseVisualStyleBackColor = True
        '
        'CB_Irr_Mar
        '
        Me.CB_Irr_Mar.AutoSize = True
        Me.CB_Irr_Mar.Location = New System.Drawing.Point(149, 333)
        Me.CB_Irr_Mar.Name = "CB_Irr_Mar"
        Me.CB_Irr_Mar.Size = New System.Drawing.Size(56, 17)
        Me.CB_Irr_Mar.TabIndex = 292
        Me.CB_Irr_Mar.Text = "March"
        Me.CB_Irr_Mar.UseVisualStyleBackColor = True
        '
        'CB_Irr_Feb
        '
        Me.CB_Irr_Feb.AutoSize = True
        Me.CB_Irr_Feb.Location = New System.Drawing.Point(76, 333)
        Me.CB_Irr_Feb.Name = "CB_Irr_Feb"
        Me.CB_Irr_Feb.Size = New System.Drawing.Size(67, 17)
        Me.CB_Irr_Feb.TabIndex = 291
        Me.CB_Irr_Feb.Text = "February"
        Me.CB_Irr_Feb.UseVisualStyleBackColor = True
        '
        'CB_Irr_Jan
        '
        Me.CB_Irr_Jan.AutoSize = True
        Me.CB_Irr_Jan.Location = New System.Drawing.Point(7, 333)
        Me.CB_Irr_Jan.Name = "CB_Irr_Jan"
        Me.CB_Irr_Jan.Size = New System.Drawing.Size(63, 17)
        Me.CB_Irr_Jan.TabIndex = 290
        Me.CB_Irr_Jan.Text = "January"
        Me.CB_Irr_Jan.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(128, 253)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(70, 13)
        Me.Label91.TabIndex = 308
        Me.Label91.Text = "Irrigated Crop"
        '
        'CB_Crop
        '
        Me.CB_Crop.FormattingEnabled = True
        Me.CB_Crop.Items.AddRange(New Object() {"Turfgrass", "Flowers", "Corn"})
        Me.CB_Crop.Location = New System.Drawing.Point(6, 250)
        Me.CB_Crop.Name = "CB_Crop"
        Me.CB_Crop.Size = New System.Drawing.Size(115, 21)
        Me.CB_Crop.TabIndex = 287
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(128, 278)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(149, 13)
        Me.Label92.TabIndex = 307
        Me.Label92.Text = "Allowable Water Depletion (%)"
        '
        'TB_AllowableDepletion
        '
        Me.TB_AllowableDepletion.Location = New System.Drawing.Point(6, 275)
        Me.TB_AllowableDepletion.Name = "TB_AllowableDepletion"
        Me.TB_AllowableDepletion.Size = New System.Drawing.Size(115, 20)
        Me.TB_AllowableDepletion.TabIndex = 289
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(128, 226)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(63, 13)
        Me.Label93.TabIndex = 306
        Me.Label93.Text = "Soil Texture"
        '
        'CB_SoilTexture
        '
        Me.CB_SoilTexture.FormattingEnabled = True
        Me.CB_SoilTexture.Items.AddRange(New Object() {"Course Sand", "Sand", "Loamy Sand", "Sandy Loam", "Loam", "Silt Loam", "Silty Clay Loam", "Clay Loam", "Sandy Clay Loam", "Silty Clay", "Clay"})
        Me.CB_SoilTexture.Location = New System.Drawing.Point(6, 223)
        Me.CB_SoilTexture.Name = "CB_SoilTexture"
        Me.CB_SoilTexture.Size = New System.Drawing.Size(116, 21)
        Me.CB_SoilTexture.TabIndex = 285
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(368, 226)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(139, 13)
        Me.Label94.TabIndex = 305
        Me.Label94.Text = "Plant Available Water (in/in)"
        '
        'TB_PlantAvailWater
        '
        Me.TB_PlantAvailWater.Location = New System.Drawing.Point(272, 223)
        Me.TB_PlantAvailWater.Name = "TB_PlantAvailWater"
        Me.TB_PlantAvailWater.Size = New System.Drawing.Size(90, 20)
        Me.TB_PlantAvailWater.TabIndex = 286
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(368, 252)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(124, 13)
        Me.Label95.TabIndex = 304
        Me.Label95.Text = "Effective Root Depth (in)"
        '
        'TB_RootDepth
        '
        Me.TB_RootDepth.Location = New System.Drawing.Point(272, 249)
        Me.TB_RootDepth.Name = "TB_RootDepth"
        Me.TB_RootDepth.Size = New System.Drawing.Size(90, 20)
        Me.TB_RootDepth.TabIndex = 288
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(129, 173)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(88, 13)
        Me.Label96.TabIndex = 273
        Me.Label96.Text = "Irrigated Area (ft²)"
        '
        'TB_IrrigatedArea
        '
        Me.TB_IrrigatedArea.Location = New System.Drawing.Point(6, 170)
        Me.TB_IrrigatedArea.Name = "TB_IrrigatedArea"
        Me.TB_IrrigatedArea.Size = New System.Drawing.Size(115, 20)
        Me.TB_IrrigatedArea.TabIndex = 282
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(368, 199)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(113, 13)
        Me.Label97.TabIndex = 271
        Me.Label97.Text = "Irrigation Efficiency (%)"
        '
        'CB_Irr_Sys
        '
        Me.CB_Irr_Sys.FormattingEnabled = True
        Me.CB_Irr_Sys.Items.AddRange(New Object() {"Drip Irrigation", "Impact Sprinkler", "Other"})
        Me.CB_Irr_Sys.Location = New System.Drawing.Point(7, 196)
        Me.CB_Irr_Sys.Name = "CB_Irr_Sys"
        Me.CB_Irr_Sys.Size = New System.Drawing.Size(116, 21)
        Me.CB_Irr_Sys.TabIndex = 283
        '
        'Outputs
        '
        Me.Outputs.Controls.Add(Me.But_Graph)
        Me.Outputs.Controls.Add(Me.Label115)
        Me.Outputs.Controls.Add(Me.TB_BackupWaterCost_Prev)
        Me.Outputs.Controls.Add(Me.TB_BackupWaterUsed_Prev)
        Me.Outputs.Controls.Add(Me.TB_UsageReplaced_Prev)
        Me.Outputs.Controls.Add(Me.TB_VolCapt_Prev)
        Me.Outputs.Controls.Add(Me.TB_PaybackPeriod_Prev)
        Me.Outputs.Controls.Add(Me.TB_NitrogenOut_Prev)
        Me.Outputs.Controls.Add(Me.TB_Savings_Prev)
        Me.Outputs.Controls.Add(Me.TB_TotalUsed_Prev)
        Me.Outputs.Controls.Add(Me.TB_Failure_Prev)
        Me.Outputs.Controls.Add(Me.TB_OverflowEvents_Prev)
        Me.Outputs.Controls.Add(Me.TB_FirstFlushVol_Prev)
        Me.Outputs.Controls.Add(Me.Label114)
        Me.Outputs.Controls.Add(Me.Label18)
        Me.Outputs.Controls.Add(Me.TB_BackupWaterCost)
        Me.Outputs.Controls.Add(Me.Label17)
        Me.Outputs.Controls.Add(Me.TB_BackupWaterUsed)
        Me.Outputs.Controls.Add(Me.AniResetBut)
        Me.Outputs.Controls.Add(Me.SimulationModeLabel)
        Me.Outputs.Controls.Add(Me.TB_UsageReplaced)
        Me.Outputs.Controls.Add(Me.Label54)
        Me.Outputs.Controls.Add(Me.Label53)
        Me.Outputs.Controls.Add(Me.Label52)
        Me.Outputs.Controls.Add(Me.Label51)
        Me.Outputs.Controls.Add(Me.Label50)
        Me.Outputs.Controls.Add(Me.Label30)
        Me.Outputs.Controls.Add(Me.SaveBrowse_But)
        Me.Outputs.Controls.Add(Me.Label49)
        Me.Outputs.Controls.Add(Me.Label48)
        Me.Outputs.Controls.Add(Me.ScrollSpeed)
        Me.Outputs.Controls.Add(Me.But_Stop)
        Me.Outputs.Controls.Add(Me.Lbl_AnimDate)
        Me.Outputs.Controls.Add(Me.CisternGraph)
        Me.Outputs.Controls.Add(Me.Label47)
        Me.Outputs.Controls.Add(Me.TB_VolCapt)
        Me.Outputs.Controls.Add(Me.Label46)
        Me.Outputs.Controls.Add(Me.TB_PaybackPeriod)
        Me.Outputs.Controls.Add(Me.Label45)
        Me.Outputs.Controls.Add(Me.TB_NitrogenOut)
        Me.Outputs.Controls.Add(Me.Label35)
        Me.Outputs.Controls.Add(Me.TB_Savings)
        Me.Outputs.Controls.Add(Me.Label34)
        Me.Outputs.Controls.Add(Me.TB_TotalUsed)
        Me.Outputs.Controls.Add(Me.But_Animate)
        Me.Outputs.Controls.Add(Me.Label33)
        Me.Outputs.Controls.Add(Me.TB_Failure)
        Me.Outputs.Controls.Add(Me.Label32)
        Me.Outputs.Controls.Add(Me.TB_OverflowEvents)
        Me.Outputs.Controls.Add(Me.Label31)
        Me.Outputs.Controls.Add(Me.TB_FirstFlushVol)
        Me.Outputs.Location = New System.Drawing.Point(4, 22)
        Me.Outputs.Name = "Outputs"
        Me.Outputs.Padding = New System.Windows.Forms.Padding(3)
        Me.Outputs.Size = New System.Drawing.Size(690, 466)
        Me.Outputs.TabIndex = 2
        Me.Outputs.Text = "Outputs"
        Me.Outputs.UseVisualStyleBackColor = True
        '
        'But_Graph
        '
        Me.But_Graph.Location = New System.Drawing.Point(174, 373)
        Me.But_Graph.Name = "But_Graph"
        Me.But_Graph.Size = New System.Drawing.Size(75, 23)
        Me.But_Graph.TabIndex = 17
        Me.But_Graph.Text = "Graph"
        Me.But_Graph.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(252, 30)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(48, 13)
        Me.Label115.TabIndex = 54
        Me.Label115.Text = "Previous"
        '
        'TB_BackupWaterCost_Prev
        '
        Me.TB_BackupWaterCost_Prev.Location = New System.Drawing.Point(255, 179)
        Me.TB_BackupWaterCost_Prev.Name = "TB_BackupWaterCost_Prev"
        Me.TB_BackupWaterCost_Prev.Size = New System.Drawing.Size(75, 20)
        Me.TB_BackupWaterCost_Prev.TabIndex = 53
        '
        'TB_BackupWaterUsed_Prev
        '
        Me.TB_BackupWaterUsed_Prev.Location = New System.Drawing.Point(255, 153)
        Me.TB_BackupWaterUsed_Prev.Name = "TB_BackupWaterUsed_Prev"
        Me.TB_BackupWaterUsed_Prev.Size = New System.Drawing.Size(75, 20)
        Me.TB_BackupWaterUsed_Prev.TabIndex = 52
        '
        'TB_UsageReplaced_Prev
        '
        Me.TB_UsageReplaced_Prev.Location = New System.Drawing.Point(255, 74)
        Me.TB_UsageReplaced_Prev.Name = "TB_UsageReplaced_Prev"
        Me.TB_UsageReplaced_Prev.Size = New System.Drawing.Size(75, 20)
        Me.TB_UsageReplaced_Prev.TabIndex = 51
        '
        'TB_VolCapt_Prev
        '
        Me.TB_VolCapt_Prev.Location = New System.Drawing.Point(255, 47)
        Me.TB_VolCapt_Prev.Name = "TB_VolCapt_Prev"
        Me.TB_VolCapt_Prev.Size = New System.Drawing.Size(75, 20)
        Me.TB_VolCapt_Prev.TabIndex = 50
        '
        'TB_PaybackPeriod_Prev
        '
        Me.TB_PaybackPeriod_Prev.Location = New System.Drawing.Point(255, 312)
        Me.TB_PaybackPeriod_Prev.Name = "TB_PaybackPeriod_Prev"
        Me.TB_PaybackPeriod_Prev.Size = New System.Drawing.Size(75, 20)
        Me.TB_PaybackPeriod_Prev.TabIndex = 49
        '
        'TB_NitrogenOut_Prev
        '
        Me.TB_NitrogenOut_Prev.Location = New System.Drawing.Point(255, 285)
        Me.TB_NitrogenOut_Prev.Name = "TB_NitrogenOut_Prev"
        Me.TB_NitrogenOut_Prev.Size = New System.Drawing.Size(75, 20)
        Me.TB_NitrogenOut_Prev.TabIndex = 48
        '
        'TB_Savings_Prev
        '
        Me.TB_Savings_Prev.Location = New System.Drawing.Point(255, 127)
        Me.TB_Savings_Prev.Name = "TB_Savings_Prev"
        Me.TB_Savings_Prev.Size = New System.Drawing.Size(75, 20)
        Me.TB_Savings_Prev.TabIndex = 47
        '
        'TB_TotalUsed_Prev
        '
        Me.TB_TotalUsed_Prev.Location = New System.Drawing.Point(255, 100)
        Me.TB_TotalUsed_Prev.Name = "TB_TotalUsed_Prev"
        Me.TB_TotalUsed_Prev.Size = New System.Drawing.Size(75, 20)
        Me.TB_TotalUsed_Prev.TabIndex = 46
        '
        'TB_Failure_Prev
        '
        Me.TB_Failure_Prev.Location = New System.Drawing.Point(255, 232)
        Me.TB_Failure_Prev.Name = "TB_Failure_Prev"
        Me.TB_Failure_Prev.Size = New System.Drawing.Size(75, 20)
        Me.TB_Failure_Prev.TabIndex = 45
        '
        'TB_OverflowEvents_Prev
        '
        Me.TB_OverflowEvents_Prev.Location = New System.Drawing.Point(255, 205)
        Me.TB_OverflowEvents_Prev.Name = "TB_OverflowEvents_Prev"
        Me.TB_OverflowEvents_Prev.Size = New System.Drawing.Size(75, 20)
        Me.TB_OverflowEvents_Prev.TabIndex = 44
        '
        'TB_FirstFlushVol_Prev
        '
        Me.TB_FirstFlushVol_Prev.Location = New System.Drawing.Point(255, 258)
        Me.TB_FirstFlushVol_Prev.Name = "TB_FirstFlushVol_Prev"
        Me.TB_FirstFlushVol_Prev.Size = New System.Drawing.Size(75, 20)
        Me.TB_FirstFlushVol_Prev.TabIndex = 43
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(174, 30)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(41, 13)
        Me.Label114.TabIndex = 42
        Me.Label114.Text = "Current"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(21, 182)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(147, 13)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Ann. Backup Water Cost"
        '
        'TB_BackupWaterCost
        '
        Me.TB_BackupWaterCost.Location = New System.Drawing.Point(174, 179)
        Me.TB_BackupWaterCost.Name = "TB_BackupWaterCost"
        Me.TB_BackupWaterCost.Size = New System.Drawing.Size(75, 20)
        Me.TB_BackupWaterCost.TabIndex = 40
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 156)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(158, 13)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "Ann. Backup Water Usage"
        '
        'TB_BackupWaterUsed
        '
        Me.TB_BackupWaterUsed.Location = New System.Drawing.Point(174, 153)
        Me.TB_BackupWaterUsed.Name = "TB_BackupWaterUsed"
        Me.TB_BackupWaterUsed.Size = New System.Drawing.Size(75, 20)
        Me.TB_BackupWaterUsed.TabIndex = 38
        '
        'AniResetBut
        '
        Me.AniResetBut.Location = New System.Drawing.Point(404, 237)
        Me.AniResetBut.Name = "AniResetBut"
        Me.AniResetBut.Size = New System.Drawing.Size(75, 23)
        Me.AniResetBut.TabIndex = 37
        Me.AniResetBut.Text = "Reset"
        Me.AniResetBut.UseVisualStyleBackColor = True
        '
        'SimulationModeLabel
        '
        Me.SimulationModeLabel.AutoSize = True
        Me.SimulationModeLabel.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimulationModeLabel.Location = New System.Drawing.Point(6, 3)
        Me.SimulationModeLabel.Name = "SimulationModeLabel"
        Me.SimulationModeLabel.Size = New System.Drawing.Size(152, 19)
        Me.SimulationModeLabel.TabIndex = 36
        Me.SimulationModeLabel.Text = "Simulation Results"
        '
        'TB_UsageReplaced
        '
        Me.TB_UsageReplaced.Location = New System.Drawing.Point(174, 74)
        Me.TB_UsageReplaced.Name = "TB_UsageReplaced"
        Me.TB_UsageReplaced.Size = New System.Drawing.Size(75, 20)
        Me.TB_UsageReplaced.TabIndex = 35
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(67, 77)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(101, 13)
        Me.Label54.TabIndex = 34
        Me.Label54.Text = "Usage Replaced"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(484, 141)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(33, 13)
        Me.Label53.TabIndex = 33
        Me.Label53.Text = "--- 0%"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(484, 40)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(45, 13)
        Me.Label52.TabIndex = 32
        Me.Label52.Text = "--- 100%"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(484, 116)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(39, 13)
        Me.Label51.TabIndex = 31
        Me.Label51.Text = "--- 25%"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(484, 66)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(39, 13)
        Me.Label50.TabIndex = 30
        Me.Label50.Text = "--- 75%"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(484, 91)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(39, 13)
        Me.Label30.TabIndex = 29
        Me.Label30.Text = "--- 50%"
        '
        'SaveBrowse_But
        '
        Me.SaveBrowse_But.Location = New System.Drawing.Point(174, 344)
        Me.SaveBrowse_But.Name = "SaveBrowse_But"
        Me.SaveBrowse_But.Size = New System.Drawing.Size(75, 23)
        Me.SaveBrowse_But.TabIndex = 28
        Me.SaveBrowse_But.Text = "Save Output"
        Me.SaveBrowse_But.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(407, 31)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(68, 13)
        Me.Label49.TabIndex = 27
        Me.Label49.Text = "Cistern Level"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(422, 283)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(38, 13)
        Me.Label48.TabIndex = 26
        Me.Label48.Text = "Speed"
        '
        'ScrollSpeed
        '
        Me.ScrollSpeed.Location = New System.Drawing.Point(401, 263)
        Me.ScrollSpeed.Maximum = 200
        Me.ScrollSpeed.Minimum = 1
        Me.ScrollSpeed.Name = "ScrollSpeed"
        Me.ScrollSpeed.Size = New System.Drawing.Size(80, 17)
        Me.ScrollSpeed.TabIndex = 25
        Me.ScrollSpeed.Value = 100
        '
        'But_Stop
        '
        Me.But_Stop.Location = New System.Drawing.Point(404, 208)
        Me.But_Stop.Name = "But_Stop"
        Me.But_Stop.Size = New System.Drawing.Size(75, 23)
        Me.But_Stop.TabIndex = 24
        Me.But_Stop.Text = "Stop"
        Me.But_Stop.UseVisualStyleBackColor = True
        '
        'Lbl_AnimDate
        '
        Me.Lbl_AnimDate.AutoSize = True
        Me.Lbl_AnimDate.Location = New System.Drawing.Point(401, 154)
        Me.Lbl_AnimDate.Name = "Lbl_AnimDate"
        Me.Lbl_AnimDate.Size = New System.Drawing.Size(81, 13)
        Me.Lbl_AnimDate.TabIndex = 23
        Me.Lbl_AnimDate.Text = "Simulation Date"
        '
        'CisternGraph
        '
        Me.CisternGraph.BackColor = System.Drawing.Color.DarkGray
        Me.CisternGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CisternGraph.Location = New System.Drawing.Point(401, 47)
        Me.CisternGraph.Name = "CisternGraph"
        Me.CisternGraph.Size = New System.Drawing.Size(80, 100)
        Me.CisternGraph.TabIndex = 22
        Me.CisternGraph.TabStop = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(53, 50)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(115, 13)
        Me.Label47.TabIndex = 21
        Me.Label47.Text = "Total Volume Capt."
        '
        'TB_VolCapt
        '
        Me.TB_VolCapt.Location = New System.Drawing.Point(174, 47)
        Me.TB_VolCapt.Name = "TB_VolCapt"
        Me.TB_VolCapt.Size = New System.Drawing.Size(75, 20)
        Me.TB_VolCapt.TabIndex = 20
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(72, 315)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 13)
        Me.Label46.TabIndex = 19
        Me.Label46.Text = "Payback Period"
        '
        'TB_PaybackPeriod
        '
        Me.TB_PaybackPeriod.Location = New System.Drawing.Point(174, 312)
        Me.TB_PaybackPeriod.Name = "TB_PaybackPeriod"
        Me.TB_PaybackPeriod.Size = New System.Drawing.Size(75, 20)
        Me.TB_PaybackPeriod.TabIndex = 18
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(13, 288)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(155, 13)
        Me.Label45.TabIndex = 15
        Me.Label45.Text = "Annual Nitrogen Removed"
        '
        'TB_NitrogenOut
        '
        Me.TB_NitrogenOut.Location = New System.Drawing.Point(174, 285)
        Me.TB_NitrogenOut.Name = "TB_NitrogenOut"
        Me.TB_NitrogenOut.Size = New System.Drawing.Size(75, 20)
        Me.TB_NitrogenOut.TabIndex = 14
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(35, 130)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(133, 13)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "Annual Water Savings"
        '
        'TB_Savings
        '
        Me.TB_Savings.Location = New System.Drawing.Point(174, 127)
        Me.TB_Savings.Name = "TB_Savings"
        Me.TB_Savings.Size = New System.Drawing.Size(75, 20)
        Me.TB_Savings.TabIndex = 12
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(44, 103)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(124, 13)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "Annual Water Usage"
        '
        'TB_TotalUsed
        '
        Me.TB_TotalUsed.Location = New System.Drawing.Point(174, 100)
        Me.TB_TotalUsed.Name = "TB_TotalUsed"
        Me.TB_TotalUsed.Size = New System.Drawing.Size(75, 20)
        Me.TB_TotalUsed.TabIndex = 10
        '
        'But_Animate
        '
        Me.But_Animate.Location = New System.Drawing.Point(404, 178)
        Me.But_Animate.Name = "But_Animate"
        Me.But_Animate.Size = New System.Drawing.Size(75, 23)
        Me.But_Animate.TabIndex = 8
        Me.But_Animate.Text = "Animate"
        Me.But_Animate.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(36, 235)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(132, 13)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "Dry Cistern Frequency"
        '
        'TB_Failure
        '
        Me.TB_Failure.Location = New System.Drawing.Point(174, 232)
        Me.TB_Failure.Name = "TB_Failure"
        Me.TB_Failure.Size = New System.Drawing.Size(75, 20)
        Me.TB_Failure.TabIndex = 6
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(48, 208)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(120, 13)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "Overflow Frequency"
        '
        'TB_OverflowEvents
        '
        Me.TB_OverflowEvents.Location = New System.Drawing.Point(174, 205)
        Me.TB_OverflowEvents.Name = "TB_OverflowEvents"
        Me.TB_OverflowEvents.Size = New System.Drawing.Size(75, 20)
        Me.TB_OverflowEvents.TabIndex = 4
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(20, 261)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(144, 13)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Water Quality Vol. Capt."
        '
        'TB_FirstFlushVol
        '
        Me.TB_FirstFlushVol.Location = New System.Drawing.Point(174, 258)
        Me.TB_FirstFlushVol.Name = "TB_FirstFlushVol"
        Me.TB_FirstFlushVol.Size = New System.Drawing.Size(75, 20)
        Me.TB_FirstFlushVol.TabIndex = 2
        '
        'SimulateBut
        '
        Me.SimulateBut.Location = New System.Drawing.Point(617, 562)
        Me.SimulateBut.Name = "SimulateBut"
        Me.SimulateBut.Size = New System.Drawing.Size(75, 23)
        Me.SimulateBut.TabIndex = 10
        Me.SimulateBut.Text = "Simulate"
        Me.SimulateBut.UseVisualStyleBackColor = True
        '
        'Label_LoadedXMLFile
        '
        Me.Label_LoadedXMLFile.AutoSize = True
        Me.Label_LoadedXMLFile.Location = New System.Drawing.Point(13, 532)
        Me.Label_LoadedXMLFile.Name = "Label_LoadedXMLFile"
        Me.Label_LoadedXMLFile.Size = New System.Drawing.Size(26, 13)
        Me.Label_LoadedXMLFile.TabIndex = 15
        Me.Label_LoadedXMLFile.Text = "File:"
        Me.Label_LoadedXMLFile.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(707, 24)
        Me.MenuStrip1.TabIndex = 16
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenInputFileToolStripMenuItem, Me.SaveInputFileToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenInputFileToolStripMenuItem
        '
        Me.OpenInputFileToolStripMenuItem.Name = "OpenInputFileToolStripMenuItem"
        Me.OpenInputFileToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.OpenInputFileToolStripMenuItem.Text = "Open Input File"
        '
        'SaveInputFileToolStripMenuItem
        '
        Me.SaveInputFileToolStripMenuItem.Name = "SaveInputFileToolStripMenuItem"
        Me.SaveInputFileToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SaveInputFileToolStripMenuItem.Text = "Save Input File"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'RainwaterHarvester
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 593)
        Me.Controls.Add(Me.Label_LoadedXMLFile)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(Me.SimulateBut)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RainwaterHarvester"
        Me.Text = "Rainwater Harvester"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.TabSystemDesign.ResumeLayout(False)
        Me.TabSystemDesign.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabBasicUsage.ResumeLayout(False)
        Me.TabBasicUsage.PerformLayout()
        Me.TabCustomUsage.ResumeLayout(False)
        Me.TabCustomUsage.PerformLayout()
        Me.TabIrrigation.ResumeLayout(False)
        Me.TabIrrigation.PerformLayout()
        Me.Outputs.ResumeLayout(False)
        Me.Outputs.PerformLayout()
        CType(Me.CisternGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
End Class
