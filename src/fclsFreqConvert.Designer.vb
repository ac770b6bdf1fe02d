Partial Class fclsFreqConvert
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cboConvertTo As System.Windows.Forms.ComboBox
    Public WithEvents cboConvertFrom As System.Windows.Forms.ComboBox
    Public WithEvents txtResult As System.Windows.Forms.TextBox
    Public WithEvents cboUnits As System.Windows.Forms.ComboBox
    Public WithEvents txtInput As System.Windows.Forms.TextBox
    Public WithEvents lblConvertTo As System.Windows.Forms.Label
    Public WithEvents lblConvertFrom As System.Windows.Forms.Label
    Public WithEvents lblResult As System.Windows.Forms.Label
    Public WithEvents lblInput As System.Windows.Forms.Label
    Public WithEvents fraConvert As System.Windows.Forms.GroupBox
    Public WithEvents lblFormula1 As System.Windows.Forms.Label
    Public WithEvents lblFormula2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblFormula3 As System.Windows.Forms.Label
    Public WithEvents fraInfo As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsFreqConvert))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.cboConvertTo = New System.Windows.Forms.ComboBox()
        Me.cboConvertFrom = New System.Windows.Forms.ComboBox()
        Me.cboUnits = New System.Windows.Forms.ComboBox()
        Me.fraConvert = New System.Windows.Forms.GroupBox()
        Me.lblConvertTo = New System.Windows.Forms.Label()
        Me.lblConvertFrom = New System.Windows.Forms.Label()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.lblInput = New System.Windows.Forms.Label()
        Me.fraInfo = New System.Windows.Forms.GroupBox()
        Me.lblFormula1 = New System.Windows.Forms.Label()
        Me.lblFormula2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblFormula3 = New System.Windows.Forms.Label()
        Me.fraConvert.SuspendLayout()
        Me.fraInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.Location = New System.Drawing.Point(30, 279)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(65, 25)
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
        Me.cmdPrint.Image = CType(My.Resources.PrintIcon, System.Drawing.Image)
        Me.cmdPrint.Location = New System.Drawing.Point(101, 279)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(65, 25)
        Me.cmdPrint.TabIndex = 1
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
        Me.cmdHelp.Image = CType(My.Resources.HelpIcon, System.Drawing.Image)
        Me.cmdHelp.Location = New System.Drawing.Point(172, 279)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(65, 25)
        Me.cmdHelp.TabIndex = 2
        Me.cmdHelp.Text = "&Help"
        Me.cmdHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdHelp, "Show help")
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Image = CType(My.Resources.CloseWinIcon, System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(243, 279)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(65, 25)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdClose, "Close this calculator")
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'txtResult
        '
        Me.txtResult.AcceptsReturn = True
        Me.txtResult.BackColor = System.Drawing.SystemColors.Control
        Me.txtResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult.Location = New System.Drawing.Point(112, 88)
        Me.txtResult.MaxLength = 0
        Me.txtResult.Name = "txtResult"
        Me.txtResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult.Size = New System.Drawing.Size(201, 20)
        Me.txtResult.TabIndex = 9
        Me.txtResult.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtResult, "Result")
        '
        'txtInput
        '
        Me.txtInput.AcceptsReturn = True
        Me.txtInput.BackColor = System.Drawing.SystemColors.Window
        Me.txtInput.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInput.Location = New System.Drawing.Point(112, 56)
        Me.txtInput.MaxLength = 0
        Me.txtInput.Name = "txtInput"
        Me.txtInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInput.Size = New System.Drawing.Size(97, 20)
        Me.txtInput.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtInput, "Enter value and units to convert")
        '
        'cboConvertTo
        '
        Me.cboConvertTo.BackColor = System.Drawing.SystemColors.Window
        Me.cboConvertTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboConvertTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConvertTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboConvertTo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboConvertTo.Items.AddRange(New Object() {"Frequency", "Period", "Wavelength"})
        Me.cboConvertTo.Location = New System.Drawing.Point(216, 24)
        Me.cboConvertTo.Name = "cboConvertTo"
        Me.cboConvertTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboConvertTo.Size = New System.Drawing.Size(97, 22)
        Me.cboConvertTo.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cboConvertTo, "Select type to convert to")
        '
        'cboConvertFrom
        '
        Me.cboConvertFrom.BackColor = System.Drawing.SystemColors.Window
        Me.cboConvertFrom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboConvertFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConvertFrom.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboConvertFrom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboConvertFrom.Items.AddRange(New Object() {"Frequency", "Period", "Wavelength"})
        Me.cboConvertFrom.Location = New System.Drawing.Point(72, 24)
        Me.cboConvertFrom.Name = "cboConvertFrom"
        Me.cboConvertFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboConvertFrom.Size = New System.Drawing.Size(97, 22)
        Me.cboConvertFrom.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cboConvertFrom, "Select type to convert from")
        '
        'cboUnits
        '
        Me.cboUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cboUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboUnits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboUnits.Location = New System.Drawing.Point(216, 56)
        Me.cboUnits.Name = "cboUnits"
        Me.cboUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboUnits.Size = New System.Drawing.Size(97, 22)
        Me.cboUnits.TabIndex = 3
        '
        'fraConvert
        '
        Me.fraConvert.BackColor = System.Drawing.SystemColors.Control
        Me.fraConvert.Controls.Add(Me.cboConvertTo)
        Me.fraConvert.Controls.Add(Me.cboConvertFrom)
        Me.fraConvert.Controls.Add(Me.txtResult)
        Me.fraConvert.Controls.Add(Me.cboUnits)
        Me.fraConvert.Controls.Add(Me.txtInput)
        Me.fraConvert.Controls.Add(Me.lblConvertTo)
        Me.fraConvert.Controls.Add(Me.lblConvertFrom)
        Me.fraConvert.Controls.Add(Me.lblResult)
        Me.fraConvert.Controls.Add(Me.lblInput)
        Me.fraConvert.Location = New System.Drawing.Point(8, 8)
        Me.fraConvert.Name = "fraConvert"
        Me.fraConvert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraConvert.Size = New System.Drawing.Size(321, 121)
        Me.fraConvert.TabIndex = 6
        Me.fraConvert.TabStop = False
        Me.fraConvert.Text = "Converter"
        '
        'lblConvertTo
        '
        Me.lblConvertTo.BackColor = System.Drawing.SystemColors.Control
        Me.lblConvertTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConvertTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConvertTo.Location = New System.Drawing.Point(184, 24)
        Me.lblConvertTo.Name = "lblConvertTo"
        Me.lblConvertTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConvertTo.Size = New System.Drawing.Size(25, 17)
        Me.lblConvertTo.TabIndex = 12
        Me.lblConvertTo.Text = "to"
        '
        'lblConvertFrom
        '
        Me.lblConvertFrom.BackColor = System.Drawing.SystemColors.Control
        Me.lblConvertFrom.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConvertFrom.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConvertFrom.Location = New System.Drawing.Point(8, 24)
        Me.lblConvertFrom.Name = "lblConvertFrom"
        Me.lblConvertFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConvertFrom.Size = New System.Drawing.Size(89, 17)
        Me.lblConvertFrom.TabIndex = 10
        Me.lblConvertFrom.Text = "Convert"
        '
        'lblResult
        '
        Me.lblResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult.Location = New System.Drawing.Point(8, 88)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult.Size = New System.Drawing.Size(97, 17)
        Me.lblResult.TabIndex = 8
        Me.lblResult.Text = "Result ="
        '
        'lblInput
        '
        Me.lblInput.BackColor = System.Drawing.SystemColors.Control
        Me.lblInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInput.Location = New System.Drawing.Point(8, 56)
        Me.lblInput.Name = "lblInput"
        Me.lblInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInput.Size = New System.Drawing.Size(97, 17)
        Me.lblInput.TabIndex = 7
        Me.lblInput.Text = "Input:"
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.lblFormula1)
        Me.fraInfo.Controls.Add(Me.lblFormula2)
        Me.fraInfo.Controls.Add(Me.Label1)
        Me.fraInfo.Controls.Add(Me.lblFormula3)
        Me.fraInfo.Location = New System.Drawing.Point(8, 136)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(321, 137)
        Me.fraInfo.TabIndex = 14
        Me.fraInfo.TabStop = False
        Me.fraInfo.Text = "Information"
        '
        'lblFormula1
        '
        Me.lblFormula1.BackColor = System.Drawing.SystemColors.Control
        Me.lblFormula1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFormula1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFormula1.Location = New System.Drawing.Point(16, 64)
        Me.lblFormula1.Name = "lblFormula1"
        Me.lblFormula1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormula1.Size = New System.Drawing.Size(241, 17)
        Me.lblFormula1.TabIndex = 18
        Me.lblFormula1.Text = "Frequency = 299792458 / Wavelength"
        '
        'lblFormula2
        '
        Me.lblFormula2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFormula2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFormula2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFormula2.Location = New System.Drawing.Point(16, 88)
        Me.lblFormula2.Name = "lblFormula2"
        Me.lblFormula2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormula2.Size = New System.Drawing.Size(225, 17)
        Me.lblFormula2.TabIndex = 17
        Me.lblFormula2.Text = "Period = 1 / Frequency"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(281, 32)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "The relationship between frequency, period and wavelength is:"
        '
        'lblFormula3
        '
        Me.lblFormula3.BackColor = System.Drawing.SystemColors.Control
        Me.lblFormula3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFormula3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFormula3.Location = New System.Drawing.Point(16, 112)
        Me.lblFormula3.Name = "lblFormula3"
        Me.lblFormula3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormula3.Size = New System.Drawing.Size(225, 17)
        Me.lblFormula3.TabIndex = 15
        Me.lblFormula3.Text = "Wavelength = 299792458 / Frequency"
        '
        'fclsFreqConvert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(338, 308)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.fraConvert)
        Me.Controls.Add(Me.fraInfo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "fclsFreqConvert"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Frequency Converter"
        Me.fraConvert.ResumeLayout(False)
        Me.fraConvert.PerformLayout()
        Me.fraInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
