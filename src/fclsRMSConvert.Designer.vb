<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class fclsRMSConvert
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsRMSConvert))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.txtConvertTo = New System.Windows.Forms.TextBox()
        Me.cboConvertTo = New System.Windows.Forms.ComboBox()
        Me.cboConvertFrom = New System.Windows.Forms.ComboBox()
        Me.txtConvertFrom = New System.Windows.Forms.TextBox()
        Me.fraInfo = New System.Windows.Forms.GroupBox()
        Me.lblInfo1 = New System.Windows.Forms.Label()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.lblFormula2 = New System.Windows.Forms.Label()
        Me.lblFormula1 = New System.Windows.Forms.Label()
        Me.fraConvert = New System.Windows.Forms.GroupBox()
        Me.lblConvertTo = New System.Windows.Forms.Label()
        Me.lblConvertFrom = New System.Windows.Forms.Label()
        Me.fraInfo.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraConvert.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.Location = New System.Drawing.Point(16, 290)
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
        Me.cmdPrint.Image = Global.Electronics_Assistant.My.Resources.Resources.PrintIcon
        Me.cmdPrint.Location = New System.Drawing.Point(96, 290)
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
        Me.cmdHelp.Image = Global.Electronics_Assistant.My.Resources.Resources.HelpIcon
        Me.cmdHelp.Location = New System.Drawing.Point(176, 290)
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
        Me.cmdClose.Image = Global.Electronics_Assistant.My.Resources.Resources.CloseWinIcon
        Me.cmdClose.Location = New System.Drawing.Point(256, 290)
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
        'txtConvertTo
        '
        Me.txtConvertTo.AcceptsReturn = True
        Me.txtConvertTo.BackColor = System.Drawing.SystemColors.Control
        Me.txtConvertTo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConvertTo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertTo.Location = New System.Drawing.Point(216, 56)
        Me.txtConvertTo.MaxLength = 0
        Me.txtConvertTo.Name = "txtConvertTo"
        Me.txtConvertTo.ReadOnly = True
        Me.txtConvertTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertTo.Size = New System.Drawing.Size(97, 20)
        Me.txtConvertTo.TabIndex = 10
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
        Me.cboConvertTo.Items.AddRange(New Object() {"Peak", "Peak-Peak", "RMS"})
        Me.cboConvertTo.Location = New System.Drawing.Point(96, 56)
        Me.cboConvertTo.Name = "cboConvertTo"
        Me.cboConvertTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboConvertTo.Size = New System.Drawing.Size(97, 22)
        Me.cboConvertTo.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cboConvertTo, "Select units to convert to")
        '
        'cboConvertFrom
        '
        Me.cboConvertFrom.BackColor = System.Drawing.SystemColors.Window
        Me.cboConvertFrom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboConvertFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConvertFrom.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboConvertFrom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboConvertFrom.Items.AddRange(New Object() {"Peak", "Peak-Peak", "RMS"})
        Me.cboConvertFrom.Location = New System.Drawing.Point(216, 24)
        Me.cboConvertFrom.Name = "cboConvertFrom"
        Me.cboConvertFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboConvertFrom.Size = New System.Drawing.Size(97, 22)
        Me.cboConvertFrom.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cboConvertFrom, "Select units to convert from")
        '
        'txtConvertFrom
        '
        Me.txtConvertFrom.AcceptsReturn = True
        Me.txtConvertFrom.BackColor = System.Drawing.SystemColors.Window
        Me.txtConvertFrom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertFrom.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConvertFrom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertFrom.Location = New System.Drawing.Point(96, 24)
        Me.txtConvertFrom.MaxLength = 0
        Me.txtConvertFrom.Name = "txtConvertFrom"
        Me.txtConvertFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertFrom.Size = New System.Drawing.Size(97, 20)
        Me.txtConvertFrom.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtConvertFrom, "Enter value to convert")
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.lblInfo1)
        Me.fraInfo.Controls.Add(Me.Image1)
        Me.fraInfo.Controls.Add(Me.lblFormula2)
        Me.fraInfo.Controls.Add(Me.lblFormula1)
        Me.fraInfo.Location = New System.Drawing.Point(8, 104)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(321, 178)
        Me.fraInfo.TabIndex = 11
        Me.fraInfo.TabStop = False
        Me.fraInfo.Text = "Information"
        '
        'lblInfo1
        '
        Me.lblInfo1.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo1.Location = New System.Drawing.Point(16, 24)
        Me.lblInfo1.Name = "lblInfo1"
        Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo1.Size = New System.Drawing.Size(114, 143)
        Me.lblInfo1.TabIndex = 14
        Me.lblInfo1.Text = "The amplitude of a signal can be expressed as peak to peak (pk-pk), peak or root " &
    "mean square (RMS) as shown in the diagram here.  If a given value doesn't state p" &
    "k-pk or RMS it should be peak."
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(137, 64)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(170, 103)
        Me.Image1.TabIndex = 15
        Me.Image1.TabStop = False
        '
        'lblFormula2
        '
        Me.lblFormula2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFormula2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFormula2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFormula2.Location = New System.Drawing.Point(136, 40)
        Me.lblFormula2.Name = "lblFormula2"
        Me.lblFormula2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormula2.Size = New System.Drawing.Size(137, 17)
        Me.lblFormula2.TabIndex = 13
        Me.lblFormula2.Text = "RMS = Peak / 1.414"
        '
        'lblFormula1
        '
        Me.lblFormula1.BackColor = System.Drawing.SystemColors.Control
        Me.lblFormula1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFormula1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFormula1.Location = New System.Drawing.Point(136, 24)
        Me.lblFormula1.Name = "lblFormula1"
        Me.lblFormula1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormula1.Size = New System.Drawing.Size(137, 17)
        Me.lblFormula1.TabIndex = 12
        Me.lblFormula1.Text = "Peak-to-Peak = 2 * Peak"
        '
        'fraConvert
        '
        Me.fraConvert.BackColor = System.Drawing.SystemColors.Control
        Me.fraConvert.Controls.Add(Me.txtConvertTo)
        Me.fraConvert.Controls.Add(Me.cboConvertTo)
        Me.fraConvert.Controls.Add(Me.cboConvertFrom)
        Me.fraConvert.Controls.Add(Me.txtConvertFrom)
        Me.fraConvert.Controls.Add(Me.lblConvertTo)
        Me.fraConvert.Controls.Add(Me.lblConvertFrom)
        Me.fraConvert.Location = New System.Drawing.Point(8, 8)
        Me.fraConvert.Name = "fraConvert"
        Me.fraConvert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraConvert.Size = New System.Drawing.Size(321, 89)
        Me.fraConvert.TabIndex = 7
        Me.fraConvert.TabStop = False
        Me.fraConvert.Text = "Converter"
        '
        'lblConvertTo
        '
        Me.lblConvertTo.BackColor = System.Drawing.SystemColors.Control
        Me.lblConvertTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConvertTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConvertTo.Location = New System.Drawing.Point(8, 56)
        Me.lblConvertTo.Name = "lblConvertTo"
        Me.lblConvertTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConvertTo.Size = New System.Drawing.Size(65, 17)
        Me.lblConvertTo.TabIndex = 9
        Me.lblConvertTo.Text = "Convert To:"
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
        Me.lblConvertFrom.Size = New System.Drawing.Size(80, 17)
        Me.lblConvertFrom.TabIndex = 8
        Me.lblConvertFrom.Text = "Convert From:"
        '
        'fclsRMSConvert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(338, 319)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.fraConvert)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "fclsRMSConvert"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Peak - RMS Converter"
        Me.fraInfo.ResumeLayout(False)
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraConvert.ResumeLayout(False)
        Me.fraConvert.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents lblInfo1 As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents lblFormula2 As System.Windows.Forms.Label
    Public WithEvents lblFormula1 As System.Windows.Forms.Label
    Public WithEvents fraInfo As System.Windows.Forms.GroupBox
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
End Class
