Partial Class fclsCapChargePower
    Inherits fclsChildBase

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
    Public WithEvents txtValueC As System.Windows.Forms.TextBox
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cboValueV As System.Windows.Forms.ComboBox
    Public WithEvents txtResultW As System.Windows.Forms.TextBox
    Public WithEvents txtResultQ As System.Windows.Forms.TextBox
    Public WithEvents txtValueV As System.Windows.Forms.TextBox
    Public WithEvents cboValueC As System.Windows.Forms.ComboBox
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents lblInfo6 As System.Windows.Forms.Label
    Public WithEvents lblInfo3 As System.Windows.Forms.Label
    Public WithEvents lblInfo5 As System.Windows.Forms.Label
    Public WithEvents lblInfo2 As System.Windows.Forms.Label
    Public WithEvents lblInfo4 As System.Windows.Forms.Label
    Public WithEvents lblInfo1 As System.Windows.Forms.Label
    Public WithEvents fraInfo As System.Windows.Forms.GroupBox
    Public WithEvents lblResultW As System.Windows.Forms.Label
    Public WithEvents lblResultQ As System.Windows.Forms.Label
    Public WithEvents lblEnterV As System.Windows.Forms.Label
    Public WithEvents lblFormula2 As System.Windows.Forms.Label
    Public WithEvents lblEnterC As System.Windows.Forms.Label
    Public WithEvents lblFormula1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(fclsCapChargePower))
        Me.ToolTip1 = New ToolTip(components)
        Me.txtValueC = New TextBox()
        Me.cmdSave = New Button()
        Me.cmdPrint = New Button()
        Me.txtValueV = New TextBox()
        Me.cmdHelp = New Button()
        Me.cmdClose = New Button()
        Me.cboValueV = New ComboBox()
        Me.txtResultW = New TextBox()
        Me.txtResultQ = New TextBox()
        Me.cboValueC = New ComboBox()
        Me.fraInfo = New GroupBox()
        Me.lblInfo6 = New Label()
        Me.lblInfo3 = New Label()
        Me.lblInfo5 = New Label()
        Me.lblInfo2 = New Label()
        Me.lblInfo4 = New Label()
        Me.lblInfo1 = New Label()
        Me.lblResultW = New Label()
        Me.lblResultQ = New Label()
        Me.lblEnterV = New Label()
        Me.lblFormula2 = New Label()
        Me.lblEnterC = New Label()
        Me.lblFormula1 = New Label()
        Me.fraInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtValueC
        '
        Me.txtValueC.AcceptsReturn = True
        Me.txtValueC.BackColor = SystemColors.Window
        Me.txtValueC.Cursor = Cursors.IBeam
        Me.txtValueC.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.txtValueC.ForeColor = SystemColors.WindowText
        Me.txtValueC.Location = New Point(80, 136)
        Me.txtValueC.MaxLength = 0
        Me.txtValueC.Name = "txtValueC"
        Me.txtValueC.RightToLeft = RightToLeft.No
        Me.txtValueC.Size = New Size(97, 20)
        Me.txtValueC.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txtValueC, "Enter capacitance and units")
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = SystemColors.Control
        Me.cmdSave.Cursor = Cursors.Default
        Me.cmdSave.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = SystemColors.ControlText
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), Image)
        Me.cmdSave.Location = New Point(8, 16)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = RightToLeft.No
        Me.cmdSave.Size = New Size(65, 25)
        Me.cmdSave.TabIndex = 4
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.TextAlign = ContentAlignment.MiddleRight
        Me.cmdSave.TextImageRelation = TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save report as text file")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = SystemColors.Control
        Me.cmdPrint.Cursor = Cursors.Default
        Me.cmdPrint.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = SystemColors.ControlText
        Me.cmdPrint.Image = My.Resources.Resources.PrintIcon
        Me.cmdPrint.Location = New Point(80, 16)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = RightToLeft.No
        Me.cmdPrint.Size = New Size(65, 25)
        Me.cmdPrint.TabIndex = 3
        Me.cmdPrint.Text = "&Print"
        Me.cmdPrint.TextAlign = ContentAlignment.MiddleRight
        Me.cmdPrint.TextImageRelation = TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdPrint, "Print report using currently selected printer")
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'txtValueV
        '
        Me.txtValueV.AcceptsReturn = True
        Me.txtValueV.BackColor = SystemColors.Window
        Me.txtValueV.Cursor = Cursors.IBeam
        Me.txtValueV.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.txtValueV.ForeColor = SystemColors.WindowText
        Me.txtValueV.Location = New Point(80, 96)
        Me.txtValueV.MaxLength = 0
        Me.txtValueV.Name = "txtValueV"
        Me.txtValueV.RightToLeft = RightToLeft.No
        Me.txtValueV.Size = New Size(97, 20)
        Me.txtValueV.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtValueV, "Enter voltage and units")
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = SystemColors.Control
        Me.cmdHelp.Cursor = Cursors.Default
        Me.cmdHelp.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHelp.ForeColor = SystemColors.ControlText
        Me.cmdHelp.Image = My.Resources.Resources.HelpIcon
        Me.cmdHelp.Location = New Point(151, 16)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = RightToLeft.No
        Me.cmdHelp.Size = New Size(65, 25)
        Me.cmdHelp.TabIndex = 2
        Me.cmdHelp.Text = "&Help"
        Me.cmdHelp.TextAlign = ContentAlignment.MiddleRight
        Me.cmdHelp.TextImageRelation = TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdHelp, "Show help")
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = SystemColors.Control
        Me.cmdClose.Cursor = Cursors.Default
        Me.cmdClose.DialogResult = DialogResult.Cancel
        Me.cmdClose.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = SystemColors.ControlText
        Me.cmdClose.Image = My.Resources.Resources.CloseWinIcon
        Me.cmdClose.Location = New Point(222, 16)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = RightToLeft.No
        Me.cmdClose.Size = New Size(65, 25)
        Me.cmdClose.TabIndex = 1
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.TextAlign = ContentAlignment.MiddleRight
        Me.cmdClose.TextImageRelation = TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdClose, "Close this calculator")
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cboValueV
        '
        Me.cboValueV.BackColor = SystemColors.Window
        Me.cboValueV.Cursor = Cursors.Default
        Me.cboValueV.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cboValueV.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.cboValueV.ForeColor = SystemColors.WindowText
        Me.cboValueV.Items.AddRange(New Object() {"Volts", "Millivolts", "Microvolts"})
        Me.cboValueV.Location = New Point(184, 96)
        Me.cboValueV.Name = "cboValueV"
        Me.cboValueV.RightToLeft = RightToLeft.No
        Me.cboValueV.Size = New Size(97, 22)
        Me.cboValueV.TabIndex = 6
        '
        'txtResultW
        '
        Me.txtResultW.AcceptsReturn = True
        Me.txtResultW.BackColor = SystemColors.Control
        Me.txtResultW.Cursor = Cursors.IBeam
        Me.txtResultW.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.txtResultW.ForeColor = SystemColors.WindowText
        Me.txtResultW.Location = New Point(80, 216)
        Me.txtResultW.MaxLength = 0
        Me.txtResultW.Name = "txtResultW"
        Me.txtResultW.RightToLeft = RightToLeft.No
        Me.txtResultW.Size = New Size(201, 20)
        Me.txtResultW.TabIndex = 17
        Me.txtResultW.TabStop = False
        '
        'txtResultQ
        '
        Me.txtResultQ.AcceptsReturn = True
        Me.txtResultQ.BackColor = SystemColors.Control
        Me.txtResultQ.Cursor = Cursors.IBeam
        Me.txtResultQ.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.txtResultQ.ForeColor = SystemColors.WindowText
        Me.txtResultQ.Location = New Point(80, 176)
        Me.txtResultQ.MaxLength = 0
        Me.txtResultQ.Name = "txtResultQ"
        Me.txtResultQ.RightToLeft = RightToLeft.No
        Me.txtResultQ.Size = New Size(201, 20)
        Me.txtResultQ.TabIndex = 0
        Me.txtResultQ.TabStop = False
        '
        'cboValueC
        '
        Me.cboValueC.BackColor = SystemColors.Window
        Me.cboValueC.Cursor = Cursors.Default
        Me.cboValueC.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cboValueC.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.cboValueC.ForeColor = SystemColors.WindowText
        Me.cboValueC.Items.AddRange(New Object() {"Farads", "Millifarads", "Microfarads", "Nanofarads", "Picofarads"})
        Me.cboValueC.Location = New Point(184, 136)
        Me.cboValueC.Name = "cboValueC"
        Me.cboValueC.RightToLeft = RightToLeft.No
        Me.cboValueC.Size = New Size(97, 22)
        Me.cboValueC.TabIndex = 8
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = SystemColors.Control
        Me.fraInfo.Controls.Add(Me.lblInfo6)
        Me.fraInfo.Controls.Add(Me.lblInfo3)
        Me.fraInfo.Controls.Add(Me.lblInfo5)
        Me.fraInfo.Controls.Add(Me.lblInfo2)
        Me.fraInfo.Controls.Add(Me.lblInfo4)
        Me.fraInfo.Controls.Add(Me.lblInfo1)
        Me.fraInfo.Location = New Point(304, 8)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = RightToLeft.No
        Me.fraInfo.Size = New Size(153, 233)
        Me.fraInfo.TabIndex = 9
        Me.fraInfo.TabStop = False
        Me.fraInfo.Text = "Information"
        '
        'lblInfo6
        '
        Me.lblInfo6.BackColor = SystemColors.Control
        Me.lblInfo6.Cursor = Cursors.Default
        Me.lblInfo6.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo6.ForeColor = SystemColors.ControlText
        Me.lblInfo6.Location = New Point(8, 200)
        Me.lblInfo6.Name = "lblInfo6"
        Me.lblInfo6.RightToLeft = RightToLeft.No
        Me.lblInfo6.Size = New Size(137, 17)
        Me.lblInfo6.TabIndex = 22
        Me.lblInfo6.Text = "Units of energy are Joules."
        '
        'lblInfo3
        '
        Me.lblInfo3.BackColor = SystemColors.Control
        Me.lblInfo3.Cursor = Cursors.Default
        Me.lblInfo3.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo3.ForeColor = SystemColors.ControlText
        Me.lblInfo3.Location = New Point(8, 80)
        Me.lblInfo3.Name = "lblInfo3"
        Me.lblInfo3.RightToLeft = RightToLeft.No
        Me.lblInfo3.Size = New Size(137, 57)
        Me.lblInfo3.TabIndex = 21
        Me.lblInfo3.Text = "C is the capacitance, V is the voltage the capacitor is charged to. Units of char" &
    "ge are Coulombs"
        '
        'lblInfo5
        '
        Me.lblInfo5.BackColor = SystemColors.Control
        Me.lblInfo5.Cursor = Cursors.Default
        Me.lblInfo5.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo5.ForeColor = SystemColors.ControlText
        Me.lblInfo5.Location = New Point(8, 176)
        Me.lblInfo5.Name = "lblInfo5"
        Me.lblInfo5.RightToLeft = RightToLeft.No
        Me.lblInfo5.Size = New Size(137, 25)
        Me.lblInfo5.TabIndex = 20
        Me.lblInfo5.Text = "E = (C * (V^2)) / 2"
        '
        'lblInfo2
        '
        Me.lblInfo2.BackColor = SystemColors.Control
        Me.lblInfo2.Cursor = Cursors.Default
        Me.lblInfo2.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo2.ForeColor = SystemColors.ControlText
        Me.lblInfo2.Location = New Point(8, 56)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.RightToLeft = RightToLeft.No
        Me.lblInfo2.Size = New Size(137, 17)
        Me.lblInfo2.TabIndex = 19
        Me.lblInfo2.Text = "Q = CV"
        '
        'lblInfo4
        '
        Me.lblInfo4.BackColor = SystemColors.Control
        Me.lblInfo4.Cursor = Cursors.Default
        Me.lblInfo4.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo4.ForeColor = SystemColors.ControlText
        Me.lblInfo4.Location = New Point(8, 144)
        Me.lblInfo4.Name = "lblInfo4"
        Me.lblInfo4.RightToLeft = RightToLeft.No
        Me.lblInfo4.Size = New Size(137, 33)
        Me.lblInfo4.TabIndex = 11
        Me.lblInfo4.Text = "Energy Stored in a Capacitor:"
        '
        'lblInfo1
        '
        Me.lblInfo1.BackColor = SystemColors.Control
        Me.lblInfo1.Cursor = Cursors.Default
        Me.lblInfo1.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo1.ForeColor = SystemColors.ControlText
        Me.lblInfo1.Location = New Point(8, 24)
        Me.lblInfo1.Name = "lblInfo1"
        Me.lblInfo1.RightToLeft = RightToLeft.No
        Me.lblInfo1.Size = New Size(121, 33)
        Me.lblInfo1.TabIndex = 10
        Me.lblInfo1.Text = "Charge Stored in a Capacitor:"
        '
        'lblResultW
        '
        Me.lblResultW.BackColor = SystemColors.Control
        Me.lblResultW.Cursor = Cursors.Default
        Me.lblResultW.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultW.ForeColor = SystemColors.ControlText
        Me.lblResultW.Location = New Point(8, 216)
        Me.lblResultW.Name = "lblResultW"
        Me.lblResultW.RightToLeft = RightToLeft.No
        Me.lblResultW.Size = New Size(64, 17)
        Me.lblResultW.TabIndex = 18
        Me.lblResultW.Text = "Energy E ="
        '
        'lblResultQ
        '
        Me.lblResultQ.BackColor = SystemColors.Control
        Me.lblResultQ.Cursor = Cursors.Default
        Me.lblResultQ.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultQ.ForeColor = SystemColors.ControlText
        Me.lblResultQ.Location = New Point(8, 176)
        Me.lblResultQ.Name = "lblResultQ"
        Me.lblResultQ.RightToLeft = RightToLeft.No
        Me.lblResultQ.Size = New Size(64, 17)
        Me.lblResultQ.TabIndex = 16
        Me.lblResultQ.Text = "Charge Q ="
        '
        'lblEnterV
        '
        Me.lblEnterV.BackColor = SystemColors.Control
        Me.lblEnterV.Cursor = Cursors.Default
        Me.lblEnterV.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterV.ForeColor = SystemColors.ControlText
        Me.lblEnterV.Location = New Point(8, 96)
        Me.lblEnterV.Name = "lblEnterV"
        Me.lblEnterV.RightToLeft = RightToLeft.No
        Me.lblEnterV.Size = New Size(65, 17)
        Me.lblEnterV.TabIndex = 15
        Me.lblEnterV.Text = "Enter V:"
        '
        'lblFormula2
        '
        Me.lblFormula2.BackColor = SystemColors.Control
        Me.lblFormula2.Cursor = Cursors.Default
        Me.lblFormula2.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula2.ForeColor = SystemColors.ControlText
        Me.lblFormula2.Location = New Point(8, 72)
        Me.lblFormula2.Name = "lblFormula2"
        Me.lblFormula2.RightToLeft = RightToLeft.No
        Me.lblFormula2.Size = New Size(289, 17)
        Me.lblFormula2.TabIndex = 14
        Me.lblFormula2.Text = "Energy Formula: E = (C * (V^2)) / 2"
        Me.lblFormula2.TextAlign = ContentAlignment.TopCenter
        '
        'lblEnterC
        '
        Me.lblEnterC.BackColor = SystemColors.Control
        Me.lblEnterC.Cursor = Cursors.Default
        Me.lblEnterC.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterC.ForeColor = SystemColors.ControlText
        Me.lblEnterC.Location = New Point(8, 136)
        Me.lblEnterC.Name = "lblEnterC"
        Me.lblEnterC.RightToLeft = RightToLeft.No
        Me.lblEnterC.Size = New Size(65, 17)
        Me.lblEnterC.TabIndex = 13
        Me.lblEnterC.Text = "Enter C:"
        '
        'lblFormula1
        '
        Me.lblFormula1.BackColor = SystemColors.Control
        Me.lblFormula1.Cursor = Cursors.Default
        Me.lblFormula1.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula1.ForeColor = SystemColors.ControlText
        Me.lblFormula1.Location = New Point(8, 56)
        Me.lblFormula1.Name = "lblFormula1"
        Me.lblFormula1.RightToLeft = RightToLeft.No
        Me.lblFormula1.Size = New Size(289, 17)
        Me.lblFormula1.TabIndex = 12
        Me.lblFormula1.Text = "Charge Formula: Q = C * V"
        Me.lblFormula1.TextAlign = ContentAlignment.TopCenter
        '
        'fclsCapChargePower
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 14.0!)
        Me.BackColor = SystemColors.Control
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New Size(465, 249)
        Me.Controls.Add(Me.txtValueC)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cboValueV)
        Me.Controls.Add(Me.txtResultW)
        Me.Controls.Add(Me.txtResultQ)
        Me.Controls.Add(Me.txtValueV)
        Me.Controls.Add(Me.cboValueC)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me.lblResultW)
        Me.Controls.Add(Me.lblResultQ)
        Me.Controls.Add(Me.lblEnterV)
        Me.Controls.Add(Me.lblFormula2)
        Me.Controls.Add(Me.lblEnterC)
        Me.Controls.Add(Me.lblFormula1)
        Me.Cursor = Cursors.Default
        Me.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Me.Location = New Point(3, 22)
        Me.Name = "fclsCapChargePower"
        Me.RightToLeft = RightToLeft.No
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "Charge and Energy in a Capacitor"
        Me.fraInfo.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
