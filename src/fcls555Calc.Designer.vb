Partial Class fcls555Calc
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
    Public WithEvents txtCalc3R1 As System.Windows.Forms.TextBox
    Public WithEvents txtCalc3C1 As System.Windows.Forms.TextBox
    Public WithEvents txtCalc3Period As System.Windows.Forms.TextBox
    Public WithEvents cboCalc3Period As System.Windows.Forms.ComboBox
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents optMonostable As System.Windows.Forms.RadioButton
    Public WithEvents optAstable As System.Windows.Forms.RadioButton
    Public WithEvents fraTimerMode As System.Windows.Forms.GroupBox
    Public WithEvents lblCalc3R1 As System.Windows.Forms.Label
    Public WithEvents lblCalc3C1 As System.Windows.Forms.Label
    Public WithEvents fraInfo As System.Windows.Forms.GroupBox
    Public WithEvents lblInfo5 As System.Windows.Forms.Label
    Public WithEvents lblInfo1 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents optCalcComponents As System.Windows.Forms.RadioButton
    Public WithEvents optCalcFreq As System.Windows.Forms.RadioButton
    Friend WithEvents pnlCalc3MonCompVals As System.Windows.Forms.Panel
    Public WithEvents txtCalc3R1Pref As System.Windows.Forms.TextBox
    Public WithEvents lblCalc3R1Pref As System.Windows.Forms.Label
    Friend WithEvents pnlCalc4MonPeriod As System.Windows.Forms.Panel
    Public WithEvents txtCalc4C1 As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtCalc4Period As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtCalc4R1 As System.Windows.Forms.TextBox
    Public WithEvents cboCalc4C1 As System.Windows.Forms.ComboBox
    Public WithEvents cboCalc4R1 As System.Windows.Forms.ComboBox
    Public WithEvents lblCalc3Period As System.Windows.Forms.Label
    Friend WithEvents pnlCalc2AstFreq As System.Windows.Forms.Panel
    Public WithEvents txtCalc2C1 As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtCalc2Frequency As System.Windows.Forms.TextBox
    Public WithEvents txtCalc2DutyCycle As System.Windows.Forms.TextBox
    Public WithEvents txtCalc2Space As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents txtCalc2Mark As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents txtCalc2Period As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txtCalc2R1 As System.Windows.Forms.TextBox
    Public WithEvents cboCalc2R1 As System.Windows.Forms.ComboBox
    Public WithEvents cboCalc2C1 As System.Windows.Forms.ComboBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents txtCalc2R2 As System.Windows.Forms.TextBox
    Public WithEvents cboCalc2R2 As System.Windows.Forms.ComboBox
    Friend WithEvents pnlCalc1AstCompVals As System.Windows.Forms.Panel
    Public WithEvents txtCalc1FreqOrTorTM As System.Windows.Forms.TextBox
    Public WithEvents lblCalc1FreqOrTOrTM As System.Windows.Forms.Label
    Public WithEvents txtCalc1R2Pref As System.Windows.Forms.TextBox
    Public WithEvents txtCalc1R1Pref As System.Windows.Forms.TextBox
    Public WithEvents txtCalc1R2 As System.Windows.Forms.TextBox
    Public WithEvents txtCalc1R1 As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents txtCalc1C1 As System.Windows.Forms.TextBox
    Public WithEvents cboCalc1FreqOrTorTM As System.Windows.Forms.ComboBox
    Friend WithEvents optCalcFromMarkSpace As System.Windows.Forms.RadioButton
    Friend WithEvents optCalcFromPeriod As System.Windows.Forms.RadioButton
    Friend WithEvents optCalcFromFreq As System.Windows.Forms.RadioButton
    Public WithEvents lblCalc1DCOrTS As System.Windows.Forms.Label
    Public WithEvents txtCalc1DCOrTS As System.Windows.Forms.TextBox
    Public WithEvents cboCalc1TS As System.Windows.Forms.ComboBox
    Public WithEvents lblCalc1SpaceOrDCycle As System.Windows.Forms.Label
    Public WithEvents lblCalc1MarkOrPeriod As System.Windows.Forms.Label
    Public WithEvents lblCalc1PeriodOrFreq As System.Windows.Forms.Label
    Public WithEvents txtCalc1SpaceOrDCycle As System.Windows.Forms.TextBox
    Public WithEvents txtCalc1MarkOrPeriod As System.Windows.Forms.TextBox
    Public WithEvents txtCalc1PeriodOrFreq As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents lblInfo3 As System.Windows.Forms.Label
    Public WithEvents lblInfo2 As System.Windows.Forms.Label
    Public WithEvents lblInfo4 As System.Windows.Forms.Label
    Public WithEvents lblCalc1Percentsign As System.Windows.Forms.Label
    Friend WithEvents lblCalc1Warning As System.Windows.Forms.Label
    Friend WithEvents lblCalc3Warning As Label
    Public WithEvents lblCalc1DiodeRequired As Label
    Friend WithEvents chkCalc2DiodeFitted As CheckBox
    Public WithEvents Label12 As Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fcls555Calc))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtCalc3Period = New System.Windows.Forms.TextBox
        Me.cboCalc3Period = New System.Windows.Forms.ComboBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.txtCalc4C1 = New System.Windows.Forms.TextBox
        Me.txtCalc4R1 = New System.Windows.Forms.TextBox
        Me.cboCalc4C1 = New System.Windows.Forms.ComboBox
        Me.cboCalc4R1 = New System.Windows.Forms.ComboBox
        Me.txtCalc2C1 = New System.Windows.Forms.TextBox
        Me.txtCalc2R1 = New System.Windows.Forms.TextBox
        Me.cboCalc2R1 = New System.Windows.Forms.ComboBox
        Me.cboCalc2C1 = New System.Windows.Forms.ComboBox
        Me.txtCalc3C1 = New System.Windows.Forms.TextBox
        Me.fraTimerMode = New System.Windows.Forms.GroupBox
        Me.optMonostable = New System.Windows.Forms.RadioButton
        Me.optAstable = New System.Windows.Forms.RadioButton
        Me.txtCalc3R1 = New System.Windows.Forms.TextBox
        Me.lblCalc3R1 = New System.Windows.Forms.Label
        Me.lblCalc3C1 = New System.Windows.Forms.Label
        Me.lblCalc3Period = New System.Windows.Forms.Label
        Me.fraInfo = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblInfo4 = New System.Windows.Forms.Label
        Me.lblInfo2 = New System.Windows.Forms.Label
        Me.lblInfo5 = New System.Windows.Forms.Label
        Me.lblInfo3 = New System.Windows.Forms.Label
        Me.lblInfo1 = New System.Windows.Forms.Label
        Me.pnlCalc1AstCompVals = New System.Windows.Forms.Panel
        Me.lblCalc1Warning = New System.Windows.Forms.Label
        Me.optCalcFromMarkSpace = New System.Windows.Forms.RadioButton
        Me.optCalcFromPeriod = New System.Windows.Forms.RadioButton
        Me.optCalcFromFreq = New System.Windows.Forms.RadioButton
        Me.txtCalc1FreqOrTorTM = New System.Windows.Forms.TextBox
        Me.lblCalc1FreqOrTOrTM = New System.Windows.Forms.Label
        Me.txtCalc1R2Pref = New System.Windows.Forms.TextBox
        Me.txtCalc1R1Pref = New System.Windows.Forms.TextBox
        Me.txtCalc1R2 = New System.Windows.Forms.TextBox
        Me.txtCalc1R1 = New System.Windows.Forms.TextBox
        Me.lblCalc1DCOrTS = New System.Windows.Forms.Label
        Me.lblCalc1SpaceOrDCycle = New System.Windows.Forms.Label
        Me.lblCalc1MarkOrPeriod = New System.Windows.Forms.Label
        Me.lblCalc1PeriodOrFreq = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblCalc1DiodeRequired = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtCalc1DCOrTS = New System.Windows.Forms.TextBox
        Me.txtCalc1SpaceOrDCycle = New System.Windows.Forms.TextBox
        Me.txtCalc1MarkOrPeriod = New System.Windows.Forms.TextBox
        Me.txtCalc1PeriodOrFreq = New System.Windows.Forms.TextBox
        Me.txtCalc1C1 = New System.Windows.Forms.TextBox
        Me.cboCalc1TS = New System.Windows.Forms.ComboBox
        Me.cboCalc1FreqOrTorTM = New System.Windows.Forms.ComboBox
        Me.lblCalc1Percentsign = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optCalcComponents = New System.Windows.Forms.RadioButton
        Me.optCalcFreq = New System.Windows.Forms.RadioButton
        Me.pnlCalc3MonCompVals = New System.Windows.Forms.Panel
        Me.lblCalc3Warning = New System.Windows.Forms.Label
        Me.txtCalc3R1Pref = New System.Windows.Forms.TextBox
        Me.lblCalc3R1Pref = New System.Windows.Forms.Label
        Me.pnlCalc4MonPeriod = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCalc4Period = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.pnlCalc2AstFreq = New System.Windows.Forms.Panel
        Me.chkCalc2DiodeFitted = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCalc2Frequency = New System.Windows.Forms.TextBox
        Me.txtCalc2DutyCycle = New System.Windows.Forms.TextBox
        Me.txtCalc2Space = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtCalc2Mark = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCalc2Period = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCalc2R2 = New System.Windows.Forms.TextBox
        Me.cboCalc2R2 = New System.Windows.Forms.ComboBox
        Me.fraTimerMode.SuspendLayout()
        Me.fraInfo.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCalc1AstCompVals.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlCalc3MonCompVals.SuspendLayout()
        Me.pnlCalc4MonPeriod.SuspendLayout()
        Me.pnlCalc2AstFreq.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCalc3Period
        '
        Me.txtCalc3Period.AcceptsReturn = True
        Me.txtCalc3Period.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc3Period.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc3Period.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc3Period.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc3Period.Location = New System.Drawing.Point(73, 3)
        Me.txtCalc3Period.MaxLength = 0
        Me.txtCalc3Period.Name = "txtCalc3Period"
        Me.txtCalc3Period.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc3Period.Size = New System.Drawing.Size(97, 20)
        Me.txtCalc3Period.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtCalc3Period, "Enter delay period and select units")
        '
        'cboCalc3Period
        '
        Me.cboCalc3Period.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalc3Period.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalc3Period.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalc3Period.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalc3Period.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalc3Period.Items.AddRange(New Object() {"Seconds", "Milliseconds", "Microseconds"})
        Me.cboCalc3Period.Location = New System.Drawing.Point(177, 3)
        Me.cboCalc3Period.Name = "cboCalc3Period"
        Me.cboCalc3Period.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalc3Period.Size = New System.Drawing.Size(97, 22)
        Me.cboCalc3Period.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cboCalc3Period, "Select time units")
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Image = My.Resources.Resources.CloseWinIcon
        Me.cmdClose.Location = New System.Drawing.Point(245, 17)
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
        Me.cmdHelp.Size = New System.Drawing.Size(59, 25)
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
        Me.cmdPrint.Location = New System.Drawing.Point(181, 48)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(59, 25)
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
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.Location = New System.Drawing.Point(180, 17)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(59, 25)
        Me.cmdSave.TabIndex = 0
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save report as text file")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'txtCalc4C1
        '
        Me.txtCalc4C1.AcceptsReturn = True
        Me.txtCalc4C1.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc4C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc4C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc4C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc4C1.Location = New System.Drawing.Point(73, 3)
        Me.txtCalc4C1.MaxLength = 0
        Me.txtCalc4C1.Name = "txtCalc4C1"
        Me.txtCalc4C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc4C1.Size = New System.Drawing.Size(97, 20)
        Me.txtCalc4C1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtCalc4C1, "Enter C1 value and select units")
        '
        'txtCalc4R1
        '
        Me.txtCalc4R1.AcceptsReturn = True
        Me.txtCalc4R1.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc4R1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc4R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc4R1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc4R1.Location = New System.Drawing.Point(73, 29)
        Me.txtCalc4R1.MaxLength = 0
        Me.txtCalc4R1.Name = "txtCalc4R1"
        Me.txtCalc4R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc4R1.Size = New System.Drawing.Size(97, 20)
        Me.txtCalc4R1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtCalc4R1, "Enter R1 value and select units")
        '
        'cboCalc4C1
        '
        Me.cboCalc4C1.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalc4C1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalc4C1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalc4C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalc4C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalc4C1.Items.AddRange(New Object() {"Farads", "Millifarads", "Microfarads", "Nanofarads", "Picofarads"})
        Me.cboCalc4C1.Location = New System.Drawing.Point(177, 3)
        Me.cboCalc4C1.Name = "cboCalc4C1"
        Me.cboCalc4C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalc4C1.Size = New System.Drawing.Size(97, 22)
        Me.cboCalc4C1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cboCalc4C1, "Select C1 units")
        '
        'cboCalc4R1
        '
        Me.cboCalc4R1.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalc4R1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalc4R1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalc4R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalc4R1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalc4R1.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms", "Milliohms"})
        Me.cboCalc4R1.Location = New System.Drawing.Point(176, 29)
        Me.cboCalc4R1.Name = "cboCalc4R1"
        Me.cboCalc4R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalc4R1.Size = New System.Drawing.Size(97, 22)
        Me.cboCalc4R1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cboCalc4R1, "Select R1 units")
        '
        'txtCalc2C1
        '
        Me.txtCalc2C1.AcceptsReturn = True
        Me.txtCalc2C1.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc2C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2C1.Location = New System.Drawing.Point(73, 3)
        Me.txtCalc2C1.MaxLength = 0
        Me.txtCalc2C1.Name = "txtCalc2C1"
        Me.txtCalc2C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2C1.Size = New System.Drawing.Size(97, 20)
        Me.txtCalc2C1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtCalc2C1, "Enter C1 value and select units")
        '
        'txtCalc2R1
        '
        Me.txtCalc2R1.AcceptsReturn = True
        Me.txtCalc2R1.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc2R1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2R1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2R1.Location = New System.Drawing.Point(73, 29)
        Me.txtCalc2R1.MaxLength = 0
        Me.txtCalc2R1.Name = "txtCalc2R1"
        Me.txtCalc2R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2R1.Size = New System.Drawing.Size(97, 20)
        Me.txtCalc2R1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtCalc2R1, "Enter R1 value and select units")
        '
        'cboCalc2R1
        '
        Me.cboCalc2R1.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalc2R1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalc2R1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalc2R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalc2R1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalc2R1.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms", "Milliohms"})
        Me.cboCalc2R1.Location = New System.Drawing.Point(176, 29)
        Me.cboCalc2R1.Name = "cboCalc2R1"
        Me.cboCalc2R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalc2R1.Size = New System.Drawing.Size(97, 22)
        Me.cboCalc2R1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cboCalc2R1, "Select R1 units")
        '
        'cboCalc2C1
        '
        Me.cboCalc2C1.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalc2C1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalc2C1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalc2C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalc2C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalc2C1.Items.AddRange(New Object() {"Farads", "Millifarads", "Microfarads", "Nanofarads", "Picofarads"})
        Me.cboCalc2C1.Location = New System.Drawing.Point(177, 3)
        Me.cboCalc2C1.Name = "cboCalc2C1"
        Me.cboCalc2C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalc2C1.Size = New System.Drawing.Size(97, 22)
        Me.cboCalc2C1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cboCalc2C1, "Select C1 units")
        '
        'txtCalc3C1
        '
        Me.txtCalc3C1.AcceptsReturn = True
        Me.txtCalc3C1.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc3C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc3C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc3C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc3C1.Location = New System.Drawing.Point(73, 29)
        Me.txtCalc3C1.MaxLength = 0
        Me.txtCalc3C1.Name = "txtCalc3C1"
        Me.txtCalc3C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc3C1.Size = New System.Drawing.Size(201, 20)
        Me.txtCalc3C1.TabIndex = 7
        '
        'fraTimerMode
        '
        Me.fraTimerMode.BackColor = System.Drawing.SystemColors.Control
        Me.fraTimerMode.Controls.Add(Me.optMonostable)
        Me.fraTimerMode.Controls.Add(Me.optAstable)
        Me.fraTimerMode.Location = New System.Drawing.Point(8, 12)
        Me.fraTimerMode.Name = "fraTimerMode"
        Me.fraTimerMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTimerMode.Size = New System.Drawing.Size(166, 43)
        Me.fraTimerMode.TabIndex = 0
        Me.fraTimerMode.TabStop = False
        Me.fraTimerMode.Text = "Select Circuit Configuration"
        '
        'optMonostable
        '
        Me.optMonostable.BackColor = System.Drawing.SystemColors.Control
        Me.optMonostable.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMonostable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMonostable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMonostable.Location = New System.Drawing.Point(77, 16)
        Me.optMonostable.Name = "optMonostable"
        Me.optMonostable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMonostable.Size = New System.Drawing.Size(84, 17)
        Me.optMonostable.TabIndex = 1
        Me.optMonostable.TabStop = True
        Me.optMonostable.Text = "Monostable"
        Me.optMonostable.UseVisualStyleBackColor = False
        '
        'optAstable
        '
        Me.optAstable.BackColor = System.Drawing.SystemColors.Control
        Me.optAstable.Checked = True
        Me.optAstable.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAstable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAstable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAstable.Location = New System.Drawing.Point(6, 16)
        Me.optAstable.Name = "optAstable"
        Me.optAstable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAstable.Size = New System.Drawing.Size(84, 17)
        Me.optAstable.TabIndex = 0
        Me.optAstable.TabStop = True
        Me.optAstable.Text = "Astable"
        Me.optAstable.UseVisualStyleBackColor = False
        '
        'txtCalc3R1
        '
        Me.txtCalc3R1.AcceptsReturn = True
        Me.txtCalc3R1.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc3R1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc3R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc3R1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc3R1.Location = New System.Drawing.Point(73, 55)
        Me.txtCalc3R1.MaxLength = 0
        Me.txtCalc3R1.Name = "txtCalc3R1"
        Me.txtCalc3R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc3R1.Size = New System.Drawing.Size(201, 20)
        Me.txtCalc3R1.TabIndex = 13
        Me.txtCalc3R1.TabStop = False
        '
        'lblCalc3R1
        '
        Me.lblCalc3R1.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc3R1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc3R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc3R1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc3R1.Location = New System.Drawing.Point(3, 58)
        Me.lblCalc3R1.Name = "lblCalc3R1"
        Me.lblCalc3R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc3R1.Size = New System.Drawing.Size(65, 17)
        Me.lblCalc3R1.TabIndex = 14
        Me.lblCalc3R1.Text = "R1 ="
        '
        'lblCalc3C1
        '
        Me.lblCalc3C1.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc3C1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc3C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc3C1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc3C1.Location = New System.Drawing.Point(2, 32)
        Me.lblCalc3C1.Name = "lblCalc3C1"
        Me.lblCalc3C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc3C1.Size = New System.Drawing.Size(65, 17)
        Me.lblCalc3C1.TabIndex = 12
        Me.lblCalc3C1.Text = "C1 ="
        '
        'lblCalc3Period
        '
        Me.lblCalc3Period.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc3Period.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc3Period.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc3Period.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc3Period.Location = New System.Drawing.Point(2, 6)
        Me.lblCalc3Period.Name = "lblCalc3Period"
        Me.lblCalc3Period.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc3Period.Size = New System.Drawing.Size(75, 17)
        Me.lblCalc3Period.TabIndex = 9
        Me.lblCalc3Period.Text = "Period (T):"
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.PictureBox2)
        Me.fraInfo.Controls.Add(Me.PictureBox1)
        Me.fraInfo.Controls.Add(Me.lblInfo4)
        Me.fraInfo.Controls.Add(Me.lblInfo2)
        Me.fraInfo.Controls.Add(Me.lblInfo5)
        Me.fraInfo.Controls.Add(Me.lblInfo3)
        Me.fraInfo.Controls.Add(Me.lblInfo1)
        Me.fraInfo.Location = New System.Drawing.Point(311, 8)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(199, 438)
        Me.fraInfo.TabIndex = 18
        Me.fraInfo.TabStop = False
        Me.fraInfo.Text = "Information"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 294)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(187, 124)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 92)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(187, 124)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'lblInfo4
        '
        Me.lblInfo4.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo4.Location = New System.Drawing.Point(6, 236)
        Me.lblInfo4.Name = "lblInfo4"
        Me.lblInfo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo4.Size = New System.Drawing.Size(185, 62)
        Me.lblInfo4.TabIndex = 21
        Me.lblInfo4.Text = "Produce a single pulse of period T (set by R1 && C1) for each TRIGGER pulse. RESE" & _
            "T cancels the output pulse before T has elapsed."
        '
        'lblInfo2
        '
        Me.lblInfo2.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo2.Location = New System.Drawing.Point(6, 33)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo2.Size = New System.Drawing.Size(185, 58)
        Me.lblInfo2.TabIndex = 21
        Me.lblInfo2.Text = "Produce a continous square wave of period T (set by R1, R2 && C1), with adjustabl" & _
            "e mark / space ratio / duty cycle."
        '
        'lblInfo5
        '
        Me.lblInfo5.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo5.Location = New System.Drawing.Point(6, 420)
        Me.lblInfo5.Name = "lblInfo5"
        Me.lblInfo5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo5.Size = New System.Drawing.Size(185, 15)
        Me.lblInfo5.TabIndex = 21
        Me.lblInfo5.Text = "Click 'Help' for more information."
        '
        'lblInfo3
        '
        Me.lblInfo3.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo3.Location = New System.Drawing.Point(6, 220)
        Me.lblInfo3.Name = "lblInfo3"
        Me.lblInfo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo3.Size = New System.Drawing.Size(77, 16)
        Me.lblInfo3.TabIndex = 19
        Me.lblInfo3.Text = "Monostable:"
        '
        'lblInfo1
        '
        Me.lblInfo1.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo1.Location = New System.Drawing.Point(6, 17)
        Me.lblInfo1.Name = "lblInfo1"
        Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo1.Size = New System.Drawing.Size(58, 16)
        Me.lblInfo1.TabIndex = 19
        Me.lblInfo1.Text = "Astable:"
        '
        'pnlCalc1AstCompVals
        '
        Me.pnlCalc1AstCompVals.Controls.Add(Me.lblCalc1Warning)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.optCalcFromMarkSpace)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.optCalcFromPeriod)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.optCalcFromFreq)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.txtCalc1FreqOrTorTM)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.lblCalc1FreqOrTOrTM)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.txtCalc1R2Pref)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.txtCalc1R1Pref)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.txtCalc1R2)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.txtCalc1R1)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.lblCalc1DCOrTS)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.lblCalc1SpaceOrDCycle)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.lblCalc1MarkOrPeriod)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.lblCalc1PeriodOrFreq)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.Label13)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.lblCalc1DiodeRequired)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.Label16)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.Label14)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.Label17)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.Label15)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.txtCalc1DCOrTS)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.txtCalc1SpaceOrDCycle)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.txtCalc1MarkOrPeriod)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.txtCalc1PeriodOrFreq)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.txtCalc1C1)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.cboCalc1TS)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.cboCalc1FreqOrTorTM)
        Me.pnlCalc1AstCompVals.Controls.Add(Me.lblCalc1Percentsign)
        Me.pnlCalc1AstCompVals.Location = New System.Drawing.Point(188, 97)
        Me.pnlCalc1AstCompVals.Name = "pnlCalc1AstCompVals"
        Me.pnlCalc1AstCompVals.Size = New System.Drawing.Size(279, 404)
        Me.pnlCalc1AstCompVals.TabIndex = 6
        Me.pnlCalc1AstCompVals.Visible = False
        '
        'lblCalc1Warning
        '
        Me.lblCalc1Warning.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1Warning.ForeColor = System.Drawing.Color.Red
        Me.lblCalc1Warning.Location = New System.Drawing.Point(1, 347)
        Me.lblCalc1Warning.Name = "lblCalc1Warning"
        Me.lblCalc1Warning.Size = New System.Drawing.Size(274, 57)
        Me.lblCalc1Warning.TabIndex = 15
        '
        'optCalcFromMarkSpace
        '
        Me.optCalcFromMarkSpace.AutoSize = True
        Me.optCalcFromMarkSpace.Location = New System.Drawing.Point(6, 40)
        Me.optCalcFromMarkSpace.Name = "optCalcFromMarkSpace"
        Me.optCalcFromMarkSpace.Size = New System.Drawing.Size(191, 18)
        Me.optCalcFromMarkSpace.TabIndex = 2
        Me.optCalcFromMarkSpace.Text = "Calculate from Mark / Space Times"
        Me.optCalcFromMarkSpace.UseVisualStyleBackColor = True
        '
        'optCalcFromPeriod
        '
        Me.optCalcFromPeriod.AutoSize = True
        Me.optCalcFromPeriod.Location = New System.Drawing.Point(6, 21)
        Me.optCalcFromPeriod.Name = "optCalcFromPeriod"
        Me.optCalcFromPeriod.Size = New System.Drawing.Size(192, 18)
        Me.optCalcFromPeriod.TabIndex = 1
        Me.optCalcFromPeriod.Text = "Calculate from Period && Duty Cycle"
        Me.optCalcFromPeriod.UseVisualStyleBackColor = True
        '
        'optCalcFromFreq
        '
        Me.optCalcFromFreq.AutoSize = True
        Me.optCalcFromFreq.Checked = True
        Me.optCalcFromFreq.Location = New System.Drawing.Point(6, 2)
        Me.optCalcFromFreq.Name = "optCalcFromFreq"
        Me.optCalcFromFreq.Size = New System.Drawing.Size(214, 18)
        Me.optCalcFromFreq.TabIndex = 0
        Me.optCalcFromFreq.TabStop = True
        Me.optCalcFromFreq.Text = "Calculate from Frequency && Duty Cycle"
        Me.optCalcFromFreq.UseVisualStyleBackColor = True
        '
        'txtCalc1FreqOrTorTM
        '
        Me.txtCalc1FreqOrTorTM.AcceptsReturn = True
        Me.txtCalc1FreqOrTorTM.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc1FreqOrTorTM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1FreqOrTorTM.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1FreqOrTorTM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1FreqOrTorTM.Location = New System.Drawing.Point(76, 64)
        Me.txtCalc1FreqOrTorTM.MaxLength = 0
        Me.txtCalc1FreqOrTorTM.Name = "txtCalc1FreqOrTorTM"
        Me.txtCalc1FreqOrTorTM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1FreqOrTorTM.Size = New System.Drawing.Size(97, 20)
        Me.txtCalc1FreqOrTorTM.TabIndex = 3
        '
        'lblCalc1FreqOrTOrTM
        '
        Me.lblCalc1FreqOrTOrTM.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc1FreqOrTOrTM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc1FreqOrTOrTM.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1FreqOrTOrTM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc1FreqOrTOrTM.Location = New System.Drawing.Point(3, 67)
        Me.lblCalc1FreqOrTOrTM.Name = "lblCalc1FreqOrTOrTM"
        Me.lblCalc1FreqOrTOrTM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc1FreqOrTOrTM.Size = New System.Drawing.Size(75, 17)
        Me.lblCalc1FreqOrTOrTM.TabIndex = 9
        Me.lblCalc1FreqOrTOrTM.Text = "Freq / T / TM:"
        '
        'txtCalc1R2Pref
        '
        Me.txtCalc1R2Pref.AcceptsReturn = True
        Me.txtCalc1R2Pref.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc1R2Pref.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1R2Pref.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1R2Pref.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1R2Pref.Location = New System.Drawing.Point(110, 298)
        Me.txtCalc1R2Pref.MaxLength = 0
        Me.txtCalc1R2Pref.Name = "txtCalc1R2Pref"
        Me.txtCalc1R2Pref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1R2Pref.Size = New System.Drawing.Size(159, 20)
        Me.txtCalc1R2Pref.TabIndex = 13
        Me.txtCalc1R2Pref.TabStop = False
        '
        'txtCalc1R1Pref
        '
        Me.txtCalc1R1Pref.AcceptsReturn = True
        Me.txtCalc1R1Pref.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc1R1Pref.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1R1Pref.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1R1Pref.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1R1Pref.Location = New System.Drawing.Point(110, 246)
        Me.txtCalc1R1Pref.MaxLength = 0
        Me.txtCalc1R1Pref.Name = "txtCalc1R1Pref"
        Me.txtCalc1R1Pref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1R1Pref.Size = New System.Drawing.Size(159, 20)
        Me.txtCalc1R1Pref.TabIndex = 13
        Me.txtCalc1R1Pref.TabStop = False
        '
        'txtCalc1R2
        '
        Me.txtCalc1R2.AcceptsReturn = True
        Me.txtCalc1R2.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc1R2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1R2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1R2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1R2.Location = New System.Drawing.Point(76, 272)
        Me.txtCalc1R2.MaxLength = 0
        Me.txtCalc1R2.Name = "txtCalc1R2"
        Me.txtCalc1R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1R2.Size = New System.Drawing.Size(193, 20)
        Me.txtCalc1R2.TabIndex = 13
        Me.txtCalc1R2.TabStop = False
        '
        'txtCalc1R1
        '
        Me.txtCalc1R1.AcceptsReturn = True
        Me.txtCalc1R1.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc1R1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1R1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1R1.Location = New System.Drawing.Point(76, 220)
        Me.txtCalc1R1.MaxLength = 0
        Me.txtCalc1R1.Name = "txtCalc1R1"
        Me.txtCalc1R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1R1.Size = New System.Drawing.Size(193, 20)
        Me.txtCalc1R1.TabIndex = 13
        Me.txtCalc1R1.TabStop = False
        '
        'lblCalc1DCOrTS
        '
        Me.lblCalc1DCOrTS.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc1DCOrTS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc1DCOrTS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1DCOrTS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc1DCOrTS.Location = New System.Drawing.Point(3, 93)
        Me.lblCalc1DCOrTS.Name = "lblCalc1DCOrTS"
        Me.lblCalc1DCOrTS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc1DCOrTS.Size = New System.Drawing.Size(65, 17)
        Me.lblCalc1DCOrTS.TabIndex = 12
        Me.lblCalc1DCOrTS.Text = "DC / TS:"
        '
        'lblCalc1SpaceOrDCycle
        '
        Me.lblCalc1SpaceOrDCycle.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc1SpaceOrDCycle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc1SpaceOrDCycle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1SpaceOrDCycle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc1SpaceOrDCycle.Location = New System.Drawing.Point(1, 171)
        Me.lblCalc1SpaceOrDCycle.Name = "lblCalc1SpaceOrDCycle"
        Me.lblCalc1SpaceOrDCycle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc1SpaceOrDCycle.Size = New System.Drawing.Size(72, 17)
        Me.lblCalc1SpaceOrDCycle.TabIndex = 12
        Me.lblCalc1SpaceOrDCycle.Text = "Space ="
        '
        'lblCalc1MarkOrPeriod
        '
        Me.lblCalc1MarkOrPeriod.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc1MarkOrPeriod.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc1MarkOrPeriod.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1MarkOrPeriod.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc1MarkOrPeriod.Location = New System.Drawing.Point(1, 145)
        Me.lblCalc1MarkOrPeriod.Name = "lblCalc1MarkOrPeriod"
        Me.lblCalc1MarkOrPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc1MarkOrPeriod.Size = New System.Drawing.Size(65, 17)
        Me.lblCalc1MarkOrPeriod.TabIndex = 12
        Me.lblCalc1MarkOrPeriod.Text = "Mark ="
        '
        'lblCalc1PeriodOrFreq
        '
        Me.lblCalc1PeriodOrFreq.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc1PeriodOrFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc1PeriodOrFreq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1PeriodOrFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc1PeriodOrFreq.Location = New System.Drawing.Point(1, 119)
        Me.lblCalc1PeriodOrFreq.Name = "lblCalc1PeriodOrFreq"
        Me.lblCalc1PeriodOrFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc1PeriodOrFreq.Size = New System.Drawing.Size(73, 17)
        Me.lblCalc1PeriodOrFreq.TabIndex = 12
        Me.lblCalc1PeriodOrFreq.Text = "Period (T) ="
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(1, 197)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(65, 17)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "C1 ="
        '
        'lblCalc1DiodeRequired
        '
        Me.lblCalc1DiodeRequired.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc1DiodeRequired.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc1DiodeRequired.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1DiodeRequired.ForeColor = System.Drawing.Color.Red
        Me.lblCalc1DiodeRequired.Location = New System.Drawing.Point(1, 327)
        Me.lblCalc1DiodeRequired.Name = "lblCalc1DiodeRequired"
        Me.lblCalc1DiodeRequired.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc1DiodeRequired.Size = New System.Drawing.Size(274, 17)
        Me.lblCalc1DiodeRequired.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(1, 301)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(111, 17)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "R2 Preferred Value ="
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(1, 249)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(111, 17)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "R1 Preferred Value ="
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(1, 275)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(65, 17)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "R2 ="
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(1, 223)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(65, 17)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "R1 ="
        '
        'txtCalc1DCOrTS
        '
        Me.txtCalc1DCOrTS.AcceptsReturn = True
        Me.txtCalc1DCOrTS.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc1DCOrTS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1DCOrTS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1DCOrTS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1DCOrTS.Location = New System.Drawing.Point(76, 90)
        Me.txtCalc1DCOrTS.MaxLength = 0
        Me.txtCalc1DCOrTS.Name = "txtCalc1DCOrTS"
        Me.txtCalc1DCOrTS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1DCOrTS.Size = New System.Drawing.Size(97, 20)
        Me.txtCalc1DCOrTS.TabIndex = 5
        '
        'txtCalc1SpaceOrDCycle
        '
        Me.txtCalc1SpaceOrDCycle.AcceptsReturn = True
        Me.txtCalc1SpaceOrDCycle.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc1SpaceOrDCycle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1SpaceOrDCycle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1SpaceOrDCycle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1SpaceOrDCycle.Location = New System.Drawing.Point(76, 168)
        Me.txtCalc1SpaceOrDCycle.MaxLength = 0
        Me.txtCalc1SpaceOrDCycle.Name = "txtCalc1SpaceOrDCycle"
        Me.txtCalc1SpaceOrDCycle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1SpaceOrDCycle.Size = New System.Drawing.Size(193, 20)
        Me.txtCalc1SpaceOrDCycle.TabIndex = 7
        '
        'txtCalc1MarkOrPeriod
        '
        Me.txtCalc1MarkOrPeriod.AcceptsReturn = True
        Me.txtCalc1MarkOrPeriod.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc1MarkOrPeriod.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1MarkOrPeriod.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1MarkOrPeriod.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1MarkOrPeriod.Location = New System.Drawing.Point(76, 142)
        Me.txtCalc1MarkOrPeriod.MaxLength = 0
        Me.txtCalc1MarkOrPeriod.Name = "txtCalc1MarkOrPeriod"
        Me.txtCalc1MarkOrPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1MarkOrPeriod.Size = New System.Drawing.Size(193, 20)
        Me.txtCalc1MarkOrPeriod.TabIndex = 7
        '
        'txtCalc1PeriodOrFreq
        '
        Me.txtCalc1PeriodOrFreq.AcceptsReturn = True
        Me.txtCalc1PeriodOrFreq.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc1PeriodOrFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1PeriodOrFreq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1PeriodOrFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1PeriodOrFreq.Location = New System.Drawing.Point(76, 116)
        Me.txtCalc1PeriodOrFreq.MaxLength = 0
        Me.txtCalc1PeriodOrFreq.Name = "txtCalc1PeriodOrFreq"
        Me.txtCalc1PeriodOrFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1PeriodOrFreq.Size = New System.Drawing.Size(193, 20)
        Me.txtCalc1PeriodOrFreq.TabIndex = 7
        '
        'txtCalc1C1
        '
        Me.txtCalc1C1.AcceptsReturn = True
        Me.txtCalc1C1.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc1C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc1C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc1C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc1C1.Location = New System.Drawing.Point(76, 194)
        Me.txtCalc1C1.MaxLength = 0
        Me.txtCalc1C1.Name = "txtCalc1C1"
        Me.txtCalc1C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc1C1.Size = New System.Drawing.Size(193, 20)
        Me.txtCalc1C1.TabIndex = 7
        '
        'cboCalc1TS
        '
        Me.cboCalc1TS.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalc1TS.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalc1TS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalc1TS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalc1TS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalc1TS.Items.AddRange(New Object() {"Seconds", "Milliseconds", "Microseconds"})
        Me.cboCalc1TS.Location = New System.Drawing.Point(179, 90)
        Me.cboCalc1TS.Name = "cboCalc1TS"
        Me.cboCalc1TS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalc1TS.Size = New System.Drawing.Size(92, 22)
        Me.cboCalc1TS.TabIndex = 6
        '
        'cboCalc1FreqOrTorTM
        '
        Me.cboCalc1FreqOrTorTM.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalc1FreqOrTorTM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalc1FreqOrTorTM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalc1FreqOrTorTM.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalc1FreqOrTorTM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalc1FreqOrTorTM.Items.AddRange(New Object() {"Seconds", "Milliseconds", "Microseconds"})
        Me.cboCalc1FreqOrTorTM.Location = New System.Drawing.Point(179, 64)
        Me.cboCalc1FreqOrTorTM.Name = "cboCalc1FreqOrTorTM"
        Me.cboCalc1FreqOrTorTM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalc1FreqOrTorTM.Size = New System.Drawing.Size(92, 22)
        Me.cboCalc1FreqOrTorTM.TabIndex = 4
        '
        'lblCalc1Percentsign
        '
        Me.lblCalc1Percentsign.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc1Percentsign.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc1Percentsign.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc1Percentsign.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc1Percentsign.Location = New System.Drawing.Point(128, 93)
        Me.lblCalc1Percentsign.Name = "lblCalc1Percentsign"
        Me.lblCalc1Percentsign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc1Percentsign.Size = New System.Drawing.Size(21, 17)
        Me.lblCalc1Percentsign.TabIndex = 2
        Me.lblCalc1Percentsign.Text = "%"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.optCalcComponents)
        Me.GroupBox1.Controls.Add(Me.optCalcFreq)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(166, 59)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Variables to Calculate"
        '
        'optCalcComponents
        '
        Me.optCalcComponents.BackColor = System.Drawing.SystemColors.Control
        Me.optCalcComponents.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCalcComponents.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCalcComponents.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCalcComponents.Location = New System.Drawing.Point(6, 36)
        Me.optCalcComponents.Name = "optCalcComponents"
        Me.optCalcComponents.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCalcComponents.Size = New System.Drawing.Size(134, 17)
        Me.optCalcComponents.TabIndex = 1
        Me.optCalcComponents.Text = "Component Values"
        Me.optCalcComponents.UseVisualStyleBackColor = False
        '
        'optCalcFreq
        '
        Me.optCalcFreq.BackColor = System.Drawing.SystemColors.Control
        Me.optCalcFreq.Checked = True
        Me.optCalcFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCalcFreq.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCalcFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCalcFreq.Location = New System.Drawing.Point(6, 13)
        Me.optCalcFreq.Name = "optCalcFreq"
        Me.optCalcFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCalcFreq.Size = New System.Drawing.Size(155, 17)
        Me.optCalcFreq.TabIndex = 0
        Me.optCalcFreq.TabStop = True
        Me.optCalcFreq.Text = "Frequency / Period"
        Me.optCalcFreq.UseVisualStyleBackColor = False
        '
        'pnlCalc3MonCompVals
        '
        Me.pnlCalc3MonCompVals.Controls.Add(Me.lblCalc3Warning)
        Me.pnlCalc3MonCompVals.Controls.Add(Me.txtCalc3Period)
        Me.pnlCalc3MonCompVals.Controls.Add(Me.lblCalc3Period)
        Me.pnlCalc3MonCompVals.Controls.Add(Me.txtCalc3R1Pref)
        Me.pnlCalc3MonCompVals.Controls.Add(Me.txtCalc3R1)
        Me.pnlCalc3MonCompVals.Controls.Add(Me.lblCalc3C1)
        Me.pnlCalc3MonCompVals.Controls.Add(Me.lblCalc3R1Pref)
        Me.pnlCalc3MonCompVals.Controls.Add(Me.lblCalc3R1)
        Me.pnlCalc3MonCompVals.Controls.Add(Me.txtCalc3C1)
        Me.pnlCalc3MonCompVals.Controls.Add(Me.cboCalc3Period)
        Me.pnlCalc3MonCompVals.Location = New System.Drawing.Point(11, 127)
        Me.pnlCalc3MonCompVals.Name = "pnlCalc3MonCompVals"
        Me.pnlCalc3MonCompVals.Size = New System.Drawing.Size(279, 143)
        Me.pnlCalc3MonCompVals.TabIndex = 19
        Me.pnlCalc3MonCompVals.Visible = False
        '
        'lblCalc3Warning
        '
        Me.lblCalc3Warning.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc3Warning.ForeColor = System.Drawing.Color.Red
        Me.lblCalc3Warning.Location = New System.Drawing.Point(3, 106)
        Me.lblCalc3Warning.Name = "lblCalc3Warning"
        Me.lblCalc3Warning.Size = New System.Drawing.Size(263, 32)
        Me.lblCalc3Warning.TabIndex = 16
        Me.lblCalc3Warning.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtCalc3R1Pref
        '
        Me.txtCalc3R1Pref.AcceptsReturn = True
        Me.txtCalc3R1Pref.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc3R1Pref.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc3R1Pref.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc3R1Pref.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc3R1Pref.Location = New System.Drawing.Point(115, 81)
        Me.txtCalc3R1Pref.MaxLength = 0
        Me.txtCalc3R1Pref.Name = "txtCalc3R1Pref"
        Me.txtCalc3R1Pref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc3R1Pref.Size = New System.Drawing.Size(159, 20)
        Me.txtCalc3R1Pref.TabIndex = 13
        Me.txtCalc3R1Pref.TabStop = False
        '
        'lblCalc3R1Pref
        '
        Me.lblCalc3R1Pref.BackColor = System.Drawing.SystemColors.Control
        Me.lblCalc3R1Pref.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCalc3R1Pref.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalc3R1Pref.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalc3R1Pref.Location = New System.Drawing.Point(3, 84)
        Me.lblCalc3R1Pref.Name = "lblCalc3R1Pref"
        Me.lblCalc3R1Pref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalc3R1Pref.Size = New System.Drawing.Size(111, 17)
        Me.lblCalc3R1Pref.TabIndex = 14
        Me.lblCalc3R1Pref.Text = "R1 Preferred Value ="
        '
        'pnlCalc4MonPeriod
        '
        Me.pnlCalc4MonPeriod.Controls.Add(Me.txtCalc4C1)
        Me.pnlCalc4MonPeriod.Controls.Add(Me.Label2)
        Me.pnlCalc4MonPeriod.Controls.Add(Me.txtCalc4Period)
        Me.pnlCalc4MonPeriod.Controls.Add(Me.Label3)
        Me.pnlCalc4MonPeriod.Controls.Add(Me.Label5)
        Me.pnlCalc4MonPeriod.Controls.Add(Me.txtCalc4R1)
        Me.pnlCalc4MonPeriod.Controls.Add(Me.cboCalc4R1)
        Me.pnlCalc4MonPeriod.Controls.Add(Me.cboCalc4C1)
        Me.pnlCalc4MonPeriod.Location = New System.Drawing.Point(11, 239)
        Me.pnlCalc4MonPeriod.Name = "pnlCalc4MonPeriod"
        Me.pnlCalc4MonPeriod.Size = New System.Drawing.Size(279, 80)
        Me.pnlCalc4MonPeriod.TabIndex = 20
        Me.pnlCalc4MonPeriod.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(2, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(75, 17)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Enter C1:"
        '
        'txtCalc4Period
        '
        Me.txtCalc4Period.AcceptsReturn = True
        Me.txtCalc4Period.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc4Period.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc4Period.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc4Period.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc4Period.Location = New System.Drawing.Point(73, 55)
        Me.txtCalc4Period.MaxLength = 0
        Me.txtCalc4Period.Name = "txtCalc4Period"
        Me.txtCalc4Period.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc4Period.Size = New System.Drawing.Size(201, 20)
        Me.txtCalc4Period.TabIndex = 13
        Me.txtCalc4Period.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(2, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(65, 17)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Enter R1:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(3, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(65, 17)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Period (T) ="
        '
        'pnlCalc2AstFreq
        '
        Me.pnlCalc2AstFreq.Controls.Add(Me.chkCalc2DiodeFitted)
        Me.pnlCalc2AstFreq.Controls.Add(Me.txtCalc2C1)
        Me.pnlCalc2AstFreq.Controls.Add(Me.Label1)
        Me.pnlCalc2AstFreq.Controls.Add(Me.txtCalc2Frequency)
        Me.pnlCalc2AstFreq.Controls.Add(Me.txtCalc2DutyCycle)
        Me.pnlCalc2AstFreq.Controls.Add(Me.txtCalc2Space)
        Me.pnlCalc2AstFreq.Controls.Add(Me.Label10)
        Me.pnlCalc2AstFreq.Controls.Add(Me.txtCalc2Mark)
        Me.pnlCalc2AstFreq.Controls.Add(Me.Label9)
        Me.pnlCalc2AstFreq.Controls.Add(Me.txtCalc2Period)
        Me.pnlCalc2AstFreq.Controls.Add(Me.Label8)
        Me.pnlCalc2AstFreq.Controls.Add(Me.Label12)
        Me.pnlCalc2AstFreq.Controls.Add(Me.Label11)
        Me.pnlCalc2AstFreq.Controls.Add(Me.Label6)
        Me.pnlCalc2AstFreq.Controls.Add(Me.Label4)
        Me.pnlCalc2AstFreq.Controls.Add(Me.Label7)
        Me.pnlCalc2AstFreq.Controls.Add(Me.txtCalc2R2)
        Me.pnlCalc2AstFreq.Controls.Add(Me.cboCalc2R2)
        Me.pnlCalc2AstFreq.Controls.Add(Me.txtCalc2R1)
        Me.pnlCalc2AstFreq.Controls.Add(Me.cboCalc2R1)
        Me.pnlCalc2AstFreq.Controls.Add(Me.cboCalc2C1)
        Me.pnlCalc2AstFreq.Location = New System.Drawing.Point(5, 153)
        Me.pnlCalc2AstFreq.Name = "pnlCalc2AstFreq"
        Me.pnlCalc2AstFreq.Size = New System.Drawing.Size(279, 236)
        Me.pnlCalc2AstFreq.TabIndex = 21
        Me.pnlCalc2AstFreq.Visible = False
        '
        'chkCalc2DiodeFitted
        '
        Me.chkCalc2DiodeFitted.AutoSize = True
        Me.chkCalc2DiodeFitted.Location = New System.Drawing.Point(130, 83)
        Me.chkCalc2DiodeFitted.Name = "chkCalc2DiodeFitted"
        Me.chkCalc2DiodeFitted.Size = New System.Drawing.Size(15, 14)
        Me.chkCalc2DiodeFitted.TabIndex = 15
        Me.chkCalc2DiodeFitted.UseVisualStyleBackColor = True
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
        Me.Label1.Size = New System.Drawing.Size(75, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Enter C1:"
        '
        'txtCalc2Frequency
        '
        Me.txtCalc2Frequency.AcceptsReturn = True
        Me.txtCalc2Frequency.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc2Frequency.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2Frequency.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2Frequency.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2Frequency.Location = New System.Drawing.Point(73, 184)
        Me.txtCalc2Frequency.MaxLength = 0
        Me.txtCalc2Frequency.Name = "txtCalc2Frequency"
        Me.txtCalc2Frequency.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2Frequency.Size = New System.Drawing.Size(201, 20)
        Me.txtCalc2Frequency.TabIndex = 13
        Me.txtCalc2Frequency.TabStop = False
        '
        'txtCalc2DutyCycle
        '
        Me.txtCalc2DutyCycle.AcceptsReturn = True
        Me.txtCalc2DutyCycle.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc2DutyCycle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2DutyCycle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2DutyCycle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2DutyCycle.Location = New System.Drawing.Point(73, 210)
        Me.txtCalc2DutyCycle.MaxLength = 0
        Me.txtCalc2DutyCycle.Name = "txtCalc2DutyCycle"
        Me.txtCalc2DutyCycle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2DutyCycle.Size = New System.Drawing.Size(51, 20)
        Me.txtCalc2DutyCycle.TabIndex = 13
        Me.txtCalc2DutyCycle.TabStop = False
        '
        'txtCalc2Space
        '
        Me.txtCalc2Space.AcceptsReturn = True
        Me.txtCalc2Space.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc2Space.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2Space.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2Space.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2Space.Location = New System.Drawing.Point(73, 132)
        Me.txtCalc2Space.MaxLength = 0
        Me.txtCalc2Space.Name = "txtCalc2Space"
        Me.txtCalc2Space.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2Space.Size = New System.Drawing.Size(201, 20)
        Me.txtCalc2Space.TabIndex = 13
        Me.txtCalc2Space.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(2, 187)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(73, 17)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Frequency ="
        '
        'txtCalc2Mark
        '
        Me.txtCalc2Mark.AcceptsReturn = True
        Me.txtCalc2Mark.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc2Mark.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2Mark.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2Mark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2Mark.Location = New System.Drawing.Point(73, 106)
        Me.txtCalc2Mark.MaxLength = 0
        Me.txtCalc2Mark.Name = "txtCalc2Mark"
        Me.txtCalc2Mark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2Mark.Size = New System.Drawing.Size(201, 20)
        Me.txtCalc2Mark.TabIndex = 13
        Me.txtCalc2Mark.TabStop = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(2, 213)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(73, 17)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Duty Cycle ="
        '
        'txtCalc2Period
        '
        Me.txtCalc2Period.AcceptsReturn = True
        Me.txtCalc2Period.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalc2Period.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2Period.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2Period.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2Period.Location = New System.Drawing.Point(73, 158)
        Me.txtCalc2Period.MaxLength = 0
        Me.txtCalc2Period.Name = "txtCalc2Period"
        Me.txtCalc2Period.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2Period.Size = New System.Drawing.Size(201, 20)
        Me.txtCalc2Period.TabIndex = 13
        Me.txtCalc2Period.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(2, 135)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(63, 17)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Space ="
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(3, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(121, 17)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Tick if diode (D1) fitted:"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(2, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(65, 17)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Enter R2:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(2, 161)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(65, 17)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Period (T) ="
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(2, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(65, 17)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Enter R1:"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(2, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(65, 17)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Mark ="
        '
        'txtCalc2R2
        '
        Me.txtCalc2R2.AcceptsReturn = True
        Me.txtCalc2R2.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalc2R2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalc2R2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalc2R2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalc2R2.Location = New System.Drawing.Point(73, 55)
        Me.txtCalc2R2.MaxLength = 0
        Me.txtCalc2R2.Name = "txtCalc2R2"
        Me.txtCalc2R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalc2R2.Size = New System.Drawing.Size(97, 20)
        Me.txtCalc2R2.TabIndex = 4
        '
        'cboCalc2R2
        '
        Me.cboCalc2R2.BackColor = System.Drawing.SystemColors.Window
        Me.cboCalc2R2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCalc2R2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCalc2R2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalc2R2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCalc2R2.Items.AddRange(New Object() {"Megohms", "Kilohms", "Ohms", "Milliohms"})
        Me.cboCalc2R2.Location = New System.Drawing.Point(176, 55)
        Me.cboCalc2R2.Name = "cboCalc2R2"
        Me.cboCalc2R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCalc2R2.Size = New System.Drawing.Size(97, 22)
        Me.cboCalc2R2.TabIndex = 5
        '
        'fcls555Calc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(516, 521)
        Me.Controls.Add(Me.pnlCalc1AstCompVals)
        Me.Controls.Add(Me.pnlCalc2AstFreq)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.fraTimerMode)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.pnlCalc4MonPeriod)
        Me.Controls.Add(Me.pnlCalc3MonCompVals)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.Name = "fcls555Calc"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "555 Timer Calculator"
        Me.fraTimerMode.ResumeLayout(False)
        Me.fraInfo.ResumeLayout(False)
        Me.fraInfo.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCalc1AstCompVals.ResumeLayout(False)
        Me.pnlCalc1AstCompVals.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlCalc3MonCompVals.ResumeLayout(False)
        Me.pnlCalc3MonCompVals.PerformLayout()
        Me.pnlCalc4MonPeriod.ResumeLayout(False)
        Me.pnlCalc4MonPeriod.PerformLayout()
        Me.pnlCalc2AstFreq.ResumeLayout(False)
        Me.pnlCalc2AstFreq.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
