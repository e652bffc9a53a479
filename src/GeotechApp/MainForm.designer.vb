Imports System.ComponentModel
Imports C1.Win.C1Ribbon

Namespace GeotechApp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'System.Windows.Forms.Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ribMain = New C1.Win.C1Ribbon.C1Ribbon()
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        Me.C1StatusBar1 = New C1.Win.C1Ribbon.C1StatusBar()
        Me.lblSoftwareName = New C1.Win.C1Ribbon.RibbonLabel()
        Me.stProgress = New C1.Win.C1Ribbon.RibbonProgressBar()
        Me.lblProjName = New C1.Win.C1Ribbon.RibbonLabel()
        Me.btnProjects = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnBoreholes = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnLog = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnOptionsG = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnWEBsupport = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnHelp = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnExit = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbTabFile = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup1 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.rbTabLab = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup3 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnPSD = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnATG = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonSeparator2 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnW = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnFD = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonSeparator1 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnCHM = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnKconst = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnKfall = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnKlefranc = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup5 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnUCT = New C1.Win.C1Ribbon.RibbonButton()
        Me.btn3AX = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnCons = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnSBT = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnCOM = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbTabReport = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup6 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnLayering = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnSPT = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup7 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnGE = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnDidipack = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup8 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnTestsSummary = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnProjectsList = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnSamplesList = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnBoreholeList = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnTestsCount = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnExport = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbTabOptions = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup10 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnUserpass = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnAdmin = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnServer = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup13 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnOptionsT = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnLogDesign = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnSieves = New C1.Win.C1Ribbon.RibbonButton()
        Me.rbTabHelp = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup14 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnFlowchart = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnTips = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnCopyRight = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnAboutSMTP = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup18 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.mnuLicenseManager = New C1.Win.C1Ribbon.RibbonButton()
        Me.lblLicenseHolder = New C1.Win.C1Ribbon.RibbonButton()
        Me.stProgressLabel = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonSeparator8 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.RibbonSeparator7 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.mnuGotoJaldetiaTechWebsite = New C1.Win.C1Ribbon.RibbonButton()
        Me.lblDBversion = New C1.Win.C1Ribbon.RibbonLabel()
        Me.tbTabTables = New C1.Win.C1Ribbon.RibbonTab()
        Me.rbTablesImportGroup = New C1.Win.C1Ribbon.RibbonGroup()
        Me.mnuImportFromText = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup11 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.mnuSaveTableText = New C1.Win.C1Ribbon.RibbonButton()
        Me.mnuSaveTableExcel = New C1.Win.C1Ribbon.RibbonButton()
        Me.mnuSaveTableXML = New C1.Win.C1Ribbon.RibbonButton()
        Me.mnuDeleteTableRow = New C1.Win.C1Ribbon.RibbonButton()
        Me.mnuPrintTable = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonSeparator10 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.RibbonSeparator11 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.mnuImportFromExcel = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonSeparator9 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.btnSmartPrint = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup9 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnOnlineBackup = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnCalculator = New C1.Win.C1Ribbon.RibbonButton()
        Me.rtBeton = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup15 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnConcCompressive = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnHelpContent = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonSeparator13 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.lblUnits = New C1.Win.C1Ribbon.RibbonLabel()
        Me.mnuViewLicenseInfo = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonButton1 = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnCheckUpdates = New C1.Win.C1Ribbon.RibbonButton()
        Me.SuspendLayout()
        '
        'ribMain
        '
        Me.ribMain.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.ribMain.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.ribMain.Location = New System.Drawing.Point(0, 0)
        Me.ribMain.Name = "ribMain"
        Me.ribMain.QatHolder = Me.RibbonQat1
        Me.ribMain.QatLocation = C1.Win.C1Ribbon.QatLocationEnum.Bottom
        Me.ribMain.RoundedCornersOptions = C1.Win.C1Ribbon.RoundedCornerEnum.TopLeft
        Me.ribMain.ShowQatButton = True
        Me.ribMain.Size = New System.Drawing.Size(928, 26)
        Me.ribMain.Tabs.AddRange(New C1.Win.C1Ribbon.RibbonTab() {Me.rbTabFile, Me.rbTabLab, Me.rbTabReport, Me.rbTabOptions, Me.rbTabHelp, Me.tbTabTables, Me.rtBeton})
        Me.ribMain.TaskbarItem = Nothing
        Me.ribMain.ThemeName = "Office2013White"
        '
        'C1StatusBar1
        '
        Me.C1StatusBar1.Name = "C1StatusBar1"
        Me.C1StatusBar1.LeftPaneItems.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.lblSoftwareName})
        '
        'lblSoftwareName
        '
        Me.lblSoftwareName.Name = "lblSoftwareName"
        '
        'stProgress
        '
        Me.stProgress.Enabled = False
        Me.stProgress.Name = "stProgress"
        Me.stProgress.Visible = False
        '
        'lblProjName
        '
        Me.lblProjName.Enabled = False
        Me.lblProjName.Name = "lblProjName"
        '
        'btnProjects
        '
        Me.btnProjects.Enabled = False
        Me.btnProjects.Image = Global.My.Resources.Resources.project
        Me.btnProjects.LargeImage = Global.My.Resources.Resources.project_large
        Me.btnProjects.Name = "btnProjects"
        Me.btnProjects.Tooltip = "Chiave del progetto e informazioni generali" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Scorciatoia: F2"
        '
        'btnBoreholes
        '
        Me.btnBoreholes.Enabled = False
        Me.btnBoreholes.Image = Global.My.Resources.Resources.borehole
        Me.btnBoreholes.LargeImage = Global.My.Resources.Resources.borehole_large
        Me.btnBoreholes.Name = "btnBoreholes"
        Me.btnBoreholes.Tooltip = "Chiave del sondaggio e informazioni generali" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Scorciatoia: F3"
        '
        'btnLog
        '
        Me.btnLog.Enabled = False
        Me.btnLog.Name = "btnLog"
        Me.btnLog.Tooltip = "Opens borehole log." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Shortcut: F5"
        '
        'btnOptionsG
        '
        Me.btnOptionsG.Image = Global.My.Resources.Resources.settings
        Me.btnOptionsG.LargeImage = Global.My.Resources.Resources.settings_large
        Me.btnOptionsG.Name = "btnOptionsG"
        Me.btnOptionsG.Tooltip = "Mostra/Nasconde le opzioni generali del software."
        '
        'btnWEBsupport
        '
        Me.btnWEBsupport.Image = Global.My.Resources.Resources.cloud
        Me.btnWEBsupport.LargeImage = Global.My.Resources.Resources.novomain_large
        Me.btnWEBsupport.Name = "btnWEBsupport"
        Me.btnWEBsupport.Tooltip = "Visita il sito JaldetiaTech"
        '
        'btnHelp
        '
        Me.btnHelp.Image = Global.My.Resources.Resources.help
        Me.btnHelp.LargeImage = Global.My.Resources.Resources.Help_large
        Me.btnHelp.Name = "btnHelp"
        '
        'btnExit
        '
        Me.btnExit.Image = Global.My.Resources.Resources.exit_door
        Me.btnExit.LargeImage = Global.My.Resources.Resources.exit_door_large
        Me.btnExit.Name = "btnExit"
        '
        'rbTabFile
        '
        Me.rbTabFile.Groups.AddRange(New C1.Win.C1Ribbon.RibbonGroup() {Me.RibbonGroup1})
        Me.rbTabFile.Name = "rbTabFile"
        '
        'RibbonGroup1
        '
        Me.RibbonGroup1.Name = "RibbonGroup1"
        '
        'rbTabLab
        '
        Me.rbTabLab.Groups.AddRange(New C1.Win.C1Ribbon.RibbonGroup() {Me.RibbonGroup3, Me.RibbonGroup5})
        Me.rbTabLab.Name = "rbTabLab"
        '
        'RibbonGroup3
        '
        Me.RibbonGroup3.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.btnPSD, Me.btnATG, Me.RibbonSeparator2, Me.btnW, Me.btnFD, Me.RibbonSeparator1, Me.btnCHM, Me.btnKconst, Me.btnKfall, Me.btnKlefranc})
        Me.RibbonGroup3.Name = "RibbonGroup3"
        '
        'btnPSD
        '
        Me.btnPSD.Enabled = False
        Me.btnPSD.Image = Global.My.Resources.Resources.particle_size_distribution
        Me.btnPSD.LargeImage = Global.My.Resources.Resources.particle_size_distribution_large
        Me.btnPSD.Name = "btnPSD"
        Me.btnPSD.Tooltip = "Particle size distribution (Sieving and Sedimentation)"
        '
        'btnATG
        '
        Me.btnATG.Enabled = False
        Me.btnATG.Image = Global.My.Resources.Resources.atterberg_limits
        Me.btnATG.LargeImage = Global.My.Resources.Resources.atterberg_limits_large
        Me.btnATG.Name = "btnATG"
        Me.btnATG.Tooltip = "Atterberg limits"
        '
        'RibbonSeparator2
        '
        Me.RibbonSeparator2.Name = "RibbonSeparator2"
        '
        'btnW
        '
        Me.btnW.Enabled = False
        Me.btnW.Image = Global.My.Resources.Resources.water_content
        Me.btnW.LargeImage = Global.My.Resources.Resources.water_content_large
        Me.btnW.Name = "btnW"
        Me.btnW.Tooltip = "Natural water content" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Scorciatoia: F7"
        '
        'btnFD
        '
        Me.btnFD.Enabled = False
        Me.btnFD.Image = Global.My.Resources.Resources.density_1_point
        Me.btnFD.LargeImage = Global.My.Resources.Resources.density_1_point_large
        Me.btnFD.Name = "btnFD"
        Me.btnFD.Tooltip = "Natural dry density by one-point measurement" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Scorciatoia: F8"
        '
        'RibbonSeparator1
        '
        Me.RibbonSeparator1.Name = "RibbonSeparator1"
        '
        'btnCHM
        '
        Me.btnCHM.Enabled = False
        Me.btnCHM.Image = Global.My.Resources.Resources.chemical_analysis
        Me.btnCHM.LargeImage = Global.My.Resources.Resources.chemical_analysis_large
        Me.btnCHM.Name = "btnCHM"
        Me.btnCHM.Tooltip = "Chemical analysis 1:100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Scorciatoia: F8"
        '
        'btnKconst
        '
        Me.btnKconst.Enabled = False
        Me.btnKconst.Image = Global.My.Resources.Resources.k_const
        Me.btnKconst.LargeImage = Global.My.Resources.Resources.k_const_large
        Me.btnKconst.Name = "btnKconst"
        Me.btnKconst.Tooltip = "Hydraulic properties of coarse-grained soils: K with constant head"
        '
        'btnKfall
        '
        Me.btnKfall.Enabled = False
        Me.btnKfall.Image = Global.My.Resources.Resources.k_vari
        Me.btnKfall.LargeImage = Global.My.Resources.Resources.k_vari_large
        Me.btnKfall.Name = "btnKfall"
        Me.btnKfall.Tooltip = "Hydraulic properties of coarse-grained soils: K with variable head"
        '
        'btnKlefranc
        '
        Me.btnKlefranc.Enabled = False
        Me.btnKlefranc.Image = Global.My.Resources.Resources.k_lefranc
        Me.btnKlefranc.LargeImage = Global.My.Resources.Resources.k_lefranc_large
        Me.btnKlefranc.Name = "btnKlefranc"
        Me.btnKlefranc.Tooltip = "Hydraulic properties of coarse-grained soils: K with Lefranc test"
        '
        'RibbonGroup5
        '
        Me.RibbonGroup5.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.btnUCT, Me.btn3AX, Me.btnCons, Me.btnSBT, Me.btnCOM})
        Me.RibbonGroup5.Name = "RibbonGroup5"
        '
        'btnUCT
        '
        Me.btnUCT.Enabled = False
        Me.btnUCT.Image = Global.My.Resources.Resources.comp_uni
        Me.btnUCT.LargeImage = Global.My.Resources.Resources.comp_uni_large
        Me.btnUCT.Name = "btnUCT"
        Me.btnUCT.Tooltip = "Unconfined compressive test"
        '
        'btn3AX
        '
        Me.btn3AX.Enabled = False
        Me.btn3AX.Image = Global.My.Resources.Resources.triaxial
        Me.btn3AX.LargeImage = Global.My.Resources.Resources.triaxial_large
        Me.btn3AX.Name = "btn3AX"
        Me.btn3AX.Tooltip = "Triaxial shear test"
        '
        'btnCons
        '
        Me.btnCons.Enabled = False
        Me.btnCons.Image = Global.My.Resources.Resources.odometric
        Me.btnCons.LargeImage = Global.My.Resources.Resources.odometric_large
        Me.btnCons.Name = "btnCons"
        Me.btnCons.Tooltip = "One-dimensional consolidation test"
        '
        'btnSBT
        '
        Me.btnSBT.Enabled = False
        Me.btnSBT.Keys = "{F8}"
        Me.btnSBT.Name = "btnSBT"
        Me.btnSBT.Tooltip = "Direct shear test and shear box test"
        '
        'btnCOM
        '
        Me.btnCOM.Enabled = False
        Me.btnCOM.Name = "btnCOM"
        Me.btnCOM.Tooltip = "Compactation test"
        '
        'rbTabReport
        '
        Me.rbTabReport.Groups.AddRange(New C1.Win.C1Ribbon.RibbonGroup() {Me.RibbonGroup6, Me.RibbonGroup7, Me.RibbonGroup8})
        Me.rbTabReport.Name = "rbTabReport"
        '
        'RibbonGroup6
        '
        Me.RibbonGroup6.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.btnLayering, Me.btnSPT})
        Me.RibbonGroup6.Name = "RibbonGroup6"
        '
        'btnLayering
        '
        Me.btnLayering.Enabled = False
        Me.btnLayering.Image = Global.My.Resources.Resources.soil_report
        Me.btnLayering.LargeImage = Global.My.Resources.Resources.soil_report_large
        Me.btnLayering.Name = "btnLayering"
        Me.btnLayering.Tooltip = "Stratigraphy"
        '
        'btnSPT
        '
        Me.btnSPT.Enabled = False
        Me.btnSPT.Image = Global.My.Resources.Resources.spt_report
        Me.btnSPT.LargeImage = Global.My.Resources.Resources.spt_report_large
        Me.btnSPT.Name = "btnSPT"
        Me.btnSPT.Tooltip = "Standard penetration tests"
        '
        'RibbonGroup7
        '
        Me.RibbonGroup7.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.btnGE, Me.btnDidipack})
        Me.RibbonGroup7.Name = "RibbonGroup7"
        '
        'btnGE
        '
        Me.btnGE.Enabled = False
        Me.btnGE.Image = Global.My.Resources.Resources.gestech
        Me.btnGE.LargeImage = Global.My.Resources.Resources.gestech_large
        Me.btnGE.Name = "btnGE"
        Me.btnGE.Tooltip = "GeoTech report"
        '
        'btnDidipack
        '
        Me.btnDidipack.Enabled = False
        Me.btnDidipack.Image = Global.My.Resources.Resources.didipack
        Me.btnDidipack.LargeImage = Global.My.Resources.Resources.didipack_large
        Me.btnDidipack.Name = "btnDidipack"
        Me.btnDidipack.Tooltip = "Didipack"
        '
        'RibbonGroup8
        '
        Me.RibbonGroup8.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.btnTestsSummary, Me.btnProjectsList, Me.btnSamplesList, Me.btnBoreholeList, Me.btnTestsCount, Me.btnExport})
        Me.RibbonGroup8.Name = "RibbonGroup8"
        '
        'btnTestsSummary
        '
        Me.btnTestsSummary.Enabled = False
        Me.btnTestsSummary.Image = Global.My.Resources.Resources.Summary2
        Me.btnTestsSummary.LargeImage = Global.My.Resources.Resources.Summary2_Large
        Me.btnTestsSummary.Name = "btnTestsSummary"
        Me.btnTestsSummary.Tooltip = "Tests summary for current project"
        '
        'btnProjectsList
        '
        Me.btnProjectsList.Enabled = False
        Me.btnProjectsList.Image = Global.My.Resources.Resources.project_small
        Me.btnProjectsList.LargeImage = Global.My.Resources.Resources.project_large
        Me.btnProjectsList.Name = "btnProjectsList"
        Me.btnProjectsList.Tooltip = "Projects list"
        '
        'btnSamplesList
        '
        Me.btnSamplesList.Enabled = False
        Me.btnSamplesList.Image = Global.My.Resources.Resources.sample_small
        Me.btnSamplesList.LargeImage = Global.My.Resources.Resources.ExportSampleList
        Me.btnSamplesList.Name = "btnSamplesList"
        Me.btnSamplesList.Tooltip = "Samples list for current borehole"
        '
        'btnBoreholeList
        '
        Me.btnBoreholeList.Enabled = False
        Me.btnBoreholeList.Image = Global.My.Resources.Resources.Core_Small
        Me.btnBoreholeList.LargeImage = Global.My.Resources.Resources.Core_Large
        Me.btnBoreholeList.Name = "btnBoreholeList"
        Me.btnBoreholeList.Tooltip = "Boreholes list for current project"
        '
        'btnTestsCount
        '
        Me.btnTestsCount.Enabled = False
        Me.btnTestsCount.Image = Global.My.Resources.Resources.TestsCount_Small
        Me.btnTestsCount.LargeImage = Global.My.Resources.Resources.TestsCount_Large
        Me.btnTestsCount.Name = "btnTestsCount"
        Me.btnTestsCount.Tooltip = "Tests count"
        '
        'btnExport
        '
        Me.btnExport.Enabled = False
        Me.btnExport.Image = Global.My.Resources.Resources.Export_Small
        Me.btnExport.LargeImage = Global.My.Resources.Resources.Export_Large
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Tooltip = "Export selections"
        '
        'rbTabOptions
        '
        Me.rbTabOptions.Groups.AddRange(New C1.Win.C1Ribbon.RibbonGroup() {Me.RibbonGroup10, Me.RibbonGroup13})
        Me.rbTabOptions.Name = "rbTabOptions"
        '
        'RibbonGroup10
        '
        Me.RibbonGroup10.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.btnUserpass, Me.btnAdmin, Me.btnServer})
        Me.RibbonGroup10.Name = "RibbonGroup10"
        '
        'btnUserpass
        '
        Me.btnUserpass.Enabled = False
        Me.btnUserpass.Image = Global.My.Resources.Resources.User_Small
        Me.btnUserpass.LargeImage = Global.My.Resources.Resources.User_Large
        Me.btnUserpass.Name = "btnUserpass"
        Me.btnUserpass.Tooltip = "Shows current logged EWC user"
        '
        'btnAdmin
        '
        Me.btnAdmin.Enabled = False
        Me.btnAdmin.Name = "btnAdmin"
        Me.btnAdmin.Tooltip = "Chiavi di abilitazione"
        '
        'btnServer
        '
        Me.btnServer.Enabled = False
        Me.btnServer.Image = Global.My.Resources.Resources.Database_Small
        Me.btnServer.LargeImage = Global.My.Resources.Resources.Database_Large
        Me.btnServer.Name = "btnServer"
        Me.btnServer.Tooltip = "Server settings"
        '
        'RibbonGroup13
        '
        Me.RibbonGroup13.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.btnOptionsT, Me.btnLogDesign, Me.btnSieves})
        Me.RibbonGroup13.Name = "RibbonGroup13"
        '
        'btnOptionsT
        '
        Me.btnOptionsT.Enabled = False
        Me.btnOptionsT.Name = "btnOptionsT"
        Me.btnOptionsT.Tooltip = "Mostra/Nasconde le opzioni delle prove geotecniche."
        '
        'btnLogDesign
        '
        Me.btnLogDesign.Enabled = False
        Me.btnLogDesign.Image = Global.My.Resources.Resources.stratigrafia
        Me.btnLogDesign.LargeImage = Global.My.Resources.Resources.stratigrafia_large
        Me.btnLogDesign.Name = "btnLogDesign"
        Me.btnLogDesign.Tooltip = "Log design"
        '
        'btnSieves
        '
        Me.btnSieves.Enabled = False
        Me.btnSieves.Image = Global.My.Resources.Resources.sieve
        Me.btnSieves.LargeImage = Global.My.Resources.Resources.sieve_large
        Me.btnSieves.Name = "btnSieves"
        Me.btnSieves.Tooltip = "Sieve sets"
        '
        'rbTabHelp
        '
        Me.rbTabHelp.Groups.AddRange(New C1.Win.C1Ribbon.RibbonGroup() {Me.RibbonGroup14, Me.RibbonGroup18})
        Me.rbTabHelp.Name = "rbTabHelp"
        '
        'RibbonGroup14
        '
        Me.RibbonGroup14.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.btnFlowchart, Me.btnTips, Me.btnCopyRight, Me.btnAboutSMTP})
        Me.RibbonGroup14.Name = "RibbonGroup14"
        '
        'btnFlowchart
        '
        Me.btnFlowchart.Image = Global.My.Resources.Resources.flowchart
        Me.btnFlowchart.LargeImage = Global.My.Resources.Resources.flowchart_large
        Me.btnFlowchart.Name = "btnFlowchart"
        Me.btnFlowchart.Tooltip = "Visualizza il flow-chart per ObbeRa"
        '
        'btnTips
        '
        Me.btnTips.Image = Global.My.Resources.Resources.tip_large
        Me.btnTips.LargeImage = Global.My.Resources.Resources.tip_large
        Me.btnTips.Name = "btnTips"
        Me.btnTips.Tooltip = "Mostra alcuni utili suggerimenti."
        '
        'btnCopyRight
        '
        Me.btnCopyRight.Image = Global.My.Resources.Resources.copyright
        Me.btnCopyRight.LargeImage = Global.My.Resources.Resources.copyright_large
        Me.btnCopyRight.Name = "btnCopyRight"
        Me.btnCopyRight.Tooltip = "Mostra informazioni sul copyright."
        '
        'btnAboutSMTP
        '
        Me.btnAboutSMTP.Image = Global.My.Resources.Resources.novomain
        Me.btnAboutSMTP.LargeImage = Global.My.Resources.Resources.novomain_large
        Me.btnAboutSMTP.Name = "btnAboutSMTP"
        Me.btnAboutSMTP.Tooltip = "Mostra informazioni sul software."
        '
        'RibbonGroup18
        '
        Me.RibbonGroup18.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.mnuLicenseManager, Me.lblLicenseHolder, Me.stProgressLabel, Me.RibbonSeparator8, Me.RibbonSeparator7, Me.mnuGotoJaldetiaTechWebsite, Me.lblDBversion})
        Me.RibbonGroup18.Name = "RibbonGroup18"
        '
        'mnuLicenseManager
        '
        Me.mnuLicenseManager.Image = Global.My.Resources.Resources.license
        Me.mnuLicenseManager.LargeImage = Global.My.Resources.Resources.license_large
        Me.mnuLicenseManager.Name = "mnuLicenseManager"
        Me.mnuLicenseManager.Tooltip = "Mostra il Manager delle Licenze"
        '
        'lblLicenseHolder
        '
        Me.lblLicenseHolder.Enabled = False
        Me.lblLicenseHolder.Name = "lblLicenseHolder"
        '
        'stProgressLabel
        '
        Me.stProgressLabel.Name = "stProgressLabel"
        '
        'RibbonSeparator8
        '
        Me.RibbonSeparator8.Name = "RibbonSeparator8"
        '
        'RibbonSeparator7
        '
        Me.RibbonSeparator7.Name = "RibbonSeparator7"
        '
        'mnuGotoJaldetiaTechWebsite
        '
        Me.mnuGotoJaldetiaTechWebsite.Name = "mnuGotoJaldetiaTechWebsite"
        Me.mnuGotoJaldetiaTechWebsite.Tooltip = "Visit the JaldetiaTech website"
        '
        'lblDBversion
        '
        Me.lblDBversion.Enabled = False
        Me.lblDBversion.Name = "lblDBversion"
        '
        'tbTabTables
        '
        Me.tbTabTables.Groups.AddRange(New C1.Win.C1Ribbon.RibbonGroup() {Me.rbTablesImportGroup, Me.RibbonGroup11})
        Me.tbTabTables.Name = "tbTabTables"
        '
        'rbTablesImportGroup
        '
        Me.rbTablesImportGroup.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.mnuImportFromText})
        Me.rbTablesImportGroup.Name = "rbTablesImportGroup"
        '
        'mnuImportFromText
        '
        Me.mnuImportFromText.Image = Global.My.Resources.Resources.importtxt
        Me.mnuImportFromText.LargeImage = Global.My.Resources.Resources.importtxt_large
        Me.mnuImportFromText.Name = "mnuImportFromText"
        Me.mnuImportFromText.Tooltip = "Import text from clipboard to selected table (auto)"
        '
        'RibbonGroup11
        '
        Me.RibbonGroup11.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.mnuSaveTableText, Me.mnuSaveTableExcel, Me.mnuSaveTableXML, Me.mnuDeleteTableRow, Me.mnuPrintTable, Me.RibbonSeparator10, Me.RibbonSeparator11, Me.mnuImportFromExcel, Me.RibbonSeparator9, Me.btnSmartPrint})
        Me.RibbonGroup11.Name = "RibbonGroup11"
        '
        'mnuSaveTableText
        '
        Me.mnuSaveTableText.Enabled = False
        Me.mnuSaveTableText.Image = Global.My.Resources.Resources.save_txt
        Me.mnuSaveTableText.LargeImage = Global.My.Resources.Resources.save_txt_large
        Me.mnuSaveTableText.Name = "mnuSaveTableText"
        Me.mnuSaveTableText.Tooltip = "Save selected table to text file"
        '
        'mnuSaveTableExcel
        '
        Me.mnuSaveTableExcel.Enabled = False
        Me.mnuSaveTableExcel.Image = Global.My.Resources.Resources.save_excel
        Me.mnuSaveTableExcel.LargeImage = Global.My.Resources.Resources.save_excel_large
        Me.mnuSaveTableExcel.Name = "mnuSaveTableExcel"
        Me.mnuSaveTableExcel.Tooltip = "Save selected table to Excel file"
        '
        'mnuSaveTableXML
        '
        Me.mnuSaveTableXML.Enabled = False
        Me.mnuSaveTableXML.Image = Global.My.Resources.Resources.xml
        Me.mnuSaveTableXML.LargeImage = Global.My.Resources.Resources.xml_large
        Me.mnuSaveTableXML.Name = "mnuSaveTableXML"
        Me.mnuSaveTableXML.Tooltip = "Save selected table to XML file (not implemented)"
        '
        'mnuDeleteTableRow
        '
        Me.mnuDeleteTableRow.Enabled = False
        Me.mnuDeleteTableRow.Image = Global.My.Resources.Resources.Delete_Small
        Me.mnuDeleteTableRow.LargeImage = Global.My.Resources.Resources.del_row_large
        Me.mnuDeleteTableRow.Name = "mnuDeleteTableRow"
        Me.mnuDeleteTableRow.Tooltip = "Delete current table row"
        '
        'mnuPrintTable
        '
        Me.mnuPrintTable.Enabled = False
        Me.mnuPrintTable.Image = Global.My.Resources.Resources.print
        Me.mnuPrintTable.LargeImage = Global.My.Resources.Resources.print_large
        Me.mnuPrintTable.Name = "mnuPrintTable"
        Me.mnuPrintTable.Tooltip = "Print" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Crtl+P"
        '
        'RibbonSeparator10
        '
        Me.RibbonSeparator10.Name = "RibbonSeparator10"
        '
        'RibbonSeparator11
        '
        Me.RibbonSeparator11.Name = "RibbonSeparator11"
        '
        'mnuImportFromExcel
        '
        Me.mnuImportFromExcel.Image = Global.My.Resources.Resources.importxls
        Me.mnuImportFromExcel.LargeImage = Global.My.Resources.Resources.importxls_large
        Me.mnuImportFromExcel.Name = "mnuImportFromExcel"
        Me.mnuImportFromExcel.Tooltip = "Import data table from Excel format"
        '
        'RibbonSeparator9
        '
        Me.RibbonSeparator9.Name = "RibbonSeparator9"
        '
        'btnSmartPrint
        '
        Me.btnSmartPrint.Image = Global.My.Resources.Resources.printall
        Me.btnSmartPrint.LargeImage = Global.My.Resources.Resources.printall_large
        Me.btnSmartPrint.Name = "btnSmartPrint"
        Me.btnSmartPrint.Tooltip = "Stampa completa di tutte le prove di questo campione" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Scorciatoia: F12"
        '
        'RibbonGroup9
        '
        Me.RibbonGroup9.Name = "RibbonGroup9"
        '
        'btnOnlineBackup
        '
        Me.btnOnlineBackup.LargeImage = Global.My.Resources.Resources.flash_drive
        Me.btnOnlineBackup.Name = "btnOnlineBackup"
        Me.btnOnlineBackup.Tooltip = "Backup online delle formule utilizzate."
        '
        'btnCalculator
        '
        Me.btnCalculator.Enabled = False
        Me.btnCalculator.LargeImage = Global.My.Resources.Resources.calculator
        Me.btnCalculator.Name = "btnCalculator"
        Me.btnCalculator.Tooltip = "Funzioni personalizzate per calcolo"
        '
        'rtBeton
        '
        Me.rtBeton.Groups.AddRange(New C1.Win.C1Ribbon.RibbonGroup() {Me.RibbonGroup15})
        Me.rtBeton.Name = "rtBeton"
        '
        'RibbonGroup15
        '
        Me.RibbonGroup15.Items.AddRange(New C1.Win.C1Ribbon.RibbonItem() {Me.btnConcCompressive})
        Me.RibbonGroup15.Name = "RibbonGroup15"
        '
        'btnConcCompressive
        '
        Me.btnConcCompressive.Enabled = False
        Me.btnConcCompressive.Image = Global.My.Resources.Resources.concrete
        Me.btnConcCompressive.LargeImage = Global.My.Resources.Resources.concrete_large
        Me.btnConcCompressive.Name = "btnConcCompressive"
        Me.btnConcCompressive.Tooltip = "Calcestruzzo - Prova di resistenza alla compressione"
        '
        'btnHelpContent
        '
        Me.btnHelpContent.Image = Global.My.Resources.Resources.help
        Me.btnHelpContent.LargeImage = Global.My.Resources.Resources.Help_large
        Me.btnHelpContent.Name = "btnHelpContent"
        '
        'RibbonSeparator13
        '
        Me.RibbonSeparator13.Name = "RibbonSeparator13"
        '
        'lblUnits
        '
        Me.lblUnits.Enabled = False
        Me.lblUnits.Name = "lblUnits"
        '
        'mnuViewLicenseInfo
        '
        Me.mnuViewLicenseInfo.Name = "mnuViewLicenseInfo"
        Me.mnuViewLicenseInfo.Tooltip = "View extended license info"
        '
        'RibbonButton1
        '
        Me.RibbonButton1.LargeImage = Global.My.Resources.Resources.view
        Me.RibbonButton1.Name = "RibbonButton1"
        Me.RibbonButton1.Tooltip = "View extended license info"
        '
        'btnCheckUpdates
        '
        Me.btnCheckUpdates.LargeImage = Global.My.Resources.Resources.flash_drive
        Me.btnCheckUpdates.Name = "btnCheckUpdates"
        Me.btnCheckUpdates.Tooltip = "Backup online delle formule utilizzate."
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(928, 409)
        Me.Controls.Add(Me.C1StatusBar1)
        Me.Controls.Add(Me.ribMain)
        Me.DoubleBuffered = True
        Me.IsMdiContainer = True
        Me.Name = "MainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ribMain As C1.Win.C1Ribbon.C1Ribbon
    Friend WithEvents RibbonApplicationMenu1 As RibbonApplicationMenu
    Friend WithEvents RibbonConfigToolBar1 As RibbonConfigToolBar
    Friend WithEvents RibbonQat1 As RibbonQat
    Friend WithEvents C1StatusBar1 As C1StatusBar
    Friend WithEvents lblSoftwareName As RibbonLabel
    Friend WithEvents stProgress As RibbonProgressBar
    Friend WithEvents lblProjName As RibbonLabel
    Friend WithEvents btnProjects As RibbonButton
    Friend WithEvents btnBoreholes As RibbonButton
    Friend WithEvents btnLog As RibbonButton
    Friend WithEvents btnOptionsG As RibbonButton
    Friend WithEvents btnWEBsupport As RibbonButton
    Friend WithEvents btnHelp As RibbonButton
    Friend WithEvents btnExit As RibbonButton
    Friend WithEvents rbTabFile As RibbonTab
    Friend WithEvents RibbonGroup1 As RibbonGroup
    Friend WithEvents rbTabLab As RibbonTab
    Friend WithEvents RibbonGroup3 As RibbonGroup
    Friend WithEvents btnPSD As RibbonButton
    Friend WithEvents btnATG As RibbonButton
    Friend WithEvents RibbonSeparator2 As RibbonSeparator
    Friend WithEvents btnW As RibbonButton
    Friend WithEvents btnFD As RibbonButton
    Friend WithEvents RibbonSeparator1 As RibbonSeparator
    Friend WithEvents btnCHM As RibbonButton
    Friend WithEvents btnKconst As RibbonButton
    Friend WithEvents btnKfall As RibbonButton
    Friend WithEvents btnKlefranc As RibbonButton
    Friend WithEvents RibbonGroup5 As RibbonGroup
    Friend WithEvents btnUCT As RibbonButton
    Friend WithEvents btn3AX As RibbonButton
    Friend WithEvents btnCons As RibbonButton
    Friend WithEvents btnSBT As RibbonButton
    Friend WithEvents btnCOM As RibbonButton
    Friend WithEvents rbTabReport As RibbonTab
    Friend WithEvents RibbonGroup6 As RibbonGroup
    Friend WithEvents btnLayering As RibbonButton
    Friend WithEvents btnSPT As RibbonButton
    Friend WithEvents RibbonGroup7 As RibbonGroup
    Friend WithEvents btnGE As RibbonButton
    Friend WithEvents btnDidipack As RibbonButton
    Friend WithEvents RibbonGroup8 As RibbonGroup
    Friend WithEvents btnTestsSummary As RibbonButton
    Friend WithEvents btnProjectsList As RibbonButton
    Friend WithEvents btnSamplesList As RibbonButton
    Friend WithEvents btnBoreholeList As RibbonButton
    Friend WithEvents btnTestsCount As RibbonButton
    Friend WithEvents btnExport As RibbonButton
    Friend WithEvents rbTabOptions As RibbonTab
    Friend WithEvents RibbonGroup10 As RibbonGroup
    Friend WithEvents btnUserpass As RibbonButton
    Friend WithEvents btnAdmin As RibbonButton
    Friend WithEvents btnServer As RibbonButton
    Friend WithEvents RibbonGroup13 As RibbonGroup
    Friend WithEvents btnOptionsT As RibbonButton
    Friend WithEvents btnLogDesign As RibbonButton
    Friend WithEvents btnSieves As RibbonButton
    Friend WithEvents rbTabHelp As RibbonTab
    Friend WithEvents RibbonGroup14 As RibbonGroup
    Friend WithEvents btnFlowchart As RibbonButton
    Friend WithEvents btnTips As RibbonButton
    Friend WithEvents btnCopyRight As RibbonButton
    Friend WithEvents RibbonGroup18 As RibbonGroup
    Friend WithEvents btnAboutSMTP As RibbonButton
    Friend WithEvents mnuLicenseManager As RibbonButton
    Friend WithEvents lblLicenseHolder As RibbonButton
    Friend WithEvents stProgressLabel As RibbonLabel
    Friend WithEvents RibbonSeparator8 As RibbonSeparator
    Friend WithEvents RibbonSeparator7 As RibbonSeparator
    Friend WithEvents mnuGotoJaldetiaTechWebsite As RibbonButton
    Friend WithEvents lblDBversion As RibbonLabel
    Friend WithEvents tbTabTables As RibbonTab
    Friend WithEvents rbTablesImportGroup As RibbonGroup
    Friend WithEvents mnuImportFromText As RibbonButton
    Friend WithEvents RibbonGroup11 As RibbonGroup
    Friend WithEvents mnuSaveTableText As RibbonButton
    Friend WithEvents mnuSaveTableExcel As RibbonButton
    Friend WithEvents mnuSaveTableXML As RibbonButton
    Friend WithEvents mnuDeleteTableRow As RibbonButton
    Friend WithEvents mnuPrintTable As RibbonButton
    Friend WithEvents RibbonSeparator10 As RibbonSeparator
    Friend WithEvents RibbonSeparator11 As RibbonSeparator
    Friend WithEvents mnuImportFromExcel As RibbonButton
    Friend WithEvents RibbonSeparator9 As RibbonSeparator
    Friend WithEvents btnSmartPrint As RibbonButton
    Friend WithEvents RibbonGroup9 As RibbonGroup
    Friend WithEvents btnOnlineBackup As RibbonButton
    Friend WithEvents btnCalculator As RibbonButton
    Friend WithEvents rtBeton As RibbonTab
    Friend WithEvents RibbonGroup15 As RibbonGroup
    Friend WithEvents btnConcCompressive As RibbonButton
    Friend WithEvents btnHelpContent As RibbonButton
    Friend WithEvents RibbonSeparator13 As RibbonSeparator
    Friend WithEvents lblUnits As RibbonLabel
    Friend WithEvents mnuViewLicenseInfo As RibbonButton
    Friend WithEvents RibbonButton1 As RibbonButton
    Friend WithEvents btnCheckUpdates As RibbonButton
End Class
End Namespace
