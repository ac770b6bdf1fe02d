Partial Class fclsPower
	Inherits fclsChildBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(Disposing As Boolean)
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
    Public WithEvents cmdSave As Button
    Public WithEvents cmdPrint As Button
    Public WithEvents cmdHelp As Button
    Public WithEvents Picture1 As PictureBox
    Public WithEvents lblInfo3 As Label
    Public WithEvents lblInfo2 As Label
    Public WithEvents lblInfo1 As Label
    Public WithEvents fraInfo As GroupBox
    Public WithEvents txtResult As TextBox
    Public WithEvents txtValue2 As TextBox
    Public WithEvents cboValue2 As ComboBox
    Public WithEvents cboValue1 As ComboBox
    Public WithEvents txtValue1 As TextBox
    Public WithEvents optI2R As RadioButton
    Public WithEvents optP As RadioButton
    Public WithEvents optV As RadioButton
    Public WithEvents optI As RadioButton
    Public WithEvents fraSelectCalculation As GroupBox
    Public WithEvents cmdClose As Button
    Public WithEvents lblFormula As Label
    Public WithEvents lblResult As Label
    Public WithEvents lblEnterVal2 As Label
    Public WithEvents optV2R As RadioButton
    Public WithEvents lblEnterVal1 As Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsPower))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.txtValue2 = New System.Windows.Forms.TextBox()
        Me.txtValue1 = New System.Windows.Forms.TextBox()
        Me.fraSelectCalculation = New System.Windows.Forms.GroupBox()
        Me.optV2R = New System.Windows.Forms.RadioButton()
        Me.optI2R = New System.Windows.Forms.RadioButton()
        Me.optP = New System.Windows.Forms.RadioButton()
        Me.optV = New System.Windows.Forms.RadioButton()
        Me.optI = New System.Windows.Forms.RadioButton()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.fraInfo = New System.Windows.Forms.GroupBox()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.lblInfo3 = New System.Windows.Forms.Label()
        Me.lblInfo2 = New System.Windows.Forms.Label()
        Me.lblInfo1 = New System.Windows.Forms.Label()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.cboValue2 = New System.Windows.Forms.ComboBox()
        Me.cboValue1 = New System.Windows.Forms.ComboBox()
        Me.lblFormula = New System.Windows.Forms.Label()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.lblEnterVal2 = New System.Windows.Forms.Label()
        Me.lblEnterVal1 = New System.Windows.Forms.Label()
        Me.fraSelectCalculation.SuspendLayout()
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
        Me.cmdSave.Location = New System.Drawing.Point(180, 16)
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
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Image = My.Resources.Resources.PrintIcon
        Me.cmdPrint.Location = New System.Drawing.Point(180, 48)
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
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHelp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHelp.Image = My.Resources.Resources.HelpIcon
        Me.cmdHelp.Location = New System.Drawing.Point(246, 48)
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
        'txtValue2
        '
        Me.txtValue2.AcceptsReturn = True
        Me.txtValue2.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue2.Location = New System.Drawing.Point(88, 165)
        Me.txtValue2.MaxLength = 0
        Me.txtValue2.Name = "txtValue2"
        Me.txtValue2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue2.Size = New System.Drawing.Size(97, 20)
        Me.txtValue2.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txtValue2, "Enter value and select units")
        '
        'txtValue1
        '
        Me.txtValue1.AcceptsReturn = True
        Me.txtValue1.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue1.Location = New System.Drawing.Point(88, 125)
        Me.txtValue1.MaxLength = 0
        Me.txtValue1.Name = "txtValue1"
        Me.txtValue1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue1.Size = New System.Drawing.Size(97, 20)
        Me.txtValue1.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtValue1, "Enter value and select units")
        '
        'fraSelectCalculation
        '
        Me.fraSelectCalculation.BackColor = System.Drawing.SystemColors.Control
        Me.fraSelectCalculation.Controls.Add(Me.optV2R)
        Me.fraSelectCalculation.Controls.Add(Me.optI2R)
        Me.fraSelectCalculation.Controls.Add(Me.optP)
        Me.fraSelectCalculation.Controls.Add(Me.optV)
        Me.fraSelectCalculation.Controls.Add(Me.optI)
        Me.fraSelectCalculation.Location = New System.Drawing.Point(8, 8)
        Me.fraSelectCalculation.Name = "fraSelectCalculation"
        Me.fraSelectCalculation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSelectCalculation.Size = New System.Drawing.Size(166, 87)
        Me.fraSelectCalculation.TabIndex = 0
        Me.fraSelectCalculation.TabStop = False
        Me.fraSelectCalculation.Text = "Select Variable to Calculate"
        Me.ToolTip1.SetToolTip(Me.fraSelectCalculation, "Select unknown variable to calculate")
        '
        'optV2R
        '
        Me.optV2R.AutoSize = True
        Me.optV2R.BackColor = System.Drawing.SystemColors.Control
        Me.optV2R.Cursor = System.Windows.Forms.Cursors.Default
        Me.optV2R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optV2R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optV2R.Location = New System.Drawing.Point(6, 64)
        Me.optV2R.Name = "optV2R"
        Me.optV2R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optV2R.Size = New System.Drawing.Size(60, 18)
        Me.optV2R.TabIndex = 12
        Me.optV2R.TabStop = True
        Me.optV2R.Text = "V^2 / R"
        Me.optV2R.UseVisualStyleBackColor = False
        '
        'optI2R
        '
        Me.optI2R.AutoSize = True
        Me.optI2R.BackColor = System.Drawing.SystemColors.Control
        Me.optI2R.Cursor = System.Windows.Forms.Cursors.Default
        Me.optI2R.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optI2R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optI2R.Location = New System.Drawing.Point(88, 40)
        Me.optI2R.Name = "optI2R"
        Me.optI2R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optI2R.Size = New System.Drawing.Size(55, 18)
        Me.optI2R.TabIndex = 12
        Me.optI2R.TabStop = True
        Me.optI2R.Text = "I^2 * R"
        Me.optI2R.UseVisualStyleBackColor = False
        '
        'optP
        '
        Me.optP.BackColor = System.Drawing.SystemColors.Control
        Me.optP.Checked = True
        Me.optP.Cursor = System.Windows.Forms.Cursors.Default
        Me.optP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optP.Location = New System.Drawing.Point(6, 16)
        Me.optP.Name = "optP"
        Me.optP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optP.Size = New System.Drawing.Size(57, 17)
        Me.optP.TabIndex = 4
        Me.optP.TabStop = True
        Me.optP.Text = "Power"
        Me.optP.UseVisualStyleBackColor = False
        '
        'optV
        '
        Me.optV.BackColor = System.Drawing.SystemColors.Control
        Me.optV.Cursor = System.Windows.Forms.Cursors.Default
        Me.optV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optV.Location = New System.Drawing.Point(88, 16)
        Me.optV.Name = "optV"
        Me.optV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optV.Size = New System.Drawing.Size(64, 17)
        Me.optV.TabIndex = 5
        Me.optV.TabStop = True
        Me.optV.Text = "Voltage"
        Me.optV.UseVisualStyleBackColor = False
        '
        'optI
        '
        Me.optI.BackColor = System.Drawing.SystemColors.Control
        Me.optI.Cursor = System.Windows.Forms.Cursors.Default
        Me.optI.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optI.Location = New System.Drawing.Point(6, 40)
        Me.optI.Name = "optI"
        Me.optI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optI.Size = New System.Drawing.Size(64, 17)
        Me.optI.TabIndex = 11
        Me.optI.TabStop = True
        Me.optI.Text = "Current"
        Me.optI.UseVisualStyleBackColor = False
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Image = My.Resources.Resources.CloseWinIcon
        Me.cmdClose.Location = New System.Drawing.Point(246, 16)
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
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.Picture1)
        Me.fraInfo.Controls.Add(Me.lblInfo3)
        Me.fraInfo.Controls.Add(Me.lblInfo2)
        Me.fraInfo.Controls.Add(Me.lblInfo1)
        Me.fraInfo.Location = New System.Drawing.Point(312, 8)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(153, 217)
        Me.fraInfo.TabIndex = 18
        Me.fraInfo.TabStop = False
        Me.fraInfo.Text = "Information"
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(24, 24)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(105, 57)
        Me.Picture1.TabIndex = 19
        Me.Picture1.TabStop = False
        '
        'lblInfo3
        '
        Me.lblInfo3.AutoSize = True
        Me.lblInfo3.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo3.Location = New System.Drawing.Point(8, 182)
        Me.lblInfo3.Name = "lblInfo3"
        Me.lblInfo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo3.Size = New System.Drawing.Size(73, 28)
        Me.lblInfo3.TabIndex = 22
        Me.lblInfo3.Text = "P = I^2 * R or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P = V^2 / R"
        '
        'lblInfo2
        '
        Me.lblInfo2.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo2.Location = New System.Drawing.Point(8, 149)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo2.Size = New System.Drawing.Size(137, 33)
        Me.lblInfo2.TabIndex = 21
        Me.lblInfo2.Text = "The power dissipated in a resistor is given by:"
        '
        'lblInfo1
        '
        Me.lblInfo1.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo1.Location = New System.Drawing.Point(8, 88)
        Me.lblInfo1.Name = "lblInfo1"
        Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo1.Size = New System.Drawing.Size(137, 57)
        Me.lblInfo1.TabIndex = 20
        Me.lblInfo1.Text = "The power equations can be remembered using the triangle above in the same way as " &
    "ohms law."
        '
        'txtResult
        '
        Me.txtResult.AcceptsReturn = True
        Me.txtResult.BackColor = System.Drawing.SystemColors.Control
        Me.txtResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult.Location = New System.Drawing.Point(88, 205)
        Me.txtResult.MaxLength = 0
        Me.txtResult.Name = "txtResult"
        Me.txtResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult.Size = New System.Drawing.Size(201, 20)
        Me.txtResult.TabIndex = 10
        Me.txtResult.TabStop = False
        '
        'cboValue2
        '
        Me.cboValue2.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboValue2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue2.Location = New System.Drawing.Point(192, 165)
        Me.cboValue2.Name = "cboValue2"
        Me.cboValue2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue2.Size = New System.Drawing.Size(97, 22)
        Me.cboValue2.TabIndex = 8
        '
        'cboValue1
        '
        Me.cboValue1.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboValue1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue1.Location = New System.Drawing.Point(192, 125)
        Me.cboValue1.Name = "cboValue1"
        Me.cboValue1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue1.Size = New System.Drawing.Size(97, 22)
        Me.cboValue1.TabIndex = 6
        '
        'lblFormula
        '
        Me.lblFormula.BackColor = System.Drawing.SystemColors.Control
        Me.lblFormula.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFormula.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFormula.Location = New System.Drawing.Point(8, 101)
        Me.lblFormula.Name = "lblFormula"
        Me.lblFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormula.Size = New System.Drawing.Size(289, 17)
        Me.lblFormula.TabIndex = 17
        Me.lblFormula.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblResult
        '
        Me.lblResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult.Location = New System.Drawing.Point(16, 205)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult.Size = New System.Drawing.Size(65, 17)
        Me.lblResult.TabIndex = 16
        Me.lblResult.Text = "Result ="
        '
        'lblEnterVal2
        '
        Me.lblEnterVal2.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal2.Location = New System.Drawing.Point(16, 165)
        Me.lblEnterVal2.Name = "lblEnterVal2"
        Me.lblEnterVal2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal2.Size = New System.Drawing.Size(80, 17)
        Me.lblEnterVal2.TabIndex = 15
        Me.lblEnterVal2.Text = "Enter Current:"
        '
        'lblEnterVal1
        '
        Me.lblEnterVal1.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal1.Location = New System.Drawing.Point(16, 125)
        Me.lblEnterVal1.Name = "lblEnterVal1"
        Me.lblEnterVal1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal1.Size = New System.Drawing.Size(80, 17)
        Me.lblEnterVal1.TabIndex = 14
        Me.lblEnterVal1.Text = "Enter Voltage:"
        '
        'fclsPower
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(472, 232)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.txtValue2)
        Me.Controls.Add(Me.cboValue2)
        Me.Controls.Add(Me.cboValue1)
        Me.Controls.Add(Me.txtValue1)
        Me.Controls.Add(Me.fraSelectCalculation)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblFormula)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.lblEnterVal2)
        Me.Controls.Add(Me.lblEnterVal1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "fclsPower"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Power Calculator"
        Me.fraSelectCalculation.ResumeLayout(False)
        Me.fraSelectCalculation.PerformLayout()
        Me.fraInfo.ResumeLayout(False)
        Me.fraInfo.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
