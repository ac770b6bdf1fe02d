<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsLEDCalc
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
	Public WithEvents cmdSave As System.Windows.Forms.Button
	Public WithEvents cmdPrint As System.Windows.Forms.Button
	Public WithEvents cmdHelp As System.Windows.Forms.Button
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents lblInfo3 As System.Windows.Forms.Label
	Public WithEvents lblInfo2 As System.Windows.Forms.Label
	Public WithEvents lblInfo1 As System.Windows.Forms.Label
	Public WithEvents fraInfo As System.Windows.Forms.GroupBox
	Public WithEvents txtVal2 As System.Windows.Forms.TextBox
	Public WithEvents txtResult As System.Windows.Forms.TextBox
	Public WithEvents cboLEDType As System.Windows.Forms.ComboBox
	Public WithEvents txtVs As System.Windows.Forms.TextBox
	Public WithEvents optValues As System.Windows.Forms.RadioButton
	Public WithEvents optCommon As System.Windows.Forms.RadioButton
	Public WithEvents fraSelectMethod As System.Windows.Forms.GroupBox
	Public WithEvents cmdClose As System.Windows.Forms.Button
	Public WithEvents txtVal1 As System.Windows.Forms.TextBox
	Public WithEvents lbl4 As System.Windows.Forms.Label
	Public WithEvents lbl3 As System.Windows.Forms.Label
	Public WithEvents lbl2 As System.Windows.Forms.Label
	Public WithEvents lblEnterVs As System.Windows.Forms.Label
	Public WithEvents lbl5 As System.Windows.Forms.Label
	Public WithEvents txtPreferred As System.Windows.Forms.TextBox
	Public WithEvents lblLEDDetails As System.Windows.Forms.Label
	Public WithEvents txtResistorPower As System.Windows.Forms.TextBox
	Public WithEvents lblResistorPower As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents txtNoLEDsInSeries As System.Windows.Forms.TextBox
	Public WithEvents lblFormula As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsLEDCalc))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdSave = New System.Windows.Forms.Button()
		Me.cmdPrint = New System.Windows.Forms.Button()
		Me.cmdHelp = New System.Windows.Forms.Button()
		Me.txtVal2 = New System.Windows.Forms.TextBox()
		Me.txtPreferred = New System.Windows.Forms.TextBox()
		Me.txtResult = New System.Windows.Forms.TextBox()
		Me.txtVs = New System.Windows.Forms.TextBox()
		Me.cboLEDType = New System.Windows.Forms.ComboBox()
		Me.fraSelectMethod = New System.Windows.Forms.GroupBox()
		Me.optValues = New System.Windows.Forms.RadioButton()
		Me.optCommon = New System.Windows.Forms.RadioButton()
		Me.cmdClose = New System.Windows.Forms.Button()
		Me.txtVal1 = New System.Windows.Forms.TextBox()
		Me.fraInfo = New System.Windows.Forms.GroupBox()
		Me.Picture1 = New System.Windows.Forms.PictureBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.lblInfo3 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.lblInfo2 = New System.Windows.Forms.Label()
		Me.lblInfo1 = New System.Windows.Forms.Label()
		Me.txtResistorPower = New System.Windows.Forms.TextBox()
		Me.lblResistorPower = New System.Windows.Forms.Label()
		Me.lbl5 = New System.Windows.Forms.Label()
		Me.lbl4 = New System.Windows.Forms.Label()
		Me.lbl3 = New System.Windows.Forms.Label()
		Me.lblLEDDetails = New System.Windows.Forms.Label()
		Me.lbl2 = New System.Windows.Forms.Label()
		Me.lblEnterVs = New System.Windows.Forms.Label()
		Me.lblFormula = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.txtNoLEDsInSeries = New System.Windows.Forms.TextBox()
		Me.fraSelectMethod.SuspendLayout()
		Me.fraInfo.SuspendLayout()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdSave
		'
		Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSave.Image = My.Resources.Resources.SaveIcon
		Me.cmdSave.Location = New System.Drawing.Point(157, 16)
		Me.cmdSave.Name = "cmdSave"
		Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSave.Size = New System.Drawing.Size(60, 25)
		Me.cmdSave.TabIndex = 0
		Me.cmdSave.Text = "&Save"
		Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.ToolTip1.SetToolTip(Me.cmdSave, "Save report as text file")
		Me.cmdSave.UseVisualStyleBackColor = True
		'
		'cmdPrint
		'
		Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPrint.Image = My.Resources.Resources.PrintIcon
		Me.cmdPrint.Location = New System.Drawing.Point(157, 47)
		Me.cmdPrint.Name = "cmdPrint"
		Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPrint.Size = New System.Drawing.Size(60, 25)
		Me.cmdPrint.TabIndex = 2
		Me.cmdPrint.Text = "&Print"
		Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.ToolTip1.SetToolTip(Me.cmdPrint, "Print report using currently selected printer")
		Me.cmdPrint.UseVisualStyleBackColor = True
		'
		'cmdHelp
		'
		Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHelp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHelp.Image = My.Resources.Resources.HelpIcon
		Me.cmdHelp.Location = New System.Drawing.Point(223, 47)
		Me.cmdHelp.Name = "cmdHelp"
		Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHelp.Size = New System.Drawing.Size(60, 25)
		Me.cmdHelp.TabIndex = 3
		Me.cmdHelp.Text = "&Help"
		Me.cmdHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.ToolTip1.SetToolTip(Me.cmdHelp, "Show help")
		Me.cmdHelp.UseVisualStyleBackColor = True
		'
		'txtVal2
		'
		Me.txtVal2.AcceptsReturn = True
		Me.txtVal2.BackColor = System.Drawing.SystemColors.Window
		Me.txtVal2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVal2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVal2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVal2.Location = New System.Drawing.Point(158, 161)
		Me.txtVal2.MaxLength = 0
		Me.txtVal2.Name = "txtVal2"
		Me.txtVal2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVal2.Size = New System.Drawing.Size(125, 20)
		Me.txtVal2.TabIndex = 7
		Me.ToolTip1.SetToolTip(Me.txtVal2, "Enter the LED forward current, If in Milliamps")
		'
		'txtPreferred
		'
		Me.txtPreferred.AcceptsReturn = True
		Me.txtPreferred.BackColor = System.Drawing.SystemColors.Control
		Me.txtPreferred.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPreferred.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPreferred.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPreferred.Location = New System.Drawing.Point(107, 239)
		Me.txtPreferred.MaxLength = 0
		Me.txtPreferred.Name = "txtPreferred"
		Me.txtPreferred.ReadOnly = True
		Me.txtPreferred.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPreferred.Size = New System.Drawing.Size(176, 20)
		Me.txtPreferred.TabIndex = 10
		Me.txtPreferred.TabStop = False
		Me.ToolTip1.SetToolTip(Me.txtPreferred, "Nearest preferred resistor value available" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select the preferred re" & 
	"sistor series from the 'Edit' menu")
		'
		'txtResult
		'
		Me.txtResult.AcceptsReturn = True
		Me.txtResult.BackColor = System.Drawing.SystemColors.Control
		Me.txtResult.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtResult.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtResult.Location = New System.Drawing.Point(107, 213)
		Me.txtResult.MaxLength = 0
		Me.txtResult.Name = "txtResult"
		Me.txtResult.ReadOnly = True
		Me.txtResult.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtResult.Size = New System.Drawing.Size(176, 20)
		Me.txtResult.TabIndex = 9
		Me.txtResult.TabStop = False
		Me.ToolTip1.SetToolTip(Me.txtResult, "Calculated series resistor value")
		'
		'txtVs
		'
		Me.txtVs.AcceptsReturn = True
		Me.txtVs.BackColor = System.Drawing.SystemColors.Window
		Me.txtVs.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVs.Location = New System.Drawing.Point(158, 109)
		Me.txtVs.MaxLength = 0
		Me.txtVs.Name = "txtVs"
		Me.txtVs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVs.Size = New System.Drawing.Size(125, 20)
		Me.txtVs.TabIndex = 4
		Me.ToolTip1.SetToolTip(Me.txtVs, "Enter supply voltage in Volts")
		'
		'cboLEDType
		'
		Me.cboLEDType.BackColor = System.Drawing.SystemColors.Window
		Me.cboLEDType.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboLEDType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboLEDType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboLEDType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboLEDType.Items.AddRange(New Object() {"Standard Red", "Standard Yellow", "Standard Orange", "Standard Green", "Low Current Red", "Low Current Green", "High Brightness Red", "Blue", "White"})
		Me.cboLEDType.Location = New System.Drawing.Point(158, 135)
		Me.cboLEDType.Name = "cboLEDType"
		Me.cboLEDType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboLEDType.Size = New System.Drawing.Size(125, 22)
		Me.cboLEDType.TabIndex = 6
		Me.ToolTip1.SetToolTip(Me.cboLEDType, "Select a common LED Type" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The forward and voltage and current for th" & 
	"e slected LED will be shown below")
		'
		'fraSelectMethod
		'
		Me.fraSelectMethod.BackColor = System.Drawing.SystemColors.Control
		Me.fraSelectMethod.Controls.Add(Me.optValues)
		Me.fraSelectMethod.Controls.Add(Me.optCommon)
		Me.fraSelectMethod.Location = New System.Drawing.Point(8, 8)
		Me.fraSelectMethod.Name = "fraSelectMethod"
		Me.fraSelectMethod.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSelectMethod.Size = New System.Drawing.Size(143, 65)
		Me.fraSelectMethod.TabIndex = 10
		Me.fraSelectMethod.TabStop = False
		Me.fraSelectMethod.Text = "Select Calculation"
		Me.ToolTip1.SetToolTip(Me.fraSelectMethod, "Select method of calculation")
		'
		'optValues
		'
		Me.optValues.AutoSize = True
		Me.optValues.BackColor = System.Drawing.SystemColors.Control
		Me.optValues.Cursor = System.Windows.Forms.Cursors.Default
		Me.optValues.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optValues.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optValues.Location = New System.Drawing.Point(6, 40)
		Me.optValues.Name = "optValues"
		Me.optValues.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optValues.Size = New System.Drawing.Size(94, 18)
		Me.optValues.TabIndex = 1
		Me.optValues.TabStop = True
		Me.optValues.Text = "From Vf and If"
		Me.optValues.UseVisualStyleBackColor = False
		'
		'optCommon
		'
		Me.optCommon.AutoSize = True
		Me.optCommon.BackColor = System.Drawing.SystemColors.Control
		Me.optCommon.Checked = True
		Me.optCommon.Cursor = System.Windows.Forms.Cursors.Default
		Me.optCommon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optCommon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optCommon.Location = New System.Drawing.Point(6, 15)
		Me.optCommon.Name = "optCommon"
		Me.optCommon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optCommon.Size = New System.Drawing.Size(97, 18)
		Me.optCommon.TabIndex = 0
		Me.optCommon.TabStop = True
		Me.optCommon.Text = "From LED Type"
		Me.optCommon.UseVisualStyleBackColor = False
		'
		'cmdClose
		'
		Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClose.Image = My.Resources.Resources.CloseWinIcon
		Me.cmdClose.Location = New System.Drawing.Point(223, 16)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClose.Size = New System.Drawing.Size(60, 25)
		Me.cmdClose.TabIndex = 1
		Me.cmdClose.Text = "&Close"
		Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.ToolTip1.SetToolTip(Me.cmdClose, "Close this calculator")
		Me.cmdClose.UseVisualStyleBackColor = True
		'
		'txtVal1
		'
		Me.txtVal1.AcceptsReturn = True
		Me.txtVal1.BackColor = System.Drawing.SystemColors.Window
		Me.txtVal1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVal1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVal1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVal1.Location = New System.Drawing.Point(158, 135)
		Me.txtVal1.MaxLength = 0
		Me.txtVal1.Name = "txtVal1"
		Me.txtVal1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVal1.Size = New System.Drawing.Size(125, 20)
		Me.txtVal1.TabIndex = 5
		Me.ToolTip1.SetToolTip(Me.txtVal1, "Enter the LED forward voltage, Vf in Volts")
		'
		'fraInfo
		'
		Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
		Me.fraInfo.Controls.Add(Me.Picture1)
		Me.fraInfo.Controls.Add(Me.Label1)
		Me.fraInfo.Controls.Add(Me.lblInfo3)
		Me.fraInfo.Controls.Add(Me.Label2)
		Me.fraInfo.Controls.Add(Me.lblInfo2)
		Me.fraInfo.Controls.Add(Me.lblInfo1)
		Me.fraInfo.Location = New System.Drawing.Point(289, 8)
		Me.fraInfo.Name = "fraInfo"
		Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraInfo.Size = New System.Drawing.Size(201, 279)
		Me.fraInfo.TabIndex = 17
		Me.fraInfo.TabStop = False
		Me.fraInfo.Text = "Information"
		'
		'Picture1
		'
		Me.Picture1.BackColor = System.Drawing.SystemColors.Control
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
		Me.Picture1.Location = New System.Drawing.Point(6, 17)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Size = New System.Drawing.Size(183, 35)
		Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Picture1.TabIndex = 18
		Me.Picture1.TabStop = False
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(6, 212)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(185, 43)
		Me.Label1.TabIndex = 21
		Me.Label1.Text = "The power rating of the resistor must be higher than the power dissipation, calul" &
	"ated using:"
		'
		'lblInfo3
		'
		Me.lblInfo3.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInfo3.Location = New System.Drawing.Point(6, 135)
		Me.lblInfo3.Name = "lblInfo3"
		Me.lblInfo3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo3.Size = New System.Drawing.Size(185, 71)
		Me.lblInfo3.TabIndex = 21
		Me.lblInfo3.Text = "Vf and If can be found from the LED manufacturer's or supplier's catalogue. Vs is" &
	" the supply voltage. For multiple LEDs in series, Vf is multiplied by the number" &
	" of LEDs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(6, 258)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(177, 17)
		Me.Label2.TabIndex = 20
		Me.Label2.Text = "P = I² * R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'lblInfo2
		'
		Me.lblInfo2.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInfo2.Location = New System.Drawing.Point(6, 116)
		Me.lblInfo2.Name = "lblInfo2"
		Me.lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo2.Size = New System.Drawing.Size(177, 17)
		Me.lblInfo2.TabIndex = 20
		Me.lblInfo2.Text = "R = (Vs - Vf) / If"
		'
		'lblInfo1
		'
		Me.lblInfo1.BackColor = System.Drawing.SystemColors.Control
		Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInfo1.Location = New System.Drawing.Point(6, 57)
		Me.lblInfo1.Name = "lblInfo1"
		Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo1.Size = New System.Drawing.Size(192, 57)
		Me.lblInfo1.TabIndex = 19
		Me.lblInfo1.Text = "An LED must have a resistor in series with it as shown above to limit the current " &
	"to a safe level. The value of this resistor can be calculated using:"
		'
		'txtResistorPower
		'
		Me.txtResistorPower.AcceptsReturn = True
		Me.txtResistorPower.BackColor = System.Drawing.SystemColors.Control
		Me.txtResistorPower.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtResistorPower.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtResistorPower.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtResistorPower.Location = New System.Drawing.Point(158, 265)
		Me.txtResistorPower.MaxLength = 0
		Me.txtResistorPower.Name = "txtResistorPower"
		Me.txtResistorPower.ReadOnly = True
		Me.txtResistorPower.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtResistorPower.Size = New System.Drawing.Size(125, 20)
		Me.txtResistorPower.TabIndex = 11
		Me.txtResistorPower.TabStop = False
		'
		'lblResistorPower
		'
		Me.lblResistorPower.BackColor = System.Drawing.SystemColors.Control
		Me.lblResistorPower.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblResistorPower.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblResistorPower.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblResistorPower.Location = New System.Drawing.Point(8, 270)
		Me.lblResistorPower.Name = "lblResistorPower"
		Me.lblResistorPower.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblResistorPower.Size = New System.Drawing.Size(152, 17)
		Me.lblResistorPower.TabIndex = 16
		Me.lblResistorPower.Text = "Resistor Power Dissipation ="
		'
		'lbl5
		'
		Me.lbl5.BackColor = System.Drawing.SystemColors.Control
		Me.lbl5.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl5.Location = New System.Drawing.Point(8, 242)
		Me.lbl5.Name = "lbl5"
		Me.lbl5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl5.Size = New System.Drawing.Size(93, 17)
		Me.lbl5.TabIndex = 16
		Me.lbl5.Text = "Preferred Value ="
		'
		'lbl4
		'
		Me.lbl4.AutoSize = True
		Me.lbl4.BackColor = System.Drawing.SystemColors.Control
		Me.lbl4.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl4.Location = New System.Drawing.Point(8, 216)
		Me.lbl4.Name = "lbl4"
		Me.lbl4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl4.Size = New System.Drawing.Size(56, 14)
		Me.lbl4.TabIndex = 16
		Me.lbl4.Text = "Resistor ="
		'
		'lbl3
		'
		Me.lbl3.AutoSize = True
		Me.lbl3.BackColor = System.Drawing.SystemColors.Control
		Me.lbl3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl3.Location = New System.Drawing.Point(8, 164)
		Me.lbl3.Name = "lbl3"
		Me.lbl3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl3.Size = New System.Drawing.Size(16, 14)
		Me.lbl3.TabIndex = 15
		Me.lbl3.Text = "If:"
		'
		'lblLEDDetails
		'
		Me.lblLEDDetails.AutoSize = True
		Me.lblLEDDetails.BackColor = System.Drawing.SystemColors.Control
		Me.lblLEDDetails.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLEDDetails.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLEDDetails.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLEDDetails.Location = New System.Drawing.Point(155, 164)
		Me.lblLEDDetails.Name = "lblLEDDetails"
		Me.lblLEDDetails.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLEDDetails.Size = New System.Drawing.Size(96, 14)
		Me.lblLEDDetails.TabIndex = 7
		Me.lblLEDDetails.Text = "Select LED Type:"
		'
		'lbl2
		'
		Me.lbl2.AutoSize = True
		Me.lbl2.BackColor = System.Drawing.SystemColors.Control
		Me.lbl2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl2.Location = New System.Drawing.Point(8, 138)
		Me.lbl2.Name = "lbl2"
		Me.lbl2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl2.Size = New System.Drawing.Size(88, 14)
		Me.lbl2.TabIndex = 14
		Me.lbl2.Text = "Select LED Type:"
		'
		'lblEnterVs
		'
		Me.lblEnterVs.AutoSize = True
		Me.lblEnterVs.BackColor = System.Drawing.SystemColors.Control
		Me.lblEnterVs.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblEnterVs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEnterVs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblEnterVs.Location = New System.Drawing.Point(5, 112)
		Me.lblEnterVs.Name = "lblEnterVs"
		Me.lblEnterVs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblEnterVs.Size = New System.Drawing.Size(134, 14)
		Me.lblEnterVs.TabIndex = 13
		Me.lblEnterVs.Text = "Supply Voltage Vs (Volts):"
		'
		'lblFormula
		'
		Me.lblFormula.BackColor = System.Drawing.SystemColors.Control
		Me.lblFormula.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFormula.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFormula.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFormula.Location = New System.Drawing.Point(8, 88)
		Me.lblFormula.Name = "lblFormula"
		Me.lblFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFormula.Size = New System.Drawing.Size(275, 17)
		Me.lblFormula.TabIndex = 12
		Me.lblFormula.Text = "Formula: R = (Vs - (Vf * No. of LEDs)) / If"
		Me.lblFormula.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(8, 189)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(132, 14)
		Me.Label3.TabIndex = 15
		Me.Label3.Text = "Number of LEDs in series:"
		'
		'txtNoLEDsInSeries
		'
		Me.txtNoLEDsInSeries.AcceptsReturn = True
		Me.txtNoLEDsInSeries.BackColor = System.Drawing.SystemColors.Window
		Me.txtNoLEDsInSeries.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNoLEDsInSeries.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNoLEDsInSeries.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNoLEDsInSeries.Location = New System.Drawing.Point(157, 187)
		Me.txtNoLEDsInSeries.MaxLength = 3
		Me.txtNoLEDsInSeries.Name = "txtNoLEDsInSeries"
		Me.txtNoLEDsInSeries.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNoLEDsInSeries.Size = New System.Drawing.Size(125, 20)
		Me.txtNoLEDsInSeries.TabIndex = 8
		Me.txtNoLEDsInSeries.Text = "1"
		'
		'fclsLEDCalc
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(502, 293)
		Me.Controls.Add(Me.cmdSave)
		Me.Controls.Add(Me.cmdPrint)
		Me.Controls.Add(Me.cmdHelp)
		Me.Controls.Add(Me.fraInfo)
		Me.Controls.Add(Me.txtNoLEDsInSeries)
		Me.Controls.Add(Me.txtVal2)
		Me.Controls.Add(Me.txtResistorPower)
		Me.Controls.Add(Me.txtPreferred)
		Me.Controls.Add(Me.txtResult)
		Me.Controls.Add(Me.txtVs)
		Me.Controls.Add(Me.cboLEDType)
		Me.Controls.Add(Me.fraSelectMethod)
		Me.Controls.Add(Me.cmdClose)
		Me.Controls.Add(Me.lblResistorPower)
		Me.Controls.Add(Me.lbl5)
		Me.Controls.Add(Me.lbl4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.lbl3)
		Me.Controls.Add(Me.lblLEDDetails)
		Me.Controls.Add(Me.lbl2)
		Me.Controls.Add(Me.lblEnterVs)
		Me.Controls.Add(Me.lblFormula)
		Me.Controls.Add(Me.txtVal1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.Name = "fclsLEDCalc"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "LED Series Resistor Calculator"
		Me.fraSelectMethod.ResumeLayout(False)
		Me.fraSelectMethod.PerformLayout()
		Me.fraInfo.ResumeLayout(False)
		Me.fraInfo.PerformLayout()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
