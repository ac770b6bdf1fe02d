<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsResCalc
    Inherits Electronics_Assistant.fclsChildBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsResCalc))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cboTolerance = New System.Windows.Forms.ComboBox
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.fraResType = New System.Windows.Forms.GroupBox
        Me.opt5Band = New System.Windows.Forms.RadioButton
        Me.opt4Band = New System.Windows.Forms.RadioButton
        Me.cboValue = New System.Windows.Forms.ComboBox
        Me.picSpacer1 = New System.Windows.Forms.PictureBox
        Me.picSpacer2 = New System.Windows.Forms.PictureBox
        Me.picSpacer3 = New System.Windows.Forms.PictureBox
        Me.picSpacer4 = New System.Windows.Forms.PictureBox
        Me.picEndR = New System.Windows.Forms.PictureBox
        Me.picEndL = New System.Windows.Forms.PictureBox
        Me.picBand5 = New System.Windows.Forms.PictureBox
        Me.picBand4 = New System.Windows.Forms.PictureBox
        Me.picBand3 = New System.Windows.Forms.PictureBox
        Me.picBand2 = New System.Windows.Forms.PictureBox
        Me.picBand1 = New System.Windows.Forms.PictureBox
        Me.lblWarning = New System.Windows.Forms.Label
        Me.lblValue = New System.Windows.Forms.Label
        Me.lblTolerance = New System.Windows.Forms.Label
        Me.lineWireR = New System.Windows.Forms.Label
        Me.linWireL = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPreferred = New System.Windows.Forms.TextBox
        Me.fraResType.SuspendLayout()
        CType(Me.picSpacer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSpacer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSpacer3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSpacer4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEndR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEndL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBand5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBand4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBand3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBand2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBand1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Image = My.Resources.Resources.PrintIcon
        Me.cmdPrint.Location = New System.Drawing.Point(237, 43)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(70, 25)
        Me.cmdPrint.TabIndex = 2
        Me.cmdPrint.Text = "&Print"
        Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdPrint, "Print report using currently selected printer")
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.Location = New System.Drawing.Point(237, 12)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(70, 25)
        Me.cmdSave.TabIndex = 1
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save report as text file")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHelp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHelp.Image = My.Resources.Resources.HelpIcon
        Me.cmdHelp.Location = New System.Drawing.Point(313, 43)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(68, 25)
        Me.cmdHelp.TabIndex = 3
        Me.cmdHelp.Text = "&Help"
        Me.cmdHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdHelp, "Show help")
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'cboTolerance
        '
        Me.cboTolerance.BackColor = System.Drawing.SystemColors.Window
        Me.cboTolerance.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTolerance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTolerance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTolerance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTolerance.Items.AddRange(New Object() {"1%", "2%", "5%", "10%"})
        Me.cboTolerance.Location = New System.Drawing.Point(304, 176)
        Me.cboTolerance.Name = "cboTolerance"
        Me.cboTolerance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTolerance.Size = New System.Drawing.Size(49, 22)
        Me.cboTolerance.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cboTolerance, "Select tolerance to convert to colour, or select colour and read off tolerance")
        '
        'txtValue
        '
        Me.txtValue.AcceptsReturn = True
        Me.txtValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.Location = New System.Drawing.Point(80, 176)
        Me.txtValue.MaxLength = 8
        Me.txtValue.Name = "txtValue"
        Me.txtValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue.Size = New System.Drawing.Size(73, 20)
        Me.txtValue.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtValue, "Enter value and units to convert to colour code, or select colours and read off " & _
        "value")
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Image = My.Resources.Resources.CloseWinIcon
        Me.cmdClose.Location = New System.Drawing.Point(313, 12)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(68, 25)
        Me.cmdClose.TabIndex = 4
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdClose, "Close this calclulator")
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'fraResType
        '
        Me.fraResType.BackColor = System.Drawing.SystemColors.Control
        Me.fraResType.Controls.Add(Me.opt5Band)
        Me.fraResType.Controls.Add(Me.opt4Band)
        Me.fraResType.Location = New System.Drawing.Point(8, 8)
        Me.fraResType.Name = "fraResType"
        Me.fraResType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraResType.Size = New System.Drawing.Size(207, 45)
        Me.fraResType.TabIndex = 0
        Me.fraResType.TabStop = False
        Me.fraResType.Text = "Select Resistor Type"
        Me.ToolTip1.SetToolTip(Me.fraResType, "Select 4 or 5 band resistor code, or use to convert between codes")
        '
        'opt5Band
        '
        Me.opt5Band.BackColor = System.Drawing.SystemColors.Control
        Me.opt5Band.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt5Band.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt5Band.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt5Band.Location = New System.Drawing.Point(112, 16)
        Me.opt5Band.Name = "opt5Band"
        Me.opt5Band.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt5Band.Size = New System.Drawing.Size(90, 17)
        Me.opt5Band.TabIndex = 9
        Me.opt5Band.TabStop = True
        Me.opt5Band.Text = "5 Band Code"
        Me.opt5Band.UseVisualStyleBackColor = False
        '
        'opt4Band
        '
        Me.opt4Band.BackColor = System.Drawing.SystemColors.Control
        Me.opt4Band.Checked = True
        Me.opt4Band.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt4Band.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt4Band.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt4Band.Location = New System.Drawing.Point(12, 16)
        Me.opt4Band.Name = "opt4Band"
        Me.opt4Band.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt4Band.Size = New System.Drawing.Size(91, 17)
        Me.opt4Band.TabIndex = 5
        Me.opt4Band.TabStop = True
        Me.opt4Band.Text = "4 Band Code"
        Me.opt4Band.UseVisualStyleBackColor = False
        '
        'cboValue
        '
        Me.cboValue.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.cboValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms"})
        Me.cboValue.Location = New System.Drawing.Point(160, 176)
        Me.cboValue.Name = "cboValue"
        Me.cboValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue.Size = New System.Drawing.Size(73, 22)
        Me.cboValue.TabIndex = 6
        '
        'picSpacer1
        '
        Me.picSpacer1.BackColor = System.Drawing.Color.Goldenrod
        Me.picSpacer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSpacer1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picSpacer1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picSpacer1.Location = New System.Drawing.Point(120, 80)
        Me.picSpacer1.Name = "picSpacer1"
        Me.picSpacer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSpacer1.Size = New System.Drawing.Size(25, 65)
        Me.picSpacer1.TabIndex = 15
        Me.picSpacer1.TabStop = False
        '
        'picSpacer2
        '
        Me.picSpacer2.BackColor = System.Drawing.Color.Goldenrod
        Me.picSpacer2.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSpacer2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picSpacer2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picSpacer2.Location = New System.Drawing.Point(160, 80)
        Me.picSpacer2.Name = "picSpacer2"
        Me.picSpacer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSpacer2.Size = New System.Drawing.Size(25, 65)
        Me.picSpacer2.TabIndex = 16
        Me.picSpacer2.TabStop = False
        '
        'picSpacer3
        '
        Me.picSpacer3.BackColor = System.Drawing.Color.Goldenrod
        Me.picSpacer3.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSpacer3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picSpacer3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picSpacer3.Location = New System.Drawing.Point(200, 80)
        Me.picSpacer3.Name = "picSpacer3"
        Me.picSpacer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSpacer3.Size = New System.Drawing.Size(25, 65)
        Me.picSpacer3.TabIndex = 17
        Me.picSpacer3.TabStop = False
        '
        'picSpacer4
        '
        Me.picSpacer4.BackColor = System.Drawing.Color.Goldenrod
        Me.picSpacer4.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSpacer4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picSpacer4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picSpacer4.Location = New System.Drawing.Point(240, 80)
        Me.picSpacer4.Name = "picSpacer4"
        Me.picSpacer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSpacer4.Size = New System.Drawing.Size(33, 65)
        Me.picSpacer4.TabIndex = 18
        Me.picSpacer4.TabStop = False
        '
        'picEndR
        '
        Me.picEndR.BackColor = System.Drawing.Color.Goldenrod
        Me.picEndR.Cursor = System.Windows.Forms.Cursors.Default
        Me.picEndR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picEndR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picEndR.Location = New System.Drawing.Point(288, 80)
        Me.picEndR.Name = "picEndR"
        Me.picEndR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picEndR.Size = New System.Drawing.Size(33, 65)
        Me.picEndR.TabIndex = 19
        Me.picEndR.TabStop = False
        '
        'picEndL
        '
        Me.picEndL.BackColor = System.Drawing.Color.Goldenrod
        Me.picEndL.Cursor = System.Windows.Forms.Cursors.Default
        Me.picEndL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picEndL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picEndL.Location = New System.Drawing.Point(72, 80)
        Me.picEndL.Name = "picEndL"
        Me.picEndL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picEndL.Size = New System.Drawing.Size(33, 65)
        Me.picEndL.TabIndex = 0
        Me.picEndL.TabStop = False
        '
        'picBand5
        '
        Me.picBand5.BackColor = System.Drawing.Color.Red
        Me.picBand5.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBand5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picBand5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picBand5.Location = New System.Drawing.Point(272, 80)
        Me.picBand5.Name = "picBand5"
        Me.picBand5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picBand5.Size = New System.Drawing.Size(17, 65)
        Me.picBand5.TabIndex = 14
        Me.picBand5.TabStop = False
        '
        'picBand4
        '
        Me.picBand4.BackColor = System.Drawing.Color.Red
        Me.picBand4.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBand4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picBand4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picBand4.Location = New System.Drawing.Point(224, 80)
        Me.picBand4.Name = "picBand4"
        Me.picBand4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picBand4.Size = New System.Drawing.Size(17, 65)
        Me.picBand4.TabIndex = 13
        Me.picBand4.TabStop = False
        '
        'picBand3
        '
        Me.picBand3.BackColor = System.Drawing.Color.Red
        Me.picBand3.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBand3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picBand3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picBand3.Location = New System.Drawing.Point(184, 80)
        Me.picBand3.Name = "picBand3"
        Me.picBand3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picBand3.Size = New System.Drawing.Size(17, 65)
        Me.picBand3.TabIndex = 12
        Me.picBand3.TabStop = False
        '
        'picBand2
        '
        Me.picBand2.BackColor = System.Drawing.Color.Red
        Me.picBand2.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBand2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picBand2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picBand2.Location = New System.Drawing.Point(144, 80)
        Me.picBand2.Name = "picBand2"
        Me.picBand2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picBand2.Size = New System.Drawing.Size(17, 65)
        Me.picBand2.TabIndex = 11
        Me.picBand2.TabStop = False
        '
        'picBand1
        '
        Me.picBand1.BackColor = System.Drawing.Color.Red
        Me.picBand1.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBand1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picBand1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picBand1.Location = New System.Drawing.Point(104, 80)
        Me.picBand1.Name = "picBand1"
        Me.picBand1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picBand1.Size = New System.Drawing.Size(17, 65)
        Me.picBand1.TabIndex = 10
        Me.picBand1.TabStop = False
        '
        'lblWarning
        '
        Me.lblWarning.BackColor = System.Drawing.SystemColors.Control
        Me.lblWarning.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWarning.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarning.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Location = New System.Drawing.Point(40, 152)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWarning.Size = New System.Drawing.Size(313, 17)
        Me.lblWarning.TabIndex = 23
        Me.lblWarning.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblValue
        '
        Me.lblValue.BackColor = System.Drawing.SystemColors.Control
        Me.lblValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblValue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValue.Location = New System.Drawing.Point(40, 179)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblValue.Size = New System.Drawing.Size(40, 17)
        Me.lblValue.TabIndex = 22
        Me.lblValue.Text = "Value:"
        '
        'lblTolerance
        '
        Me.lblTolerance.BackColor = System.Drawing.SystemColors.Control
        Me.lblTolerance.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTolerance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTolerance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTolerance.Location = New System.Drawing.Point(239, 179)
        Me.lblTolerance.Name = "lblTolerance"
        Me.lblTolerance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTolerance.Size = New System.Drawing.Size(57, 17)
        Me.lblTolerance.TabIndex = 21
        Me.lblTolerance.Text = "Tolerance:"
        '
        'lineWireR
        '
        Me.lineWireR.BackColor = System.Drawing.SystemColors.WindowText
        Me.lineWireR.Location = New System.Drawing.Point(320, 112)
        Me.lineWireR.Name = "lineWireR"
        Me.lineWireR.Size = New System.Drawing.Size(32, 1)
        Me.lineWireR.TabIndex = 24
        '
        'linWireL
        '
        Me.linWireL.BackColor = System.Drawing.SystemColors.WindowText
        Me.linWireL.Location = New System.Drawing.Point(40, 112)
        Me.linWireL.Name = "linWireL"
        Me.linWireL.Size = New System.Drawing.Size(32, 1)
        Me.linWireL.TabIndex = 25
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(40, 207)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(92, 14)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Preferred Value ="
        '
        'txtPreferred
        '
        Me.txtPreferred.AcceptsReturn = True
        Me.txtPreferred.BackColor = System.Drawing.SystemColors.Control
        Me.txtPreferred.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPreferred.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreferred.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPreferred.Location = New System.Drawing.Point(139, 204)
        Me.txtPreferred.MaxLength = 8
        Me.txtPreferred.Name = "txtPreferred"
        Me.txtPreferred.ReadOnly = True
        Me.txtPreferred.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPreferred.Size = New System.Drawing.Size(94, 20)
        Me.txtPreferred.TabIndex = 6
        Me.txtPreferred.TabStop = False
        '
        'fclsResCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(393, 233)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cboValue)
        Me.Controls.Add(Me.cboTolerance)
        Me.Controls.Add(Me.txtPreferred)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.picSpacer1)
        Me.Controls.Add(Me.picSpacer2)
        Me.Controls.Add(Me.picSpacer3)
        Me.Controls.Add(Me.picSpacer4)
        Me.Controls.Add(Me.picEndR)
        Me.Controls.Add(Me.picEndL)
        Me.Controls.Add(Me.picBand5)
        Me.Controls.Add(Me.picBand4)
        Me.Controls.Add(Me.picBand3)
        Me.Controls.Add(Me.picBand2)
        Me.Controls.Add(Me.picBand1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.fraResType)
        Me.Controls.Add(Me.lblWarning)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblValue)
        Me.Controls.Add(Me.lblTolerance)
        Me.Controls.Add(Me.lineWireR)
        Me.Controls.Add(Me.linWireL)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Name = "fclsResCalc"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Resistor Code Calculator"
        Me.fraResType.ResumeLayout(False)
        CType(Me.picSpacer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSpacer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSpacer3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSpacer4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEndR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEndL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBand5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBand4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBand3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBand2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBand1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents cboValue As System.Windows.Forms.ComboBox
    Public WithEvents cboTolerance As System.Windows.Forms.ComboBox
    Public WithEvents txtValue As System.Windows.Forms.TextBox
    Public WithEvents picSpacer1 As System.Windows.Forms.PictureBox
    Public WithEvents picSpacer2 As System.Windows.Forms.PictureBox
    Public WithEvents picSpacer3 As System.Windows.Forms.PictureBox
    Public WithEvents picSpacer4 As System.Windows.Forms.PictureBox
    Public WithEvents picEndR As System.Windows.Forms.PictureBox
    Public WithEvents picEndL As System.Windows.Forms.PictureBox
    Public WithEvents picBand5 As System.Windows.Forms.PictureBox
    Public WithEvents picBand4 As System.Windows.Forms.PictureBox
    Public WithEvents picBand3 As System.Windows.Forms.PictureBox
    Public WithEvents picBand2 As System.Windows.Forms.PictureBox
    Public WithEvents picBand1 As System.Windows.Forms.PictureBox
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents opt5Band As System.Windows.Forms.RadioButton
    Public WithEvents opt4Band As System.Windows.Forms.RadioButton
    Public WithEvents fraResType As System.Windows.Forms.GroupBox
    Public WithEvents lblWarning As System.Windows.Forms.Label
    Public WithEvents lblValue As System.Windows.Forms.Label
    Public WithEvents lblTolerance As System.Windows.Forms.Label
    Public WithEvents lineWireR As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtPreferred As System.Windows.Forms.TextBox
    Public WithEvents linWireL As System.Windows.Forms.Label
End Class
