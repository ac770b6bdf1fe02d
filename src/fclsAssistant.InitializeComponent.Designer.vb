Partial Class fclsAssistant
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsAssistant))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewLastReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSaveReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrintReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPreviewReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrintSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrefResSeries = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResE12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResE24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResE48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResE96 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResE192 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreferredCapacitorSeriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCapE6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCapE12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCapE24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuViewToolbar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewStatusBar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowInfoPanels = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResistanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResSeriesParallel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLEDCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.CapacitanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCapCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCapSeriesParallel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCapConvert = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCapChargePower = New System.Windows.Forms.ToolStripMenuItem()
        Me.InductanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIndCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.PowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPower = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrequencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFreqConvert = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReacCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu555Calc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRCFilterCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOhmsLaw = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRMSConvert = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPDivider = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVRegCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWheatstone = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineResourcesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVisit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPinoutData = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTechnicalData = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWebLinks = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuForum = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCloseAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMinAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCascade = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTileHorizontal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTileVertical = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuArrangeIcons = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpTopics = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpActive = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuDonate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpLinking = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSupportForum = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEMail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCheckUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.stsMainStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.tslblSelectCalc = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslblPrefSeries = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslblShowHideInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslblOptions = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslblPrintSetup = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuSaveContext = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrintContext = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPreviewContext = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpActiveContext = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrintSetupContext = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuLaunchCalculator = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUserApp1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUserApp2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUserApp3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMainToolStrip = New System.Windows.Forms.ToolStrip()
        Me.tsbOpenLast = New System.Windows.Forms.ToolStripButton()
        Me.tsbSaveActive = New System.Windows.Forms.ToolStripButton()
        Me.tsbPrintActive = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbCut = New System.Windows.Forms.ToolStripButton()
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton()
        Me.tsbPaste = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbCalculator = New System.Windows.Forms.ToolStripButton()
        Me.tsbUserApp1 = New System.Windows.Forms.ToolStripButton()
        Me.tsbUserApp2 = New System.Windows.Forms.ToolStripButton()
        Me.tsbUserApp3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSupportForum = New System.Windows.Forms.ToolStripButton()
        Me.tsbEMailAuthor = New System.Windows.Forms.ToolStripButton()
        Me.tsbVisitJalrodex = New System.Windows.Forms.ToolStripButton()
        Me.tsbHelpActive = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1.SuspendLayout()
        Me.stsMainStatusStrip.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.tsMainToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ResistanceToolStripMenuItem, Me.CapacitanceToolStripMenuItem, Me.InductanceToolStripMenuItem, Me.PowerToolStripMenuItem, Me.FrequencyToolStripMenuItem, Me.OtherToolStripMenuItem, Me.OnlineResourcesToolStripMenuItem, Me.WindowToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(723, 23)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewReport, Me.mnuViewLastReport, Me.ToolStripSeparator1, Me.mnuSaveReport, Me.mnuPrintReport, Me.mnuPreviewReport, Me.ToolStripSeparator2, Me.mnuPrintSetup, Me.ToolStripSeparator3, Me.mnuExit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(33, 19)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'mnuViewReport
        '
        Me.mnuViewReport.Image = CType(resources.GetObject("mnuViewReport.Image"), System.Drawing.Image)
        Me.mnuViewReport.Name = "mnuViewReport"
        Me.mnuViewReport.Size = New System.Drawing.Size(264, 22)
        Me.mnuViewReport.Text = "&View Report..."
        '
        'mnuViewLastReport
        '
        Me.mnuViewLastReport.Image = CType(resources.GetObject("mnuViewLastReport.Image"), System.Drawing.Image)
        Me.mnuViewLastReport.Name = "mnuViewLastReport"
        Me.mnuViewLastReport.Size = New System.Drawing.Size(264, 22)
        Me.mnuViewLastReport.Text = "View &Last Report Saved"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(261, 6)
        '
        'mnuSaveReport
        '
        Me.mnuSaveReport.Image = CType(resources.GetObject("mnuSaveReport.Image"), System.Drawing.Image)
        Me.mnuSaveReport.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuSaveReport.Name = "mnuSaveReport"
        Me.mnuSaveReport.Size = New System.Drawing.Size(264, 22)
        Me.mnuSaveReport.Text = "&Save Report for Active Calculator"
        '
        'mnuPrintReport
        '
        Me.mnuPrintReport.Image = CType(resources.GetObject("mnuPrintReport.Image"), System.Drawing.Image)
        Me.mnuPrintReport.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuPrintReport.Name = "mnuPrintReport"
        Me.mnuPrintReport.Size = New System.Drawing.Size(264, 22)
        Me.mnuPrintReport.Text = "&Print Report for Active Calculator"
        '
        'mnuPreviewReport
        '
        Me.mnuPreviewReport.Image = CType(resources.GetObject("mnuPreviewReport.Image"), System.Drawing.Image)
        Me.mnuPreviewReport.Name = "mnuPreviewReport"
        Me.mnuPreviewReport.Size = New System.Drawing.Size(264, 22)
        Me.mnuPreviewReport.Text = "Preview Report for Active Calculator"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(261, 6)
        '
        'mnuPrintSetup
        '
        Me.mnuPrintSetup.Name = "mnuPrintSetup"
        Me.mnuPrintSetup.Size = New System.Drawing.Size(264, 22)
        Me.mnuPrintSetup.Text = "P&rint Setup..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(261, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Image = CType(resources.GetObject("mnuExit.Image"), System.Drawing.Image)
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(264, 22)
        Me.mnuExit.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCut, Me.mnuCopy, Me.mnuPaste, Me.ToolStripSeparator4, Me.mnuPrefResSeries, Me.PreferredCapacitorSeriesToolStripMenuItem, Me.mnuOptions, Me.ToolStripSeparator10, Me.mnuViewToolbar, Me.mnuViewStatusBar, Me.mnuShowInfoPanels})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(35, 19)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'mnuCut
        '
        Me.mnuCut.Image = CType(resources.GetObject("mnuCut.Image"), System.Drawing.Image)
        Me.mnuCut.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuCut.Name = "mnuCut"
        Me.mnuCut.Size = New System.Drawing.Size(209, 22)
        Me.mnuCut.Text = "Cu&t"
        '
        'mnuCopy
        '
        Me.mnuCopy.Image = CType(resources.GetObject("mnuCopy.Image"), System.Drawing.Image)
        Me.mnuCopy.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuCopy.Name = "mnuCopy"
        Me.mnuCopy.Size = New System.Drawing.Size(209, 22)
        Me.mnuCopy.Text = "&Copy"
        '
        'mnuPaste
        '
        Me.mnuPaste.Image = CType(resources.GetObject("mnuPaste.Image"), System.Drawing.Image)
        Me.mnuPaste.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuPaste.Name = "mnuPaste"
        Me.mnuPaste.Size = New System.Drawing.Size(209, 22)
        Me.mnuPaste.Text = "&Paste"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(206, 6)
        '
        'mnuPrefResSeries
        '
        Me.mnuPrefResSeries.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuResE12, Me.mnuResE24, Me.mnuResE48, Me.mnuResE96, Me.mnuResE192})
        Me.mnuPrefResSeries.Name = "mnuPrefResSeries"
        Me.mnuPrefResSeries.Size = New System.Drawing.Size(209, 22)
        Me.mnuPrefResSeries.Text = "Preferred &Resistor Series"
        '
        'mnuResE12
        '
        Me.mnuResE12.Name = "mnuResE12"
        Me.mnuResE12.Size = New System.Drawing.Size(133, 22)
        Me.mnuResE12.Text = "E12 (10%)"
        '
        'mnuResE24
        '
        Me.mnuResE24.Name = "mnuResE24"
        Me.mnuResE24.Size = New System.Drawing.Size(133, 22)
        Me.mnuResE24.Text = "E24 (5%)"
        '
        'mnuResE48
        '
        Me.mnuResE48.Name = "mnuResE48"
        Me.mnuResE48.Size = New System.Drawing.Size(133, 22)
        Me.mnuResE48.Text = "E48 (2%)"
        '
        'mnuResE96
        '
        Me.mnuResE96.Name = "mnuResE96"
        Me.mnuResE96.Size = New System.Drawing.Size(133, 22)
        Me.mnuResE96.Text = "E96 (1%)"
        '
        'mnuResE192
        '
        Me.mnuResE192.Name = "mnuResE192"
        Me.mnuResE192.Size = New System.Drawing.Size(133, 22)
        Me.mnuResE192.Text = "E192 (<1%)"
        '
        'PreferredCapacitorSeriesToolStripMenuItem
        '
        Me.PreferredCapacitorSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCapE6, Me.mnuCapE12, Me.mnuCapE24})
        Me.PreferredCapacitorSeriesToolStripMenuItem.Name = "PreferredCapacitorSeriesToolStripMenuItem"
        Me.PreferredCapacitorSeriesToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.PreferredCapacitorSeriesToolStripMenuItem.Text = "Preferred C&apacitor Series"
        '
        'mnuCapE6
        '
        Me.mnuCapE6.Name = "mnuCapE6"
        Me.mnuCapE6.Size = New System.Drawing.Size(125, 22)
        Me.mnuCapE6.Text = "E6 (20%)"
        '
        'mnuCapE12
        '
        Me.mnuCapE12.Name = "mnuCapE12"
        Me.mnuCapE12.Size = New System.Drawing.Size(125, 22)
        Me.mnuCapE12.Text = "E12 (10%)"
        '
        'mnuCapE24
        '
        Me.mnuCapE24.Name = "mnuCapE24"
        Me.mnuCapE24.Size = New System.Drawing.Size(125, 22)
        Me.mnuCapE24.Text = "E24 (5%)"
        '
        'mnuOptions
        '
        Me.mnuOptions.Image = CType(resources.GetObject("mnuOptions.Image"), System.Drawing.Image)
        Me.mnuOptions.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(209, 22)
        Me.mnuOptions.Text = "&Options..."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(206, 6)
        '
        'mnuViewToolbar
        '
        Me.mnuViewToolbar.Checked = True
        Me.mnuViewToolbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewToolbar.Name = "mnuViewToolbar"
        Me.mnuViewToolbar.Size = New System.Drawing.Size(209, 22)
        Me.mnuViewToolbar.Text = "Show &Toolbar"
        '
        'mnuViewStatusBar
        '
        Me.mnuViewStatusBar.Checked = True
        Me.mnuViewStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewStatusBar.Name = "mnuViewStatusBar"
        Me.mnuViewStatusBar.Size = New System.Drawing.Size(209, 22)
        Me.mnuViewStatusBar.Text = "Show &Status Bar"
        '
        'mnuShowInfoPanels
        '
        Me.mnuShowInfoPanels.Checked = True
        Me.mnuShowInfoPanels.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuShowInfoPanels.Name = "mnuShowInfoPanels"
        Me.mnuShowInfoPanels.Size = New System.Drawing.Size(209, 22)
        Me.mnuShowInfoPanels.Text = "Show &Info Panels"
        '
        'ResistanceToolStripMenuItem
        '
        Me.ResistanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuResCalc, Me.mnuResSeriesParallel, Me.mnuLEDCalc})
        Me.ResistanceToolStripMenuItem.Name = "ResistanceToolStripMenuItem"
        Me.ResistanceToolStripMenuItem.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ResistanceToolStripMenuItem.Size = New System.Drawing.Size(70, 19)
        Me.ResistanceToolStripMenuItem.Text = "&Resistance"
        '
        'mnuResCalc
        '
        Me.mnuResCalc.Name = "mnuResCalc"
        Me.mnuResCalc.Size = New System.Drawing.Size(228, 22)
        Me.mnuResCalc.Text = "Resistor &Code Calculator"
        '
        'mnuResSeriesParallel
        '
        Me.mnuResSeriesParallel.Name = "mnuResSeriesParallel"
        Me.mnuResSeriesParallel.Size = New System.Drawing.Size(228, 22)
        Me.mnuResSeriesParallel.Text = "Resistors in &Series / Parallel"
        '
        'mnuLEDCalc
        '
        Me.mnuLEDCalc.Name = "mnuLEDCalc"
        Me.mnuLEDCalc.Size = New System.Drawing.Size(228, 22)
        Me.mnuLEDCalc.Text = "&LED Series Resistor Calculator"
        '
        'CapacitanceToolStripMenuItem
        '
        Me.CapacitanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCapCalc, Me.mnuCapSeriesParallel, Me.mnuCapConvert, Me.mnuCapChargePower})
        Me.CapacitanceToolStripMenuItem.Name = "CapacitanceToolStripMenuItem"
        Me.CapacitanceToolStripMenuItem.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CapacitanceToolStripMenuItem.Size = New System.Drawing.Size(80, 19)
        Me.CapacitanceToolStripMenuItem.Text = "&Capacitance"
        '
        'mnuCapCalc
        '
        Me.mnuCapCalc.Name = "mnuCapCalc"
        Me.mnuCapCalc.Size = New System.Drawing.Size(240, 22)
        Me.mnuCapCalc.Text = "Capacitor &Code Calculator"
        '
        'mnuCapSeriesParallel
        '
        Me.mnuCapSeriesParallel.Name = "mnuCapSeriesParallel"
        Me.mnuCapSeriesParallel.Size = New System.Drawing.Size(240, 22)
        Me.mnuCapSeriesParallel.Text = "Capacitors in &Series / Parallel"
        '
        'mnuCapConvert
        '
        Me.mnuCapConvert.Name = "mnuCapConvert"
        Me.mnuCapConvert.Size = New System.Drawing.Size(240, 22)
        Me.mnuCapConvert.Text = "Capacitance &Unit Converter"
        '
        'mnuCapChargePower
        '
        Me.mnuCapChargePower.Name = "mnuCapChargePower"
        Me.mnuCapChargePower.Size = New System.Drawing.Size(240, 22)
        Me.mnuCapChargePower.Text = "Charge && &Energy in a Capacitor"
        '
        'InductanceToolStripMenuItem
        '
        Me.InductanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIndCalc})
        Me.InductanceToolStripMenuItem.Name = "InductanceToolStripMenuItem"
        Me.InductanceToolStripMenuItem.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.InductanceToolStripMenuItem.Size = New System.Drawing.Size(74, 19)
        Me.InductanceToolStripMenuItem.Text = "&Inductance"
        '
        'mnuIndCalc
        '
        Me.mnuIndCalc.Name = "mnuIndCalc"
        Me.mnuIndCalc.Size = New System.Drawing.Size(207, 22)
        Me.mnuIndCalc.Text = "&Inductor Code Calculator"
        '
        'PowerToolStripMenuItem
        '
        Me.PowerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPower})
        Me.PowerToolStripMenuItem.Name = "PowerToolStripMenuItem"
        Me.PowerToolStripMenuItem.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PowerToolStripMenuItem.Size = New System.Drawing.Size(48, 19)
        Me.PowerToolStripMenuItem.Text = "&Power"
        '
        'mnuPower
        '
        Me.mnuPower.Name = "mnuPower"
        Me.mnuPower.Size = New System.Drawing.Size(164, 22)
        Me.mnuPower.Text = "&Power Calculator"
        '
        'FrequencyToolStripMenuItem
        '
        Me.FrequencyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFreqConvert, Me.mnuReacCalc, Me.mnu555Calc, Me.mnuRCFilterCalc})
        Me.FrequencyToolStripMenuItem.Name = "FrequencyToolStripMenuItem"
        Me.FrequencyToolStripMenuItem.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.FrequencyToolStripMenuItem.Size = New System.Drawing.Size(70, 19)
        Me.FrequencyToolStripMenuItem.Text = "&Frequency"
        '
        'mnuFreqConvert
        '
        Me.mnuFreqConvert.Name = "mnuFreqConvert"
        Me.mnuFreqConvert.Size = New System.Drawing.Size(186, 22)
        Me.mnuFreqConvert.Text = "&Frequency Calculator"
        '
        'mnuReacCalc
        '
        Me.mnuReacCalc.Name = "mnuReacCalc"
        Me.mnuReacCalc.Size = New System.Drawing.Size(186, 22)
        Me.mnuReacCalc.Text = "&Reactance Calculator"
        '
        'mnu555Calc
        '
        Me.mnu555Calc.Name = "mnu555Calc"
        Me.mnu555Calc.Size = New System.Drawing.Size(186, 22)
        Me.mnu555Calc.Text = "555 &Timer Calculator"
        '
        'mnuRCFilterCalc
        '
        Me.mnuRCFilterCalc.Name = "mnuRCFilterCalc"
        Me.mnuRCFilterCalc.Size = New System.Drawing.Size(186, 22)
        Me.mnuRCFilterCalc.Text = "R&C Filter Calculator"
        '
        'OtherToolStripMenuItem
        '
        Me.OtherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOhmsLaw, Me.mnuRMSConvert, Me.mnuPDivider, Me.mnuVRegCalc, Me.mnuWheatstone})
        Me.OtherToolStripMenuItem.Name = "OtherToolStripMenuItem"
        Me.OtherToolStripMenuItem.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OtherToolStripMenuItem.Size = New System.Drawing.Size(45, 19)
        Me.OtherToolStripMenuItem.Text = "&Other"
        '
        'mnuOhmsLaw
        '
        Me.mnuOhmsLaw.Name = "mnuOhmsLaw"
        Me.mnuOhmsLaw.Size = New System.Drawing.Size(231, 22)
        Me.mnuOhmsLaw.Text = "&Ohms Law Calculator"
        '
        'mnuRMSConvert
        '
        Me.mnuRMSConvert.Name = "mnuRMSConvert"
        Me.mnuRMSConvert.Size = New System.Drawing.Size(231, 22)
        Me.mnuRMSConvert.Text = "Peak - &RMS Converter"
        '
        'mnuPDivider
        '
        Me.mnuPDivider.Name = "mnuPDivider"
        Me.mnuPDivider.Size = New System.Drawing.Size(231, 22)
        Me.mnuPDivider.Text = "&Potential Divider Calculator"
        '
        'mnuVRegCalc
        '
        Me.mnuVRegCalc.Name = "mnuVRegCalc"
        Me.mnuVRegCalc.Size = New System.Drawing.Size(231, 22)
        Me.mnuVRegCalc.Text = "&Voltage Regulator Calcuator"
        '
        'mnuWheatstone
        '
        Me.mnuWheatstone.Name = "mnuWheatstone"
        Me.mnuWheatstone.Size = New System.Drawing.Size(231, 22)
        Me.mnuWheatstone.Text = "&Wheatstone Bridge Calculator"
        '
        'OnlineResourcesToolStripMenuItem
        '
        Me.OnlineResourcesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVisit, Me.mnuPinoutData, Me.mnuTechnicalData, Me.mnuWebLinks, Me.mnuForum})
        Me.OnlineResourcesToolStripMenuItem.Name = "OnlineResourcesToolStripMenuItem"
        Me.OnlineResourcesToolStripMenuItem.Size = New System.Drawing.Size(110, 19)
        Me.OnlineResourcesToolStripMenuItem.Text = "On&line Resources"
        '
        'mnuVisit
        '
        Me.mnuVisit.Image = CType(resources.GetObject("mnuVisit.Image"), System.Drawing.Image)
        Me.mnuVisit.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuVisit.Name = "mnuVisit"
        Me.mnuVisit.Size = New System.Drawing.Size(223, 22)
        Me.mnuVisit.Text = "&partsbench.example Home"
        '
        'mnuPinoutData
        '
        Me.mnuPinoutData.Image = CType(resources.GetObject("mnuPinoutData.Image"), System.Drawing.Image)
        Me.mnuPinoutData.Name = "mnuPinoutData"
        Me.mnuPinoutData.Size = New System.Drawing.Size(223, 22)
        Me.mnuPinoutData.Text = "&Pin-out Data"
        '
        'mnuTechnicalData
        '
        Me.mnuTechnicalData.Image = CType(resources.GetObject("mnuTechnicalData.Image"), System.Drawing.Image)
        Me.mnuTechnicalData.Name = "mnuTechnicalData"
        Me.mnuTechnicalData.Size = New System.Drawing.Size(223, 22)
        Me.mnuTechnicalData.Text = "&Technical Data"
        '
        'mnuWebLinks
        '
        Me.mnuWebLinks.Image = CType(resources.GetObject("mnuWebLinks.Image"), System.Drawing.Image)
        Me.mnuWebLinks.Name = "mnuWebLinks"
        Me.mnuWebLinks.Size = New System.Drawing.Size(223, 22)
        Me.mnuWebLinks.Text = "&Web Links"
        '
        'mnuForum
        '
        Me.mnuForum.Image = CType(resources.GetObject("mnuForum.Image"), System.Drawing.Image)
        Me.mnuForum.Name = "mnuForum"
        Me.mnuForum.Size = New System.Drawing.Size(223, 22)
        Me.mnuForum.Text = "&Forum"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCloseAll, Me.mnuMinAll, Me.ToolStripSeparator5, Me.mnuCascade, Me.mnuTileHorizontal, Me.mnuTileVertical, Me.mnuArrangeIcons})
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(59, 19)
        Me.WindowToolStripMenuItem.Text = "&Window"
        '
        'mnuCloseAll
        '
        Me.mnuCloseAll.Image = CType(resources.GetObject("mnuCloseAll.Image"), System.Drawing.Image)
        Me.mnuCloseAll.Name = "mnuCloseAll"
        Me.mnuCloseAll.Size = New System.Drawing.Size(182, 22)
        Me.mnuCloseAll.Text = "&Close All Calculators"
        '
        'mnuMinAll
        '
        Me.mnuMinAll.Name = "mnuMinAll"
        Me.mnuMinAll.Size = New System.Drawing.Size(182, 22)
        Me.mnuMinAll.Text = "&Minimise All"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(179, 6)
        '
        'mnuCascade
        '
        Me.mnuCascade.Image = CType(resources.GetObject("mnuCascade.Image"), System.Drawing.Image)
        Me.mnuCascade.Name = "mnuCascade"
        Me.mnuCascade.Size = New System.Drawing.Size(182, 22)
        Me.mnuCascade.Text = "&Cascade"
        '
        'mnuTileHorizontal
        '
        Me.mnuTileHorizontal.Image = CType(resources.GetObject("mnuTileHorizontal.Image"), System.Drawing.Image)
        Me.mnuTileHorizontal.Name = "mnuTileHorizontal"
        Me.mnuTileHorizontal.Size = New System.Drawing.Size(182, 22)
        Me.mnuTileHorizontal.Text = "Tile &Horizontal"
        '
        'mnuTileVertical
        '
        Me.mnuTileVertical.Image = CType(resources.GetObject("mnuTileVertical.Image"), System.Drawing.Image)
        Me.mnuTileVertical.Name = "mnuTileVertical"
        Me.mnuTileVertical.Size = New System.Drawing.Size(182, 22)
        Me.mnuTileVertical.Text = "Tile &Vertical"
        '
        'mnuArrangeIcons
        '
        Me.mnuArrangeIcons.Image = CType(resources.GetObject("mnuArrangeIcons.Image"), System.Drawing.Image)
        Me.mnuArrangeIcons.Name = "mnuArrangeIcons"
        Me.mnuArrangeIcons.Size = New System.Drawing.Size(182, 22)
        Me.mnuArrangeIcons.Text = "&Arrange Icons"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpTopics, Me.mnuHelpActive, Me.ToolStripSeparator13, Me.mnuDonate, Me.ToolStripSeparator15, Me.mnuHelpLinking, Me.ToolStripSeparator6, Me.mnuSupportForum, Me.mnuEMail, Me.ToolStripSeparator14, Me.mnuCheckUpdate, Me.mnuAbout})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(40, 19)
        Me.ToolStripMenuItem2.Text = "&Help"
        '
        'mnuHelpTopics
        '
        Me.mnuHelpTopics.Image = CType(resources.GetObject("mnuHelpTopics.Image"), System.Drawing.Image)
        Me.mnuHelpTopics.Name = "mnuHelpTopics"
        Me.mnuHelpTopics.Size = New System.Drawing.Size(255, 22)
        Me.mnuHelpTopics.Text = "&Help Topics"
        '
        'mnuHelpActive
        '
        Me.mnuHelpActive.Image = CType(resources.GetObject("mnuHelpActive.Image"), System.Drawing.Image)
        Me.mnuHelpActive.Name = "mnuHelpActive"
        Me.mnuHelpActive.Size = New System.Drawing.Size(255, 22)
        Me.mnuHelpActive.Text = "H&elp for Active Calculator"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(252, 6)
        '
        'mnuDonate
        '
        Me.mnuDonate.Image = CType(resources.GetObject("mnuDonate.Image"), System.Drawing.Image)
        Me.mnuDonate.Name = "mnuDonate"
        Me.mnuDonate.Size = New System.Drawing.Size(255, 22)
        Me.mnuDonate.Text = "&Make a Donation"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(252, 6)
        '
        'mnuHelpLinking
        '
        Me.mnuHelpLinking.Name = "mnuHelpLinking"
        Me.mnuHelpLinking.Size = New System.Drawing.Size(255, 22)
        Me.mnuHelpLinking.Text = "&Distribute Electronics Assistant"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(252, 6)
        '
        'mnuSupportForum
        '
        Me.mnuSupportForum.Image = CType(resources.GetObject("mnuSupportForum.Image"), System.Drawing.Image)
        Me.mnuSupportForum.Name = "mnuSupportForum"
        Me.mnuSupportForum.Size = New System.Drawing.Size(255, 22)
        Me.mnuSupportForum.Text = "Visit Support &Forum"
        '
        'mnuEMail
        '
        Me.mnuEMail.Image = CType(resources.GetObject("mnuEMail.Image"), System.Drawing.Image)
        Me.mnuEMail.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuEMail.Name = "mnuEMail"
        Me.mnuEMail.Size = New System.Drawing.Size(255, 22)
        Me.mnuEMail.Text = "Report a Bug / &Contact the Author"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(252, 6)
        '
        'mnuCheckUpdate
        '
        Me.mnuCheckUpdate.Image = CType(resources.GetObject("mnuCheckUpdate.Image"), System.Drawing.Image)
        Me.mnuCheckUpdate.Name = "mnuCheckUpdate"
        Me.mnuCheckUpdate.Size = New System.Drawing.Size(255, 22)
        Me.mnuCheckUpdate.Text = "&Check for New Version"
        '
        'mnuAbout
        '
        Me.mnuAbout.Image = CType(resources.GetObject("mnuAbout.Image"), System.Drawing.Image)
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(255, 22)
        Me.mnuAbout.Text = "&About Electronics Assistant"
        '
        'stsMainStatusStrip
        '
        Me.stsMainStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslblSelectCalc, Me.tslblPrefSeries, Me.tslblShowHideInfo, Me.tslblOptions, Me.tslblPrintSetup})
        Me.stsMainStatusStrip.Location = New System.Drawing.Point(0, 431)
        Me.stsMainStatusStrip.Name = "stsMainStatusStrip"
        Me.stsMainStatusStrip.Size = New System.Drawing.Size(723, 24)
        Me.stsMainStatusStrip.TabIndex = 11
        Me.stsMainStatusStrip.Text = "StatusStrip1"
        '
        'tslblSelectCalc
        '
        Me.tslblSelectCalc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tslblSelectCalc.Margin = New System.Windows.Forms.Padding(4, 3, 0, 2)
        Me.tslblSelectCalc.Name = "tslblSelectCalc"
        Me.tslblSelectCalc.Size = New System.Drawing.Size(513, 19)
        Me.tslblSelectCalc.Spring = True
        Me.tslblSelectCalc.Text = "Use the menus to select a calculator"
        Me.tslblSelectCalc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tslblPrefSeries
        '
        Me.tslblPrefSeries.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.tslblPrefSeries.Name = "tslblPrefSeries"
        Me.tslblPrefSeries.Size = New System.Drawing.Size(65, 19)
        Me.tslblPrefSeries.Text = "Pref Series"
        Me.tslblPrefSeries.Visible = False
        '
        'tslblShowHideInfo
        '
        Me.tslblShowHideInfo.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.tslblShowHideInfo.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tslblShowHideInfo.Name = "tslblShowHideInfo"
        Me.tslblShowHideInfo.Size = New System.Drawing.Size(63, 19)
        Me.tslblShowHideInfo.Text = " Hide Info"
        '
        'tslblOptions
        '
        Me.tslblOptions.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.tslblOptions.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tslblOptions.Name = "tslblOptions"
        Me.tslblOptions.Size = New System.Drawing.Size(56, 19)
        Me.tslblOptions.Text = " Options"
        '
        'tslblPrintSetup
        '
        Me.tslblPrintSetup.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.tslblPrintSetup.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tslblPrintSetup.Name = "tslblPrintSetup"
        Me.tslblPrintSetup.Size = New System.Drawing.Size(72, 19)
        Me.tslblPrintSetup.Text = " Print Setup"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveContext, Me.mnuPrintContext, Me.mnuPreviewContext, Me.mnuHelpActiveContext, Me.ToolStripSeparator9, Me.mnuPrintSetupContext, Me.ToolStripMenuItem1, Me.mnuLaunchCalculator, Me.mnuUserApp1, Me.mnuUserApp2, Me.mnuUserApp3})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(265, 214)
        '
        'mnuSaveContext
        '
        Me.mnuSaveContext.Image = CType(resources.GetObject("mnuSaveContext.Image"), System.Drawing.Image)
        Me.mnuSaveContext.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuSaveContext.Name = "mnuSaveContext"
        Me.mnuSaveContext.Size = New System.Drawing.Size(264, 22)
        Me.mnuSaveContext.Text = "Save Report for Active Calculator"
        '
        'mnuPrintContext
        '
        Me.mnuPrintContext.Image = CType(resources.GetObject("mnuPrintContext.Image"), System.Drawing.Image)
        Me.mnuPrintContext.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuPrintContext.Name = "mnuPrintContext"
        Me.mnuPrintContext.Size = New System.Drawing.Size(264, 22)
        Me.mnuPrintContext.Text = "Print Report for Active Calculator"
        '
        'mnuPreviewContext
        '
        Me.mnuPreviewContext.Image = CType(resources.GetObject("mnuPreviewContext.Image"), System.Drawing.Image)
        Me.mnuPreviewContext.Name = "mnuPreviewContext"
        Me.mnuPreviewContext.Size = New System.Drawing.Size(264, 22)
        Me.mnuPreviewContext.Text = "Preview Report for Active Calculator"
        '
        'mnuHelpActiveContext
        '
        Me.mnuHelpActiveContext.Image = CType(resources.GetObject("mnuHelpActiveContext.Image"), System.Drawing.Image)
        Me.mnuHelpActiveContext.Name = "mnuHelpActiveContext"
        Me.mnuHelpActiveContext.Size = New System.Drawing.Size(264, 22)
        Me.mnuHelpActiveContext.Text = "Help for Active Calculator"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(261, 6)
        '
        'mnuPrintSetupContext
        '
        Me.mnuPrintSetupContext.Name = "mnuPrintSetupContext"
        Me.mnuPrintSetupContext.Size = New System.Drawing.Size(264, 22)
        Me.mnuPrintSetupContext.Text = "Print Setup..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(261, 6)
        '
        'mnuLaunchCalculator
        '
        Me.mnuLaunchCalculator.Image = CType(resources.GetObject("mnuLaunchCalculator.Image"), System.Drawing.Image)
        Me.mnuLaunchCalculator.Name = "mnuLaunchCalculator"
        Me.mnuLaunchCalculator.Size = New System.Drawing.Size(264, 22)
        Me.mnuLaunchCalculator.Text = "Launch Calculator"
        '
        'mnuUserApp1
        '
        Me.mnuUserApp1.Name = "mnuUserApp1"
        Me.mnuUserApp1.Size = New System.Drawing.Size(264, 22)
        Me.mnuUserApp1.Text = "UserApp1"
        '
        'mnuUserApp2
        '
        Me.mnuUserApp2.Name = "mnuUserApp2"
        Me.mnuUserApp2.Size = New System.Drawing.Size(264, 22)
        Me.mnuUserApp2.Text = "UserApp2"
        '
        'mnuUserApp3
        '
        Me.mnuUserApp3.Name = "mnuUserApp3"
        Me.mnuUserApp3.Size = New System.Drawing.Size(264, 22)
        Me.mnuUserApp3.Text = "UserApp3"
        '
        'tsMainToolStrip
        '
        Me.tsMainToolStrip.BackColor = System.Drawing.SystemColors.Control
        Me.tsMainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsMainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbOpenLast, Me.tsbSaveActive, Me.tsbPrintActive, Me.ToolStripSeparator7, Me.tsbCut, Me.tsbCopy, Me.tsbPaste, Me.ToolStripSeparator8, Me.tsbCalculator, Me.tsbUserApp1, Me.tsbUserApp2, Me.tsbUserApp3, Me.ToolStripSeparator12, Me.tsbSupportForum, Me.tsbEMailAuthor, Me.tsbVisitJalrodex, Me.tsbHelpActive})
        Me.tsMainToolStrip.Location = New System.Drawing.Point(0, 23)
        Me.tsMainToolStrip.Name = "tsMainToolStrip"
        Me.tsMainToolStrip.Padding = New System.Windows.Forms.Padding(7, 0, 1, 0)
        Me.tsMainToolStrip.Size = New System.Drawing.Size(723, 25)
        Me.tsMainToolStrip.TabIndex = 13
        '
        'tsbOpenLast
        '
        Me.tsbOpenLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbOpenLast.Image = CType(resources.GetObject("tsbOpenLast.Image"), System.Drawing.Image)
        Me.tsbOpenLast.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbOpenLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbOpenLast.Name = "tsbOpenLast"
        Me.tsbOpenLast.Size = New System.Drawing.Size(23, 22)
        Me.tsbOpenLast.Text = "View Last Report Saved"
        '
        'tsbSaveActive
        '
        Me.tsbSaveActive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSaveActive.Image = CType(resources.GetObject("tsbSaveActive.Image"), System.Drawing.Image)
        Me.tsbSaveActive.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbSaveActive.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSaveActive.Name = "tsbSaveActive"
        Me.tsbSaveActive.Size = New System.Drawing.Size(23, 22)
        Me.tsbSaveActive.Text = "Save Report for Active Calculator"
        '
        'tsbPrintActive
        '
        Me.tsbPrintActive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPrintActive.Image = CType(resources.GetObject("tsbPrintActive.Image"), System.Drawing.Image)
        Me.tsbPrintActive.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrintActive.Name = "tsbPrintActive"
        Me.tsbPrintActive.Size = New System.Drawing.Size(23, 22)
        Me.tsbPrintActive.Text = "Print Report for Active Calculator"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'tsbCut
        '
        Me.tsbCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCut.Image = CType(resources.GetObject("tsbCut.Image"), System.Drawing.Image)
        Me.tsbCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCut.Name = "tsbCut"
        Me.tsbCut.Size = New System.Drawing.Size(23, 22)
        Me.tsbCut.Text = "Cut"
        '
        'tsbCopy
        '
        Me.tsbCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCopy.Image = CType(resources.GetObject("tsbCopy.Image"), System.Drawing.Image)
        Me.tsbCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCopy.Name = "tsbCopy"
        Me.tsbCopy.Size = New System.Drawing.Size(23, 22)
        Me.tsbCopy.Text = "Copy"
        '
        'tsbPaste
        '
        Me.tsbPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPaste.Image = CType(resources.GetObject("tsbPaste.Image"), System.Drawing.Image)
        Me.tsbPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPaste.Name = "tsbPaste"
        Me.tsbPaste.Size = New System.Drawing.Size(23, 22)
        Me.tsbPaste.Text = "Paste"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'tsbCalculator
        '
        Me.tsbCalculator.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCalculator.Image = CType(resources.GetObject("tsbCalculator.Image"), System.Drawing.Image)
        Me.tsbCalculator.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCalculator.Name = "tsbCalculator"
        Me.tsbCalculator.Size = New System.Drawing.Size(23, 22)
        Me.tsbCalculator.Text = "Launch Calculator"
        '
        'tsbUserApp1
        '
        Me.tsbUserApp1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbUserApp1.Image = CType(resources.GetObject("tsbUserApp1.Image"), System.Drawing.Image)
        Me.tsbUserApp1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbUserApp1.Name = "tsbUserApp1"
        Me.tsbUserApp1.Size = New System.Drawing.Size(23, 22)
        Me.tsbUserApp1.Text = "ToolStripButton4"
        Me.tsbUserApp1.Visible = False
        '
        'tsbUserApp2
        '
        Me.tsbUserApp2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbUserApp2.Image = CType(resources.GetObject("tsbUserApp2.Image"), System.Drawing.Image)
        Me.tsbUserApp2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbUserApp2.Name = "tsbUserApp2"
        Me.tsbUserApp2.Size = New System.Drawing.Size(23, 22)
        Me.tsbUserApp2.Text = "ToolStripButton5"
        Me.tsbUserApp2.Visible = False
        '
        'tsbUserApp3
        '
        Me.tsbUserApp3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbUserApp3.Image = CType(resources.GetObject("tsbUserApp3.Image"), System.Drawing.Image)
        Me.tsbUserApp3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbUserApp3.Name = "tsbUserApp3"
        Me.tsbUserApp3.Size = New System.Drawing.Size(23, 22)
        Me.tsbUserApp3.Text = "ToolStripButton6"
        Me.tsbUserApp3.Visible = False
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'tsbSupportForum
        '
        Me.tsbSupportForum.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSupportForum.Image = CType(resources.GetObject("tsbSupportForum.Image"), System.Drawing.Image)
        Me.tsbSupportForum.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSupportForum.Name = "tsbSupportForum"
        Me.tsbSupportForum.Size = New System.Drawing.Size(23, 22)
        Me.tsbSupportForum.Text = "Visit Electronics Assistant Support Forum"
        Me.tsbSupportForum.ToolTipText = "Visit Electronics Assistant Support Forum"
        '
        'tsbEMailAuthor
        '
        Me.tsbEMailAuthor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbEMailAuthor.Image = CType(resources.GetObject("tsbEMailAuthor.Image"), System.Drawing.Image)
        Me.tsbEMailAuthor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEMailAuthor.Name = "tsbEMailAuthor"
        Me.tsbEMailAuthor.Size = New System.Drawing.Size(23, 22)
        Me.tsbEMailAuthor.Text = "Contact the Author"
        '
        'tsbVisitJalrodex
        '
        Me.tsbVisitJalrodex.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbVisitJalrodex.Image = CType(resources.GetObject("tsbVisitJalrodex.Image"), System.Drawing.Image)
        Me.tsbVisitJalrodex.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbVisitJalrodex.Name = "tsbVisitJalrodex"
        Me.tsbVisitJalrodex.Size = New System.Drawing.Size(23, 22)
        Me.tsbVisitJalrodex.Text = "Visit Parts Bench"
        '
        'tsbHelpActive
        '
        Me.tsbHelpActive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbHelpActive.Image = CType(resources.GetObject("tsbHelpActive.Image"), System.Drawing.Image)
        Me.tsbHelpActive.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbHelpActive.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHelpActive.Name = "tsbHelpActive"
        Me.tsbHelpActive.Size = New System.Drawing.Size(23, 22)
        Me.tsbHelpActive.Text = "Help for Active Calculator"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 23)
        '
        'fclsAssistant
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(723, 455)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.tsMainToolStrip)
        Me.Controls.Add(Me.stsMainStatusStrip)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(11, 57)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(600, 350)
        Me.Name = "fclsAssistant"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Electronics Assistant"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.stsMainStatusStrip.ResumeLayout(False)
        Me.stsMainStatusStrip.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.tsMainToolStrip.ResumeLayout(False)
        Me.tsMainToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
