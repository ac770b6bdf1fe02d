Partial Class fclsAssistant
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuPreviewContext As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVRegCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu555Calc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRCFilterCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreferredCapacitorSeriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCapE6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCapE12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCapE24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tslblPrefSeries As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuDonate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OnlineResourcesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVisit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPinoutData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTechnicalData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWebLinks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSupportForum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbSupportForum As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuForum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCapChargePower As System.Windows.Forms.ToolStripMenuItem

End Class
