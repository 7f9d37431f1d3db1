Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.btnTest = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.lblMenu = New System.Windows.Forms.Label
        Me.btnCruise = New System.Windows.Forms.Button
        Me.btnTour = New System.Windows.Forms.Button
        Me.btnInsure = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnFeeMco = New System.Windows.Forms.Button
        Me.btnFeeSVC = New System.Windows.Forms.Button
        Me.btnCInfo = New System.Windows.Forms.Button
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSUDefaultSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSUTravelTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVenAddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVACruiseLinesToolStripMIAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVACruiseShipsToolStripMIAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVATourVendorsToolStripMIAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVANonARCAirToolStripMIAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVAInsuranceToolStripMIAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVAConsolidatorToolStripMIAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVAServiceFeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVenModifyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVMCruiseLinesToolStripMIMod = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVMCruiseShipsToolStripMIMod = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVMTourVendorsToolStripMIMod = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVMNonARCAirToolStripMIMod = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVMInsuranceToolStripMIMod = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVMConsolidatorToolStripMIMod = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVMServiceFeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVenDeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVDCruiseLinesToolStripMIDel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVDCruiseShipsToolStripMIDel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVDTourVendorsToolStripMIDel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVDNonARCAirToolStripMIDel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVDInsuranceToolStripMIDel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVDConsolidatorToolStripMIDel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVDServiceFeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFareCodesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFareCodeAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFareCodeMod = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFareCodeDel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tspToolStripStatusLabel5 = New System.Windows.Forms.StatusStrip
        Me.tspStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsHomeCity = New System.Windows.Forms.ToolStripStatusLabel
        Me.tspCID = New System.Windows.Forms.ToolStripStatusLabel
        Me.tspToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tspToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tspToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tspToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnGkAir = New System.Windows.Forms.Button
        Me.btnNonArc = New System.Windows.Forms.Button
        Me.btnConsol = New System.Windows.Forms.Button
        Me.btnHotel = New System.Windows.Forms.Button
        Me.btnCar = New System.Windows.Forms.Button
        Me.btnExchange = New System.Windows.Forms.Button
        Me.btnCapture = New System.Windows.Forms.Button
        Me.tpCustom = New System.Windows.Forms.TabPage
        Me.btnLimo = New System.Windows.Forms.Button
        Me.btnMisc = New System.Windows.Forms.Button
        Me.btnFareSave = New System.Windows.Forms.Button
        Me.btnRetention = New System.Windows.Forms.Button
        Me.btnAncillary = New System.Windows.Forms.Button
        Me.pd = New System.Drawing.Printing.PrintDocument
        Me.tcMenu = New System.Windows.Forms.TabControl
        Me.tpMain = New System.Windows.Forms.TabPage
        Me.lbErr = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DataSet11 = New LorneZo.DataSet1
        Me.TTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.mnuMain.SuspendLayout()
        Me.tspToolStripStatusLabel5.SuspendLayout()
        Me.tcMenu.SuspendLayout()
        Me.tpMain.SuspendLayout()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(25, 143)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(94, 23)
        Me.btnTest.TabIndex = 0
        Me.btnTest.Text = "Test"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(224, 159)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(94, 23)
        Me.btnExit.TabIndex = 0
        Me.btnExit.Text = "E&xit"
        Me.ToolTip1.SetToolTip(Me.btnExit, "Bye Bye")
        '
        'lblMenu
        '
        Me.lblMenu.AutoSize = True
        Me.lblMenu.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMenu.ForeColor = System.Drawing.Color.Red
        Me.lblMenu.Location = New System.Drawing.Point(440, 159)
        Me.lblMenu.Name = "lblMenu"
        Me.lblMenu.Size = New System.Drawing.Size(78, 16)
        Me.lblMenu.TabIndex = 6
        Me.lblMenu.Text = "Main Menu"
        Me.ToolTip1.SetToolTip(Me.lblMenu, "Starting Point for all scripts")
        '
        'btnCruise
        '
        Me.btnCruise.Location = New System.Drawing.Point(16, 8)
        Me.btnCruise.Name = "btnCruise"
        Me.btnCruise.Size = New System.Drawing.Size(94, 23)
        Me.btnCruise.TabIndex = 2
        Me.btnCruise.Text = "&Cruise"
        Me.ToolTip1.SetToolTip(Me.btnCruise, "Invoice Cruises")
        '
        'btnTour
        '
        Me.btnTour.Location = New System.Drawing.Point(120, 8)
        Me.btnTour.Name = "btnTour"
        Me.btnTour.Size = New System.Drawing.Size(94, 23)
        Me.btnTour.TabIndex = 3
        Me.btnTour.Text = "&Tour"
        Me.ToolTip1.SetToolTip(Me.btnTour, "Invoice Tours")
        '
        'btnInsure
        '
        Me.btnInsure.Location = New System.Drawing.Point(224, 8)
        Me.btnInsure.Name = "btnInsure"
        Me.btnInsure.Size = New System.Drawing.Size(94, 23)
        Me.btnInsure.TabIndex = 4
        Me.btnInsure.Text = "&Insurance"
        Me.ToolTip1.SetToolTip(Me.btnInsure, "Invoice Insurance")
        '
        'btnFeeMco
        '
        Me.btnFeeMco.Location = New System.Drawing.Point(224, 68)
        Me.btnFeeMco.Name = "btnFeeMco"
        Me.btnFeeMco.Size = New System.Drawing.Size(94, 23)
        Me.btnFeeMco.TabIndex = 12
        Me.btnFeeMco.Text = "&MCO Fees"
        Me.ToolTip1.SetToolTip(Me.btnFeeMco, "ARC MCO Service Fees")
        Me.btnFeeMco.UseVisualStyleBackColor = True
        '
        'btnFeeSVC
        '
        Me.btnFeeSVC.Location = New System.Drawing.Point(224, 38)
        Me.btnFeeSVC.Name = "btnFeeSVC"
        Me.btnFeeSVC.Size = New System.Drawing.Size(94, 23)
        Me.btnFeeSVC.TabIndex = 9
        Me.btnFeeSVC.Text = "&Service Fees"
        Me.ToolTip1.SetToolTip(Me.btnFeeSVC, "NON ARC Service Fees")
        Me.btnFeeSVC.UseVisualStyleBackColor = True
        '
        'btnCInfo
        '
        Me.btnCInfo.Location = New System.Drawing.Point(432, 8)
        Me.btnCInfo.Name = "btnCInfo"
        Me.btnCInfo.Size = New System.Drawing.Size(94, 23)
        Me.btnCInfo.TabIndex = 6
        Me.btnCInfo.Text = "&Client Info"
        Me.ToolTip1.SetToolTip(Me.btnCInfo, "Enter Address and Passenger Info")
        Me.btnCInfo.UseVisualStyleBackColor = True
        '
        'mnuMain
        '
        Me.mnuMain.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileToolStripMenuItem, Me.mnuToolsToolStripMenuItem, Me.mnuHelpToolStripMenuItem})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(745, 24)
        Me.mnuMain.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.mnuMain, "Menu Bar")
        '
        'mnuFileToolStripMenuItem
        '
        Me.mnuFileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExitToolStripMenuItem})
        Me.mnuFileToolStripMenuItem.Name = "mnuFileToolStripMenuItem"
        Me.mnuFileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.mnuFileToolStripMenuItem.Text = "&File"
        '
        'mnuExitToolStripMenuItem
        '
        Me.mnuExitToolStripMenuItem.Name = "mnuExitToolStripMenuItem"
        Me.mnuExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.mnuExitToolStripMenuItem.Text = "E&xit"
        '
        'mnuToolsToolStripMenuItem
        '
        Me.mnuToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSetupToolStripMenuItem, Me.mnuVendorsToolStripMenuItem, Me.mnuFareCodesToolStripMenuItem, Me.mnuRefreshToolStripMenuItem, Me.mnuCheckForUpdatesToolStripMenuItem})
        Me.mnuToolsToolStripMenuItem.Name = "mnuToolsToolStripMenuItem"
        Me.mnuToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.mnuToolsToolStripMenuItem.Text = "Too&ls"
        '
        'mnuSetupToolStripMenuItem
        '
        Me.mnuSetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSUDefaultSettingsToolStripMenuItem, Me.mnuSUTravelTypesToolStripMenuItem})
        Me.mnuSetupToolStripMenuItem.Name = "mnuSetupToolStripMenuItem"
        Me.mnuSetupToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.mnuSetupToolStripMenuItem.Text = "&Setup"
        '
        'mnuSUDefaultSettingsToolStripMenuItem
        '
        Me.mnuSUDefaultSettingsToolStripMenuItem.Name = "mnuSUDefaultSettingsToolStripMenuItem"
        Me.mnuSUDefaultSettingsToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.mnuSUDefaultSettingsToolStripMenuItem.Text = "Default Settings"
        '
        'mnuSUTravelTypesToolStripMenuItem
        '
        Me.mnuSUTravelTypesToolStripMenuItem.Name = "mnuSUTravelTypesToolStripMenuItem"
        Me.mnuSUTravelTypesToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.mnuSUTravelTypesToolStripMenuItem.Text = "Travel Types"
        '
        'mnuVendorsToolStripMenuItem
        '
        Me.mnuVendorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVenAddToolStripMenuItem, Me.mnuVenModifyToolStripMenuItem, Me.mnuVenDeleteToolStripMenuItem})
        Me.mnuVendorsToolStripMenuItem.Name = "mnuVendorsToolStripMenuItem"
        Me.mnuVendorsToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.mnuVendorsToolStripMenuItem.Text = "&Vendors"
        '
        'mnuVenAddToolStripMenuItem
        '
        Me.mnuVenAddToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVACruiseLinesToolStripMIAdd, Me.mnuVACruiseShipsToolStripMIAdd, Me.mnuVATourVendorsToolStripMIAdd, Me.mnuVANonARCAirToolStripMIAdd, Me.mnuVAInsuranceToolStripMIAdd, Me.mnuVAConsolidatorToolStripMIAdd, Me.mnuVAServiceFeeToolStripMenuItem})
        Me.mnuVenAddToolStripMenuItem.Name = "mnuVenAddToolStripMenuItem"
        Me.mnuVenAddToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.mnuVenAddToolStripMenuItem.Text = "Add"
        '
        'mnuVACruiseLinesToolStripMIAdd
        '
        Me.mnuVACruiseLinesToolStripMIAdd.Name = "mnuVACruiseLinesToolStripMIAdd"
        Me.mnuVACruiseLinesToolStripMIAdd.Size = New System.Drawing.Size(145, 22)
        Me.mnuVACruiseLinesToolStripMIAdd.Text = "Cruise Lines"
        '
        'mnuVACruiseShipsToolStripMIAdd
        '
        Me.mnuVACruiseShipsToolStripMIAdd.Name = "mnuVACruiseShipsToolStripMIAdd"
        Me.mnuVACruiseShipsToolStripMIAdd.Size = New System.Drawing.Size(145, 22)
        Me.mnuVACruiseShipsToolStripMIAdd.Text = "Cruise Ships"
        '
        'mnuVATourVendorsToolStripMIAdd
        '
        Me.mnuVATourVendorsToolStripMIAdd.Name = "mnuVATourVendorsToolStripMIAdd"
        Me.mnuVATourVendorsToolStripMIAdd.Size = New System.Drawing.Size(145, 22)
        Me.mnuVATourVendorsToolStripMIAdd.Text = "Tour Vendors"
        '
        'mnuVANonARCAirToolStripMIAdd
        '
        Me.mnuVANonARCAirToolStripMIAdd.Name = "mnuVANonARCAirToolStripMIAdd"
        Me.mnuVANonARCAirToolStripMIAdd.Size = New System.Drawing.Size(145, 22)
        Me.mnuVANonARCAirToolStripMIAdd.Text = "Non ARC Air"
        '
        'mnuVAInsuranceToolStripMIAdd
        '
        Me.mnuVAInsuranceToolStripMIAdd.Name = "mnuVAInsuranceToolStripMIAdd"
        Me.mnuVAInsuranceToolStripMIAdd.Size = New System.Drawing.Size(145, 22)
        Me.mnuVAInsuranceToolStripMIAdd.Text = "Insurance"
        '
        'mnuVAConsolidatorToolStripMIAdd
        '
        Me.mnuVAConsolidatorToolStripMIAdd.Name = "mnuVAConsolidatorToolStripMIAdd"
        Me.mnuVAConsolidatorToolStripMIAdd.Size = New System.Drawing.Size(145, 22)
        Me.mnuVAConsolidatorToolStripMIAdd.Text = "Consolidator"
        '
        'mnuVAServiceFeeToolStripMenuItem
        '
        Me.mnuVAServiceFeeToolStripMenuItem.Name = "mnuVAServiceFeeToolStripMenuItem"
        Me.mnuVAServiceFeeToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.mnuVAServiceFeeToolStripMenuItem.Text = "Service Fee"
        '
        'mnuVenModifyToolStripMenuItem
        '
        Me.mnuVenModifyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVMCruiseLinesToolStripMIMod, Me.mnuVMCruiseShipsToolStripMIMod, Me.mnuVMTourVendorsToolStripMIMod, Me.mnuVMNonARCAirToolStripMIMod, Me.mnuVMInsuranceToolStripMIMod, Me.mnuVMConsolidatorToolStripMIMod, Me.mnuVMServiceFeeToolStripMenuItem})
        Me.mnuVenModifyToolStripMenuItem.Name = "mnuVenModifyToolStripMenuItem"
        Me.mnuVenModifyToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.mnuVenModifyToolStripMenuItem.Text = "Modify"
        '
        'mnuVMCruiseLinesToolStripMIMod
        '
        Me.mnuVMCruiseLinesToolStripMIMod.Name = "mnuVMCruiseLinesToolStripMIMod"
        Me.mnuVMCruiseLinesToolStripMIMod.Size = New System.Drawing.Size(145, 22)
        Me.mnuVMCruiseLinesToolStripMIMod.Text = "Cruise Lines"
        '
        'mnuVMCruiseShipsToolStripMIMod
        '
        Me.mnuVMCruiseShipsToolStripMIMod.Name = "mnuVMCruiseShipsToolStripMIMod"
        Me.mnuVMCruiseShipsToolStripMIMod.Size = New System.Drawing.Size(145, 22)
        Me.mnuVMCruiseShipsToolStripMIMod.Text = "Cruise Ships"
        '
        'mnuVMTourVendorsToolStripMIMod
        '
        Me.mnuVMTourVendorsToolStripMIMod.Name = "mnuVMTourVendorsToolStripMIMod"
        Me.mnuVMTourVendorsToolStripMIMod.Size = New System.Drawing.Size(145, 22)
        Me.mnuVMTourVendorsToolStripMIMod.Text = "Tour Vendors"
        '
        'mnuVMNonARCAirToolStripMIMod
        '
        Me.mnuVMNonARCAirToolStripMIMod.Name = "mnuVMNonARCAirToolStripMIMod"
        Me.mnuVMNonARCAirToolStripMIMod.Size = New System.Drawing.Size(145, 22)
        Me.mnuVMNonARCAirToolStripMIMod.Text = "Non ARC Air"
        '
        'mnuVMInsuranceToolStripMIMod
        '
        Me.mnuVMInsuranceToolStripMIMod.Name = "mnuVMInsuranceToolStripMIMod"
        Me.mnuVMInsuranceToolStripMIMod.Size = New System.Drawing.Size(145, 22)
        Me.mnuVMInsuranceToolStripMIMod.Text = "Insurance"
        '
        'mnuVMConsolidatorToolStripMIMod
        '
        Me.mnuVMConsolidatorToolStripMIMod.Name = "mnuVMConsolidatorToolStripMIMod"
        Me.mnuVMConsolidatorToolStripMIMod.Size = New System.Drawing.Size(145, 22)
        Me.mnuVMConsolidatorToolStripMIMod.Text = "Consolidator"
        '
        'mnuVMServiceFeeToolStripMenuItem
        '
        Me.mnuVMServiceFeeToolStripMenuItem.Name = "mnuVMServiceFeeToolStripMenuItem"
        Me.mnuVMServiceFeeToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.mnuVMServiceFeeToolStripMenuItem.Text = "Service Fee"
        '
        'mnuVenDeleteToolStripMenuItem
        '
        Me.mnuVenDeleteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVDCruiseLinesToolStripMIDel, Me.mnuVDCruiseShipsToolStripMIDel, Me.mnuVDTourVendorsToolStripMIDel, Me.mnuVDNonARCAirToolStripMIDel, Me.mnuVDInsuranceToolStripMIDel, Me.mnuVDConsolidatorToolStripMIDel, Me.mnuVDServiceFeeToolStripMenuItem})
        Me.mnuVenDeleteToolStripMenuItem.Name = "mnuVenDeleteToolStripMenuItem"
        Me.mnuVenDeleteToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.mnuVenDeleteToolStripMenuItem.Text = "Delete"
        '
        'mnuVDCruiseLinesToolStripMIDel
        '
        Me.mnuVDCruiseLinesToolStripMIDel.Name = "mnuVDCruiseLinesToolStripMIDel"
        Me.mnuVDCruiseLinesToolStripMIDel.Size = New System.Drawing.Size(145, 22)
        Me.mnuVDCruiseLinesToolStripMIDel.Text = "Cruise Lines"
        '
        'mnuVDCruiseShipsToolStripMIDel
        '
        Me.mnuVDCruiseShipsToolStripMIDel.Name = "mnuVDCruiseShipsToolStripMIDel"
        Me.mnuVDCruiseShipsToolStripMIDel.Size = New System.Drawing.Size(145, 22)
        Me.mnuVDCruiseShipsToolStripMIDel.Text = "Cruise Ships"
        '
        'mnuVDTourVendorsToolStripMIDel
        '
        Me.mnuVDTourVendorsToolStripMIDel.Name = "mnuVDTourVendorsToolStripMIDel"
        Me.mnuVDTourVendorsToolStripMIDel.Size = New System.Drawing.Size(145, 22)
        Me.mnuVDTourVendorsToolStripMIDel.Text = "Tour Vendors"
        '
        'mnuVDNonARCAirToolStripMIDel
        '
        Me.mnuVDNonARCAirToolStripMIDel.Name = "mnuVDNonARCAirToolStripMIDel"
        Me.mnuVDNonARCAirToolStripMIDel.Size = New System.Drawing.Size(145, 22)
        Me.mnuVDNonARCAirToolStripMIDel.Text = "Non ARC Air"
        '
        'mnuVDInsuranceToolStripMIDel
        '
        Me.mnuVDInsuranceToolStripMIDel.Name = "mnuVDInsuranceToolStripMIDel"
        Me.mnuVDInsuranceToolStripMIDel.Size = New System.Drawing.Size(145, 22)
        Me.mnuVDInsuranceToolStripMIDel.Text = "Insurance"
        '
        'mnuVDConsolidatorToolStripMIDel
        '
        Me.mnuVDConsolidatorToolStripMIDel.Name = "mnuVDConsolidatorToolStripMIDel"
        Me.mnuVDConsolidatorToolStripMIDel.Size = New System.Drawing.Size(145, 22)
        Me.mnuVDConsolidatorToolStripMIDel.Text = "Consolidator"
        '
        'mnuVDServiceFeeToolStripMenuItem
        '
        Me.mnuVDServiceFeeToolStripMenuItem.Name = "mnuVDServiceFeeToolStripMenuItem"
        Me.mnuVDServiceFeeToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.mnuVDServiceFeeToolStripMenuItem.Text = "Service Fee"
        '
        'mnuFareCodesToolStripMenuItem
        '
        Me.mnuFareCodesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFareCodeAdd, Me.mnuFareCodeMod, Me.mnuFareCodeDel})
        Me.mnuFareCodesToolStripMenuItem.Name = "mnuFareCodesToolStripMenuItem"
        Me.mnuFareCodesToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.mnuFareCodesToolStripMenuItem.Text = "&Fare Codes"
        '
        'mnuFareCodeAdd
        '
        Me.mnuFareCodeAdd.Name = "mnuFareCodeAdd"
        Me.mnuFareCodeAdd.Size = New System.Drawing.Size(115, 22)
        Me.mnuFareCodeAdd.Text = "&Add"
        '
        'mnuFareCodeMod
        '
        Me.mnuFareCodeMod.Name = "mnuFareCodeMod"
        Me.mnuFareCodeMod.Size = New System.Drawing.Size(115, 22)
        Me.mnuFareCodeMod.Text = "&Miodify"
        '
        'mnuFareCodeDel
        '
        Me.mnuFareCodeDel.Name = "mnuFareCodeDel"
        Me.mnuFareCodeDel.Size = New System.Drawing.Size(115, 22)
        Me.mnuFareCodeDel.Text = "&Delete"
        '
        'mnuRefreshToolStripMenuItem
        '
        Me.mnuRefreshToolStripMenuItem.Name = "mnuRefreshToolStripMenuItem"
        Me.mnuRefreshToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.mnuRefreshToolStripMenuItem.Text = "&Refresh Vendors"
        '
        'mnuCheckForUpdatesToolStripMenuItem
        '
        Me.mnuCheckForUpdatesToolStripMenuItem.Name = "mnuCheckForUpdatesToolStripMenuItem"
        Me.mnuCheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.mnuCheckForUpdatesToolStripMenuItem.Text = "Check for &Updates"
        '
        'mnuHelpToolStripMenuItem
        '
        Me.mnuHelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContentsToolStripMenuItem, Me.mnuAboutToolStripMenuItem})
        Me.mnuHelpToolStripMenuItem.Name = "mnuHelpToolStripMenuItem"
        Me.mnuHelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelpToolStripMenuItem.Text = "&Help"
        '
        'mnuContentsToolStripMenuItem
        '
        Me.mnuContentsToolStripMenuItem.Name = "mnuContentsToolStripMenuItem"
        Me.mnuContentsToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.mnuContentsToolStripMenuItem.Text = "Contents"
        '
        'mnuAboutToolStripMenuItem
        '
        Me.mnuAboutToolStripMenuItem.Name = "mnuAboutToolStripMenuItem"
        Me.mnuAboutToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.mnuAboutToolStripMenuItem.Text = "About"
        '
        'tspToolStripStatusLabel5
        '
        Me.tspToolStripStatusLabel5.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.tspToolStripStatusLabel5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspStatus, Me.tsHomeCity, Me.tspCID, Me.tspToolStripStatusLabel1, Me.tspToolStripStatusLabel2, Me.tspToolStripStatusLabel3, Me.tspToolStripStatusLabel4, Me.ToolStripStatusLabel5})
        Me.tspToolStripStatusLabel5.Location = New System.Drawing.Point(0, 331)
        Me.tspToolStripStatusLabel5.Name = "tspToolStripStatusLabel5"
        Me.tspToolStripStatusLabel5.Size = New System.Drawing.Size(745, 22)
        Me.tspToolStripStatusLabel5.SizingGrip = False
        Me.tspToolStripStatusLabel5.TabIndex = 14
        Me.tspToolStripStatusLabel5.Text = "StatusStrip1"
        Me.ToolTip1.SetToolTip(Me.tspToolStripStatusLabel5, "Status Information")
        '
        'tspStatus
        '
        Me.tspStatus.Name = "tspStatus"
        Me.tspStatus.Size = New System.Drawing.Size(39, 17)
        Me.tspStatus.Text = "Status"
        Me.tspStatus.ToolTipText = "Host Status"
        '
        'tsHomeCity
        '
        Me.tsHomeCity.Name = "tsHomeCity"
        Me.tsHomeCity.Size = New System.Drawing.Size(0, 17)
        '
        'tspCID
        '
        Me.tspCID.Name = "tspCID"
        Me.tspCID.Size = New System.Drawing.Size(0, 17)
        '
        'tspToolStripStatusLabel1
        '
        Me.tspToolStripStatusLabel1.Name = "tspToolStripStatusLabel1"
        Me.tspToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.tspToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        Me.tspToolStripStatusLabel1.ToolTipText = "Today's Date"
        '
        'tspToolStripStatusLabel2
        '
        Me.tspToolStripStatusLabel2.Name = "tspToolStripStatusLabel2"
        Me.tspToolStripStatusLabel2.Size = New System.Drawing.Size(121, 17)
        Me.tspToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'tspToolStripStatusLabel3
        '
        Me.tspToolStripStatusLabel3.Name = "tspToolStripStatusLabel3"
        Me.tspToolStripStatusLabel3.Size = New System.Drawing.Size(121, 17)
        Me.tspToolStripStatusLabel3.Text = "ToolStripStatusLabel3"
        Me.tspToolStripStatusLabel3.ToolTipText = "License Renewal Date"
        '
        'tspToolStripStatusLabel4
        '
        Me.tspToolStripStatusLabel4.Name = "tspToolStripStatusLabel4"
        Me.tspToolStripStatusLabel4.Size = New System.Drawing.Size(121, 17)
        Me.tspToolStripStatusLabel4.Text = "ToolStripStatusLabel4"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel5.Text = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.ToolTipText = "Click to Update"
        '
        'btnGkAir
        '
        Me.btnGkAir.Location = New System.Drawing.Point(328, 8)
        Me.btnGkAir.Name = "btnGkAir"
        Me.btnGkAir.Size = New System.Drawing.Size(94, 23)
        Me.btnGkAir.TabIndex = 5
        Me.btnGkAir.Text = "&Gk Air"
        Me.ToolTip1.SetToolTip(Me.btnGkAir, "GK Air Segments")
        '
        'btnNonArc
        '
        Me.btnNonArc.Location = New System.Drawing.Point(328, 38)
        Me.btnNonArc.Name = "btnNonArc"
        Me.btnNonArc.Size = New System.Drawing.Size(94, 23)
        Me.btnNonArc.TabIndex = 10
        Me.btnNonArc.Text = "&Non ARC Air"
        Me.ToolTip1.SetToolTip(Me.btnNonArc, "Non ARC Air")
        '
        'btnConsol
        '
        Me.btnConsol.Location = New System.Drawing.Point(328, 68)
        Me.btnConsol.Name = "btnConsol"
        Me.btnConsol.Size = New System.Drawing.Size(94, 23)
        Me.btnConsol.TabIndex = 13
        Me.btnConsol.Text = "Consoli&dator"
        Me.ToolTip1.SetToolTip(Me.btnConsol, "Consolidator Air Invoicing")
        '
        'btnHotel
        '
        Me.btnHotel.Location = New System.Drawing.Point(432, 38)
        Me.btnHotel.Name = "btnHotel"
        Me.btnHotel.Size = New System.Drawing.Size(94, 23)
        Me.btnHotel.TabIndex = 11
        Me.btnHotel.Text = "H&otel"
        Me.ToolTip1.SetToolTip(Me.btnHotel, "Passive Hotel Segments")
        Me.btnHotel.UseVisualStyleBackColor = True
        '
        'btnCar
        '
        Me.btnCar.Location = New System.Drawing.Point(432, 68)
        Me.btnCar.Name = "btnCar"
        Me.btnCar.Size = New System.Drawing.Size(94, 23)
        Me.btnCar.TabIndex = 21
        Me.btnCar.Text = "&Rent Car"
        Me.ToolTip1.SetToolTip(Me.btnCar, "Passive Car Segments")
        Me.btnCar.UseVisualStyleBackColor = True
        '
        'btnExchange
        '
        Me.btnExchange.Location = New System.Drawing.Point(328, 97)
        Me.btnExchange.Name = "btnExchange"
        Me.btnExchange.Size = New System.Drawing.Size(94, 23)
        Me.btnExchange.TabIndex = 14
        Me.btnExchange.Text = "E&xch Remarks"
        Me.ToolTip1.SetToolTip(Me.btnExchange, "ARC Exchanges")
        '
        'btnCapture
        '
        Me.btnCapture.Location = New System.Drawing.Point(432, 98)
        Me.btnCapture.Name = "btnCapture"
        Me.btnCapture.Size = New System.Drawing.Size(94, 23)
        Me.btnCapture.TabIndex = 15
        Me.btnCapture.Text = "MD Ca&pture"
        Me.ToolTip1.SetToolTip(Me.btnCapture, "Screen Capture and Print")
        '
        'tpCustom
        '
        Me.tpCustom.BackColor = System.Drawing.SystemColors.Control
        Me.tpCustom.ForeColor = System.Drawing.SystemColors.Control
        Me.tpCustom.Location = New System.Drawing.Point(4, 22)
        Me.tpCustom.Name = "tpCustom"
        Me.tpCustom.Padding = New System.Windows.Forms.Padding(3)
        Me.tpCustom.Size = New System.Drawing.Size(613, 240)
        Me.tpCustom.TabIndex = 1
        Me.tpCustom.Text = "Custom"
        Me.ToolTip1.SetToolTip(Me.tpCustom, "Custom Scripts Appear Here")
        Me.tpCustom.ToolTipText = "Custom Script Icons Appear Here"
        '
        'btnLimo
        '
        Me.btnLimo.Location = New System.Drawing.Point(120, 68)
        Me.btnLimo.Name = "btnLimo"
        Me.btnLimo.Size = New System.Drawing.Size(94, 23)
        Me.btnLimo.TabIndex = 22
        Me.btnLimo.Text = "&Limo"
        Me.ToolTip1.SetToolTip(Me.btnLimo, "Invoice Limo")
        '
        'btnMisc
        '
        Me.btnMisc.Location = New System.Drawing.Point(16, 68)
        Me.btnMisc.Name = "btnMisc"
        Me.btnMisc.Size = New System.Drawing.Size(94, 23)
        Me.btnMisc.TabIndex = 23
        Me.btnMisc.Text = "&Misc"
        Me.ToolTip1.SetToolTip(Me.btnMisc, "Invoice Misc ")
        '
        'btnFareSave
        '
        Me.btnFareSave.Location = New System.Drawing.Point(224, 97)
        Me.btnFareSave.Name = "btnFareSave"
        Me.btnFareSave.Size = New System.Drawing.Size(94, 23)
        Me.btnFareSave.TabIndex = 24
        Me.btnFareSave.Text = "Fare Sa&vings"
        Me.ToolTip1.SetToolTip(Me.btnFareSave, "Fare Savings")
        '
        'btnRetention
        '
        Me.btnRetention.Location = New System.Drawing.Point(120, 39)
        Me.btnRetention.Name = "btnRetention"
        Me.btnRetention.Size = New System.Drawing.Size(94, 23)
        Me.btnRetention.TabIndex = 25
        Me.btnRetention.Text = "Retention"
        Me.ToolTip1.SetToolTip(Me.btnRetention, "Enter Retention Segment")
        '
        'btnAncillary
        '
        Me.btnAncillary.Location = New System.Drawing.Point(16, 39)
        Me.btnAncillary.Name = "btnAncillary"
        Me.btnAncillary.Size = New System.Drawing.Size(94, 23)
        Me.btnAncillary.TabIndex = 26
        Me.btnAncillary.Text = "Ancillary Svcs"
        Me.ToolTip1.SetToolTip(Me.btnAncillary, "Non ARC Air")
        '
        'tcMenu
        '
        Me.tcMenu.Controls.Add(Me.tpMain)
        Me.tcMenu.Controls.Add(Me.tpCustom)
        Me.tcMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcMenu.Location = New System.Drawing.Point(0, 24)
        Me.tcMenu.Name = "tcMenu"
        Me.tcMenu.SelectedIndex = 0
        Me.tcMenu.Size = New System.Drawing.Size(745, 307)
        Me.tcMenu.TabIndex = 0
        '
        'tpMain
        '
        Me.tpMain.BackColor = System.Drawing.SystemColors.Control
        Me.tpMain.Controls.Add(Me.btnAncillary)
        Me.tpMain.Controls.Add(Me.btnRetention)
        Me.tpMain.Controls.Add(Me.btnFareSave)
        Me.tpMain.Controls.Add(Me.btnMisc)
        Me.tpMain.Controls.Add(Me.btnLimo)
        Me.tpMain.Controls.Add(Me.btnCruise)
        Me.tpMain.Controls.Add(Me.btnCapture)
        Me.tpMain.Controls.Add(Me.btnTest)
        Me.tpMain.Controls.Add(Me.btnExchange)
        Me.tpMain.Controls.Add(Me.btnExit)
        Me.tpMain.Controls.Add(Me.btnCar)
        Me.tpMain.Controls.Add(Me.btnTour)
        Me.tpMain.Controls.Add(Me.btnHotel)
        Me.tpMain.Controls.Add(Me.lblMenu)
        Me.tpMain.Controls.Add(Me.btnConsol)
        Me.tpMain.Controls.Add(Me.btnFeeSVC)
        Me.tpMain.Controls.Add(Me.btnNonArc)
        Me.tpMain.Controls.Add(Me.btnInsure)
        Me.tpMain.Controls.Add(Me.btnFeeMco)
        Me.tpMain.Controls.Add(Me.btnCInfo)
        Me.tpMain.Controls.Add(Me.btnGkAir)
        Me.tpMain.Location = New System.Drawing.Point(4, 22)
        Me.tpMain.Name = "tpMain"
        Me.tpMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMain.Size = New System.Drawing.Size(737, 281)
        Me.tpMain.TabIndex = 0
        Me.tpMain.Text = "Main"
        '
        'lbErr
        '
        Me.lbErr.AutoSize = True
        Me.lbErr.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lbErr.Location = New System.Drawing.Point(136, 4)
        Me.lbErr.Name = "lbErr"
        Me.lbErr.Size = New System.Drawing.Size(0, 13)
        Me.lbErr.TabIndex = 0
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TTBindingSource
        '
        Me.TTBindingSource.DataMember = "TravelTypes"
        Me.TTBindingSource.DataSource = Me.DataSet11
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(745, 353)
        Me.Controls.Add(Me.lbErr)
        Me.Controls.Add(Me.tcMenu)
        Me.Controls.Add(Me.tspToolStripStatusLabel5)
        Me.Controls.Add(Me.mnuMain)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuMain
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LorneZo for Amadeus"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.tspToolStripStatusLabel5.ResumeLayout(False)
        Me.tspToolStripStatusLabel5.PerformLayout()
        Me.tcMenu.ResumeLayout(False)
        Me.tpMain.ResumeLayout(False)
        Me.tpMain.PerformLayout()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
