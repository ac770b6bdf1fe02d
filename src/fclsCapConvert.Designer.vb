<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fclsCapConvert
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
    Public WithEvents txtConvertTo As System.Windows.Forms.TextBox
    Public WithEvents cboConvertTo As System.Windows.Forms.ComboBox
    Public WithEvents cboConvertFrom As System.Windows.Forms.ComboBox
    Public WithEvents txtConvertFrom As System.Windows.Forms.TextBox
    Public WithEvents lblConvertTo As System.Windows.Forms.Label
    Public WithEvents lblConvertFrom As System.Windows.Forms.Label
    Public WithEvents fraConvert As System.Windows.Forms.GroupBox
    Public WithEvents lblInfo2 As System.Windows.Forms.Label
    Public WithEvents lblInfo6 As System.Windows.Forms.Label
    Public WithEvents lblInfo5 As System.Windows.Forms.Label
    Public WithEvents lblInfo4 As System.Windows.Forms.Label
    Public WithEvents lblInfo3 As System.Windows.Forms.Label
    Public WithEvents lblInfo1 As System.Windows.Forms.Label
    Public WithEvents fraInfo As System.Windows.Forms.GroupBox
    Public WithEvents lblC3R9 As System.Windows.Forms.Label
    Public WithEvents lblC3R8 As System.Windows.Forms.Label
    Public WithEvents lblC2R9 As System.Windows.Forms.Label
    Public WithEvents lblC2R8 As System.Windows.Forms.Label
    Public WithEvents lblC1R9 As System.Windows.Forms.Label
    Public WithEvents lblC1R8 As System.Windows.Forms.Label
    Public WithEvents lblC3R1 As System.Windows.Forms.Label
    Public WithEvents lblC3R2 As System.Windows.Forms.Label
    Public WithEvents lblC2R1 As System.Windows.Forms.Label
    Public WithEvents lblC2R2 As System.Windows.Forms.Label
    Public WithEvents lblC1R1 As System.Windows.Forms.Label
    Public WithEvents lblC1R2 As System.Windows.Forms.Label
    Public WithEvents lblC3R7 As System.Windows.Forms.Label
    Public WithEvents lblC3R6 As System.Windows.Forms.Label
    Public WithEvents lblC3R5 As System.Windows.Forms.Label
    Public WithEvents lblC3R4 As System.Windows.Forms.Label
    Public WithEvents lblC2R7 As System.Windows.Forms.Label
    Public WithEvents lblC2R6 As System.Windows.Forms.Label
    Public WithEvents lblC2R5 As System.Windows.Forms.Label
    Public WithEvents lblC2R4 As System.Windows.Forms.Label
    Public WithEvents lblC1R7 As System.Windows.Forms.Label
    Public WithEvents lblC1R6 As System.Windows.Forms.Label
    Public WithEvents lblC1R5 As System.Windows.Forms.Label
    Public WithEvents lblC1R4 As System.Windows.Forms.Label
    Public WithEvents lblC3R3 As System.Windows.Forms.Label
    Public WithEvents lblC2R3 As System.Windows.Forms.Label
    Public WithEvents lblC1R3 As System.Windows.Forms.Label
    Public WithEvents lblC3Heading As System.Windows.Forms.Label
    Public WithEvents lblC2Heading As System.Windows.Forms.Label
    Public WithEvents txtConvertToPref As System.Windows.Forms.TextBox
    Public WithEvents lblConvertToPref As System.Windows.Forms.Label
    Public WithEvents lblC1Heading As System.Windows.Forms.Label
