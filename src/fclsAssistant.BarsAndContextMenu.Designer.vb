Partial Class fclsAssistant
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    Friend WithEvents mnuHelpLinking As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCheckUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stsMainStatusStrip As StatusStrip
    Friend WithEvents tslblSelectCalc As ToolStripStatusLabel
    Friend WithEvents tslblShowHideInfo As ToolStripStatusLabel
    Friend WithEvents tslblOptions As ToolStripStatusLabel
    Friend WithEvents tslblPrintSetup As ToolStripStatusLabel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuHelpActiveContext As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrintSetupContext As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSaveContext As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrintContext As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsMainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbOpenLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSaveActive As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrintActive As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCut As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEMailAuthor As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbVisitJalrodex As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbHelpActive As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuPrefResSeries As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResE12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResE24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResE48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResE96 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResE192 As ToolStripMenuItem
    Friend WithEvents tsbCalculator As ToolStripButton
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents mnuLaunchCalculator As ToolStripMenuItem
    Friend WithEvents mnuEMail As ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents mnuUserApp1 As ToolStripMenuItem
    Friend WithEvents mnuUserApp2 As ToolStripMenuItem
    Friend WithEvents mnuUserApp3 As ToolStripMenuItem
    Friend WithEvents tsbUserApp1 As ToolStripButton
    Friend WithEvents tsbUserApp2 As ToolStripButton
    Friend WithEvents tsbUserApp3 As ToolStripButton
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents mnuPreviewReport As ToolStripMenuItem
#End Region
End Class
