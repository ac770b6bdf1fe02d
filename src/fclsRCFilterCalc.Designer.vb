<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsRCFilterCalc
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitialising = False
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtCalc1CutoffFreq As System.Windows.Forms.TextBox
	Public WithEvents cboCalc1R As System.Windows.Forms.ComboBox
	Public WithEvents txtCalc1C As System.Windows.Forms.TextBox
	Public WithEvents cboCalc1C As System.Windows.Forms.ComboBox
	Public WithEvents cmdClose As System.Windows.Forms.Button
	Public WithEvents cmdHelp As System.Windows.Forms.Button
	Public WithEvents cmdPrint As System.Windows.Forms.Button
	Public WithEvents cmdSave As System.Windows.Forms.Button
	Public WithEvents optCalcCompVals As System.Windows.Forms.RadioButton
	Public WithEvents optCalcFreq As System.Windows.Forms.RadioButton
	Public WithEvents fraSelectCalculation As System.Windows.Forms.GroupBox
	Public WithEvents lblCalc1CutoffFreq As System.Windows.Forms.Label
	Public WithEvents lblCalc1R As System.Windows.Forms.Label
	Public WithEvents fraInfo As System.Windows.Forms.GroupBox
	Public WithEvents lblInfo2 As System.Windows.Forms.Label
	Public WithEvents lblInfo1 As System.Windows.Forms.Label
	Friend WithEvents pnlCalc1Freq As System.Windows.Forms.Panel
	Friend WithEvents pnlCalc2CompVals As System.Windows.Forms.Panel
	Public WithEvents txtCalc2CutoffFreq As System.Windows.Forms.TextBox
	Public WithEvents lblCalc2CutoffFreq As System.Windows.Forms.Label
	Public WithEvents txtCalc2C As System.Windows.Forms.TextBox
	Public WithEvents lblCalc2R As System.Windows.Forms.Label
	Public WithEvents lblCalc2C As System.Windows.Forms.Label
	Public WithEvents txtCalc2R As System.Windows.Forms.TextBox
	Public WithEvents cboCalc2CutoffFreq As System.Windows.Forms.ComboBox
	Public WithEvents txtCalc2CPreferred As System.Windows.Forms.TextBox
	Public WithEvents lblCalc2RPreferred As System.Windows.Forms.Label
	Public WithEvents lblCalc2CPreferred As System.Windows.Forms.Label
	Public WithEvents txtCalc2RPreferred As System.Windows.Forms.TextBox
	Friend WithEvents optCalc2AutoC As System.Windows.Forms.RadioButton
	Friend WithEvents optCalc2ManualC As System.Windows.Forms.RadioButton
	Public WithEvents cboCalc2C As System.Windows.Forms.ComboBox
	Public WithEvents txtCalc2CManual As System.Windows.Forms.TextBox
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents txtCalc1R As System.Windows.Forms.TextBox
	Public WithEvents lblCalc1C As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsRCFilterCalc))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cboCalc1R = New System.Windows.Forms.ComboBox()
		Me.txtCalc1C = New System.Windows.Forms.TextBox()
		Me.cboCalc1C = New System.Windows.Forms.ComboBox()
		Me.cmdClose = New System.Windows.Forms.Button()
		Me.cmdHelp = New System.Windows.Forms.Button()
		Me.cmdPrint = New System.Windows.Forms.Button()
		Me.cmdSave = New System.Windows.Forms.Button()
		Me.fraSelectCalculation = New System.Windows.Forms.GroupBox()
		Me.optCalcFreq = New System.Windows.Forms.RadioButton()
		Me.optCalcCompVals = New System.Windows.Forms.RadioButton()
		Me.lblCalc1R = New System.Windows.Forms.Label()
		Me.lblCalc1CutoffFreq = New System.Windows.Forms.Label()
		Me.txtCalc2CutoffFreq = New System.Windows.Forms.TextBox()
		Me.txtCalc2C = New System.Windows.Forms.TextBox()
		Me.txtCalc2R = New System.Windows.Forms.TextBox()
		Me.cboCalc2CutoffFreq = New System.Windows.Forms.ComboBox()
		Me.optCalc2AutoC = New System.Windows.Forms.RadioButton()
		Me.optCalc2ManualC = New System.Windows.Forms.RadioButton()
		Me.txtCalc1R = New System.Windows.Forms.TextBox()
		Me.txtCalc1CutoffFreq = New System.Windows.Forms.TextBox()
		Me.lblCalc1C = New System.Windows.Forms.Label()
		Me.fraInfo = New System.Windows.Forms.GroupBox()
		Me.lblInfo1 = New System.Windows.Forms.Label()
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.lblInfo2 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.pnlCalc1Freq = New System.Windows.Forms.Panel()
		Me.pnlCalc2CompVals = New System.Windows.Forms.Panel()
		Me.txtCalc2CManual = New System.Windows.Forms.TextBox()
		Me.lblCalc2CutoffFreq = New System.Windows.Forms.Label()
		Me.lblCalc2R = New System.Windows.Forms.Label()
		Me.lblCalc2RPreferred = New System.Windows.Forms.Label()
		Me.txtCalc2CPreferred = New System.Windows.Forms.TextBox()
		Me.cboCalc2C = New System.Windows.Forms.ComboBox()
		Me.lblCalc2CPreferred = New System.Windows.Forms.Label()
		Me.lblCalc2C = New System.Windows.Forms.Label()
		Me.txtCalc2RPreferred = New System.Windows.Forms.TextBox()
		Me.fraSelectCalculation.SuspendLayout()
		Me.fraInfo.SuspendLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlCalc1Freq.SuspendLayout()
		Me.pnlCalc2CompVals.SuspendLayout()
		Me.SuspendLayout()
		'
		'cboCalc1R
		'
		Me.cboCalc1R.BackColor = System.Drawing.SystemColors.Window
		Me.cboCalc1R.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboCalc1R.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCalc1R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboCalc1R.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboCalc1R.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms", "Milliohms"})
		Me.cboCalc1R.Location = New System.Drawing.Point(180, 38)
		Me.cboCalc1R.Name = "cboCalc1R"
		Me.cboCalc1R.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboCalc1R.Size = New System.Drawing.Size(97, 22)
		Me.cboCalc1R.TabIndex = 3
		Me.ToolTip1.SetToolTip(Me.cboCalc1R, "Select resistance units")
		'
		'txtCalc1C
		'
		Me.txtCalc1C.BackColor = System.Drawing.SystemColors.Window
		Me.txtCalc1C.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCalc1C.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCalc1C.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCalc1C.Location = New System.Drawing.Point(76, 10)
		Me.txtCalc1C.MaxLength = 0
		Me.txtCalc1C.Name = "txtCalc1C"
		Me.txtCalc1C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCalc1C.Size = New System.Drawing.Size(97, 20)
		Me.txtCalc1C.TabIndex = 0
		Me.ToolTip1.SetToolTip(Me.txtCalc1C, "Enter capacitor value and select units")
		'
		'cboCalc1C
		'
		Me.cboCalc1C.BackColor = System.Drawing.SystemColors.Window
		Me.cboCalc1C.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboCalc1C.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCalc1C.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboCalc1C.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboCalc1C.Items.AddRange(New Object() {"Farads", "Millifarads", "Microfarads", "Nanofarads", "Picofarads"})
		Me.cboCalc1C.Location = New System.Drawing.Point(180, 10)
		Me.cboCalc1C.Name = "cboCalc1C"
		Me.cboCalc1C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboCalc1C.Size = New System.Drawing.Size(97, 22)
		Me.cboCalc1C.TabIndex = 1
		Me.ToolTip1.SetToolTip(Me.cboCalc1C, "elect capacitance units")
		'
		'cmdClose
		'
		Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClose.Image = My.Resources.Resources.CloseWinIcon
		Me.cmdClose.Location = New System.Drawing.Point(245, 16)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClose.Size = New System.Drawing.Size(60, 25)
		Me.cmdClose.TabIndex = 2
		Me.cmdClose.Text = "&Close"
		Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.ToolTip1.SetToolTip(Me.cmdClose, "Close this calculator")
		Me.cmdClose.UseVisualStyleBackColor = True
		'
		'cmdHelp
		'
		Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHelp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHelp.Image = My.Resources.Resources.HelpIcon
		Me.cmdHelp.Location = New System.Drawing.Point(245, 48)
		Me.cmdHelp.Name = "cmdHelp"
		Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHelp.Size = New System.Drawing.Size(60, 25)
		Me.cmdHelp.TabIndex = 4
		Me.cmdHelp.Text = "&Help"
		Me.cmdHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.ToolTip1.SetToolTip(Me.cmdHelp, "Show help")
		Me.cmdHelp.UseVisualStyleBackColor = True
		'
		'cmdPrint
		'
		Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPrint.Image = My.Resources.Resources.PrintIcon
		Me.cmdPrint.Location = New System.Drawing.Point(179, 48)
		Me.cmdPrint.Name = "cmdPrint"
		Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPrint.Size = New System.Drawing.Size(60, 25)
		Me.cmdPrint.TabIndex = 3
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
		Me.cmdSave.Image = My.Resources.Resources.SaveIcon
		Me.cmdSave.Location = New System.Drawing.Point(179, 16)
		Me.cmdSave.Name = "cmdSave"
		Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSave.Size = New System.Drawing.Size(60, 25)
		Me.cmdSave.TabIndex = 1
		Me.cmdSave.Text = "&Save"
		Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.ToolTip1.SetToolTip(Me.cmdSave, "Save report as text file")
		Me.cmdSave.UseVisualStyleBackColor = True
		'
		'fraSelectCalculation
		'
		Me.fraSelectCalculation.BackColor = System.Drawing.SystemColors.Control
		Me.fraSelectCalculation.Controls.Add(Me.optCalcFreq)
		Me.fraSelectCalculation.Controls.Add(Me.optCalcCompVals)
		Me.fraSelectCalculation.Location = New System.Drawing.Point(8, 8)
		Me.fraSelectCalculation.Name = "fraSelectCalculation"
		Me.fraSelectCalculation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSelectCalculation.Size = New System.Drawing.Size(165, 65)
		Me.fraSelectCalculation.TabIndex = 0
		Me.fraSelectCalculation.TabStop = False
		Me.fraSelectCalculation.Text = "Select Variables to Calculate"
		Me.ToolTip1.SetToolTip(Me.fraSelectCalculation, "Select unknown variable to calculate")
		'
		'optCalcFreq
		'
		Me.optCalcFreq.BackColor = System.Drawing.SystemColors.Control
		Me.optCalcFreq.Checked = True
		Me.optCalcFreq.Cursor = System.Windows.Forms.Cursors.Default
		Me.optCalcFreq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optCalcFreq.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optCalcFreq.Location = New System.Drawing.Point(6, 15)
		Me.optCalcFreq.Name = "optCalcFreq"
		Me.optCalcFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optCalcFreq.Size = New System.Drawing.Size(153, 17)
		Me.optCalcFreq.TabIndex = 1
		Me.optCalcFreq.TabStop = True
		Me.optCalcFreq.Text = "Cut-off Frequency"
		Me.optCalcFreq.UseVisualStyleBackColor = False
		'
		'optCalcCompVals
		'
		Me.optCalcCompVals.BackColor = System.Drawing.SystemColors.Control
		Me.optCalcCompVals.Cursor = System.Windows.Forms.Cursors.Default
		Me.optCalcCompVals.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optCalcCompVals.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optCalcCompVals.Location = New System.Drawing.Point(6, 39)
		Me.optCalcCompVals.Name = "optCalcCompVals"
		Me.optCalcCompVals.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optCalcCompVals.Size = New System.Drawing.Size(153, 17)
		Me.optCalcCompVals.TabIndex = 2
		Me.optCalcCompVals.TabStop = True
		Me.optCalcCompVals.Text = "Component Values"
		Me.optCalcCompVals.UseVisualStyleBackColor = False
		'
		'lblCalc1R
		'
		Me.lblCalc1R.BackColor = System.Drawing.SystemColors.Control
		Me.lblCalc1R.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCalc1R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCalc1R.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalc1R.Location = New System.Drawing.Point(4, 41)
		Me.lblCalc1R.Name = "lblCalc1R"
		Me.lblCalc1R.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCalc1R.Size = New System.Drawing.Size(65, 17)
		Me.lblCalc1R.TabIndex = 12
		Me.lblCalc1R.Text = "Enter R:"
		Me.ToolTip1.SetToolTip(Me.lblCalc1R, "Enter resistor value")
		'
		'lblCalc1CutoffFreq
		'
		Me.lblCalc1CutoffFreq.AutoSize = True
		Me.lblCalc1CutoffFreq.BackColor = System.Drawing.SystemColors.Control
		Me.lblCalc1CutoffFreq.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCalc1CutoffFreq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCalc1CutoffFreq.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalc1CutoffFreq.Location = New System.Drawing.Point(4, 69)
		Me.lblCalc1CutoffFreq.Name = "lblCalc1CutoffFreq"
		Me.lblCalc1CutoffFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCalc1CutoffFreq.Size = New System.Drawing.Size(105, 14)
		Me.lblCalc1CutoffFreq.TabIndex = 14
		Me.lblCalc1CutoffFreq.Text = "Cut-off Frequency ="
		Me.ToolTip1.SetToolTip(Me.lblCalc1CutoffFreq, "Filter cut-off frequency")
		'
		'txtCalc2CutoffFreq
		'
		Me.txtCalc2CutoffFreq.AcceptsReturn = True
		Me.txtCalc2CutoffFreq.BackColor = System.Drawing.SystemColors.Window
		Me.txtCalc2CutoffFreq.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCalc2CutoffFreq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCalc2CutoffFreq.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCalc2CutoffFreq.Location = New System.Drawing.Point(89, 10)
		Me.txtCalc2CutoffFreq.MaxLength = 0
		Me.txtCalc2CutoffFreq.Name = "txtCalc2CutoffFreq"
		Me.txtCalc2CutoffFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCalc2CutoffFreq.Size = New System.Drawing.Size(96, 20)
		Me.txtCalc2CutoffFreq.TabIndex = 5
		Me.ToolTip1.SetToolTip(Me.txtCalc2CutoffFreq, "Enter desired cut-off frequency")
		'
		'txtCalc2C
		'
		Me.txtCalc2C.AcceptsReturn = True
		Me.txtCalc2C.BackColor = System.Drawing.SystemColors.Control
		Me.txtCalc2C.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCalc2C.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCalc2C.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCalc2C.Location = New System.Drawing.Point(89, 62)
		Me.txtCalc2C.MaxLength = 0
		Me.txtCalc2C.Name = "txtCalc2C"
		Me.txtCalc2C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCalc2C.Size = New System.Drawing.Size(188, 20)
		Me.txtCalc2C.TabIndex = 13
		Me.txtCalc2C.TabStop = False
		Me.ToolTip1.SetToolTip(Me.txtCalc2C, "Capacitor value to produce desired cut-off frequency")
		'
		'txtCalc2R
		'
		Me.txtCalc2R.AcceptsReturn = True
		Me.txtCalc2R.BackColor = System.Drawing.SystemColors.Control
		Me.txtCalc2R.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCalc2R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCalc2R.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCalc2R.Location = New System.Drawing.Point(89, 114)
		Me.txtCalc2R.MaxLength = 0
		Me.txtCalc2R.Name = "txtCalc2R"
		Me.txtCalc2R.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCalc2R.Size = New System.Drawing.Size(188, 20)
		Me.txtCalc2R.TabIndex = 7
		Me.ToolTip1.SetToolTip(Me.txtCalc2R, "Resistor value to product desired cut-off frequency")
		'
		'cboCalc2CutoffFreq
		'
		Me.cboCalc2CutoffFreq.BackColor = System.Drawing.SystemColors.Window
		Me.cboCalc2CutoffFreq.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboCalc2CutoffFreq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCalc2CutoffFreq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboCalc2CutoffFreq.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboCalc2CutoffFreq.Items.AddRange(New Object() {"Megahertz", "Kilohertz", "Hertz"})
		Me.cboCalc2CutoffFreq.Location = New System.Drawing.Point(191, 10)
		Me.cboCalc2CutoffFreq.Name = "cboCalc2CutoffFreq"
		Me.cboCalc2CutoffFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboCalc2CutoffFreq.Size = New System.Drawing.Size(86, 22)
		Me.cboCalc2CutoffFreq.TabIndex = 6
		Me.ToolTip1.SetToolTip(Me.cboCalc2CutoffFreq, "Enter cut-off frequenct units")
		'
		'optCalc2AutoC
		'
		Me.optCalc2AutoC.AutoSize = True
		Me.optCalc2AutoC.Checked = True
		Me.optCalc2AutoC.Location = New System.Drawing.Point(6, 38)
		Me.optCalc2AutoC.Name = "optCalc2AutoC"
		Me.optCalc2AutoC.Size = New System.Drawing.Size(132, 18)
		Me.optCalc2AutoC.TabIndex = 15
		Me.optCalc2AutoC.TabStop = True
		Me.optCalc2AutoC.Text = "Calculate Capacitance"
		Me.ToolTip1.SetToolTip(Me.optCalc2AutoC, "Automatically calculate both the capacitor and resistor values")
		Me.optCalc2AutoC.UseVisualStyleBackColor = True
		'
		'optCalc2ManualC
		'
		Me.optCalc2ManualC.AutoSize = True
		Me.optCalc2ManualC.Location = New System.Drawing.Point(153, 38)
		Me.optCalc2ManualC.Name = "optCalc2ManualC"
		Me.optCalc2ManualC.Size = New System.Drawing.Size(113, 18)
		Me.optCalc2ManualC.TabIndex = 15
		Me.optCalc2ManualC.Text = "Enter Capacitance"
		Me.ToolTip1.SetToolTip(Me.optCalc2ManualC, "Enter the capacitor value manually and calculate a resistor value to suit")
		Me.optCalc2ManualC.UseVisualStyleBackColor = True
		'
		'txtCalc1R
		'
		Me.txtCalc1R.Location = New System.Drawing.Point(76, 38)
		Me.txtCalc1R.Name = "txtCalc1R"
		Me.txtCalc1R.Size = New System.Drawing.Size(97, 20)
		Me.txtCalc1R.TabIndex = 2
		Me.ToolTip1.SetToolTip(Me.txtCalc1R, "Enter resistor value and select units")
		'
		'txtCalc1CutoffFreq
		'
		Me.txtCalc1CutoffFreq.AcceptsReturn = True
		Me.txtCalc1CutoffFreq.BackColor = System.Drawing.SystemColors.Control
		Me.txtCalc1CutoffFreq.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCalc1CutoffFreq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCalc1CutoffFreq.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCalc1CutoffFreq.Location = New System.Drawing.Point(115, 66)
		Me.txtCalc1CutoffFreq.MaxLength = 0
		Me.txtCalc1CutoffFreq.Name = "txtCalc1CutoffFreq"
		Me.txtCalc1CutoffFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCalc1CutoffFreq.Size = New System.Drawing.Size(162, 20)
		Me.txtCalc1CutoffFreq.TabIndex = 4
		Me.txtCalc1CutoffFreq.TabStop = False
		'
		'lblCalc1C
		'
		Me.lblCalc1C.BackColor = System.Drawing.SystemColors.Control
		Me.lblCalc1C.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCalc1C.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCalc1C.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalc1C.Location = New System.Drawing.Point(4, 13)
		Me.lblCalc1C.Name = "lblCalc1C"
		Me.lblCalc1C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCalc1C.Size = New System.Drawing.Size(65, 17)
		Me.lblCalc1C.TabIndex = 9
		Me.lblCalc1C.Text = "Enter C:"
		'
		'fraInfo
		'
		Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
		Me.fraInfo.Controls.Add(Me.lblInfo1)
		Me.fraInfo.Controls.Add(Me.PictureBox1)
		Me.fraInfo.Controls.Add(Me.lblInfo2)
		Me.fraInfo.Controls.Add(Me.Label1)
		Me.fraInfo.Location = New System.Drawing.Point(311, 8)
		Me.fraInfo.Name = "fraInfo"
		Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraInfo.Size = New System.Drawing.Size(214, 182)
		Me.fraInfo.TabIndex = 18
		Me.fraInfo.TabStop = False
		Me.fraInfo.Text = "Information"
		'
		'lblInfo1
		'
		Me.lblInfo1.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInfo1.Location = New System.Drawing.Point(6, 17)
		Me.lblInfo1.Name = "lblInfo1"
		Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo1.Size = New System.Drawing.Size(202, 42)
		Me.lblInfo1.TabIndex = 19
		Me.lblInfo1.Text = "High-pass and low-pass filters both use the same calculations, but the components" &
    " are swapped over:"
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(9, 61)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(199, 83)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PictureBox1.TabIndex = 22
		Me.PictureBox1.TabStop = False
		'
		'lblInfo2
		'
		Me.lblInfo2.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInfo2.Location = New System.Drawing.Point(6, 161)
		Me.lblInfo2.Name = "lblInfo2"
		Me.lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo2.Size = New System.Drawing.Size(177, 19)
		Me.lblInfo2.TabIndex = 20
		Me.lblInfo2.Text = "Fo = 1 / (2 * pi * R * C)"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(6, 146)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(202, 19)
		Me.Label1.TabIndex = 20
		Me.Label1.Text = "The cut-off frequency, Fo, is:"
		'
		'pnlCalc1Freq
		'
		Me.pnlCalc1Freq.Controls.Add(Me.txtCalc1R)
		Me.pnlCalc1Freq.Controls.Add(Me.txtCalc1C)
		Me.pnlCalc1Freq.Controls.Add(Me.lblCalc1C)
		Me.pnlCalc1Freq.Controls.Add(Me.txtCalc1CutoffFreq)
		Me.pnlCalc1Freq.Controls.Add(Me.lblCalc1R)
		Me.pnlCalc1Freq.Controls.Add(Me.cboCalc1R)
		Me.pnlCalc1Freq.Controls.Add(Me.lblCalc1CutoffFreq)
		Me.pnlCalc1Freq.Controls.Add(Me.cboCalc1C)
		Me.pnlCalc1Freq.Location = New System.Drawing.Point(8, 81)
		Me.pnlCalc1Freq.Name = "pnlCalc1Freq"
		Me.pnlCalc1Freq.Size = New System.Drawing.Size(283, 92)
		Me.pnlCalc1Freq.TabIndex = 19
		'
		'pnlCalc2CompVals
		'
		Me.pnlCalc2CompVals.Controls.Add(Me.optCalc2AutoC)
		Me.pnlCalc2CompVals.Controls.Add(Me.txtCalc2CManual)
		Me.pnlCalc2CompVals.Controls.Add(Me.txtCalc2CutoffFreq)
		Me.pnlCalc2CompVals.Controls.Add(Me.lblCalc2CutoffFreq)
		Me.pnlCalc2CompVals.Controls.Add(Me.lblCalc2R)
		Me.pnlCalc2CompVals.Controls.Add(Me.lblCalc2RPreferred)
		Me.pnlCalc2CompVals.Controls.Add(Me.txtCalc2CPreferred)
		Me.pnlCalc2CompVals.Controls.Add(Me.cboCalc2C)
		Me.pnlCalc2CompVals.Controls.Add(Me.lblCalc2CPreferred)
		Me.pnlCalc2CompVals.Controls.Add(Me.lblCalc2C)
		Me.pnlCalc2CompVals.Controls.Add(Me.txtCalc2RPreferred)
		Me.pnlCalc2CompVals.Controls.Add(Me.txtCalc2R)
		Me.pnlCalc2CompVals.Controls.Add(Me.cboCalc2CutoffFreq)
		Me.pnlCalc2CompVals.Controls.Add(Me.optCalc2ManualC)
		Me.pnlCalc2CompVals.Controls.Add(Me.txtCalc2C)
		Me.pnlCalc2CompVals.Location = New System.Drawing.Point(8, 179)
		Me.pnlCalc2CompVals.Name = "pnlCalc2CompVals"
		Me.pnlCalc2CompVals.Size = New System.Drawing.Size(283, 170)
		Me.pnlCalc2CompVals.TabIndex = 19
		Me.pnlCalc2CompVals.Visible = False
		'
		'txtCalc2CManual
		'
		Me.txtCalc2CManual.AcceptsReturn = True
		Me.txtCalc2CManual.BackColor = System.Drawing.SystemColors.Window
		Me.txtCalc2CManual.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCalc2CManual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCalc2CManual.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCalc2CManual.Location = New System.Drawing.Point(89, 62)
		Me.txtCalc2CManual.MaxLength = 0
		Me.txtCalc2CManual.Name = "txtCalc2CManual"
		Me.txtCalc2CManual.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCalc2CManual.Size = New System.Drawing.Size(96, 20)
		Me.txtCalc2CManual.TabIndex = 5
		Me.txtCalc2CManual.Visible = False
		'
		'lblCalc2CutoffFreq
		'
		Me.lblCalc2CutoffFreq.AutoSize = True
		Me.lblCalc2CutoffFreq.BackColor = System.Drawing.SystemColors.Control
		Me.lblCalc2CutoffFreq.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCalc2CutoffFreq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCalc2CutoffFreq.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalc2CutoffFreq.Location = New System.Drawing.Point(4, 6)
		Me.lblCalc2CutoffFreq.Name = "lblCalc2CutoffFreq"
		Me.lblCalc2CutoffFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCalc2CutoffFreq.Size = New System.Drawing.Size(65, 28)
		Me.lblCalc2CutoffFreq.TabIndex = 9
		Me.lblCalc2CutoffFreq.Text = "Enter Cutoff" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Frequency:"
		'
		'lblCalc2R
		'
		Me.lblCalc2R.BackColor = System.Drawing.SystemColors.Control
		Me.lblCalc2R.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCalc2R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCalc2R.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalc2R.Location = New System.Drawing.Point(8, 117)
		Me.lblCalc2R.Name = "lblCalc2R"
		Me.lblCalc2R.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCalc2R.Size = New System.Drawing.Size(65, 17)
		Me.lblCalc2R.TabIndex = 12
		Me.lblCalc2R.Text = "R ="
		'
		'lblCalc2RPreferred
		'
		Me.lblCalc2RPreferred.BackColor = System.Drawing.SystemColors.Control
		Me.lblCalc2RPreferred.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCalc2RPreferred.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCalc2RPreferred.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalc2RPreferred.Location = New System.Drawing.Point(5, 143)
		Me.lblCalc2RPreferred.Name = "lblCalc2RPreferred"
		Me.lblCalc2RPreferred.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCalc2RPreferred.Size = New System.Drawing.Size(78, 17)
		Me.lblCalc2RPreferred.TabIndex = 14
		Me.lblCalc2RPreferred.Text = "Preferred R ="
		'
		'txtCalc2CPreferred
		'
		Me.txtCalc2CPreferred.AcceptsReturn = True
		Me.txtCalc2CPreferred.BackColor = System.Drawing.SystemColors.Control
		Me.txtCalc2CPreferred.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCalc2CPreferred.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCalc2CPreferred.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCalc2CPreferred.Location = New System.Drawing.Point(89, 88)
		Me.txtCalc2CPreferred.MaxLength = 0
		Me.txtCalc2CPreferred.Name = "txtCalc2CPreferred"
		Me.txtCalc2CPreferred.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCalc2CPreferred.Size = New System.Drawing.Size(188, 20)
		Me.txtCalc2CPreferred.TabIndex = 13
		Me.txtCalc2CPreferred.TabStop = False
		'
		'cboCalc2C
		'
		Me.cboCalc2C.BackColor = System.Drawing.SystemColors.Window
		Me.cboCalc2C.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboCalc2C.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCalc2C.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboCalc2C.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboCalc2C.Items.AddRange(New Object() {"Farads", "Millifarads", "Microfarads", "Nanofarads", "Picofarads"})
		Me.cboCalc2C.Location = New System.Drawing.Point(191, 62)
		Me.cboCalc2C.Name = "cboCalc2C"
		Me.cboCalc2C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboCalc2C.Size = New System.Drawing.Size(86, 22)
		Me.cboCalc2C.TabIndex = 6
		Me.cboCalc2C.Visible = False
		'
		'lblCalc2CPreferred
		'
		Me.lblCalc2CPreferred.BackColor = System.Drawing.SystemColors.Control
		Me.lblCalc2CPreferred.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCalc2CPreferred.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCalc2CPreferred.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalc2CPreferred.Location = New System.Drawing.Point(3, 91)
		Me.lblCalc2CPreferred.Name = "lblCalc2CPreferred"
		Me.lblCalc2CPreferred.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCalc2CPreferred.Size = New System.Drawing.Size(80, 17)
		Me.lblCalc2CPreferred.TabIndex = 14
		Me.lblCalc2CPreferred.Text = "Preferred C ="
		'
		'lblCalc2C
		'
		Me.lblCalc2C.BackColor = System.Drawing.SystemColors.Control
		Me.lblCalc2C.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCalc2C.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCalc2C.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCalc2C.Location = New System.Drawing.Point(3, 65)
		Me.lblCalc2C.Name = "lblCalc2C"
		Me.lblCalc2C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCalc2C.Size = New System.Drawing.Size(65, 17)
		Me.lblCalc2C.TabIndex = 14
		Me.lblCalc2C.Text = "C ="
		'
		'txtCalc2RPreferred
		'
		Me.txtCalc2RPreferred.AcceptsReturn = True
		Me.txtCalc2RPreferred.BackColor = System.Drawing.SystemColors.Control
		Me.txtCalc2RPreferred.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCalc2RPreferred.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCalc2RPreferred.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCalc2RPreferred.Location = New System.Drawing.Point(89, 140)
		Me.txtCalc2RPreferred.MaxLength = 0
		Me.txtCalc2RPreferred.Name = "txtCalc2RPreferred"
		Me.txtCalc2RPreferred.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCalc2RPreferred.Size = New System.Drawing.Size(188, 20)
		Me.txtCalc2RPreferred.TabIndex = 7
		'
		'fclsRCFilterCalc
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(531, 201)
		Me.Controls.Add(Me.fraSelectCalculation)
		Me.Controls.Add(Me.pnlCalc1Freq)
		Me.Controls.Add(Me.fraInfo)
		Me.Controls.Add(Me.cmdClose)
		Me.Controls.Add(Me.cmdHelp)
		Me.Controls.Add(Me.cmdPrint)
		Me.Controls.Add(Me.cmdSave)
		Me.Controls.Add(Me.pnlCalc2CompVals)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 29)
		Me.Name = "fclsRCFilterCalc"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "1st Order RC Filter Calculator"
		Me.fraSelectCalculation.ResumeLayout(False)
		Me.fraInfo.ResumeLayout(False)
		Me.fraInfo.PerformLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlCalc1Freq.ResumeLayout(False)
		Me.pnlCalc1Freq.PerformLayout()
		Me.pnlCalc2CompVals.ResumeLayout(False)
		Me.pnlCalc2CompVals.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