#End Region
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsCapConvert))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.txtConvertTo = New System.Windows.Forms.TextBox()
        Me.cboConvertTo = New System.Windows.Forms.ComboBox()
        Me.cboConvertFrom = New System.Windows.Forms.ComboBox()
        Me.txtConvertFrom = New System.Windows.Forms.TextBox()
        Me.txtConvertToPref = New System.Windows.Forms.TextBox()
        Me.fraConvert = New System.Windows.Forms.GroupBox()
        Me.lblConvertToPref = New System.Windows.Forms.Label()
        Me.lblConvertTo = New System.Windows.Forms.Label()
        Me.lblConvertFrom = New System.Windows.Forms.Label()
        Me.fraInfo = New System.Windows.Forms.GroupBox()
        Me.lblInfo2 = New System.Windows.Forms.Label()
        Me.lblInfo6 = New System.Windows.Forms.Label()
        Me.lblInfo5 = New System.Windows.Forms.Label()
        Me.lblInfo4 = New System.Windows.Forms.Label()
        Me.lblInfo3 = New System.Windows.Forms.Label()
        Me.lblInfo1 = New System.Windows.Forms.Label()
        Me.lblC3R9 = New System.Windows.Forms.Label()
        Me.lblC3R8 = New System.Windows.Forms.Label()
        Me.lblC2R9 = New System.Windows.Forms.Label()
        Me.lblC2R8 = New System.Windows.Forms.Label()
        Me.lblC1R9 = New System.Windows.Forms.Label()
        Me.lblC1R8 = New System.Windows.Forms.Label()
        Me.lblC3R1 = New System.Windows.Forms.Label()
        Me.lblC3R2 = New System.Windows.Forms.Label()
        Me.lblC2R1 = New System.Windows.Forms.Label()
        Me.lblC2R2 = New System.Windows.Forms.Label()
        Me.lblC1R1 = New System.Windows.Forms.Label()
        Me.lblC1R2 = New System.Windows.Forms.Label()
        Me.lblC3R7 = New System.Windows.Forms.Label()
        Me.lblC3R6 = New System.Windows.Forms.Label()
        Me.lblC3R5 = New System.Windows.Forms.Label()
        Me.lblC3R4 = New System.Windows.Forms.Label()
        Me.lblC2R7 = New System.Windows.Forms.Label()
        Me.lblC2R6 = New System.Windows.Forms.Label()
        Me.lblC2R5 = New System.Windows.Forms.Label()
        Me.lblC2R4 = New System.Windows.Forms.Label()
        Me.lblC1R7 = New System.Windows.Forms.Label()
        Me.lblC1R6 = New System.Windows.Forms.Label()
        Me.lblC1R5 = New System.Windows.Forms.Label()
        Me.lblC1R4 = New System.Windows.Forms.Label()
        Me.lblC3R3 = New System.Windows.Forms.Label()
        Me.lblC2R3 = New System.Windows.Forms.Label()
        Me.lblC1R3 = New System.Windows.Forms.Label()
        Me.lblC3Heading = New System.Windows.Forms.Label()
        Me.lblC2Heading = New System.Windows.Forms.Label()
        Me.lblC1Heading = New System.Windows.Forms.Label()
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
        Me.cmdSave.Location = New System.Drawing.Point(8, 279)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(65, 25)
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
        Me.cmdPrint.Image = My.Resources.Resources.PrintIcon
        Me.cmdPrint.Location = New System.Drawing.Point(88, 279)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(65, 25)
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
        Me.cmdHelp.Location = New System.Drawing.Point(168, 279)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(65, 25)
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
        Me.cmdClose.Image = My.Resources.Resources.CloseWinIcon
        Me.cmdClose.Location = New System.Drawing.Point(248, 279)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(65, 25)
        Me.cmdClose.TabIndex = 0
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdClose, "Close this calculator")
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'txtConvertTo
        '
        Me.txtConvertTo.AcceptsReturn = True
        Me.txtConvertTo.BackColor = System.Drawing.SystemColors.Control
        Me.txtConvertTo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConvertTo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertTo.Location = New System.Drawing.Point(195, 46)
        Me.txtConvertTo.MaxLength = 0
        Me.txtConvertTo.Name = "txtConvertTo"
        Me.txtConvertTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertTo.Size = New System.Drawing.Size(97, 20)
        Me.txtConvertTo.TabIndex = 28
        Me.txtConvertTo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtConvertTo, "Result")
        '
        'cboConvertTo
        '
        Me.cboConvertTo.BackColor = System.Drawing.SystemColors.Window
        Me.cboConvertTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboConvertTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConvertTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboConvertTo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboConvertTo.Items.AddRange(New Object() {"Farads", "Millifarads", "Microfarads", "Nanofarads", "Picofarads"})
        Me.cboConvertTo.Location = New System.Drawing.Point(101, 46)
        Me.cboConvertTo.Name = "cboConvertTo"
        Me.cboConvertTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboConvertTo.Size = New System.Drawing.Size(88, 22)
        Me.cboConvertTo.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cboConvertTo, "Select units to convert to")
        '
        'cboConvertFrom
        '
        Me.cboConvertFrom.BackColor = System.Drawing.SystemColors.Window
        Me.cboConvertFrom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboConvertFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConvertFrom.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboConvertFrom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboConvertFrom.Items.AddRange(New Object() {"Farads", "Millifarads", "Microfarads", "Nanofarads", "Picofarads"})
        Me.cboConvertFrom.Location = New System.Drawing.Point(204, 18)
        Me.cboConvertFrom.Name = "cboConvertFrom"
        Me.cboConvertFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboConvertFrom.Size = New System.Drawing.Size(88, 22)
        Me.cboConvertFrom.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.cboConvertFrom, "Select units to convert from")
        '
        'txtConvertFrom
        '
        Me.txtConvertFrom.AcceptsReturn = True
        Me.txtConvertFrom.BackColor = System.Drawing.SystemColors.Window
        Me.txtConvertFrom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertFrom.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConvertFrom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertFrom.Location = New System.Drawing.Point(101, 18)
        Me.txtConvertFrom.MaxLength = 0
        Me.txtConvertFrom.Name = "txtConvertFrom"
        Me.txtConvertFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertFrom.Size = New System.Drawing.Size(97, 20)
        Me.txtConvertFrom.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtConvertFrom, "Enter value to convert")
        '
        'txtConvertToPref
        '
        Me.txtConvertToPref.AcceptsReturn = True
        Me.txtConvertToPref.BackColor = System.Drawing.SystemColors.Control
        Me.txtConvertToPref.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertToPref.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConvertToPref.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertToPref.Location = New System.Drawing.Point(101, 74)
        Me.txtConvertToPref.MaxLength = 0
        Me.txtConvertToPref.Name = "txtConvertToPref"
        Me.txtConvertToPref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertToPref.Size = New System.Drawing.Size(191, 20)
        Me.txtConvertToPref.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtConvertToPref, "Nearest Preferred Value")
        '
        'fraConvert
        '
        Me.fraConvert.BackColor = System.Drawing.SystemColors.Control
        Me.fraConvert.Controls.Add(Me.txtConvertTo)
        Me.fraConvert.Controls.Add(Me.cboConvertTo)
        Me.fraConvert.Controls.Add(Me.cboConvertFrom)
        Me.fraConvert.Controls.Add(Me.txtConvertToPref)
        Me.fraConvert.Controls.Add(Me.txtConvertFrom)
        Me.fraConvert.Controls.Add(Me.lblConvertToPref)
        Me.fraConvert.Controls.Add(Me.lblConvertTo)
        Me.fraConvert.Controls.Add(Me.lblConvertFrom)
        Me.fraConvert.Location = New System.Drawing.Point(328, 9)
        Me.fraConvert.Name = "fraConvert"
        Me.fraConvert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraConvert.Size = New System.Drawing.Size(304, 104)
        Me.fraConvert.TabIndex = 25
        Me.fraConvert.TabStop = False
        Me.fraConvert.Text = "Units Converter"
        '
        'lblConvertToPref
        '
        Me.lblConvertToPref.AutoSize = True
        Me.lblConvertToPref.BackColor = System.Drawing.SystemColors.Control
        Me.lblConvertToPref.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConvertToPref.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertToPref.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConvertToPref.Location = New System.Drawing.Point(8, 77)
        Me.lblConvertToPref.Name = "lblConvertToPref"
        Me.lblConvertToPref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConvertToPref.Size = New System.Drawing.Size(86, 14)
        Me.lblConvertToPref.TabIndex = 26
        Me.lblConvertToPref.Text = "Preferred Value:"
        '
        'lblConvertTo
        '
        Me.lblConvertTo.AutoSize = True
        Me.lblConvertTo.BackColor = System.Drawing.SystemColors.Control
        Me.lblConvertTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConvertTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConvertTo.Location = New System.Drawing.Point(8, 46)
        Me.lblConvertTo.Name = "lblConvertTo"
        Me.lblConvertTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConvertTo.Size = New System.Drawing.Size(62, 14)
        Me.lblConvertTo.TabIndex = 27
        Me.lblConvertTo.Text = "Convert To:"
        '
        'lblConvertFrom
        '
        Me.lblConvertFrom.AutoSize = True
        Me.lblConvertFrom.BackColor = System.Drawing.SystemColors.Control
        Me.lblConvertFrom.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConvertFrom.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConvertFrom.Location = New System.Drawing.Point(8, 18)
        Me.lblConvertFrom.Name = "lblConvertFrom"
        Me.lblConvertFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConvertFrom.Size = New System.Drawing.Size(75, 14)
        Me.lblConvertFrom.TabIndex = 26
        Me.lblConvertFrom.Text = "Convert From:"
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.lblInfo2)
        Me.fraInfo.Controls.Add(Me.lblInfo6)
        Me.fraInfo.Controls.Add(Me.lblInfo5)
        Me.fraInfo.Controls.Add(Me.lblInfo4)
        Me.fraInfo.Controls.Add(Me.lblInfo3)
        Me.fraInfo.Controls.Add(Me.lblInfo1)
        Me.fraInfo.Location = New System.Drawing.Point(328, 119)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(304, 185)
        Me.fraInfo.TabIndex = 41
        Me.fraInfo.TabStop = False
        Me.fraInfo.Text = "Information"
        '
        'lblInfo2
        '
        Me.lblInfo2.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo2.Location = New System.Drawing.Point(8, 72)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo2.Size = New System.Drawing.Size(80, 17)
        Me.lblInfo2.TabIndex = 47
        Me.lblInfo2.Text = "Milli = 10E-3"
        '
        'lblInfo6
        '
        Me.lblInfo6.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo6.Location = New System.Drawing.Point(8, 109)
        Me.lblInfo6.Name = "lblInfo6"
        Me.lblInfo6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo6.Size = New System.Drawing.Size(290, 70)
        Me.lblInfo6.TabIndex = 46
        Me.lblInfo6.Text = resources.GetString("lblInfo6.Text")
        '
        'lblInfo5
        '
        Me.lblInfo5.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo5.Location = New System.Drawing.Point(168, 88)
        Me.lblInfo5.Name = "lblInfo5"
        Me.lblInfo5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo5.Size = New System.Drawing.Size(80, 17)
        Me.lblInfo5.TabIndex = 45
        Me.lblInfo5.Text = "Pico =  10E-12"
        '
        'lblInfo4
        '
        Me.lblInfo4.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo4.Location = New System.Drawing.Point(8, 88)
        Me.lblInfo4.Name = "lblInfo4"
        Me.lblInfo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo4.Size = New System.Drawing.Size(80, 17)
        Me.lblInfo4.TabIndex = 44
        Me.lblInfo4.Text = "Nano = 10E-9"
        '
        'lblInfo3
        '
        Me.lblInfo3.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo3.Location = New System.Drawing.Point(168, 72)
        Me.lblInfo3.Name = "lblInfo3"
        Me.lblInfo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo3.Size = New System.Drawing.Size(80, 17)
        Me.lblInfo3.TabIndex = 43
        Me.lblInfo3.Text = "Micro = 10E-6"
        '
        'lblInfo1
        '
        Me.lblInfo1.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo1.Location = New System.Drawing.Point(8, 21)
        Me.lblInfo1.Name = "lblInfo1"
        Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo1.Size = New System.Drawing.Size(290, 57)
        Me.lblInfo1.TabIndex = 42
        Me.lblInfo1.Text = "Different capacitor types have their values marked in different units. The table " &
    "on the left and the calculator above convert between these. The value of these u" &
    "nits is:"
        '
        'lblC3R9
        '
        Me.lblC3R9.BackColor = System.Drawing.SystemColors.Control
        Me.lblC3R9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC3R9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC3R9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC3R9.Location = New System.Drawing.Point(240, 232)
        Me.lblC3R9.Name = "lblC3R9"
        Me.lblC3R9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC3R9.Size = New System.Drawing.Size(57, 17)
        Me.lblC3R9.TabIndex = 40
        Me.lblC3R9.Text = "100000000"
        '
        'lblC3R8
        '
        Me.lblC3R8.BackColor = System.Drawing.SystemColors.Control
        Me.lblC3R8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC3R8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC3R8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC3R8.Location = New System.Drawing.Point(240, 208)
        Me.lblC3R8.Name = "lblC3R8"
        Me.lblC3R8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC3R8.Size = New System.Drawing.Size(57, 17)
        Me.lblC3R8.TabIndex = 39
        Me.lblC3R8.Text = "10000000"
        '
        'lblC2R9
        '
        Me.lblC2R9.BackColor = System.Drawing.SystemColors.Control
        Me.lblC2R9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC2R9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC2R9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC2R9.Location = New System.Drawing.Point(128, 232)
        Me.lblC2R9.Name = "lblC2R9"
        Me.lblC2R9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC2R9.Size = New System.Drawing.Size(49, 17)
        Me.lblC2R9.TabIndex = 38
        Me.lblC2R9.Text = "100000"
        '
        'lblC2R8
        '
        Me.lblC2R8.BackColor = System.Drawing.SystemColors.Control
        Me.lblC2R8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC2R8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC2R8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC2R8.Location = New System.Drawing.Point(128, 208)
        Me.lblC2R8.Name = "lblC2R8"
        Me.lblC2R8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC2R8.Size = New System.Drawing.Size(49, 17)
        Me.lblC2R8.TabIndex = 37
        Me.lblC2R8.Text = "10000"
        '
        'lblC1R9
        '
        Me.lblC1R9.BackColor = System.Drawing.SystemColors.Control
        Me.lblC1R9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC1R9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC1R9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC1R9.Location = New System.Drawing.Point(16, 232)
        Me.lblC1R9.Name = "lblC1R9"
        Me.lblC1R9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC1R9.Size = New System.Drawing.Size(41, 17)
        Me.lblC1R9.TabIndex = 36
        Me.lblC1R9.Text = "100"
        '
        'lblC1R8
        '
        Me.lblC1R8.BackColor = System.Drawing.SystemColors.Control
        Me.lblC1R8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC1R8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC1R8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC1R8.Location = New System.Drawing.Point(16, 208)
        Me.lblC1R8.Name = "lblC1R8"
        Me.lblC1R8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC1R8.Size = New System.Drawing.Size(41, 17)
        Me.lblC1R8.TabIndex = 35
        Me.lblC1R8.Text = "10"
        '
        'lblC3R1
        '
        Me.lblC3R1.BackColor = System.Drawing.SystemColors.Control
        Me.lblC3R1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC3R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC3R1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC3R1.Location = New System.Drawing.Point(240, 40)
        Me.lblC3R1.Name = "lblC3R1"
        Me.lblC3R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC3R1.Size = New System.Drawing.Size(49, 17)
        Me.lblC3R1.TabIndex = 34
        Me.lblC3R1.Text = "1"
        '
        'lblC3R2
        '
        Me.lblC3R2.BackColor = System.Drawing.SystemColors.Control
        Me.lblC3R2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC3R2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC3R2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC3R2.Location = New System.Drawing.Point(240, 64)
        Me.lblC3R2.Name = "lblC3R2"
        Me.lblC3R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC3R2.Size = New System.Drawing.Size(49, 17)
        Me.lblC3R2.TabIndex = 33
        Me.lblC3R2.Text = "10"
        '
        'lblC2R1
        '
        Me.lblC2R1.BackColor = System.Drawing.SystemColors.Control
        Me.lblC2R1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC2R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC2R1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC2R1.Location = New System.Drawing.Point(128, 40)
        Me.lblC2R1.Name = "lblC2R1"
        Me.lblC2R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC2R1.Size = New System.Drawing.Size(49, 17)
        Me.lblC2R1.TabIndex = 32
        Me.lblC2R1.Text = "0.001"
        '
        'lblC2R2
        '
        Me.lblC2R2.BackColor = System.Drawing.SystemColors.Control
        Me.lblC2R2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC2R2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC2R2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC2R2.Location = New System.Drawing.Point(128, 64)
        Me.lblC2R2.Name = "lblC2R2"
        Me.lblC2R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC2R2.Size = New System.Drawing.Size(49, 17)
        Me.lblC2R2.TabIndex = 31
        Me.lblC2R2.Text = "0.01"
        '
        'lblC1R1
        '
        Me.lblC1R1.BackColor = System.Drawing.SystemColors.Control
        Me.lblC1R1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC1R1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC1R1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC1R1.Location = New System.Drawing.Point(16, 40)
        Me.lblC1R1.Name = "lblC1R1"
        Me.lblC1R1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC1R1.Size = New System.Drawing.Size(49, 17)
        Me.lblC1R1.TabIndex = 30
        Me.lblC1R1.Text = "0.000001"
        '
        'lblC1R2
        '
        Me.lblC1R2.BackColor = System.Drawing.SystemColors.Control
        Me.lblC1R2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC1R2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC1R2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC1R2.Location = New System.Drawing.Point(16, 64)
        Me.lblC1R2.Name = "lblC1R2"
        Me.lblC1R2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC1R2.Size = New System.Drawing.Size(41, 17)
        Me.lblC1R2.TabIndex = 29
        Me.lblC1R2.Text = "0.00001"
        '
        'lblC3R7
        '
        Me.lblC3R7.BackColor = System.Drawing.SystemColors.Control
        Me.lblC3R7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC3R7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC3R7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC3R7.Location = New System.Drawing.Point(241, 184)
        Me.lblC3R7.Name = "lblC3R7"
        Me.lblC3R7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC3R7.Size = New System.Drawing.Size(49, 17)
        Me.lblC3R7.TabIndex = 24
        Me.lblC3R7.Text = "1000000"
        '
        'lblC3R6
        '
        Me.lblC3R6.BackColor = System.Drawing.SystemColors.Control
        Me.lblC3R6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC3R6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC3R6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC3R6.Location = New System.Drawing.Point(241, 160)
        Me.lblC3R6.Name = "lblC3R6"
        Me.lblC3R6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC3R6.Size = New System.Drawing.Size(49, 17)
        Me.lblC3R6.TabIndex = 23
        Me.lblC3R6.Text = "100000"
        '
        'lblC3R5
        '
        Me.lblC3R5.BackColor = System.Drawing.SystemColors.Control
        Me.lblC3R5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC3R5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC3R5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC3R5.Location = New System.Drawing.Point(241, 136)
        Me.lblC3R5.Name = "lblC3R5"
        Me.lblC3R5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC3R5.Size = New System.Drawing.Size(49, 17)
        Me.lblC3R5.TabIndex = 22
        Me.lblC3R5.Text = "10000"
        '
        'lblC3R4
        '
        Me.lblC3R4.BackColor = System.Drawing.SystemColors.Control
        Me.lblC3R4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC3R4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC3R4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC3R4.Location = New System.Drawing.Point(241, 112)
        Me.lblC3R4.Name = "lblC3R4"
        Me.lblC3R4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC3R4.Size = New System.Drawing.Size(49, 17)
        Me.lblC3R4.TabIndex = 21
        Me.lblC3R4.Text = "1000"
        '
        'lblC2R7
        '
        Me.lblC2R7.BackColor = System.Drawing.SystemColors.Control
        Me.lblC2R7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC2R7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC2R7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC2R7.Location = New System.Drawing.Point(128, 184)
        Me.lblC2R7.Name = "lblC2R7"
        Me.lblC2R7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC2R7.Size = New System.Drawing.Size(49, 17)
        Me.lblC2R7.TabIndex = 20
        Me.lblC2R7.Text = "1000"
        '
        'lblC2R6
        '
        Me.lblC2R6.BackColor = System.Drawing.SystemColors.Control
        Me.lblC2R6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC2R6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC2R6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC2R6.Location = New System.Drawing.Point(129, 160)
        Me.lblC2R6.Name = "lblC2R6"
        Me.lblC2R6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC2R6.Size = New System.Drawing.Size(49, 17)
        Me.lblC2R6.TabIndex = 19
        Me.lblC2R6.Text = "100"
        '
        'lblC2R5
        '
        Me.lblC2R5.BackColor = System.Drawing.SystemColors.Control
        Me.lblC2R5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC2R5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC2R5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC2R5.Location = New System.Drawing.Point(129, 136)
        Me.lblC2R5.Name = "lblC2R5"
        Me.lblC2R5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC2R5.Size = New System.Drawing.Size(49, 17)
        Me.lblC2R5.TabIndex = 18
        Me.lblC2R5.Text = "10"
        '
        'lblC2R4
        '
        Me.lblC2R4.BackColor = System.Drawing.SystemColors.Control
        Me.lblC2R4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC2R4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC2R4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC2R4.Location = New System.Drawing.Point(129, 112)
        Me.lblC2R4.Name = "lblC2R4"
        Me.lblC2R4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC2R4.Size = New System.Drawing.Size(49, 17)
        Me.lblC2R4.TabIndex = 17
        Me.lblC2R4.Text = "1"
        '
        'lblC1R7
        '
        Me.lblC1R7.BackColor = System.Drawing.SystemColors.Control
        Me.lblC1R7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC1R7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC1R7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC1R7.Location = New System.Drawing.Point(16, 184)
        Me.lblC1R7.Name = "lblC1R7"
        Me.lblC1R7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC1R7.Size = New System.Drawing.Size(41, 17)
        Me.lblC1R7.TabIndex = 16
        Me.lblC1R7.Text = "1"
        '
        'lblC1R6
        '
        Me.lblC1R6.BackColor = System.Drawing.SystemColors.Control
        Me.lblC1R6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC1R6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC1R6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC1R6.Location = New System.Drawing.Point(16, 160)
        Me.lblC1R6.Name = "lblC1R6"
        Me.lblC1R6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC1R6.Size = New System.Drawing.Size(41, 17)
        Me.lblC1R6.TabIndex = 15
        Me.lblC1R6.Text = "0.1"
        '
        'lblC1R5
        '
        Me.lblC1R5.BackColor = System.Drawing.SystemColors.Control
        Me.lblC1R5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC1R5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC1R5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC1R5.Location = New System.Drawing.Point(16, 136)
        Me.lblC1R5.Name = "lblC1R5"
        Me.lblC1R5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC1R5.Size = New System.Drawing.Size(41, 17)
        Me.lblC1R5.TabIndex = 14
        Me.lblC1R5.Text = "0.01"
        '
        'lblC1R4
        '
        Me.lblC1R4.BackColor = System.Drawing.SystemColors.Control
        Me.lblC1R4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC1R4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC1R4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC1R4.Location = New System.Drawing.Point(16, 112)
        Me.lblC1R4.Name = "lblC1R4"
        Me.lblC1R4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC1R4.Size = New System.Drawing.Size(41, 17)
        Me.lblC1R4.TabIndex = 13
        Me.lblC1R4.Text = "0.001"
        '
        'lblC3R3
        '
        Me.lblC3R3.BackColor = System.Drawing.SystemColors.Control
        Me.lblC3R3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC3R3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC3R3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC3R3.Location = New System.Drawing.Point(241, 88)
        Me.lblC3R3.Name = "lblC3R3"
        Me.lblC3R3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC3R3.Size = New System.Drawing.Size(49, 17)
        Me.lblC3R3.TabIndex = 12
        Me.lblC3R3.Text = "100"
        '
        'lblC2R3
        '
        Me.lblC2R3.BackColor = System.Drawing.SystemColors.Control
        Me.lblC2R3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC2R3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC2R3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC2R3.Location = New System.Drawing.Point(129, 88)
        Me.lblC2R3.Name = "lblC2R3"
        Me.lblC2R3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC2R3.Size = New System.Drawing.Size(49, 17)
        Me.lblC2R3.TabIndex = 11
        Me.lblC2R3.Text = "0.1"
        '
        'lblC1R3
        '
        Me.lblC1R3.BackColor = System.Drawing.SystemColors.Control
        Me.lblC1R3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC1R3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC1R3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC1R3.Location = New System.Drawing.Point(16, 88)
        Me.lblC1R3.Name = "lblC1R3"
        Me.lblC1R3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC1R3.Size = New System.Drawing.Size(41, 17)
        Me.lblC1R3.TabIndex = 10
        Me.lblC1R3.Text = "0.0001"
        '
        'lblC3Heading
        '
        Me.lblC3Heading.BackColor = System.Drawing.SystemColors.Control
        Me.lblC3Heading.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC3Heading.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC3Heading.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC3Heading.Location = New System.Drawing.Point(236, 16)
        Me.lblC3Heading.Name = "lblC3Heading"
        Me.lblC3Heading.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC3Heading.Size = New System.Drawing.Size(81, 17)
        Me.lblC3Heading.TabIndex = 9
        Me.lblC3Heading.Text = "Picofarads"
        Me.lblC3Heading.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblC2Heading
        '
        Me.lblC2Heading.BackColor = System.Drawing.SystemColors.Control
        Me.lblC2Heading.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC2Heading.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC2Heading.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC2Heading.Location = New System.Drawing.Point(124, 16)
        Me.lblC2Heading.Name = "lblC2Heading"
        Me.lblC2Heading.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC2Heading.Size = New System.Drawing.Size(81, 17)
        Me.lblC2Heading.TabIndex = 8
        Me.lblC2Heading.Text = "Nanofarads"
        Me.lblC2Heading.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblC1Heading
        '
        Me.lblC1Heading.BackColor = System.Drawing.SystemColors.Control
        Me.lblC1Heading.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC1Heading.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC1Heading.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC1Heading.Location = New System.Drawing.Point(12, 16)
        Me.lblC1Heading.Name = "lblC1Heading"
        Me.lblC1Heading.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC1Heading.Size = New System.Drawing.Size(81, 17)
        Me.lblC1Heading.TabIndex = 6
        Me.lblC1Heading.Text = "Microfarads"
        Me.lblC1Heading.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fclsCapConvert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(641, 311)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.fraConvert)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me.lblC3R9)
        Me.Controls.Add(Me.lblC3R8)
        Me.Controls.Add(Me.lblC2R9)
        Me.Controls.Add(Me.lblC2R8)
        Me.Controls.Add(Me.lblC1R9)
        Me.Controls.Add(Me.lblC1R8)
        Me.Controls.Add(Me.lblC3R1)
        Me.Controls.Add(Me.lblC3R2)
        Me.Controls.Add(Me.lblC2R1)
        Me.Controls.Add(Me.lblC2R2)
        Me.Controls.Add(Me.lblC1R1)
        Me.Controls.Add(Me.lblC1R2)
        Me.Controls.Add(Me.lblC3R7)
        Me.Controls.Add(Me.lblC3R6)
        Me.Controls.Add(Me.lblC3R5)
        Me.Controls.Add(Me.lblC3R4)
        Me.Controls.Add(Me.lblC2R7)
        Me.Controls.Add(Me.lblC2R6)
        Me.Controls.Add(Me.lblC2R5)
        Me.Controls.Add(Me.lblC2R4)
        Me.Controls.Add(Me.lblC1R7)
        Me.Controls.Add(Me.lblC1R6)
        Me.Controls.Add(Me.lblC1R5)
        Me.Controls.Add(Me.lblC1R4)
        Me.Controls.Add(Me.lblC3R3)
        Me.Controls.Add(Me.lblC2R3)
        Me.Controls.Add(Me.lblC1R3)
        Me.Controls.Add(Me.lblC3Heading)
        Me.Controls.Add(Me.lblC2Heading)
        Me.Controls.Add(Me.lblC1Heading)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "fclsCapConvert"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Capacitance Unit Converter"
        Me.fraConvert.ResumeLayout(False)
        Me.fraConvert.PerformLayout()
        Me.fraInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
