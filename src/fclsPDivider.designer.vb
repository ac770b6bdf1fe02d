Partial Class fclsPDivider
    Inherits fclsChildBase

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsPDivider))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.txtValue1 = New System.Windows.Forms.TextBox()
        Me.txtValue3 = New System.Windows.Forms.TextBox()
        Me.txtValue2 = New System.Windows.Forms.TextBox()
        Me.fraSelectCalculation = New System.Windows.Forms.GroupBox()
        Me.optCalculateR1 = New System.Windows.Forms.RadioButton()
        Me.optCalculateR = New System.Windows.Forms.RadioButton()
        Me.optCalculateV2 = New System.Windows.Forms.RadioButton()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.txtPreferred1 = New System.Windows.Forms.TextBox()
        Me.txtPreferred2 = New System.Windows.Forms.TextBox()
        Me.fraInfo = New System.Windows.Forms.GroupBox()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.lblInfo2 = New System.Windows.Forms.Label()
        Me.lblInfo1 = New System.Windows.Forms.Label()
        Me.txtResult2 = New System.Windows.Forms.TextBox()
        Me.txtResult1 = New System.Windows.Forms.TextBox()
        Me.cboValue3 = New System.Windows.Forms.ComboBox()
        Me.cboValue2 = New System.Windows.Forms.ComboBox()
        Me.cboValue1 = New System.Windows.Forms.ComboBox()
        Me.lblResult2 = New System.Windows.Forms.Label()
        Me.lblResult1 = New System.Windows.Forms.Label()
        Me.lblFormula = New System.Windows.Forms.Label()
        Me.lblEnterVal3 = New System.Windows.Forms.Label()
        Me.lblEnterVal2 = New System.Windows.Forms.Label()
        Me.lblEnterVal1 = New System.Windows.Forms.Label()
        Me.lblPreferred1 = New System.Windows.Forms.Label()
        Me.lblPreferred2 = New System.Windows.Forms.Label()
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
        'txtValue1
        '
        Me.txtValue1.AcceptsReturn = True
        Me.txtValue1.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue1.Location = New System.Drawing.Point(88, 124)
        Me.txtValue1.MaxLength = 0
        Me.txtValue1.Name = "txtValue1"
        Me.txtValue1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue1.Size = New System.Drawing.Size(97, 20)
        Me.txtValue1.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtValue1, "Enter value and select units")
        '
        'txtValue3
        '
        Me.txtValue3.AcceptsReturn = True
        Me.txtValue3.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue3.Location = New System.Drawing.Point(88, 176)
        Me.txtValue3.MaxLength = 0
        Me.txtValue3.Name = "txtValue3"
        Me.txtValue3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue3.Size = New System.Drawing.Size(97, 20)
        Me.txtValue3.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.txtValue3, "Enter value and select units")
        '
        'txtValue2
        '
        Me.txtValue2.AcceptsReturn = True
        Me.txtValue2.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue2.Location = New System.Drawing.Point(88, 150)
        Me.txtValue2.MaxLength = 0
        Me.txtValue2.Name = "txtValue2"
        Me.txtValue2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue2.Size = New System.Drawing.Size(97, 20)
        Me.txtValue2.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txtValue2, "Enter value and select units")
        '
        'fraSelectCalculation
        '
        Me.fraSelectCalculation.BackColor = System.Drawing.SystemColors.Control
        Me.fraSelectCalculation.Controls.Add(Me.optCalculateR1)
        Me.fraSelectCalculation.Controls.Add(Me.optCalculateR)
        Me.fraSelectCalculation.Controls.Add(Me.optCalculateV2)
        Me.fraSelectCalculation.Location = New System.Drawing.Point(8, 8)
        Me.fraSelectCalculation.Name = "fraSelectCalculation"
        Me.fraSelectCalculation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSelectCalculation.Size = New System.Drawing.Size(166, 89)
        Me.fraSelectCalculation.TabIndex = 0
        Me.fraSelectCalculation.TabStop = False
        Me.fraSelectCalculation.Text = "Select Variable to Calculate"
        Me.ToolTip1.SetToolTip(Me.fraSelectCalculation, "Select variable to calculate")
        '
        'optCalculateR1
        '
        Me.optCalculateR1.AutoSize = True
        Me.optCalculateR1.BackColor = System.Drawing.SystemColors.Control
        Me.optCalculateR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCalculateR1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCalculateR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCalculateR1.Location = New System.Drawing.Point(6, 66)
        Me.optCalculateR1.Name = "optCalculateR1"
        Me.optCalculateR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCalculateR1.Size = New System.Drawing.Size(137, 18)
        Me.optCalculateR1.TabIndex = 25
        Me.optCalculateR1.TabStop = True
        Me.optCalculateR1.Text = "R1 from V1, V2 and R2"
        Me.optCalculateR1.UseVisualStyleBackColor = False
        '
        'optCalculateR
        '
        Me.optCalculateR.AutoSize = True
        Me.optCalculateR.BackColor = System.Drawing.SystemColors.Control
        Me.optCalculateR.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCalculateR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCalculateR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCalculateR.Location = New System.Drawing.Point(6, 42)
        Me.optCalculateR.Name = "optCalculateR"
        Me.optCalculateR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCalculateR.Size = New System.Drawing.Size(144, 18)
        Me.optCalculateR.TabIndex = 12
        Me.optCalculateR.TabStop = True
        Me.optCalculateR.Text = "Resistor Values (R1, R2)"
        Me.optCalculateR.UseVisualStyleBackColor = False
        '
        'optCalculateV2
        '
        Me.optCalculateV2.AutoSize = True
        Me.optCalculateV2.BackColor = System.Drawing.SystemColors.Control
        Me.optCalculateV2.Checked = True
        Me.optCalculateV2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCalculateV2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCalculateV2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCalculateV2.Location = New System.Drawing.Point(6, 18)
        Me.optCalculateV2.Name = "optCalculateV2"
        Me.optCalculateV2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCalculateV2.Size = New System.Drawing.Size(106, 18)
        Me.optCalculateV2.TabIndex = 5
        Me.optCalculateV2.TabStop = True
        Me.optCalculateV2.Text = "Voltage Out (V2)"
        Me.optCalculateV2.UseVisualStyleBackColor = False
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
        'txtPreferred1
        '
        Me.txtPreferred1.AcceptsReturn = True
        Me.txtPreferred1.BackColor = System.Drawing.SystemColors.Control
        Me.txtPreferred1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPreferred1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreferred1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPreferred1.Location = New System.Drawing.Point(131, 228)
        Me.txtPreferred1.MaxLength = 0
        Me.txtPreferred1.Name = "txtPreferred1"
        Me.txtPreferred1.ReadOnly = True
        Me.txtPreferred1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPreferred1.Size = New System.Drawing.Size(158, 20)
        Me.txtPreferred1.TabIndex = 19
        Me.txtPreferred1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtPreferred1, "Nearest preferred resistor value available")
        '
        'txtPreferred2
        '
        Me.txtPreferred2.AcceptsReturn = True
        Me.txtPreferred2.BackColor = System.Drawing.SystemColors.Control
        Me.txtPreferred2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPreferred2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreferred2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPreferred2.Location = New System.Drawing.Point(131, 280)
        Me.txtPreferred2.MaxLength = 0
        Me.txtPreferred2.Name = "txtPreferred2"
        Me.txtPreferred2.ReadOnly = True
        Me.txtPreferred2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPreferred2.Size = New System.Drawing.Size(158, 20)
        Me.txtPreferred2.TabIndex = 19
        Me.txtPreferred2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtPreferred2, "Nearest preferred resistor value available")
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.Picture1)
        Me.fraInfo.Controls.Add(Me.lblInfo2)
        Me.fraInfo.Controls.Add(Me.lblInfo1)
        Me.fraInfo.Location = New System.Drawing.Point(312, 8)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(153, 292)
        Me.fraInfo.TabIndex = 21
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
        Me.Picture1.Location = New System.Drawing.Point(16, 18)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(121, 105)
        Me.Picture1.TabIndex = 22
        Me.Picture1.TabStop = False
        '
        'lblInfo2
        '
        Me.lblInfo2.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo2.Location = New System.Drawing.Point(8, 190)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo2.Size = New System.Drawing.Size(137, 100)
        Me.lblInfo2.TabIndex = 24
        Me.lblInfo2.Text = "Note that if R1 = R2 then V2 = V1 / 2. Normally choose R1 + R2 = 10k to 100k Ohms" & _
    ". Lower values will increase power dissipation through the divider."
        '
        'lblInfo1
        '
        Me.lblInfo1.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo1.Location = New System.Drawing.Point(8, 128)
        Me.lblInfo1.Name = "lblInfo1"
        Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo1.Size = New System.Drawing.Size(137, 57)
        Me.lblInfo1.TabIndex = 23
        Me.lblInfo1.Text = "The diagram above shows a potential divider with notation as used in the calculato" & _
    "r on the left."
        '
        'txtResult2
        '
        Me.txtResult2.AcceptsReturn = True
        Me.txtResult2.BackColor = System.Drawing.SystemColors.Control
        Me.txtResult2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult2.Location = New System.Drawing.Point(131, 254)
        Me.txtResult2.MaxLength = 0
        Me.txtResult2.Name = "txtResult2"
        Me.txtResult2.ReadOnly = True
        Me.txtResult2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult2.Size = New System.Drawing.Size(158, 20)
        Me.txtResult2.TabIndex = 19
        Me.txtResult2.TabStop = False
        '
        'txtResult1
        '
        Me.txtResult1.AcceptsReturn = True
        Me.txtResult1.BackColor = System.Drawing.SystemColors.Control
        Me.txtResult1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResult1.Location = New System.Drawing.Point(131, 202)
        Me.txtResult1.MaxLength = 0
        Me.txtResult1.Name = "txtResult1"
        Me.txtResult1.ReadOnly = True
        Me.txtResult1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult1.Size = New System.Drawing.Size(158, 20)
        Me.txtResult1.TabIndex = 18
        Me.txtResult1.TabStop = False
        '
        'cboValue3
        '
        Me.cboValue3.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboValue3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue3.Location = New System.Drawing.Point(192, 176)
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
        Me.cboValue2.Location = New System.Drawing.Point(192, 150)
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
        Me.cboValue1.Items.AddRange(New Object() {"Volts", "Millivolts", "Microvolts"})
        Me.cboValue1.Location = New System.Drawing.Point(192, 124)
        Me.cboValue1.Name = "cboValue1"
        Me.cboValue1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue1.Size = New System.Drawing.Size(97, 22)
        Me.cboValue1.TabIndex = 6
        '
        'lblResult2
        '
        Me.lblResult2.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult2.Location = New System.Drawing.Point(16, 257)
        Me.lblResult2.Name = "lblResult2"
        Me.lblResult2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult2.Size = New System.Drawing.Size(65, 17)
        Me.lblResult2.TabIndex = 13
        Me.lblResult2.Text = "R2 ="
        '
        'lblResult1
        '
        Me.lblResult1.BackColor = System.Drawing.SystemColors.Control
        Me.lblResult1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResult1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResult1.Location = New System.Drawing.Point(16, 205)
        Me.lblResult1.Name = "lblResult1"
        Me.lblResult1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResult1.Size = New System.Drawing.Size(65, 17)
        Me.lblResult1.TabIndex = 20
        Me.lblResult1.Text = "R1 ="
        '
        'lblFormula
        '
        Me.lblFormula.BackColor = System.Drawing.SystemColors.Control
        Me.lblFormula.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFormula.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFormula.Location = New System.Drawing.Point(8, 103)
        Me.lblFormula.Name = "lblFormula"
        Me.lblFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormula.Size = New System.Drawing.Size(289, 17)
        Me.lblFormula.TabIndex = 17
        Me.lblFormula.Text = "Formula: V2 = (R2  / (R1 + R2) ) * V1"
        Me.lblFormula.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEnterVal3
        '
        Me.lblEnterVal3.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal3.Location = New System.Drawing.Point(16, 176)
        Me.lblEnterVal3.Name = "lblEnterVal3"
        Me.lblEnterVal3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal3.Size = New System.Drawing.Size(72, 17)
        Me.lblEnterVal3.TabIndex = 16
        Me.lblEnterVal3.Text = "Enter V1:"
        '
        'lblEnterVal2
        '
        Me.lblEnterVal2.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal2.Location = New System.Drawing.Point(16, 150)
        Me.lblEnterVal2.Name = "lblEnterVal2"
        Me.lblEnterVal2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal2.Size = New System.Drawing.Size(72, 17)
        Me.lblEnterVal2.TabIndex = 15
        Me.lblEnterVal2.Text = "Enter R2:"
        '
        'lblEnterVal1
        '
        Me.lblEnterVal1.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterVal1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterVal1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterVal1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterVal1.Location = New System.Drawing.Point(16, 124)
        Me.lblEnterVal1.Name = "lblEnterVal1"
        Me.lblEnterVal1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterVal1.Size = New System.Drawing.Size(72, 17)
        Me.lblEnterVal1.TabIndex = 14
        Me.lblEnterVal1.Text = "Enter R1:"
        '
        'lblPreferred1
        '
        Me.lblPreferred1.AutoSize = True
        Me.lblPreferred1.BackColor = System.Drawing.SystemColors.Control
        Me.lblPreferred1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPreferred1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreferred1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPreferred1.Location = New System.Drawing.Point(16, 231)
        Me.lblPreferred1.Name = "lblPreferred1"
        Me.lblPreferred1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPreferred1.Size = New System.Drawing.Size(108, 14)
        Me.lblPreferred1.TabIndex = 20
        Me.lblPreferred1.Text = "R1 Preferred Value ="
        '
        'lblPreferred2
        '
        Me.lblPreferred2.AutoSize = True
        Me.lblPreferred2.BackColor = System.Drawing.SystemColors.Control
        Me.lblPreferred2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPreferred2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreferred2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPreferred2.Location = New System.Drawing.Point(16, 283)
        Me.lblPreferred2.Name = "lblPreferred2"
        Me.lblPreferred2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPreferred2.Size = New System.Drawing.Size(108, 14)
        Me.lblPreferred2.TabIndex = 20
        Me.lblPreferred2.Text = "R2 Preferred Value ="
        '
        'fclsPDivider
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(473, 308)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me.txtValue1)
        Me.Controls.Add(Me.txtPreferred2)
        Me.Controls.Add(Me.txtPreferred1)
        Me.Controls.Add(Me.txtResult2)
        Me.Controls.Add(Me.txtResult1)
        Me.Controls.Add(Me.txtValue3)
        Me.Controls.Add(Me.txtValue2)
        Me.Controls.Add(Me.cboValue3)
        Me.Controls.Add(Me.cboValue2)
        Me.Controls.Add(Me.cboValue1)
        Me.Controls.Add(Me.fraSelectCalculation)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblResult2)
        Me.Controls.Add(Me.lblPreferred2)
        Me.Controls.Add(Me.lblPreferred1)
        Me.Controls.Add(Me.lblResult1)
        Me.Controls.Add(Me.lblFormula)
        Me.Controls.Add(Me.lblEnterVal3)
        Me.Controls.Add(Me.lblEnterVal2)
        Me.Controls.Add(Me.lblEnterVal1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "fclsPDivider"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Potential Divider Calculator"
        Me.fraSelectCalculation.ResumeLayout(False)
        Me.fraSelectCalculation.PerformLayout()
        Me.fraInfo.ResumeLayout(False)
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents lblInfo2 As System.Windows.Forms.Label
    Public WithEvents lblInfo1 As System.Windows.Forms.Label
    Public WithEvents fraInfo As System.Windows.Forms.GroupBox
    Public WithEvents txtValue1 As System.Windows.Forms.TextBox
    Public WithEvents txtResult2 As System.Windows.Forms.TextBox
    Public WithEvents txtResult1 As System.Windows.Forms.TextBox
    Public WithEvents cboValue3 As System.Windows.Forms.ComboBox
    Public WithEvents txtValue3 As System.Windows.Forms.TextBox
    Public WithEvents cboValue2 As System.Windows.Forms.ComboBox
    Public WithEvents txtValue2 As System.Windows.Forms.TextBox
    Public WithEvents cboValue1 As System.Windows.Forms.ComboBox
    Public WithEvents optCalculateR1 As System.Windows.Forms.RadioButton
    Public WithEvents optCalculateR As System.Windows.Forms.RadioButton
    Public WithEvents optCalculateV2 As System.Windows.Forms.RadioButton
    Public WithEvents fraSelectCalculation As System.Windows.Forms.GroupBox
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents lblResult2 As System.Windows.Forms.Label
    Public WithEvents lblResult1 As System.Windows.Forms.Label
    Public WithEvents lblFormula As System.Windows.Forms.Label
    Public WithEvents lblEnterVal3 As System.Windows.Forms.Label
    Public WithEvents lblEnterVal2 As System.Windows.Forms.Label
    Public WithEvents lblPreferred1 As System.Windows.Forms.Label
    Public WithEvents txtPreferred1 As System.Windows.Forms.TextBox
    Public WithEvents lblPreferred2 As System.Windows.Forms.Label
    Public WithEvents txtPreferred2 As System.Windows.Forms.TextBox
    Public WithEvents lblEnterVal1 As System.Windows.Forms.Label
End Class
