<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsWheatstone
    Inherits fclsChildBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents cboValue5 As System.Windows.Forms.ComboBox
    Public WithEvents txtValue5 As System.Windows.Forms.TextBox
    Public WithEvents txtResult As System.Windows.Forms.TextBox
    Public WithEvents txtValue4 As System.Windows.Forms.TextBox
    Public WithEvents cboValue4 As System.Windows.Forms.ComboBox
    Public WithEvents cboValue3 As System.Windows.Forms.ComboBox
    Public WithEvents cboValue2 As System.Windows.Forms.ComboBox
    Public WithEvents cboValue1 As System.Windows.Forms.ComboBox
    Public WithEvents txtValue2 As System.Windows.Forms.TextBox
    Public WithEvents txtValue3 As System.Windows.Forms.TextBox
    Public WithEvents txtValue1 As System.Windows.Forms.TextBox
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents lblInfo2 As System.Windows.Forms.Label
    Public WithEvents lblInfo1 As System.Windows.Forms.Label
    Public WithEvents imgWheatstone As System.Windows.Forms.PictureBox
    Public WithEvents fraInfo As System.Windows.Forms.GroupBox
    Public WithEvents optVbridge As System.Windows.Forms.RadioButton
    Public WithEvents optR4 As System.Windows.Forms.RadioButton
    Public WithEvents fraSelectConfig As System.Windows.Forms.GroupBox
    Public WithEvents lblEnterVal5 As System.Windows.Forms.Label
    Public WithEvents lblResult As System.Windows.Forms.Label
    Public WithEvents lblEnterVal4 As System.Windows.Forms.Label
    Public WithEvents lblFormula As System.Windows.Forms.Label
    Public WithEvents lblEnterVal1 As System.Windows.Forms.Label
    Public WithEvents lblEnterVal2 As System.Windows.Forms.Label
    Public WithEvents txtPreferred As System.Windows.Forms.TextBox
    Public WithEvents lblEnterVal3 As System.Windows.Forms.Label
    'FYI: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsWheatstone))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtValue5 = New System.Windows.Forms.TextBox()
        Me.txtValue4 = New System.Windows.Forms.TextBox()
        Me.txtValue2 = New System.Windows.Forms.TextBox()
        Me.txtValue3 = New System.Windows.Forms.TextBox()
        Me.txtValue1 = New System.Windows.Forms.TextBox()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.fraSelectConfig = New System.Windows.Forms.GroupBox()
        Me.optVbridge = New System.Windows.Forms.RadioButton()
        Me.optR4 = New System.Windows.Forms.RadioButton()
        Me.cboValue5 = New System.Windows.Forms.ComboBox()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.cboValue4 = New System.Windows.Forms.ComboBox()
        Me.cboValue3 = New System.Windows.Forms.ComboBox()
        Me.cboValue2 = New System.Windows.Forms.ComboBox()
        Me.cboValue1 = New System.Windows.Forms.ComboBox()
        Me.fraInfo = New System.Windows.Forms.GroupBox()
        Me.lblInfo2 = New System.Windows.Forms.Label()
        Me.lblInfo1 = New System.Windows.Forms.Label()
        Me.imgWheatstone = New System.Windows.Forms.PictureBox()
        Me.lblEnterVal5 = New System.Windows.Forms.Label()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.lblEnterVal4 = New System.Windows.Forms.Label()
        Me.lblFormula = New System.Windows.Forms.Label()
        Me.lblEnterVal1 = New System.Windows.Forms.Label()
        Me.lblEnterVal2 = New System.Windows.Forms.Label()
        Me.lblEnterVal3 = New System.Windows.Forms.Label()
        Me.txtPreferred = New System.Windows.Forms.TextBox()
        Me.fraSelectConfig.SuspendLayout()
        Me.fraInfo.SuspendLayout()
        CType(Me.imgWheatstone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtValue5
        '
        Me.txtValue5.AcceptsReturn = True
        Me.txtValue5.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue5.Location = New System.Drawing.Point(88, 216)
        Me.txtValue5.MaxLength = 10
        Me.txtValue5.Name = "txtValue5"
        Me.txtValue5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue5.Size = New System.Drawing.Size(97, 20)
        Me.txtValue5.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.txtValue5, "Enter value and select units")
        '
        'txtValue4
        '
        Me.txtValue4.AcceptsReturn = True
        Me.txtValue4.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue4.Location = New System.Drawing.Point(88, 190)
        Me.txtValue4.MaxLength = 10
        Me.txtValue4.Name = "txtValue4"
        Me.txtValue4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue4.Size = New System.Drawing.Size(97, 20)
        Me.txtValue4.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.txtValue4, "Enter value and select units")
        '
        'txtValue2
        '
        Me.txtValue2.AcceptsReturn = True
        Me.txtValue2.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue2.Location = New System.Drawing.Point(88, 138)
        Me.txtValue2.MaxLength = 10
        Me.txtValue2.Name = "txtValue2"
        Me.txtValue2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue2.Size = New System.Drawing.Size(97, 20)
        Me.txtValue2.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txtValue2, "Enter value and select units")
        '
        'txtValue3
        '
        Me.txtValue3.AcceptsReturn = True
        Me.txtValue3.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue3.Location = New System.Drawing.Point(88, 164)
        Me.txtValue3.MaxLength = 10
        Me.txtValue3.Name = "txtValue3"
        Me.txtValue3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue3.Size = New System.Drawing.Size(97, 20)
        Me.txtValue3.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.txtValue3, "Enter value and select units")
        '
        'txtValue1
        '
        Me.txtValue1.AcceptsReturn = True
        Me.txtValue1.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue1.Location = New System.Drawing.Point(88, 112)
        Me.txtValue1.MaxLength = 10
        Me.txtValue1.Name = "txtValue1"
        Me.txtValue1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue1.Size = New System.Drawing.Size(97, 20)
        Me.txtValue1.TabIndex = 5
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
        Me.cmdSave.TabIndex = 1
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save report as text file")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'fraSelectConfig
        '
        Me.fraSelectConfig.BackColor = System.Drawing.SystemColors.Control
        Me.fraSelectConfig.Controls.Add(Me.optVbridge)
        Me.fraSelectConfig.Controls.Add(Me.optR4)
        Me.fraSelectConfig.Location = New System.Drawing.Point(8, 8)
        Me.fraSelectConfig.Name = "fraSelectConfig"
        Me.fraSelectConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSelectConfig.Size = New System.Drawing.Size(166, 65)
        Me.fraSelectConfig.TabIndex = 0
        Me.fraSelectConfig.TabStop = False
        Me.fraSelectConfig.Text = "Select Variable to Calculate"
        Me.ToolTip1.SetToolTip(Me.fraSelectConfig, "Select variable to calculate")
        '
        'optVbridge
        '
        Me.optVbridge.BackColor = System.Drawing.SystemColors.Control
        Me.optVbridge.Cursor = System.Windows.Forms.Cursors.Default
        Me.optVbridge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVbridge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optVbridge.Location = New System.Drawing.Point(6, 40)
        Me.optVbridge.Name = "optVbridge"
        Me.optVbridge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optVbridge.Size = New System.Drawing.Size(96, 17)
        Me.optVbridge.TabIndex = 4
        Me.optVbridge.TabStop = True
        Me.optVbridge.Text = "Bridge Voltage"
        Me.ToolTip1.SetToolTip(Me.optVbridge, "Calculate voltage across bridge (Vbridge) from resistor values & supply voltage")
        Me.optVbridge.UseVisualStyleBackColor = False
        '
        'optR4
        '
        Me.optR4.BackColor = System.Drawing.SystemColors.Control
        Me.optR4.Checked = True
        Me.optR4.Cursor = System.Windows.Forms.Cursors.Default
        Me.optR4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optR4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optR4.Location = New System.Drawing.Point(6, 16)
        Me.optR4.Name = "optR4"
        Me.optR4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optR4.Size = New System.Drawing.Size(137, 17)
        Me.optR4.TabIndex = 17
        Me.optR4.TabStop = True
        Me.optR4.Text = "R4 for Balanced Bridge"
        Me.ToolTip1.SetToolTip(Me.optR4, "Calculate R4 value for balanced bridge from R1 - R3 values")
        Me.optR4.UseVisualStyleBackColor = False
        '
        'cboValue5
        '
        Me.cboValue5.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboValue5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue5.Items.AddRange(New Object() {"Volts", "Millivolts", "Microvolts"})
        Me.cboValue5.Location = New System.Drawing.Point(192, 216)
        Me.cboValue5.Name = "cboValue5"
        Me.cboValue5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue5.Size = New System.Drawing.Size(97, 22)
        Me.cboValue5.TabIndex = 15
        '
        'txtResult
        '
        Me.txtResult.AcceptsReturn = True
        Me.txtResult.BackColor = System.Drawing.SystemColors.Control
        Me.txtResult.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult.Location = New System.Drawing.Point(87, 242)
        Me.txtResult.MaxLength = 0
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ReadOnly = True
        Me.txtResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult.Size = New System.Drawing.Size(201, 20)
        Me.txtResult.TabIndex = 15
        Me.txtResult.TabStop = False
        '
        'cboValue4
        '
        Me.cboValue4.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboValue4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue4.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms", "Milliohms"})
        Me.cboValue4.Location = New System.Drawing.Point(192, 190)
        Me.cboValue4.Name = "cboValue4"
        Me.cboValue4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue4.Size = New System.Drawing.Size(97, 22)
        Me.cboValue4.TabIndex = 12
        '
        'cboValue3
        '
        Me.cboValue3.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboValue3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue3.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms", "Milliohms"})
        Me.cboValue3.Location = New System.Drawing.Point(192, 164)
        Me.cboValue3.Name = "cboValue3"
        Me.cboValue3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue3.Size = New System.Drawing.Size(97, 22)
        Me.cboValue3.TabIndex = 10
        '
        'cboValue2
        '
        Me.cboValue2.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboValue2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue2.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms", "Milliohms"})
        Me.cboValue2.Location = New System.Drawing.Point(192, 138)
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
        Me.cboValue1.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms", "Milliohms"})
        Me.cboValue1.Location = New System.Drawing.Point(192, 112)
        Me.cboValue1.Name = "cboValue1"
        Me.cboValue1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue1.Size = New System.Drawing.Size(97, 22)
        Me.cboValue1.TabIndex = 6
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.lblInfo2)
        Me.fraInfo.Controls.Add(Me.lblInfo1)
        Me.fraInfo.Controls.Add(Me.imgWheatstone)
        Me.fraInfo.Location = New System.Drawing.Point(312, 8)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(193, 254)
        Me.fraInfo.TabIndex = 18
        Me.fraInfo.TabStop = False
        Me.fraInfo.Text = "Information"
        '
        'lblInfo2
        '
        Me.lblInfo2.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo2.Location = New System.Drawing.Point(8, 178)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo2.Size = New System.Drawing.Size(177, 70)
        Me.lblInfo2.TabIndex = 27
        Me.lblInfo2.Text = "If R1 is variable the value of R4 can be found by adjusting R1 until the bridge i" & _
    "s balanced (Vbridge = 0). In this condition R4 = (R3 * R2) / R1."
        '
        'lblInfo1
        '
        Me.lblInfo1.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo1.Location = New System.Drawing.Point(8, 144)
        Me.lblInfo1.Name = "lblInfo1"
        Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo1.Size = New System.Drawing.Size(177, 40)
        Me.lblInfo1.TabIndex = 26
        Me.lblInfo1.Text = "The bridge is balanced when Vbridge = 0. At this point R1 / R2 = R3 / R4."
        '
        'imgWheatstone
        '
        Me.imgWheatstone.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgWheatstone.Image = CType(resources.GetObject("imgWheatstone.Image"), System.Drawing.Image)
        Me.imgWheatstone.Location = New System.Drawing.Point(24, 24)
        Me.imgWheatstone.Name = "imgWheatstone"
        Me.imgWheatstone.Size = New System.Drawing.Size(140, 112)
        Me.imgWheatstone.TabIndex = 28
        Me.imgWheatstone.TabStop = False
        '
        'lblEnterVal5
        '
        Me.lblEnterVal5.AutoSize = True
        Me.lblEnterVal5.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal5.Location = New System.Drawing.Point(16, 219)
        Me.lblEnterVal5.Name = "lblEnterVal5"
        Me.lblEnterVal5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal5.Size = New System.Drawing.Size(46, 14)
        Me.lblEnterVal5.TabIndex = 25
        Me.lblEnterVal5.Text = "Enter V:"
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult.Location = New System.Drawing.Point(16, 245)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult.Size = New System.Drawing.Size(54, 14)
        Me.lblResult.TabIndex = 24
        Me.lblResult.Text = "Vbridge ="
        '
        'lblEnterVal4
        '
        Me.lblEnterVal4.AutoSize = True
        Me.lblEnterVal4.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal4.Location = New System.Drawing.Point(16, 193)
        Me.lblEnterVal4.Name = "lblEnterVal4"
        Me.lblEnterVal4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal4.Size = New System.Drawing.Size(51, 14)
        Me.lblEnterVal4.TabIndex = 23
        Me.lblEnterVal4.Text = "Enter R4:"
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
        Me.lblFormula.Size = New System.Drawing.Size(289, 17)
        Me.lblFormula.TabIndex = 22
        Me.lblFormula.Text = "Vbridge = (R4 / (R3 + R4)) - (R2 / (R1 + R2)) * V"
        Me.lblFormula.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEnterVal1
        '
        Me.lblEnterVal1.AutoSize = True
        Me.lblEnterVal1.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal1.Location = New System.Drawing.Point(16, 115)
        Me.lblEnterVal1.Name = "lblEnterVal1"
        Me.lblEnterVal1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal1.Size = New System.Drawing.Size(51, 14)
        Me.lblEnterVal1.TabIndex = 21
        Me.lblEnterVal1.Text = "Enter R1:"
        '
        'lblEnterVal2
        '
        Me.lblEnterVal2.AutoSize = True
        Me.lblEnterVal2.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal2.Location = New System.Drawing.Point(16, 141)
        Me.lblEnterVal2.Name = "lblEnterVal2"
        Me.lblEnterVal2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal2.Size = New System.Drawing.Size(51, 14)
        Me.lblEnterVal2.TabIndex = 20
        Me.lblEnterVal2.Text = "Enter R2:"
        '
        'lblEnterVal3
        '
        Me.lblEnterVal3.AutoSize = True
        Me.lblEnterVal3.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal3.Location = New System.Drawing.Point(16, 167)
        Me.lblEnterVal3.Name = "lblEnterVal3"
        Me.lblEnterVal3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal3.Size = New System.Drawing.Size(51, 14)
        Me.lblEnterVal3.TabIndex = 19
        Me.lblEnterVal3.Text = "Enter R3:"
        '
        'txtPreferred
        '
        Me.txtPreferred.AcceptsReturn = True
        Me.txtPreferred.BackColor = System.Drawing.SystemColors.Control
        Me.txtPreferred.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPreferred.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreferred.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPreferred.Location = New System.Drawing.Point(132, 216)
        Me.txtPreferred.MaxLength = 0
        Me.txtPreferred.Name = "txtPreferred"
        Me.txtPreferred.ReadOnly = True
        Me.txtPreferred.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPreferred.Size = New System.Drawing.Size(156, 20)
        Me.txtPreferred.TabIndex = 14
        Me.txtPreferred.TabStop = False
        '
        'fclsWheatstone
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(513, 268)
        Me.Controls.Add(Me.cboValue5)
        Me.Controls.Add(Me.txtValue5)
        Me.Controls.Add(Me.txtPreferred)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.txtValue4)
        Me.Controls.Add(Me.cboValue4)
        Me.Controls.Add(Me.cboValue3)
        Me.Controls.Add(Me.cboValue2)
        Me.Controls.Add(Me.cboValue1)
        Me.Controls.Add(Me.txtValue2)
        Me.Controls.Add(Me.txtValue3)
        Me.Controls.Add(Me.txtValue1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me.fraSelectConfig)
        Me.Controls.Add(Me.lblEnterVal5)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.lblEnterVal4)
        Me.Controls.Add(Me.lblFormula)
        Me.Controls.Add(Me.lblEnterVal1)
        Me.Controls.Add(Me.lblEnterVal2)
        Me.Controls.Add(Me.lblEnterVal3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "fclsWheatstone"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Wheatstone Bridge Calculator"
        Me.fraSelectConfig.ResumeLayout(False)
        Me.fraInfo.ResumeLayout(False)
        CType(Me.imgWheatstone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
