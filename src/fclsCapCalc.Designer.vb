Partial Class fclsCapCalc
#Region "Windows Form Designer generated code "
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
	Public WithEvents txtTolerance As System.Windows.Forms.TextBox
    Public WithEvents optCode As System.Windows.Forms.RadioButton
    Public WithEvents optValue As System.Windows.Forms.RadioButton
    Public WithEvents fraSelectConfig As System.Windows.Forms.GroupBox
    Public WithEvents cboTolerance As System.Windows.Forms.ComboBox
    Public WithEvents txtValueCode As System.Windows.Forms.TextBox
    Public WithEvents txtResult As System.Windows.Forms.TextBox
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblInfo2 As System.Windows.Forms.Label
    Public WithEvents lblInfo1 As System.Windows.Forms.Label
    Public WithEvents lblInfo4 As System.Windows.Forms.Label
    Public WithEvents fraInfo As System.Windows.Forms.GroupBox
    Public WithEvents cboValue As System.Windows.Forms.ComboBox
    Public WithEvents lblToleranceOrToleranceCode As System.Windows.Forms.Label
    Public WithEvents lblValueOrCode As System.Windows.Forms.Label
    Public WithEvents lblToleranceCodeOrTolerance As System.Windows.Forms.Label
    Public WithEvents lblCodeOrValue As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsCapCalc))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.fraSelectConfig = New System.Windows.Forms.GroupBox()
        Me.optCode = New System.Windows.Forms.RadioButton()
        Me.optValue = New System.Windows.Forms.RadioButton()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cboValue = New System.Windows.Forms.ComboBox()
        Me.txtTolerance = New System.Windows.Forms.TextBox()
        Me.cboTolerance = New System.Windows.Forms.ComboBox()
        Me.txtValueCode = New System.Windows.Forms.TextBox()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.fraInfo = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblInfo2 = New System.Windows.Forms.Label()
        Me.lblInfo1 = New System.Windows.Forms.Label()
        Me.lblInfo4 = New System.Windows.Forms.Label()
        Me.lblToleranceOrToleranceCode = New System.Windows.Forms.Label()
        Me.lblValueOrCode = New System.Windows.Forms.Label()
        Me.lblToleranceCodeOrTolerance = New System.Windows.Forms.Label()
        Me.lblCodeOrValue = New System.Windows.Forms.Label()
        Me.fraSelectConfig.SuspendLayout()
        Me.fraInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraSelectConfig
        '
        Me.fraSelectConfig.BackColor = System.Drawing.SystemColors.Control
        Me.fraSelectConfig.Controls.Add(Me.optCode)
        Me.fraSelectConfig.Controls.Add(Me.optValue)
        Me.fraSelectConfig.Location = New System.Drawing.Point(8, 8)
        Me.fraSelectConfig.Name = "fraSelectConfig"
        Me.fraSelectConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSelectConfig.Size = New System.Drawing.Size(166, 65)
        Me.fraSelectConfig.TabIndex = 15
        Me.fraSelectConfig.TabStop = False
        Me.fraSelectConfig.Text = "Select Conversion"
        Me.ToolTip1.SetToolTip(Me.fraSelectConfig, "Select conversion required")
        '
        'optCode
        '
        Me.optCode.BackColor = System.Drawing.SystemColors.Control
        Me.optCode.Checked = True
        Me.optCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCode.Location = New System.Drawing.Point(6, 16)
        Me.optCode.Name = "optCode"
        Me.optCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCode.Size = New System.Drawing.Size(144, 17)
        Me.optCode.TabIndex = 5
        Me.optCode.TabStop = True
        Me.optCode.Text = "Convert Code to Value"
        Me.ToolTip1.SetToolTip(Me.optCode, "Convert 3-digit code to value")
        Me.optCode.UseVisualStyleBackColor = False
        '
        'optValue
        '
        Me.optValue.BackColor = System.Drawing.SystemColors.Control
        Me.optValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.optValue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optValue.Location = New System.Drawing.Point(6, 39)
        Me.optValue.Name = "optValue"
        Me.optValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optValue.Size = New System.Drawing.Size(144, 17)
        Me.optValue.TabIndex = 16
        Me.optValue.TabStop = True
        Me.optValue.Text = "Convert Value to Code"
        Me.ToolTip1.SetToolTip(Me.optValue, "Convert value to 3-digit code")
        Me.optValue.UseVisualStyleBackColor = False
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
        Me.cmdHelp.Location = New System.Drawing.Point(246, 48)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(60, 25)
        Me.cmdHelp.TabIndex = 2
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
        Me.cmdSave.TabIndex = 4
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save report as text file")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cboValue
        '
        Me.cboValue.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue.Items.AddRange(New Object() {"Microfarads", "Nanofarads", "Picofarads"})
        Me.cboValue.Location = New System.Drawing.Point(192, 93)
        Me.cboValue.Name = "cboValue"
        Me.cboValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue.Size = New System.Drawing.Size(97, 22)
        Me.cboValue.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cboValue, "Select capacitance units")
        '
        'txtTolerance
        '
        Me.txtTolerance.AcceptsReturn = True
        Me.txtTolerance.BackColor = System.Drawing.SystemColors.Control
        Me.txtTolerance.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTolerance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTolerance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTolerance.Location = New System.Drawing.Point(191, 213)
        Me.txtTolerance.MaxLength = 0
        Me.txtTolerance.Name = "txtTolerance"
        Me.txtTolerance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTolerance.Size = New System.Drawing.Size(97, 20)
        Me.txtTolerance.TabIndex = 17
        Me.txtTolerance.TabStop = False
        '
        'cboTolerance
        '
        Me.cboTolerance.BackColor = System.Drawing.SystemColors.Window
        Me.cboTolerance.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTolerance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTolerance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTolerance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTolerance.Location = New System.Drawing.Point(191, 133)
        Me.cboTolerance.Name = "cboTolerance"
        Me.cboTolerance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTolerance.Size = New System.Drawing.Size(97, 22)
        Me.cboTolerance.TabIndex = 8
        '
        'txtValueCode
        '
        Me.txtValueCode.AcceptsReturn = True
        Me.txtValueCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtValueCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValueCode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValueCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValueCode.Location = New System.Drawing.Point(256, 93)
        Me.txtValueCode.MaxLength = 3
        Me.txtValueCode.Name = "txtValueCode"
        Me.txtValueCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValueCode.Size = New System.Drawing.Size(33, 20)
        Me.txtValueCode.TabIndex = 6
        '
        'txtResult
        '
        Me.txtResult.AcceptsReturn = True
        Me.txtResult.BackColor = System.Drawing.SystemColors.Control
        Me.txtResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult.Location = New System.Drawing.Point(191, 173)
        Me.txtResult.MaxLength = 0
        Me.txtResult.Name = "txtResult"
        Me.txtResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult.Size = New System.Drawing.Size(97, 20)
        Me.txtResult.TabIndex = 0
        Me.txtResult.TabStop = False
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.Label1)
        Me.fraInfo.Controls.Add(Me.lblInfo2)
        Me.fraInfo.Controls.Add(Me.lblInfo1)
        Me.fraInfo.Controls.Add(Me.lblInfo4)
        Me.fraInfo.Location = New System.Drawing.Point(312, 8)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(153, 233)
        Me.fraInfo.TabIndex = 9
        Me.fraInfo.TabStop = False
        Me.fraInfo.Text = "Information"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(121, 17)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Tolerance:"
        '
        'lblInfo2
        '
        Me.lblInfo2.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo2.Location = New System.Drawing.Point(8, 40)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo2.Size = New System.Drawing.Size(137, 113)
        Me.lblInfo2.TabIndex = 18
        Me.lblInfo2.Text = "Some capacitors are marked using a 3-digit code. The first 2 digits are the value" &
    " and the third digit is the multiplier (number of 0's). The value is in picofara" &
    "ds, e.g. code 103 = 1 0 000pF = 0.01uF"
        '
        'lblInfo1
        '
        Me.lblInfo1.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo1.Location = New System.Drawing.Point(8, 23)
        Me.lblInfo1.Name = "lblInfo1"
        Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo1.Size = New System.Drawing.Size(121, 17)
        Me.lblInfo1.TabIndex = 10
        Me.lblInfo1.Text = "Capacitor Codes:"
        '
        'lblInfo4
        '
        Me.lblInfo4.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo4.Location = New System.Drawing.Point(8, 176)
        Me.lblInfo4.Name = "lblInfo4"
        Me.lblInfo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo4.Size = New System.Drawing.Size(137, 49)
        Me.lblInfo4.TabIndex = 19
        Me.lblInfo4.Text = "Tolerance may be marked with a single letter, e.g. J for ±5% tolerance."
        '
        'lblToleranceOrToleranceCode
        '
        Me.lblToleranceOrToleranceCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblToleranceOrToleranceCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblToleranceOrToleranceCode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToleranceOrToleranceCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblToleranceOrToleranceCode.Location = New System.Drawing.Point(16, 216)
        Me.lblToleranceOrToleranceCode.Name = "lblToleranceOrToleranceCode"
        Me.lblToleranceOrToleranceCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblToleranceOrToleranceCode.Size = New System.Drawing.Size(153, 17)
        Me.lblToleranceOrToleranceCode.TabIndex = 14
        Me.lblToleranceOrToleranceCode.Text = "Tolerance / Code"
        '
        'lblValueOrCode
        '
        Me.lblValueOrCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblValueOrCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblValueOrCode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValueOrCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValueOrCode.Location = New System.Drawing.Point(16, 176)
        Me.lblValueOrCode.Name = "lblValueOrCode"
        Me.lblValueOrCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblValueOrCode.Size = New System.Drawing.Size(161, 17)
        Me.lblValueOrCode.TabIndex = 13
        Me.lblValueOrCode.Text = "Value / Code"
        '
        'lblToleranceCodeOrTolerance
        '
        Me.lblToleranceCodeOrTolerance.BackColor = System.Drawing.SystemColors.Control
        Me.lblToleranceCodeOrTolerance.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblToleranceCodeOrTolerance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToleranceCodeOrTolerance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblToleranceCodeOrTolerance.Location = New System.Drawing.Point(16, 136)
        Me.lblToleranceCodeOrTolerance.Name = "lblToleranceCodeOrTolerance"
        Me.lblToleranceCodeOrTolerance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblToleranceCodeOrTolerance.Size = New System.Drawing.Size(169, 17)
        Me.lblToleranceCodeOrTolerance.TabIndex = 12
        Me.lblToleranceCodeOrTolerance.Text = "Code / Tolerance"
        '
        'lblCodeOrValue
        '
        Me.lblCodeOrValue.BackColor = System.Drawing.SystemColors.Control
        Me.lblCodeOrValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCodeOrValue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodeOrValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCodeOrValue.Location = New System.Drawing.Point(16, 96)
        Me.lblCodeOrValue.Name = "lblCodeOrValue"
        Me.lblCodeOrValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCodeOrValue.Size = New System.Drawing.Size(153, 17)
        Me.lblCodeOrValue.TabIndex = 11
        Me.lblCodeOrValue.Text = "Code / Value"
        '
        'fclsCapCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(473, 250)
        Me.Controls.Add(Me.txtTolerance)
        Me.Controls.Add(Me.fraSelectConfig)
        Me.Controls.Add(Me.cboTolerance)
        Me.Controls.Add(Me.txtValueCode)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me.cboValue)
        Me.Controls.Add(Me.lblToleranceOrToleranceCode)
        Me.Controls.Add(Me.lblValueOrCode)
        Me.Controls.Add(Me.lblToleranceCodeOrTolerance)
        Me.Controls.Add(Me.lblCodeOrValue)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Name = "fclsCapCalc"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Capacitor Code Calculator"
        Me.fraSelectConfig.ResumeLayout(False)
        Me.fraInfo.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
