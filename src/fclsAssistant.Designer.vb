Partial Class fclsAssistant
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewLastReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSaveReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrintReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPrintSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuViewToolbar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewStatusBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShowInfoPanels As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResistanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResSeriesParallel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLEDCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CapacitanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCapCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCapSeriesParallel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCapConvert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InductanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIndCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PowerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPower As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrequencyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFreqConvert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReacCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOhmsLaw As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRMSConvert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPDivider As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWheatstone As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCloseAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMinAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCascade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTileHorizontal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTileVertical As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuArrangeIcons As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpTopics As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpActive As System.Windows.Forms.ToolStripMenuItem
End Class
