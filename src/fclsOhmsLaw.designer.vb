<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsOhmsLaw
#Region "Windows Form Designer generated code "
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsOhmsLaw))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.txtValue2 = New System.Windows.Forms.TextBox()
        Me.txtValue1 = New System.Windows.Forms.TextBox()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.fraSelectCalculation = New System.Windows.Forms.GroupBox()
        Me.optR = New System.Windows.Forms.RadioButton()
        Me.optI = New System.Windows.Forms.RadioButton()
        Me.optV = New System.Windows.Forms.RadioButton()
        Me.fraInfo = New System.Windows.Forms.GroupBox()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.lblInfo1 = New System.Windows.Forms.Label()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.cboValue2 = New System.Windows.Forms.ComboBox()
        Me.cboValue1 = New System.Windows.Forms.ComboBox()
        Me.lblFormula = New System.Windows.Forms.Label()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.lblEnterVal2 = New System.Windows.Forms.Label()
        Me.lblEnterVal1 = New System.Windows.Forms.Label()
        Me.lblPreferred = New System.Windows.Forms.Label()
        Me.txtPreferred = New System.Windows.Forms.TextBox()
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
        Me.cmdPrint.Location = New System.Drawing.Point(180, 48)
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
        Me.cmdHelp.Location = New System.Drawing.Point(246, 48)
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
        'txtValue2
        '
        Me.txtValue2.AcceptsReturn = True
        Me.txtValue2.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue2.Location = New System.Drawing.Point(88, 134)
        Me.txtValue2.MaxLength = 0
        Me.txtValue2.Name = "txtValue2"
        Me.txtValue2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue2.Size = New System.Drawing.Size(97, 20)
        Me.txtValue2.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.txtValue2, "Enter value and select units")
        '
        'txtValue1
        '
        Me.txtValue1.AcceptsReturn = True
        Me.txtValue1.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue1.Location = New System.Drawing.Point(87, 100)
        Me.txtValue1.MaxLength = 0
        Me.txtValue1.Name = "txtValue1"
        Me.txtValue1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue1.Size = New System.Drawing.Size(97, 20)
        Me.txtValue1.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtValue1, "Enter value and select units")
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
        'fraSelectCalculation
        '
        Me.fraSelectCalculation.BackColor = System.Drawing.SystemColors.Control
        Me.fraSelectCalculation.Controls.Add(Me.optR)
        Me.fraSelectCalculation.Controls.Add(Me.optI)
        Me.fraSelectCalculation.Controls.Add(Me.optV)
        Me.fraSelectCalculation.Location = New System.Drawing.Point(8, 8)
        Me.fraSelectCalculation.Name = "fraSelectCalculation"
        Me.fraSelectCalculation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSelectCalculation.Size = New System.Drawing.Size(166, 65)
        Me.fraSelectCalculation.TabIndex = 11
        Me.fraSelectCalculation.TabStop = False
        Me.fraSelectCalculation.Text = "Select Variable to Calculate"
        Me.ToolTip1.SetToolTip(Me.fraSelectCalculation, "Select unknown variable to calculate")
        '
        'optR
        '
        Me.optR.BackColor = System.Drawing.SystemColors.Control
        Me.optR.Cursor = System.Windows.Forms.Cursors.Default
        Me.optR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optR.Location = New System.Drawing.Point(6, 39)
        Me.optR.Name = "optR"
        Me.optR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optR.Size = New System.Drawing.Size(80, 17)
        Me.optR.TabIndex = 10
        Me.optR.TabStop = True
        Me.optR.Text = "Resistance"
        Me.optR.UseVisualStyleBackColor = False
        '
        'optI
        '
        Me.optI.BackColor = System.Drawing.SystemColors.Control
        Me.optI.Cursor = System.Windows.Forms.Cursors.Default
        Me.optI.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optI.Location = New System.Drawing.Point(96, 16)
        Me.optI.Name = "optI"
        Me.optI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optI.Size = New System.Drawing.Size(64, 17)
        Me.optI.TabIndex = 4
        Me.optI.TabStop = True
        Me.optI.Text = "Current"
        Me.optI.UseVisualStyleBackColor = False
        '
        'optV
        '
        Me.optV.BackColor = System.Drawing.SystemColors.Control
        Me.optV.Checked = True
        Me.optV.Cursor = System.Windows.Forms.Cursors.Default
        Me.optV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optV.Location = New System.Drawing.Point(6, 16)
        Me.optV.Name = "optV"
        Me.optV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optV.Size = New System.Drawing.Size(64, 17)
        Me.optV.TabIndex = 5
        Me.optV.TabStop = True
        Me.optV.Text = "Voltage"
        Me.optV.UseVisualStyleBackColor = False
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.Picture1)
        Me.fraInfo.Controls.Add(Me.lblInfo1)
        Me.fraInfo.Location = New System.Drawing.Point(312, 8)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(153, 215)
        Me.fraInfo.TabIndex = 17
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
        Me.Picture1.TabIndex = 18
        Me.Picture1.TabStop = False
        '
        'lblInfo1
        '
        Me.lblInfo1.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo1.Location = New System.Drawing.Point(8, 94)
        Me.lblInfo1.Name = "lblInfo1"
        Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo1.Size = New System.Drawing.Size(137, 114)
        Me.lblInfo1.TabIndex = 19
        Me.lblInfo1.Text = "Ohms Law can be remembered from the triangle above. Cover the unknown variable, v" &
    "ariables above each other are divided, those adjacent to each other are multipli" &
    "ed, e.g. I = V / R."
        '
        'txtResult
        '
        Me.txtResult.AcceptsReturn = True
        Me.txtResult.BackColor = System.Drawing.SystemColors.Control
        Me.txtResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult.Location = New System.Drawing.Point(88, 168)
        Me.txtResult.MaxLength = 0
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ReadOnly = True
        Me.txtResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult.Size = New System.Drawing.Size(201, 20)
        Me.txtResult.TabIndex = 14
        Me.txtResult.TabStop = False
        '
        'cboValue2
        '
        Me.cboValue2.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboValue2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue2.Location = New System.Drawing.Point(191, 134)
        Me.cboValue2.Name = "cboValue2"
        Me.cboValue2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue2.Size = New System.Drawing.Size(97, 22)
        Me.cboValue2.TabIndex = 7
        '
        'cboValue1
        '
        Me.cboValue1.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboValue1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue1.Location = New System.Drawing.Point(192, 100)
        Me.cboValue1.Name = "cboValue1"
        Me.cboValue1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue1.Size = New System.Drawing.Size(97, 22)
        Me.cboValue1.TabIndex = 5
        '
        'lblFormula
        '
        Me.lblFormula.BackColor = System.Drawing.SystemColors.Control
        Me.lblFormula.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFormula.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFormula.Location = New System.Drawing.Point(8, 79)
        Me.lblFormula.Name = "lblFormula"
        Me.lblFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormula.Size = New System.Drawing.Size(289, 17)
        Me.lblFormula.TabIndex = 16
        Me.lblFormula.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblResult
        '
        Me.lblResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult.Location = New System.Drawing.Point(16, 171)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult.Size = New System.Drawing.Size(49, 17)
        Me.lblResult.TabIndex = 15
        Me.lblResult.Text = "Result ="
        '
        'lblEnterVal2
        '
        Me.lblEnterVal2.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal2.Location = New System.Drawing.Point(16, 137)
        Me.lblEnterVal2.Name = "lblEnterVal2"
        Me.lblEnterVal2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal2.Size = New System.Drawing.Size(65, 17)
        Me.lblEnterVal2.TabIndex = 13
        Me.lblEnterVal2.Text = "Enter R:"
        '
        'lblEnterVal1
        '
        Me.lblEnterVal1.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal1.Location = New System.Drawing.Point(16, 103)
        Me.lblEnterVal1.Name = "lblEnterVal1"
        Me.lblEnterVal1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal1.Size = New System.Drawing.Size(65, 17)
        Me.lblEnterVal1.TabIndex = 12
        Me.lblEnterVal1.Text = "Enter I:"
        '
        'lblPreferred
        '
        Me.lblPreferred.AutoSize = True
        Me.lblPreferred.BackColor = System.Drawing.SystemColors.Control
        Me.lblPreferred.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPreferred.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreferred.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPreferred.Location = New System.Drawing.Point(16, 205)
        Me.lblPreferred.Name = "lblPreferred"
        Me.lblPreferred.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPreferred.Size = New System.Drawing.Size(92, 14)
        Me.lblPreferred.TabIndex = 15
        Me.lblPreferred.Text = "Preferred Value ="
        '
        'txtPreferred
        '
        Me.txtPreferred.AcceptsReturn = True
        Me.txtPreferred.BackColor = System.Drawing.SystemColors.Control
        Me.txtPreferred.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPreferred.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreferred.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPreferred.Location = New System.Drawing.Point(120, 202)
        Me.txtPreferred.MaxLength = 0
        Me.txtPreferred.Name = "txtPreferred"
        Me.txtPreferred.ReadOnly = True
        Me.txtPreferred.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPreferred.Size = New System.Drawing.Size(168, 20)
        Me.txtPreferred.TabIndex = 14
        Me.txtPreferred.TabStop = False
        '
        'fclsOhmsLaw
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(473, 231)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me.txtPreferred)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.txtValue2)
        Me.Controls.Add(Me.cboValue2)
        Me.Controls.Add(Me.txtValue1)
        Me.Controls.Add(Me.cboValue1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.fraSelectCalculation)
        Me.Controls.Add(Me.lblPreferred)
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
        Me.Name = "fclsOhmsLaw"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ohms Law Calculator"
        Me.fraSelectCalculation.ResumeLayout(False)
        Me.fraInfo.ResumeLayout(False)
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public ToolTip1 As ToolTip
    Public WithEvents cmdSave As Button
    Public WithEvents cmdPrint As Button
    Public WithEvents cmdHelp As Button
    Public WithEvents Picture1 As PictureBox
    Public WithEvents lblInfo1 As Label
    Public WithEvents fraInfo As GroupBox
    Public WithEvents txtResult As TextBox
    Public WithEvents txtValue2 As TextBox
    Public WithEvents cboValue2 As ComboBox
    Public WithEvents txtValue1 As TextBox
    Public WithEvents cboValue1 As ComboBox
    Public WithEvents cmdClose As Button
    Public WithEvents optR As RadioButton
    Public WithEvents optI As RadioButton
    Public WithEvents optV As RadioButton
    Public WithEvents fraSelectCalculation As GroupBox
    Public WithEvents lblFormula As Label
    Public WithEvents lblResult As Label
    Public WithEvents lblEnterVal2 As Label
    Public WithEvents lblPreferred As Label
    Public WithEvents txtPreferred As TextBox
    Public WithEvents lblEnterVal1 As Label
#End Region
End Class
