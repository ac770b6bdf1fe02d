Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsResSeriesParallel
    Inherits Electronics_Assistant.fclsChildBase

    'Form overrides dispose to clean up the component list.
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
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents lblInfo5 As System.Windows.Forms.Label
    Public WithEvents lblInfo4 As System.Windows.Forms.Label
    Public WithEvents lblInfo3 As System.Windows.Forms.Label
    Public WithEvents lblInfo2 As System.Windows.Forms.Label
    Public WithEvents lblInfo1 As System.Windows.Forms.Label
    Public WithEvents fraInfo As System.Windows.Forms.GroupBox
    Public WithEvents cmdClear As System.Windows.Forms.Button
    Public WithEvents cmdAdd As System.Windows.Forms.Button
    Public WithEvents txtTotal As System.Windows.Forms.TextBox
    Public WithEvents cboValue As System.Windows.Forms.ComboBox
    Public WithEvents txtValue As System.Windows.Forms.TextBox
    Public WithEvents optParallel As System.Windows.Forms.RadioButton
    Public WithEvents optSeries As System.Windows.Forms.RadioButton
    Public WithEvents fraSelectConfig As System.Windows.Forms.GroupBox
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents lblFormula As System.Windows.Forms.Label
    Public WithEvents lblTotal As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtPreferred As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtTarget As System.Windows.Forms.TextBox
    Public WithEvents cboTarget As System.Windows.Forms.ComboBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txtError As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents txtPCError As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtRemainder As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txtPreferredRemainder As System.Windows.Forms.TextBox
    Friend WithEvents pnlAdvanced As System.Windows.Forms.Panel
    Friend WithEvents btnHideAdvanced As System.Windows.Forms.Button
    Friend WithEvents btnShowAdvanced As System.Windows.Forms.Button
    Friend WithEvents lstValues As System.Windows.Forms.ListBox
    Friend WithEvents btnRemoveSelected As System.Windows.Forms.Button
    Public WithEvents lblEnterVal As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsResSeriesParallel))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.txtValue = New System.Windows.Forms.TextBox()
        Me.fraSelectConfig = New System.Windows.Forms.GroupBox()
        Me.optParallel = New System.Windows.Forms.RadioButton()
        Me.optSeries = New System.Windows.Forms.RadioButton()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.txtPreferred = New System.Windows.Forms.TextBox()
        Me.txtError = New System.Windows.Forms.TextBox()
        Me.txtPCError = New System.Windows.Forms.TextBox()
        Me.txtRemainder = New System.Windows.Forms.TextBox()
        Me.txtPreferredRemainder = New System.Windows.Forms.TextBox()
        Me.txtTarget = New System.Windows.Forms.TextBox()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.fraInfo = New System.Windows.Forms.GroupBox()
        Me.lblInfo5 = New System.Windows.Forms.Label()
        Me.lblInfo4 = New System.Windows.Forms.Label()
        Me.lblInfo3 = New System.Windows.Forms.Label()
        Me.lblInfo2 = New System.Windows.Forms.Label()
        Me.lblInfo1 = New System.Windows.Forms.Label()
        Me.cboValue = New System.Windows.Forms.ComboBox()
        Me.lblFormula = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lblEnterVal = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboTarget = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlAdvanced = New System.Windows.Forms.Panel()
        Me.btnHideAdvanced = New System.Windows.Forms.Button()
        Me.btnShowAdvanced = New System.Windows.Forms.Button()
        Me.lstValues = New System.Windows.Forms.ListBox()
        Me.btnRemoveSelected = New System.Windows.Forms.Button()
        Me.fraSelectConfig.SuspendLayout()
        Me.fraInfo.SuspendLayout()
        Me.pnlAdvanced.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear.Enabled = False
        Me.cmdClear.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear.Location = New System.Drawing.Point(152, 129)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear.Size = New System.Drawing.Size(75, 33)
        Me.cmdClear.TabIndex = 9
        Me.cmdClear.Text = "Clear Total"
        Me.ToolTip1.SetToolTip(Me.cmdClear, "Clear total")
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAdd.Enabled = False
        Me.cmdAdd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAdd.Location = New System.Drawing.Point(67, 129)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAdd.Size = New System.Drawing.Size(75, 33)
        Me.cmdAdd.TabIndex = 8
        Me.cmdAdd.Text = "Add to Total"
        Me.ToolTip1.SetToolTip(Me.cmdAdd, "Add value entered to total")
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'txtValue
        '
        Me.txtValue.AcceptsReturn = True
        Me.txtValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.Location = New System.Drawing.Point(62, 102)
        Me.txtValue.MaxLength = 0
        Me.txtValue.Name = "txtValue"
        Me.txtValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue.Size = New System.Drawing.Size(87, 20)
        Me.txtValue.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.txtValue, "Enter value and units then press 'Add to Total'")
        '
        'fraSelectConfig
        '
        Me.fraSelectConfig.BackColor = System.Drawing.SystemColors.Control
        Me.fraSelectConfig.Controls.Add(Me.optParallel)
        Me.fraSelectConfig.Controls.Add(Me.optSeries)
        Me.fraSelectConfig.Location = New System.Drawing.Point(8, 8)
        Me.fraSelectConfig.Name = "fraSelectConfig"
        Me.fraSelectConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSelectConfig.Size = New System.Drawing.Size(185, 65)
        Me.fraSelectConfig.TabIndex = 4
        Me.fraSelectConfig.TabStop = False
        Me.fraSelectConfig.Text = "Select Configuration"
        Me.ToolTip1.SetToolTip(Me.fraSelectConfig, "Select series or parallel configuration")
        '
        'optParallel
        '
        Me.optParallel.BackColor = System.Drawing.SystemColors.Control
        Me.optParallel.Cursor = System.Windows.Forms.Cursors.Default
        Me.optParallel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optParallel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optParallel.Location = New System.Drawing.Point(24, 40)
        Me.optParallel.Name = "optParallel"
        Me.optParallel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optParallel.Size = New System.Drawing.Size(120, 17)
        Me.optParallel.TabIndex = 10
        Me.optParallel.TabStop = True
        Me.optParallel.Text = "Resistors in Parallel"
        Me.ToolTip1.SetToolTip(Me.optParallel, "Calculate total of resistors in parallel")
        Me.optParallel.UseVisualStyleBackColor = False
        '
        'optSeries
        '
        Me.optSeries.BackColor = System.Drawing.SystemColors.Control
        Me.optSeries.Checked = True
        Me.optSeries.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSeries.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSeries.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeries.Location = New System.Drawing.Point(24, 16)
        Me.optSeries.Name = "optSeries"
        Me.optSeries.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSeries.Size = New System.Drawing.Size(120, 17)
        Me.optSeries.TabIndex = 5
        Me.optSeries.TabStop = True
        Me.optSeries.Text = "Resistors in Series"
        Me.ToolTip1.SetToolTip(Me.optSeries, "Calculate total of resistors in series")
        Me.optSeries.UseVisualStyleBackColor = False
        '
        'txtTotal
        '
        Me.txtTotal.AcceptsReturn = True
        Me.txtTotal.BackColor = System.Drawing.SystemColors.Control
        Me.txtTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTotal.Location = New System.Drawing.Point(62, 169)
        Me.txtTotal.MaxLength = 0
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotal.Size = New System.Drawing.Size(172, 20)
        Me.txtTotal.TabIndex = 13
        Me.txtTotal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtTotal, "Shows the total value of all entered resistors")
        '
        'txtPreferred
        '
        Me.txtPreferred.AcceptsReturn = True
        Me.txtPreferred.BackColor = System.Drawing.SystemColors.Control
        Me.txtPreferred.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPreferred.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreferred.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPreferred.Location = New System.Drawing.Point(62, 201)
        Me.txtPreferred.MaxLength = 0
        Me.txtPreferred.Name = "txtPreferred"
        Me.txtPreferred.ReadOnly = True
        Me.txtPreferred.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPreferred.Size = New System.Drawing.Size(172, 20)
        Me.txtPreferred.TabIndex = 13
        Me.txtPreferred.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtPreferred, "Nearest preferred value to total")
        '
        'txtError
        '
        Me.txtError.AcceptsReturn = True
        Me.txtError.BackColor = System.Drawing.SystemColors.Control
        Me.txtError.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtError.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtError.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtError.Location = New System.Drawing.Point(101, 40)
        Me.txtError.MaxLength = 0
        Me.txtError.Name = "txtError"
        Me.txtError.ReadOnly = True
        Me.txtError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtError.Size = New System.Drawing.Size(172, 20)
        Me.txtError.TabIndex = 13
        Me.txtError.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtError, "Difference between the desired total and the current total of all entered resisto" & _
        "rs")
        '
        'txtPCError
        '
        Me.txtPCError.AcceptsReturn = True
        Me.txtPCError.BackColor = System.Drawing.SystemColors.Control
        Me.txtPCError.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPCError.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCError.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPCError.Location = New System.Drawing.Point(101, 136)
        Me.txtPCError.MaxLength = 0
        Me.txtPCError.Name = "txtPCError"
        Me.txtPCError.ReadOnly = True
        Me.txtPCError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPCError.Size = New System.Drawing.Size(160, 20)
        Me.txtPCError.TabIndex = 13
        Me.txtPCError.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtPCError, "% difference between current total and target value")
        '
        'txtRemainder
        '
        Me.txtRemainder.AcceptsReturn = True
        Me.txtRemainder.BackColor = System.Drawing.SystemColors.Control
        Me.txtRemainder.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRemainder.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemainder.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRemainder.Location = New System.Drawing.Point(101, 70)
        Me.txtRemainder.MaxLength = 0
        Me.txtRemainder.Name = "txtRemainder"
        Me.txtRemainder.ReadOnly = True
        Me.txtRemainder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRemainder.Size = New System.Drawing.Size(172, 20)
        Me.txtRemainder.TabIndex = 13
        Me.txtRemainder.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtRemainder, "Remaining resistance needed to acheive the target value")
        '
        'txtPreferredRemainder
        '
        Me.txtPreferredRemainder.AcceptsReturn = True
        Me.txtPreferredRemainder.BackColor = System.Drawing.SystemColors.Control
        Me.txtPreferredRemainder.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPreferredRemainder.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreferredRemainder.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPreferredRemainder.Location = New System.Drawing.Point(101, 104)
        Me.txtPreferredRemainder.MaxLength = 0
        Me.txtPreferredRemainder.Name = "txtPreferredRemainder"
        Me.txtPreferredRemainder.ReadOnly = True
        Me.txtPreferredRemainder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPreferredRemainder.Size = New System.Drawing.Size(157, 20)
        Me.txtPreferredRemainder.TabIndex = 13
        Me.txtPreferredRemainder.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtPreferredRemainder, "Nearest preferred value to acheive the target value as closely as possibly using " & _
        "a single extra component")
        '
        'txtTarget
        '
        Me.txtTarget.AcceptsReturn = True
        Me.txtTarget.BackColor = System.Drawing.SystemColors.Window
        Me.txtTarget.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTarget.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTarget.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTarget.Location = New System.Drawing.Point(101, 7)
        Me.txtTarget.MaxLength = 0
        Me.txtTarget.Name = "txtTarget"
        Me.txtTarget.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTarget.Size = New System.Drawing.Size(87, 20)
        Me.txtTarget.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.txtTarget, "Enter a desired total resistance to calculate the error between it and the curren" & _
        "t total")
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.Location = New System.Drawing.Point(201, 16)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(75, 25)
        Me.cmdSave.TabIndex = 3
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
        Me.cmdPrint.Image = Global.Electronics_Assistant.My.Resources.Resources.PrintIcon
        Me.cmdPrint.Location = New System.Drawing.Point(201, 48)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(75, 25)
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
        Me.cmdHelp.Image = Global.Electronics_Assistant.My.Resources.Resources.HelpIcon
        Me.cmdHelp.Location = New System.Drawing.Point(286, 48)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(75, 25)
        Me.cmdHelp.TabIndex = 1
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
        Me.cmdClose.Image = Global.Electronics_Assistant.My.Resources.Resources.CloseWinIcon
        Me.cmdClose.Location = New System.Drawing.Point(286, 16)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(75, 25)
        Me.cmdClose.TabIndex = 0
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdClose, "Close this calculator")
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.lblInfo5)
        Me.fraInfo.Controls.Add(Me.lblInfo4)
        Me.fraInfo.Controls.Add(Me.lblInfo3)
        Me.fraInfo.Controls.Add(Me.lblInfo2)
        Me.fraInfo.Controls.Add(Me.lblInfo1)
        Me.fraInfo.Location = New System.Drawing.Point(367, 8)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(140, 213)
        Me.fraInfo.TabIndex = 15
        Me.fraInfo.TabStop = False
        Me.fraInfo.Text = "Information"
        '
        'lblInfo5
        '
        Me.lblInfo5.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo5.Location = New System.Drawing.Point(12, 121)
        Me.lblInfo5.Name = "lblInfo5"
        Me.lblInfo5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo5.Size = New System.Drawing.Size(121, 80)
        Me.lblInfo5.TabIndex = 20
        Me.lblInfo5.Text = "Putting resistors in series increases the total resistance, whilst putting them i" & _
    "n parallel reduces it."
        '
        'lblInfo4
        '
        Me.lblInfo4.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo4.Location = New System.Drawing.Point(12, 97)
        Me.lblInfo4.Name = "lblInfo4"
        Me.lblInfo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo4.Size = New System.Drawing.Size(121, 17)
        Me.lblInfo4.TabIndex = 19
        Me.lblInfo4.Text = "1/R = 1/R1 + 1/R2 + ..."
        '
        'lblInfo3
        '
        Me.lblInfo3.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo3.Location = New System.Drawing.Point(12, 73)
        Me.lblInfo3.Name = "lblInfo3"
        Me.lblInfo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo3.Size = New System.Drawing.Size(121, 17)
        Me.lblInfo3.TabIndex = 18
        Me.lblInfo3.Text = "Resistors in Parallel:"
        '
        'lblInfo2
        '
        Me.lblInfo2.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo2.Location = New System.Drawing.Point(12, 49)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo2.Size = New System.Drawing.Size(121, 17)
        Me.lblInfo2.TabIndex = 17
        Me.lblInfo2.Text = "R = R1 + R2 + ..."
        '
        'lblInfo1
        '
        Me.lblInfo1.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo1.Location = New System.Drawing.Point(12, 25)
        Me.lblInfo1.Name = "lblInfo1"
        Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo1.Size = New System.Drawing.Size(121, 17)
        Me.lblInfo1.TabIndex = 16
        Me.lblInfo1.Text = "Resistors in Series:"
        '
        'cboValue
        '
        Me.cboValue.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms", "Milliohms"})
        Me.cboValue.Location = New System.Drawing.Point(152, 100)
        Me.cboValue.Name = "cboValue"
        Me.cboValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue.Size = New System.Drawing.Size(82, 22)
        Me.cboValue.TabIndex = 7
        '
        'lblFormula
        '
        Me.lblFormula.AutoSize = True
        Me.lblFormula.BackColor = System.Drawing.SystemColors.Control
        Me.lblFormula.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFormula.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFormula.Location = New System.Drawing.Point(8, 80)
        Me.lblFormula.Name = "lblFormula"
        Me.lblFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormula.Size = New System.Drawing.Size(52, 14)
        Me.lblFormula.TabIndex = 14
        Me.lblFormula.Text = "Formula"
        Me.lblFormula.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTotal.Location = New System.Drawing.Point(8, 172)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal.Size = New System.Drawing.Size(38, 14)
        Me.lblTotal.TabIndex = 12
        Me.lblTotal.Text = "Total ="
        '
        'lblEnterVal
        '
        Me.lblEnterVal.AutoSize = True
        Me.lblEnterVal.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal.Location = New System.Drawing.Point(9, 103)
        Me.lblEnterVal.Name = "lblEnterVal"
        Me.lblEnterVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal.Size = New System.Drawing.Size(37, 14)
        Me.lblEnterVal.TabIndex = 11
        Me.lblEnterVal.Text = "Value:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 196)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(63, 31)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Preferred Value ="
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(-3, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(70, 14)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Target Value:"
        '
        'cboTarget
        '
        Me.cboTarget.BackColor = System.Drawing.SystemColors.Window
        Me.cboTarget.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTarget.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTarget.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTarget.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTarget.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms", "Milliohms"})
        Me.cboTarget.Location = New System.Drawing.Point(194, 7)
        Me.cboTarget.Name = "cboTarget"
        Me.cboTarget.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTarget.Size = New System.Drawing.Size(80, 22)
        Me.cboTarget.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(-3, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(98, 14)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Error from Target ="
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(-3, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(63, 17)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "% Error ="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(-3, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(74, 28)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Remainder to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Make Target ="
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(-3, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(92, 14)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Preferred Value ="
        '
        'pnlAdvanced
        '
        Me.pnlAdvanced.Controls.Add(Me.cboTarget)
        Me.pnlAdvanced.Controls.Add(Me.txtTarget)
        Me.pnlAdvanced.Controls.Add(Me.Label2)
        Me.pnlAdvanced.Controls.Add(Me.Label3)
        Me.pnlAdvanced.Controls.Add(Me.txtError)
        Me.pnlAdvanced.Controls.Add(Me.Label5)
        Me.pnlAdvanced.Controls.Add(Me.txtRemainder)
        Me.pnlAdvanced.Controls.Add(Me.Label4)
        Me.pnlAdvanced.Controls.Add(Me.txtPCError)
        Me.pnlAdvanced.Controls.Add(Me.Label6)
        Me.pnlAdvanced.Controls.Add(Me.txtPreferredRemainder)
        Me.pnlAdvanced.Location = New System.Drawing.Point(8, 259)
        Me.pnlAdvanced.Name = "pnlAdvanced"
        Me.pnlAdvanced.Size = New System.Drawing.Size(283, 163)
        Me.pnlAdvanced.TabIndex = 34
        Me.pnlAdvanced.Visible = False
        '
        'btnHideAdvanced
        '
        Me.btnHideAdvanced.Location = New System.Drawing.Point(8, 231)
        Me.btnHideAdvanced.Name = "btnHideAdvanced"
        Me.btnHideAdvanced.Size = New System.Drawing.Size(353, 25)
        Me.btnHideAdvanced.TabIndex = 36
        Me.btnHideAdvanced.Text = "Hide Advanced Options"
        Me.btnHideAdvanced.UseVisualStyleBackColor = True
        Me.btnHideAdvanced.Visible = False
        '
        'btnShowAdvanced
        '
        Me.btnShowAdvanced.Location = New System.Drawing.Point(8, 231)
        Me.btnShowAdvanced.Name = "btnShowAdvanced"
        Me.btnShowAdvanced.Size = New System.Drawing.Size(353, 42)
        Me.btnShowAdvanced.TabIndex = 35
        Me.btnShowAdvanced.Text = "Click to Enter Target Resistance and Calculate Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and V" & _
    "alue Required to Make Target"
        Me.btnShowAdvanced.UseVisualStyleBackColor = True
        '
        'lstValues
        '
        Me.lstValues.FormattingEnabled = True
        Me.lstValues.ItemHeight = 14
        Me.lstValues.Location = New System.Drawing.Point(240, 77)
        Me.lstValues.Name = "lstValues"
        Me.lstValues.Size = New System.Drawing.Size(121, 116)
        Me.lstValues.TabIndex = 37
        '
        'btnRemoveSelected
        '
        Me.btnRemoveSelected.Enabled = False
        Me.btnRemoveSelected.Image = Global.Electronics_Assistant.My.Resources.Resources.DeleteIcon
        Me.btnRemoveSelected.Location = New System.Drawing.Point(240, 196)
        Me.btnRemoveSelected.Name = "btnRemoveSelected"
        Me.btnRemoveSelected.Size = New System.Drawing.Size(121, 25)
        Me.btnRemoveSelected.TabIndex = 38
        Me.btnRemoveSelected.Text = "Delete Selection"
        Me.btnRemoveSelected.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRemoveSelected.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRemoveSelected.UseVisualStyleBackColor = True
        '
        'fclsResSeriesParallel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(514, 278)
        Me.Controls.Add(Me.btnRemoveSelected)
        Me.Controls.Add(Me.lstValues)
        Me.Controls.Add(Me.btnHideAdvanced)
        Me.Controls.Add(Me.btnShowAdvanced)
        Me.Controls.Add(Me.pnlAdvanced)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.txtPreferred)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.cboValue)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.fraSelectConfig)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblFormula)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.lblEnterVal)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "fclsResSeriesParallel"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Resistors in Series or Parallel"
        Me.ToolTip1.SetToolTip(Me, "Enter the desired total to be acheived")
        Me.fraSelectConfig.ResumeLayout(False)
        Me.fraInfo.ResumeLayout(False)
        Me.pnlAdvanced.ResumeLayout(False)
        Me.pnlAdvanced.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
