<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsVRegCalc
    Inherits fclsChildBase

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
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtCalc1VOut As System.Windows.Forms.TextBox
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents lblCalc1VOut As System.Windows.Forms.Label
    Public WithEvents fraInfo As System.Windows.Forms.GroupBox
    Public WithEvents lblInfo3 As System.Windows.Forms.Label
    Public WithEvents lblInfo1 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents optCalcCompVals As System.Windows.Forms.RadioButton
    Public WithEvents optCalcVoltage As System.Windows.Forms.RadioButton
    Friend WithEvents pnlCalcVoltage As System.Windows.Forms.Panel
    Public WithEvents lblCalc1RegType As System.Windows.Forms.Label
    Public WithEvents cboCalc1RegType As System.Windows.Forms.ComboBox
    Public WithEvents txtCalc1R2 As System.Windows.Forms.TextBox
    Public WithEvents txtCalc1R1 As System.Windows.Forms.TextBox
    Public WithEvents lblCalc1R2 As System.Windows.Forms.Label
    Public WithEvents lblCalc1R1 As System.Windows.Forms.Label
    Public WithEvents cboCalc1R2 As System.Windows.Forms.ComboBox
    Public WithEvents cboCalc1R1 As System.Windows.Forms.ComboBox
    Public WithEvents lblCalc1VIn As Label
    Public WithEvents txtCalc1VIn As TextBox
    Friend WithEvents pnlCalcCompVals As Panel
    Friend WithEvents optCalc2Fixed As RadioButton
    Friend WithEvents optCalc2Adjustable As RadioButton
    Public WithEvents txtCalc2VOut As TextBox
    Public WithEvents lblCalc2VOutUnits As Label
    Public WithEvents lblCalc2RegType As Label
    Public WithEvents Label1 As Label
    Public WithEvents txtCalc2R2 As TextBox
    Public WithEvents txtCalc2R1 As TextBox
    Public WithEvents lblCalc2R2 As Label
    Public WithEvents lblCalc2R1 As Label
    Public WithEvents txtCalc2RegulatorRequired As TextBox
    Public WithEvents lblCalc2RegulatorRequired As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents optCalc2_5mA As RadioButton
    Friend WithEvents optCalc2_10mA As RadioButton
    Public WithEvents Label2 As Label
    Public WithEvents txtCalc2R2Pref As TextBox
    Public WithEvents lblCalc2R2Pref As Label
    Public WithEvents lblCalc2MinVIn As Label
    Public WithEvents txtCalc2MinVIn As TextBox
    Public WithEvents lblCalc2R1Pref As Label
    Public WithEvents txtCalc2R1Pref As TextBox
    Friend WithEvents pnlCalcDissipation As Panel
    Public WithEvents txtCalc3VIn As TextBox
    Public WithEvents lblCalc3VIn As Label
    Public WithEvents txtCalc3VOut As TextBox
    Public WithEvents lblCalc3VOut As Label
    Public WithEvents lblCalc3Current As Label
    Public WithEvents lblCalc3VOutUnits As Label
    Public WithEvents lblCalc3VInUnits As Label
    Public WithEvents cboCalc3Current As ComboBox
    Public WithEvents txtCalc3Current As TextBox
    Public WithEvents optPowerDissipation As RadioButton
    Public WithEvents txtCalc3PowerDissipated As TextBox
    Public WithEvents lblCalc3PowerDissipated As Label
    Friend WithEvents PictureBox1 As PictureBox
    Public WithEvents lblInfo2 As Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsVRegCalc))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.txtCalc1VOut = New System.Windows.Forms.TextBox()
        Me.lblCalc1VOut = New System.Windows.Forms.Label()
        Me.lblCalc1VIn = New System.Windows.Forms.Label()
        Me.fraInfo = New System.Windows.Forms.GroupBox()
        Me.lblInfo3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblInfo2 = New System.Windows.Forms.Label()
        Me.lblInfo1 = New System.Windows.Forms.Label()
        Me.pnlCalcCompVals = New System.Windows.Forms.Panel()
        Me.lblCalc2R1Pref = New System.Windows.Forms.Label()
        Me.lblCalc2MinVIn = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.optCalc2_5mA = New System.Windows.Forms.RadioButton()
        Me.optCalc2_10mA = New System.Windows.Forms.RadioButton()
        Me.optCalc2Fixed = New System.Windows.Forms.RadioButton()
        Me.optCalc2Adjustable = New System.Windows.Forms.RadioButton()
        Me.txtCalc2VOut = New System.Windows.Forms.TextBox()
        Me.lblCalc2VOutUnits = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblCalc2RegType = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCalc2R2Pref = New System.Windows.Forms.TextBox()
        Me.txtCalc2MinVIn = New System.Windows.Forms.TextBox()
        Me.txtCalc2R1Pref = New System.Windows.Forms.TextBox()
        Me.txtCalc2RegulatorRequired = New System.Windows.Forms.TextBox()
        Me.txtCalc2R2 = New System.Windows.Forms.TextBox()
        Me.txtCalc2R1 = New System.Windows.Forms.TextBox()
        Me.lblCalc2R2Pref = New System.Windows.Forms.Label()
        Me.lblCalc2R2 = New System.Windows.Forms.Label()
        Me.lblCalc2RegulatorRequired = New System.Windows.Forms.Label()
        Me.lblCalc2R1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optPowerDissipation = New System.Windows.Forms.RadioButton()
        Me.optCalcCompVals = New System.Windows.Forms.RadioButton()
        Me.optCalcVoltage = New System.Windows.Forms.RadioButton()
        Me.pnlCalcVoltage = New System.Windows.Forms.Panel()
        Me.cboCalc1R2 = New System.Windows.Forms.ComboBox()
        Me.cboCalc1R1 = New System.Windows.Forms.ComboBox()
        Me.cboCalc1RegType = New System.Windows.Forms.ComboBox()
        Me.txtCalc1R2 = New System.Windows.Forms.TextBox()
        Me.txtCalc1R1 = New System.Windows.Forms.TextBox()
        Me.txtCalc1VIn = New System.Windows.Forms.TextBox()
        Me.lblCalc1R2 = New System.Windows.Forms.Label()
        Me.lblCalc1R1 = New System.Windows.Forms.Label()
        Me.lblCalc1RegType = New System.Windows.Forms.Label()
        Me.pnlCalcDissipation = New System.Windows.Forms.Panel()
        Me.cboCalc3Current = New System.Windows.Forms.ComboBox()
        Me.txtCalc3Current = New System.Windows.Forms.TextBox()
        Me.lblCalc3Current = New System.Windows.Forms.Label()
        Me.txtCalc3PowerDissipated = New System.Windows.Forms.TextBox()
        Me.lblCalc3PowerDissipated = New System.Windows.Forms.Label()
        Me.txtCalc3VOut = New System.Windows.Forms.TextBox()
        Me.lblCalc3VOut = New System.Windows.Forms.Label()
        Me.txtCalc3VIn = New System.Windows.Forms.TextBox()
        Me.lblCalc3VIn = New System.Windows.Forms.Label()
        Me.lblCalc3VOutUnits = New System.Windows.Forms.Label()
        Me.lblCalc3VInUnits = New System.Windows.Forms.Label()
        Me.fraInfo.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCalcCompVals.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlCalcVoltage.SuspendLayout()
        Me.pnlCalcDissipation.SuspendLayout()
        Me.SuspendLayout()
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
        Me.cmdClose.TabIndex = 1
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
        Me.cmdHelp.Location = New System.Drawing.Point(245, 47)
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
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Image = My.Resources.Resources.PrintIcon
        Me.cmdPrint.Location = New System.Drawing.Point(179, 47)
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
        Me.cmdSave.TabIndex = 0
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save report as text file")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'txtCalc1VOut
        '
        Me.txtCalc1VOut.AcceptsReturn = True
        Me.txtCalc1VOut.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc1VOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1VOut.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1VOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1VOut.Location = New System.Drawing.Point(175, 83)
        Me.txtCalc1VOut.MaxLength = 0
        Me.txtCalc1VOut.Name = "txtCalc1VOut"
        Me.txtCalc1VOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1VOut.Size = New System.Drawing.Size(115, 20)
        Me.txtCalc1VOut.TabIndex = 5
        Me.txtCalc1VOut.TabStop = False
        '
        'lblCalc1VOut
        '
        Me.lblCalc1VOut.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc1VOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc1VOut.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1VOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc1VOut.Location = New System.Drawing.Point(3, 86)
        Me.lblCalc1VOut.Name = "lblCalc1VOut"
        Me.lblCalc1VOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc1VOut.Size = New System.Drawing.Size(76, 17)
        Me.lblCalc1VOut.TabIndex = 14
        Me.lblCalc1VOut.Text = "Voltage Out ="
        '
        'lblCalc1VIn
        '
        Me.lblCalc1VIn.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc1VIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc1VIn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1VIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc1VIn.Location = New System.Drawing.Point(2, 112)
        Me.lblCalc1VIn.Name = "lblCalc1VIn"
        Me.lblCalc1VIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc1VIn.Size = New System.Drawing.Size(174, 17)
        Me.lblCalc1VIn.TabIndex = 9
        Me.lblCalc1VIn.Text = "Minimum Required Input Voltage ="
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.lblInfo3)
        Me.fraInfo.Controls.Add(Me.PictureBox1)
        Me.fraInfo.Controls.Add(Me.lblInfo2)
        Me.fraInfo.Controls.Add(Me.lblInfo1)
        Me.fraInfo.Location = New System.Drawing.Point(311, 8)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(229, 306)
        Me.fraInfo.TabIndex = 18
        Me.fraInfo.TabStop = False
        Me.fraInfo.Text = "Information"
        '
        'lblInfo3
        '
        Me.lblInfo3.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo3.Location = New System.Drawing.Point(6, 231)
        Me.lblInfo3.Name = "lblInfo3"
        Me.lblInfo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo3.Size = New System.Drawing.Size(217, 71)
        Me.lblInfo3.TabIndex = 21
        Me.lblInfo3.Text = "A mimimum (quiescent) current of 10mA should be drawn by the resistors. The input" & _
    " voltage must be at least 2V higher than the output voltage. Click 'Help' for mo" & _
    "re information."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 63)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(217, 102)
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
        Me.lblInfo2.Location = New System.Drawing.Point(6, 169)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo2.Size = New System.Drawing.Size(217, 63)
        Me.lblInfo2.TabIndex = 21
        Me.lblInfo2.Text = "For an adjustable regulator:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VOut = 1.25 * (1 + (R2 / R1))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For a fix" & _
    "ed regulator:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VOut = VReg * (1 + (R2 / R1))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        Me.lblInfo1.Size = New System.Drawing.Size(217, 47)
        Me.lblInfo1.TabIndex = 19
        Me.lblInfo1.Text = "Either an adjustable (xx317 / xx319) or fixed (x78xx / x79xx) regulator can have t" & _
    "he output voltage set using 2 resistors:"
        '
        'pnlCalcCompVals
        '
        Me.pnlCalcCompVals.Controls.Add(Me.lblCalc2R1Pref)
        Me.pnlCalcCompVals.Controls.Add(Me.lblCalc2MinVIn)
        Me.pnlCalcCompVals.Controls.Add(Me.Panel1)
        Me.pnlCalcCompVals.Controls.Add(Me.optCalc2Fixed)
        Me.pnlCalcCompVals.Controls.Add(Me.optCalc2Adjustable)
        Me.pnlCalcCompVals.Controls.Add(Me.txtCalc2VOut)
        Me.pnlCalcCompVals.Controls.Add(Me.lblCalc2VOutUnits)
        Me.pnlCalcCompVals.Controls.Add(Me.Label2)
        Me.pnlCalcCompVals.Controls.Add(Me.lblCalc2RegType)
        Me.pnlCalcCompVals.Controls.Add(Me.Label1)
        Me.pnlCalcCompVals.Controls.Add(Me.txtCalc2R2Pref)
        Me.pnlCalcCompVals.Controls.Add(Me.txtCalc2MinVIn)
        Me.pnlCalcCompVals.Controls.Add(Me.txtCalc2R1Pref)
        Me.pnlCalcCompVals.Controls.Add(Me.txtCalc2RegulatorRequired)
        Me.pnlCalcCompVals.Controls.Add(Me.txtCalc2R2)
        Me.pnlCalcCompVals.Controls.Add(Me.txtCalc2R1)
        Me.pnlCalcCompVals.Controls.Add(Me.lblCalc2R2Pref)
        Me.pnlCalcCompVals.Controls.Add(Me.lblCalc2R2)
        Me.pnlCalcCompVals.Controls.Add(Me.lblCalc2RegulatorRequired)
        Me.pnlCalcCompVals.Controls.Add(Me.lblCalc2R1)
        Me.pnlCalcCompVals.Location = New System.Drawing.Point(5, 73)
        Me.pnlCalcCompVals.Name = "pnlCalcCompVals"
        Me.pnlCalcCompVals.Size = New System.Drawing.Size(297, 227)
        Me.pnlCalcCompVals.TabIndex = 1
        '
        'lblCalc2R1Pref
        '
        Me.lblCalc2R1Pref.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc2R1Pref.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc2R1Pref.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc2R1Pref.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc2R1Pref.Location = New System.Drawing.Point(2, 100)
        Me.lblCalc2R1Pref.Name = "lblCalc2R1Pref"
        Me.lblCalc2R1Pref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc2R1Pref.Size = New System.Drawing.Size(115, 17)
        Me.lblCalc2R1Pref.TabIndex = 17
        Me.lblCalc2R1Pref.Text = "R1 Preferred Value ="
        '
        'lblCalc2MinVIn
        '
        Me.lblCalc2MinVIn.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc2MinVIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc2MinVIn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc2MinVIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc2MinVIn.Location = New System.Drawing.Point(2, 204)
        Me.lblCalc2MinVIn.Name = "lblCalc2MinVIn"
        Me.lblCalc2MinVIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc2MinVIn.Size = New System.Drawing.Size(174, 17)
        Me.lblCalc2MinVIn.TabIndex = 17
        Me.lblCalc2MinVIn.Text = "Minimum Required Input Voltage ="
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.optCalc2_5mA)
        Me.Panel1.Controls.Add(Me.optCalc2_10mA)
        Me.Panel1.Location = New System.Drawing.Point(120, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(142, 26)
        Me.Panel1.TabIndex = 3
        '
        'optCalc2_5mA
        '
        Me.optCalc2_5mA.AutoSize = True
        Me.optCalc2_5mA.Location = New System.Drawing.Point(3, 6)
        Me.optCalc2_5mA.Name = "optCalc2_5mA"
        Me.optCalc2_5mA.Size = New System.Drawing.Size(50, 18)
        Me.optCalc2_5mA.TabIndex = 0
        Me.optCalc2_5mA.Text = "5 mA"
        Me.optCalc2_5mA.UseVisualStyleBackColor = True
        '
        'optCalc2_10mA
        '
        Me.optCalc2_10mA.AutoSize = True
        Me.optCalc2_10mA.Checked = True
        Me.optCalc2_10mA.Location = New System.Drawing.Point(85, 7)
        Me.optCalc2_10mA.Name = "optCalc2_10mA"
        Me.optCalc2_10mA.Size = New System.Drawing.Size(56, 18)
        Me.optCalc2_10mA.TabIndex = 1
        Me.optCalc2_10mA.TabStop = True
        Me.optCalc2_10mA.Text = "10 mA"
        Me.optCalc2_10mA.UseVisualStyleBackColor = True
        '
        'optCalc2Fixed
        '
        Me.optCalc2Fixed.AutoSize = True
        Me.optCalc2Fixed.Location = New System.Drawing.Point(205, 26)
        Me.optCalc2Fixed.Name = "optCalc2Fixed"
        Me.optCalc2Fixed.Size = New System.Drawing.Size(51, 18)
        Me.optCalc2Fixed.TabIndex = 2
        Me.optCalc2Fixed.Text = "Fixed"
        Me.optCalc2Fixed.UseVisualStyleBackColor = True
        '
        'optCalc2Adjustable
        '
        Me.optCalc2Adjustable.AutoSize = True
        Me.optCalc2Adjustable.Checked = True
        Me.optCalc2Adjustable.Location = New System.Drawing.Point(123, 26)
        Me.optCalc2Adjustable.Name = "optCalc2Adjustable"
        Me.optCalc2Adjustable.Size = New System.Drawing.Size(76, 18)
        Me.optCalc2Adjustable.TabIndex = 1
        Me.optCalc2Adjustable.TabStop = True
        Me.optCalc2Adjustable.Text = "Adjustable"
        Me.optCalc2Adjustable.UseVisualStyleBackColor = True
        '
        'txtCalc2VOut
        '
        Me.txtCalc2VOut.AcceptsReturn = True
        Me.txtCalc2VOut.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc2VOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2VOut.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2VOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2VOut.Location = New System.Drawing.Point(123, 3)
        Me.txtCalc2VOut.MaxLength = 0
        Me.txtCalc2VOut.Name = "txtCalc2VOut"
        Me.txtCalc2VOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2VOut.Size = New System.Drawing.Size(127, 20)
        Me.txtCalc2VOut.TabIndex = 0
        '
        'lblCalc2VOutUnits
        '
        Me.lblCalc2VOutUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc2VOutUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc2VOutUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc2VOutUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc2VOutUnits.Location = New System.Drawing.Point(256, 6)
        Me.lblCalc2VOutUnits.Name = "lblCalc2VOutUnits"
        Me.lblCalc2VOutUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc2VOutUnits.Size = New System.Drawing.Size(34, 17)
        Me.lblCalc2VOutUnits.TabIndex = 14
        Me.lblCalc2VOutUnits.Text = "Volts"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(2, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(129, 17)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Select Min. Current:"
        '
        'lblCalc2RegType
        '
        Me.lblCalc2RegType.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc2RegType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc2RegType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc2RegType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc2RegType.Location = New System.Drawing.Point(2, 27)
        Me.lblCalc2RegType.Name = "lblCalc2RegType"
        Me.lblCalc2RegType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc2RegType.Size = New System.Drawing.Size(129, 17)
        Me.lblCalc2RegType.TabIndex = 14
        Me.lblCalc2RegType.Text = "Select Regulator Type:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(2, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(114, 17)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Enter Output Voltage:"
        '
        'txtCalc2R2Pref
        '
        Me.txtCalc2R2Pref.AcceptsReturn = True
        Me.txtCalc2R2Pref.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc2R2Pref.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2R2Pref.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2R2Pref.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2R2Pref.Location = New System.Drawing.Point(123, 149)
        Me.txtCalc2R2Pref.MaxLength = 0
        Me.txtCalc2R2Pref.Name = "txtCalc2R2Pref"
        Me.txtCalc2R2Pref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2R2Pref.Size = New System.Drawing.Size(167, 20)
        Me.txtCalc2R2Pref.TabIndex = 7
        Me.txtCalc2R2Pref.TabStop = False
        '
        'txtCalc2MinVIn
        '
        Me.txtCalc2MinVIn.AcceptsReturn = True
        Me.txtCalc2MinVIn.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc2MinVIn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2MinVIn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2MinVIn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2MinVIn.Location = New System.Drawing.Point(178, 201)
        Me.txtCalc2MinVIn.MaxLength = 0
        Me.txtCalc2MinVIn.Name = "txtCalc2MinVIn"
        Me.txtCalc2MinVIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2MinVIn.Size = New System.Drawing.Size(112, 20)
        Me.txtCalc2MinVIn.TabIndex = 9
        Me.txtCalc2MinVIn.TabStop = False
        '
        'txtCalc2R1Pref
        '
        Me.txtCalc2R1Pref.AcceptsReturn = True
        Me.txtCalc2R1Pref.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc2R1Pref.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2R1Pref.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2R1Pref.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2R1Pref.Location = New System.Drawing.Point(123, 97)
        Me.txtCalc2R1Pref.MaxLength = 0
        Me.txtCalc2R1Pref.Name = "txtCalc2R1Pref"
        Me.txtCalc2R1Pref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2R1Pref.Size = New System.Drawing.Size(167, 20)
        Me.txtCalc2R1Pref.TabIndex = 1
        Me.txtCalc2R1Pref.TabStop = False
        '
        'txtCalc2RegulatorRequired
        '
        Me.txtCalc2RegulatorRequired.AcceptsReturn = True
        Me.txtCalc2RegulatorRequired.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc2RegulatorRequired.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2RegulatorRequired.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2RegulatorRequired.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2RegulatorRequired.Location = New System.Drawing.Point(123, 175)
        Me.txtCalc2RegulatorRequired.MaxLength = 0
        Me.txtCalc2RegulatorRequired.Name = "txtCalc2RegulatorRequired"
        Me.txtCalc2RegulatorRequired.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2RegulatorRequired.Size = New System.Drawing.Size(167, 20)
        Me.txtCalc2RegulatorRequired.TabIndex = 8
        Me.txtCalc2RegulatorRequired.TabStop = False
        '
        'txtCalc2R2
        '
        Me.txtCalc2R2.AcceptsReturn = True
        Me.txtCalc2R2.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc2R2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2R2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2R2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2R2.Location = New System.Drawing.Point(123, 123)
        Me.txtCalc2R2.MaxLength = 0
        Me.txtCalc2R2.Name = "txtCalc2R2"
        Me.txtCalc2R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2R2.Size = New System.Drawing.Size(167, 20)
        Me.txtCalc2R2.TabIndex = 2
        Me.txtCalc2R2.TabStop = False
        '
        'txtCalc2R1
        '
        Me.txtCalc2R1.AcceptsReturn = True
        Me.txtCalc2R1.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc2R1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2R1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2R1.Location = New System.Drawing.Point(123, 71)
        Me.txtCalc2R1.MaxLength = 0
        Me.txtCalc2R1.Name = "txtCalc2R1"
        Me.txtCalc2R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2R1.Size = New System.Drawing.Size(167, 20)
        Me.txtCalc2R1.TabIndex = 4
        Me.txtCalc2R1.TabStop = False
        '
        'lblCalc2R2Pref
        '
        Me.lblCalc2R2Pref.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc2R2Pref.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc2R2Pref.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc2R2Pref.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc2R2Pref.Location = New System.Drawing.Point(2, 152)
        Me.lblCalc2R2Pref.Name = "lblCalc2R2Pref"
        Me.lblCalc2R2Pref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc2R2Pref.Size = New System.Drawing.Size(115, 17)
        Me.lblCalc2R2Pref.TabIndex = 9
        Me.lblCalc2R2Pref.Text = "R2 Preferred Value ="
        '
        'lblCalc2R2
        '
        Me.lblCalc2R2.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc2R2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc2R2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc2R2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc2R2.Location = New System.Drawing.Point(2, 126)
        Me.lblCalc2R2.Name = "lblCalc2R2"
        Me.lblCalc2R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc2R2.Size = New System.Drawing.Size(114, 17)
        Me.lblCalc2R2.TabIndex = 9
        Me.lblCalc2R2.Text = "R2 ="
        '
        'lblCalc2RegulatorRequired
        '
        Me.lblCalc2RegulatorRequired.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc2RegulatorRequired.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc2RegulatorRequired.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc2RegulatorRequired.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc2RegulatorRequired.Location = New System.Drawing.Point(2, 178)
        Me.lblCalc2RegulatorRequired.Name = "lblCalc2RegulatorRequired"
        Me.lblCalc2RegulatorRequired.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc2RegulatorRequired.Size = New System.Drawing.Size(115, 17)
        Me.lblCalc2RegulatorRequired.TabIndex = 9
        Me.lblCalc2RegulatorRequired.Text = "Regulator Required ="
        '
        'lblCalc2R1
        '
        Me.lblCalc2R1.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc2R1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc2R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc2R1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc2R1.Location = New System.Drawing.Point(2, 74)
        Me.lblCalc2R1.Name = "lblCalc2R1"
        Me.lblCalc2R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc2R1.Size = New System.Drawing.Size(114, 17)
        Me.lblCalc2R1.TabIndex = 9
        Me.lblCalc2R1.Text = "R1 ="
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.optPowerDissipation)
        Me.GroupBox1.Controls.Add(Me.optCalcCompVals)
        Me.GroupBox1.Controls.Add(Me.optCalcVoltage)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(167, 84)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Variable(s) to Calculate"
        '
        'optPowerDissipation
        '
        Me.optPowerDissipation.BackColor = System.Drawing.SystemColors.Control
        Me.optPowerDissipation.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPowerDissipation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPowerDissipation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPowerDissipation.Location = New System.Drawing.Point(11, 62)
        Me.optPowerDissipation.Name = "optPowerDissipation"
        Me.optPowerDissipation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPowerDissipation.Size = New System.Drawing.Size(120, 17)
        Me.optPowerDissipation.TabIndex = 2
        Me.optPowerDissipation.TabStop = True
        Me.optPowerDissipation.Text = "Power Dissipation"
        Me.optPowerDissipation.UseVisualStyleBackColor = False
        '
        'optCalcCompVals
        '
        Me.optCalcCompVals.BackColor = System.Drawing.SystemColors.Control
        Me.optCalcCompVals.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCalcCompVals.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCalcCompVals.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCalcCompVals.Location = New System.Drawing.Point(11, 39)
        Me.optCalcCompVals.Name = "optCalcCompVals"
        Me.optCalcCompVals.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCalcCompVals.Size = New System.Drawing.Size(120, 17)
        Me.optCalcCompVals.TabIndex = 1
        Me.optCalcCompVals.TabStop = True
        Me.optCalcCompVals.Text = "Component Values"
        Me.optCalcCompVals.UseVisualStyleBackColor = False
        '
        'optCalcVoltage
        '
        Me.optCalcVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.optCalcVoltage.Checked = True
        Me.optCalcVoltage.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCalcVoltage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCalcVoltage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCalcVoltage.Location = New System.Drawing.Point(11, 17)
        Me.optCalcVoltage.Name = "optCalcVoltage"
        Me.optCalcVoltage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCalcVoltage.Size = New System.Drawing.Size(120, 17)
        Me.optCalcVoltage.TabIndex = 0
        Me.optCalcVoltage.TabStop = True
        Me.optCalcVoltage.Text = "Output Voltage"
        Me.optCalcVoltage.UseVisualStyleBackColor = False
        '
        'pnlCalcVoltage
        '
        Me.pnlCalcVoltage.Controls.Add(Me.cboCalc1R2)
        Me.pnlCalcVoltage.Controls.Add(Me.cboCalc1R1)
        Me.pnlCalcVoltage.Controls.Add(Me.txtCalc1VOut)
        Me.pnlCalcVoltage.Controls.Add(Me.cboCalc1RegType)
        Me.pnlCalcVoltage.Controls.Add(Me.txtCalc1R2)
        Me.pnlCalcVoltage.Controls.Add(Me.txtCalc1R1)
        Me.pnlCalcVoltage.Controls.Add(Me.txtCalc1VIn)
        Me.pnlCalcVoltage.Controls.Add(Me.lblCalc1R2)
        Me.pnlCalcVoltage.Controls.Add(Me.lblCalc1R1)
        Me.pnlCalcVoltage.Controls.Add(Me.lblCalc1RegType)
        Me.pnlCalcVoltage.Controls.Add(Me.lblCalc1VOut)
        Me.pnlCalcVoltage.Controls.Add(Me.lblCalc1VIn)
        Me.pnlCalcVoltage.Location = New System.Drawing.Point(2, 205)
        Me.pnlCalcVoltage.Name = "pnlCalcVoltage"
        Me.pnlCalcVoltage.Size = New System.Drawing.Size(297, 134)
        Me.pnlCalcVoltage.TabIndex = 5
        '
        'cboCalc1R2
        '
        Me.cboCalc1R2.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalc1R2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalc1R2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalc1R2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalc1R2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalc1R2.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms", "Milliohms"})
        Me.cboCalc1R2.Location = New System.Drawing.Point(202, 57)
        Me.cboCalc1R2.Name = "cboCalc1R2"
        Me.cboCalc1R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalc1R2.Size = New System.Drawing.Size(88, 22)
        Me.cboCalc1R2.TabIndex = 4
        '
        'cboCalc1R1
        '
        Me.cboCalc1R1.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalc1R1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalc1R1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalc1R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalc1R1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalc1R1.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms", "Milliohms"})
        Me.cboCalc1R1.Location = New System.Drawing.Point(202, 31)
        Me.cboCalc1R1.Name = "cboCalc1R1"
        Me.cboCalc1R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalc1R1.Size = New System.Drawing.Size(88, 22)
        Me.cboCalc1R1.TabIndex = 2
        '
        'cboCalc1RegType
        '
        Me.cboCalc1RegType.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalc1RegType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalc1RegType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalc1RegType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalc1RegType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalc1RegType.Items.AddRange(New Object() {"Adjustable (xx317 / xx319)", "Fixed 5V (78x05 / 79x05)", "Fixed 9V (78x09 / 79x09)", "Fixed 12V (78x12 / 79x12)", "Fixed 15V (78x15 / 79x15)"})
        Me.cboCalc1RegType.Location = New System.Drawing.Point(113, 3)
        Me.cboCalc1RegType.Name = "cboCalc1RegType"
        Me.cboCalc1RegType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalc1RegType.Size = New System.Drawing.Size(177, 22)
        Me.cboCalc1RegType.TabIndex = 0
        '
        'txtCalc1R2
        '
        Me.txtCalc1R2.AcceptsReturn = True
        Me.txtCalc1R2.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc1R2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1R2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1R2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1R2.Location = New System.Drawing.Point(113, 57)
        Me.txtCalc1R2.MaxLength = 0
        Me.txtCalc1R2.Name = "txtCalc1R2"
        Me.txtCalc1R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1R2.Size = New System.Drawing.Size(83, 20)
        Me.txtCalc1R2.TabIndex = 3
        '
        'txtCalc1R1
        '
        Me.txtCalc1R1.AcceptsReturn = True
        Me.txtCalc1R1.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc1R1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1R1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1R1.Location = New System.Drawing.Point(113, 31)
        Me.txtCalc1R1.MaxLength = 0
        Me.txtCalc1R1.Name = "txtCalc1R1"
        Me.txtCalc1R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1R1.Size = New System.Drawing.Size(83, 20)
        Me.txtCalc1R1.TabIndex = 1
        '
        'txtCalc1VIn
        '
        Me.txtCalc1VIn.AcceptsReturn = True
        Me.txtCalc1VIn.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc1VIn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1VIn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1VIn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1VIn.Location = New System.Drawing.Point(175, 109)
        Me.txtCalc1VIn.MaxLength = 0
        Me.txtCalc1VIn.Name = "txtCalc1VIn"
        Me.txtCalc1VIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1VIn.Size = New System.Drawing.Size(115, 20)
        Me.txtCalc1VIn.TabIndex = 6
        Me.txtCalc1VIn.TabStop = False
        '
        'lblCalc1R2
        '
        Me.lblCalc1R2.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc1R2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc1R2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1R2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc1R2.Location = New System.Drawing.Point(3, 60)
        Me.lblCalc1R2.Name = "lblCalc1R2"
        Me.lblCalc1R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc1R2.Size = New System.Drawing.Size(104, 17)
        Me.lblCalc1R2.TabIndex = 9
        Me.lblCalc1R2.Text = "Enter R2:"
        '
        'lblCalc1R1
        '
        Me.lblCalc1R1.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc1R1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc1R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1R1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc1R1.Location = New System.Drawing.Point(3, 34)
        Me.lblCalc1R1.Name = "lblCalc1R1"
        Me.lblCalc1R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc1R1.Size = New System.Drawing.Size(165, 17)
        Me.lblCalc1R1.TabIndex = 9
        Me.lblCalc1R1.Text = "Enter R1:"
        '
        'lblCalc1RegType
        '
        Me.lblCalc1RegType.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc1RegType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc1RegType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1RegType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc1RegType.Location = New System.Drawing.Point(3, 6)
        Me.lblCalc1RegType.Name = "lblCalc1RegType"
        Me.lblCalc1RegType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc1RegType.Size = New System.Drawing.Size(165, 17)
        Me.lblCalc1RegType.TabIndex = 9
        Me.lblCalc1RegType.Text = "Select Regulator:"
        '
        'pnlCalcDissipation
        '
        Me.pnlCalcDissipation.Controls.Add(Me.cboCalc3Current)
        Me.pnlCalcDissipation.Controls.Add(Me.txtCalc3Current)
        Me.pnlCalcDissipation.Controls.Add(Me.lblCalc3Current)
        Me.pnlCalcDissipation.Controls.Add(Me.txtCalc3PowerDissipated)
        Me.pnlCalcDissipation.Controls.Add(Me.lblCalc3PowerDissipated)
        Me.pnlCalcDissipation.Controls.Add(Me.txtCalc3VOut)
        Me.pnlCalcDissipation.Controls.Add(Me.lblCalc3VOut)
        Me.pnlCalcDissipation.Controls.Add(Me.txtCalc3VIn)
        Me.pnlCalcDissipation.Controls.Add(Me.lblCalc3VIn)
        Me.pnlCalcDissipation.Controls.Add(Me.lblCalc3VOutUnits)
        Me.pnlCalcDissipation.Controls.Add(Me.lblCalc3VInUnits)
        Me.pnlCalcDissipation.Location = New System.Drawing.Point(2, 93)
        Me.pnlCalcDissipation.Name = "pnlCalcDissipation"
        Me.pnlCalcDissipation.Size = New System.Drawing.Size(297, 106)
        Me.pnlCalcDissipation.TabIndex = 19
        '
        'cboCalc3Current
        '
        Me.cboCalc3Current.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalc3Current.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalc3Current.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalc3Current.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalc3Current.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalc3Current.Items.AddRange(New Object() {"Amps", "Milliamps"})
        Me.cboCalc3Current.Location = New System.Drawing.Point(202, 55)
        Me.cboCalc3Current.Name = "cboCalc3Current"
        Me.cboCalc3Current.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalc3Current.Size = New System.Drawing.Size(88, 22)
        Me.cboCalc3Current.TabIndex = 3
        '
        'txtCalc3Current
        '
        Me.txtCalc3Current.AcceptsReturn = True
        Me.txtCalc3Current.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc3Current.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc3Current.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc3Current.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc3Current.Location = New System.Drawing.Point(113, 55)
        Me.txtCalc3Current.MaxLength = 0
        Me.txtCalc3Current.Name = "txtCalc3Current"
        Me.txtCalc3Current.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc3Current.Size = New System.Drawing.Size(83, 20)
        Me.txtCalc3Current.TabIndex = 2
        '
        'lblCalc3Current
        '
        Me.lblCalc3Current.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc3Current.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc3Current.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc3Current.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc3Current.Location = New System.Drawing.Point(2, 60)
        Me.lblCalc3Current.Name = "lblCalc3Current"
        Me.lblCalc3Current.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc3Current.Size = New System.Drawing.Size(105, 17)
        Me.lblCalc3Current.TabIndex = 9
        Me.lblCalc3Current.Text = "Enter Max. Current:"
        '
        'txtCalc3PowerDissipated
        '
        Me.txtCalc3PowerDissipated.AcceptsReturn = True
        Me.txtCalc3PowerDissipated.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc3PowerDissipated.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc3PowerDissipated.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc3PowerDissipated.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc3PowerDissipated.Location = New System.Drawing.Point(113, 81)
        Me.txtCalc3PowerDissipated.MaxLength = 0
        Me.txtCalc3PowerDissipated.Name = "txtCalc3PowerDissipated"
        Me.txtCalc3PowerDissipated.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc3PowerDissipated.Size = New System.Drawing.Size(177, 20)
        Me.txtCalc3PowerDissipated.TabIndex = 6
        Me.txtCalc3PowerDissipated.TabStop = False
        '
        'lblCalc3PowerDissipated
        '
        Me.lblCalc3PowerDissipated.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc3PowerDissipated.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc3PowerDissipated.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc3PowerDissipated.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc3PowerDissipated.Location = New System.Drawing.Point(2, 86)
        Me.lblCalc3PowerDissipated.Name = "lblCalc3PowerDissipated"
        Me.lblCalc3PowerDissipated.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc3PowerDissipated.Size = New System.Drawing.Size(114, 17)
        Me.lblCalc3PowerDissipated.TabIndex = 9
        Me.lblCalc3PowerDissipated.Text = "Power Dissipated ="
        '
        'txtCalc3VOut
        '
        Me.txtCalc3VOut.AcceptsReturn = True
        Me.txtCalc3VOut.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc3VOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc3VOut.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc3VOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc3VOut.Location = New System.Drawing.Point(113, 29)
        Me.txtCalc3VOut.MaxLength = 0
        Me.txtCalc3VOut.Name = "txtCalc3VOut"
        Me.txtCalc3VOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc3VOut.Size = New System.Drawing.Size(137, 20)
        Me.txtCalc3VOut.TabIndex = 1
        '
        'lblCalc3VOut
        '
        Me.lblCalc3VOut.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc3VOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc3VOut.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc3VOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc3VOut.Location = New System.Drawing.Point(2, 34)
        Me.lblCalc3VOut.Name = "lblCalc3VOut"
        Me.lblCalc3VOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc3VOut.Size = New System.Drawing.Size(114, 17)
        Me.lblCalc3VOut.TabIndex = 9
        Me.lblCalc3VOut.Text = "Enter Output Voltage:"
        '
        'txtCalc3VIn
        '
        Me.txtCalc3VIn.AcceptsReturn = True
        Me.txtCalc3VIn.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc3VIn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc3VIn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc3VIn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc3VIn.Location = New System.Drawing.Point(113, 3)
        Me.txtCalc3VIn.MaxLength = 0
        Me.txtCalc3VIn.Name = "txtCalc3VIn"
        Me.txtCalc3VIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc3VIn.Size = New System.Drawing.Size(137, 20)
        Me.txtCalc3VIn.TabIndex = 0
        '
        'lblCalc3VIn
        '
        Me.lblCalc3VIn.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc3VIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc3VIn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc3VIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc3VIn.Location = New System.Drawing.Point(2, 6)
        Me.lblCalc3VIn.Name = "lblCalc3VIn"
        Me.lblCalc3VIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc3VIn.Size = New System.Drawing.Size(114, 17)
        Me.lblCalc3VIn.TabIndex = 9
        Me.lblCalc3VIn.Text = "Enter Input Voltage:"
        '
        'lblCalc3VOutUnits
        '
        Me.lblCalc3VOutUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc3VOutUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc3VOutUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc3VOutUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc3VOutUnits.Location = New System.Drawing.Point(256, 34)
        Me.lblCalc3VOutUnits.Name = "lblCalc3VOutUnits"
        Me.lblCalc3VOutUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc3VOutUnits.Size = New System.Drawing.Size(34, 17)
        Me.lblCalc3VOutUnits.TabIndex = 14
        Me.lblCalc3VOutUnits.Text = "Volts"
        '
        'lblCalc3VInUnits
        '
        Me.lblCalc3VInUnits.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc3VInUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc3VInUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc3VInUnits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc3VInUnits.Location = New System.Drawing.Point(256, 6)
        Me.lblCalc3VInUnits.Name = "lblCalc3VInUnits"
        Me.lblCalc3VInUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc3VInUnits.Size = New System.Drawing.Size(34, 17)
        Me.lblCalc3VInUnits.TabIndex = 14
        Me.lblCalc3VInUnits.Text = "Volts"
        '
        'fclsVRegCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(545, 324)
        Me.Controls.Add(Me.pnlCalcVoltage)
        Me.Controls.Add(Me.pnlCalcDissipation)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me.pnlCalcCompVals)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.Name = "fclsVRegCalc"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Voltage Regulator Calculator"
        Me.fraInfo.ResumeLayout(False)
        Me.fraInfo.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCalcCompVals.ResumeLayout(False)
        Me.pnlCalcCompVals.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlCalcVoltage.ResumeLayout(False)
        Me.pnlCalcVoltage.PerformLayout()
        Me.pnlCalcDissipation.ResumeLayout(False)
        Me.pnlCalcDissipation.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
