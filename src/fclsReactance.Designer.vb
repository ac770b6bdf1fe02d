Option Strict Off
Option Explicit On

Partial Class fclsReactance
	Inherits fclsChildBase

    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents txtResult As System.Windows.Forms.TextBox
    Public WithEvents cboCorL As System.Windows.Forms.ComboBox
    Public WithEvents txtCorL As System.Windows.Forms.TextBox
    Public WithEvents txtFreq As System.Windows.Forms.TextBox
    Public WithEvents cboFreq As System.Windows.Forms.ComboBox
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents optXL As System.Windows.Forms.RadioButton
    Public WithEvents optXC As System.Windows.Forms.RadioButton
    Public WithEvents fraSelectCalculation As System.Windows.Forms.GroupBox
    Public WithEvents lblResult As System.Windows.Forms.Label
    Public WithEvents lblCorL As System.Windows.Forms.Label
    Public WithEvents fraInfo As System.Windows.Forms.GroupBox
    Public WithEvents lblInfo3 As System.Windows.Forms.Label
    Public WithEvents lblInfo2 As System.Windows.Forms.Label
    Public WithEvents lblInfo1 As System.Windows.Forms.Label
    Public WithEvents lblFreq As System.Windows.Forms.Label
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsReactance))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cboCorL = New System.Windows.Forms.ComboBox()
        Me.txtCorL = New System.Windows.Forms.TextBox()
        Me.txtFreq = New System.Windows.Forms.TextBox()
        Me.cboFreq = New System.Windows.Forms.ComboBox()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.fraSelectCalculation = New System.Windows.Forms.GroupBox()
        Me.optXL = New System.Windows.Forms.RadioButton()
        Me.optXC = New System.Windows.Forms.RadioButton()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.lblCorL = New System.Windows.Forms.Label()
        Me.lblFreq = New System.Windows.Forms.Label()
        Me.fraInfo = New System.Windows.Forms.GroupBox()
        Me.lblInfo3 = New System.Windows.Forms.Label()
        Me.lblInfo2 = New System.Windows.Forms.Label()
        Me.lblInfo1 = New System.Windows.Forms.Label()
        Me.fraSelectCalculation.SuspendLayout()
        Me.fraInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboCorL
        '
        Me.cboCorL.BackColor = System.Drawing.SystemColors.Window
        Me.cboCorL.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCorL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCorL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCorL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCorL.Location = New System.Drawing.Point(192, 128)
        Me.cboCorL.Name = "cboCorL"
        Me.cboCorL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCorL.Size = New System.Drawing.Size(97, 22)
        Me.cboCorL.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.cboCorL, "Select units to convert from")
        '
        'txtCorL
        '
        Me.txtCorL.AcceptsReturn = True
        Me.txtCorL.BackColor = System.Drawing.SystemColors.Window
        Me.txtCorL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCorL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorL.Location = New System.Drawing.Point(88, 128)
        Me.txtCorL.MaxLength = 0
        Me.txtCorL.Name = "txtCorL"
        Me.txtCorL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorL.Size = New System.Drawing.Size(97, 20)
        Me.txtCorL.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txtCorL, "Enter value and select units")
        '
        'txtFreq
        '
        Me.txtFreq.AcceptsReturn = True
        Me.txtFreq.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreq.Location = New System.Drawing.Point(88, 88)
        Me.txtFreq.MaxLength = 0
        Me.txtFreq.Name = "txtFreq"
        Me.txtFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreq.Size = New System.Drawing.Size(97, 20)
        Me.txtFreq.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtFreq, "Enter value and select units")
        '
        'cboFreq
        '
        Me.cboFreq.BackColor = System.Drawing.SystemColors.Window
        Me.cboFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboFreq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFreq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboFreq.Items.AddRange(New Object() {"Megahertz", "Kilohertz", "Hertz"})
        Me.cboFreq.Location = New System.Drawing.Point(192, 88)
        Me.cboFreq.Name = "cboFreq"
        Me.cboFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboFreq.Size = New System.Drawing.Size(97, 22)
        Me.cboFreq.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cboFreq, "Select units to convert from")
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
        Me.fraSelectCalculation.Controls.Add(Me.optXL)
        Me.fraSelectCalculation.Controls.Add(Me.optXC)
        Me.fraSelectCalculation.Location = New System.Drawing.Point(8, 8)
        Me.fraSelectCalculation.Name = "fraSelectCalculation"
        Me.fraSelectCalculation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSelectCalculation.Size = New System.Drawing.Size(165, 65)
        Me.fraSelectCalculation.TabIndex = 0
        Me.fraSelectCalculation.TabStop = False
        Me.fraSelectCalculation.Text = "Select Variable to Calculate"
        Me.ToolTip1.SetToolTip(Me.fraSelectCalculation, "Select unknown variable to calculate")
        '
        'optXL
        '
        Me.optXL.BackColor = System.Drawing.SystemColors.Control
        Me.optXL.Cursor = System.Windows.Forms.Cursors.Default
        Me.optXL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optXL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optXL.Location = New System.Drawing.Point(6, 39)
        Me.optXL.Name = "optXL"
        Me.optXL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optXL.Size = New System.Drawing.Size(153, 17)
        Me.optXL.TabIndex = 2
        Me.optXL.TabStop = True
        Me.optXL.Text = "Inductive Reactance (XL)"
        Me.optXL.UseVisualStyleBackColor = False
        '
        'optXC
        '
        Me.optXC.BackColor = System.Drawing.SystemColors.Control
        Me.optXC.Checked = True
        Me.optXC.Cursor = System.Windows.Forms.Cursors.Default
        Me.optXC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optXC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optXC.Location = New System.Drawing.Point(6, 16)
        Me.optXC.Name = "optXC"
        Me.optXC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optXC.Size = New System.Drawing.Size(156, 17)
        Me.optXC.TabIndex = 1
        Me.optXC.TabStop = True
        Me.optXC.Text = "Capacitive Reactance (XC)"
        Me.optXC.UseVisualStyleBackColor = False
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
        Me.txtResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult.Size = New System.Drawing.Size(201, 20)
        Me.txtResult.TabIndex = 13
        Me.txtResult.TabStop = False
        '
        'lblResult
        '
        Me.lblResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult.Location = New System.Drawing.Point(16, 168)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult.Size = New System.Drawing.Size(65, 17)
        Me.lblResult.TabIndex = 14
        Me.lblResult.Text = "Result ="
        '
        'lblCorL
        '
        Me.lblCorL.BackColor = System.Drawing.SystemColors.Control
        Me.lblCorL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCorL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCorL.Location = New System.Drawing.Point(16, 128)
        Me.lblCorL.Name = "lblCorL"
        Me.lblCorL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCorL.Size = New System.Drawing.Size(65, 17)
        Me.lblCorL.TabIndex = 12
        Me.lblCorL.Text = "Enter C or L:"
        '
        'lblFreq
        '
        Me.lblFreq.BackColor = System.Drawing.SystemColors.Control
        Me.lblFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFreq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFreq.Location = New System.Drawing.Point(16, 88)
        Me.lblFreq.Name = "lblFreq"
        Me.lblFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreq.Size = New System.Drawing.Size(65, 17)
        Me.lblFreq.TabIndex = 9
        Me.lblFreq.Text = "Enter Freq:"
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.lblInfo3)
        Me.fraInfo.Controls.Add(Me.lblInfo2)
        Me.fraInfo.Controls.Add(Me.lblInfo1)
        Me.fraInfo.Location = New System.Drawing.Point(311, 8)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(201, 180)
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
        Me.lblInfo3.Location = New System.Drawing.Point(6, 99)
        Me.lblInfo3.Name = "lblInfo3"
        Me.lblInfo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo3.Size = New System.Drawing.Size(185, 78)
        Me.lblInfo3.TabIndex = 21
        Me.lblInfo3.Text = "For an inductor, reactance increases with frequency. For a capacitor it reduces. " & _
    "Inductors have a low DC resistance whilst capacitors have high DC resistance."
        '
        'lblInfo2
        '
        Me.lblInfo2.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo2.Location = New System.Drawing.Point(6, 65)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo2.Size = New System.Drawing.Size(177, 31)
        Me.lblInfo2.TabIndex = 20
        Me.lblInfo2.Text = "XC = 1 / (2 * pi * f * C)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "XL = 2 * pi * f * L"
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
        Me.lblInfo1.Size = New System.Drawing.Size(192, 57)
        Me.lblInfo1.TabIndex = 19
        Me.lblInfo1.Text = "The reactance of a capacitor or inductor (XC or XL) is proportional to the frequen" & _
    "cy at which it is operating:"
        '
        'fclsReactance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(521, 197)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.cboCorL)
        Me.Controls.Add(Me.txtCorL)
        Me.Controls.Add(Me.txtFreq)
        Me.Controls.Add(Me.cboFreq)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.fraSelectCalculation)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.lblCorL)
        Me.Controls.Add(Me.lblFreq)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.Name = "fclsReactance"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Reactance Calculator"
        Me.fraSelectCalculation.ResumeLayout(False)
        Me.fraInfo.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
