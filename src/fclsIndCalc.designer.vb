<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class fclsIndCalc
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents cmdPrint As System.Windows.Forms.Button
	Public WithEvents cmdSave As System.Windows.Forms.Button
	Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents cboValue As System.Windows.Forms.ComboBox
    Public WithEvents cboTolerance As System.Windows.Forms.ComboBox
    Public WithEvents txtValue As System.Windows.Forms.TextBox
    Public WithEvents picSpacer1 As System.Windows.Forms.PictureBox
    Public WithEvents picSpacer2 As System.Windows.Forms.PictureBox
    Public WithEvents picSpacer4 As System.Windows.Forms.PictureBox
    Public WithEvents picEndR As System.Windows.Forms.PictureBox
    Public WithEvents picEndL As System.Windows.Forms.PictureBox
    Public WithEvents picBandTol As System.Windows.Forms.PictureBox
    Public WithEvents picBandMult As System.Windows.Forms.PictureBox
    Public WithEvents picBand2 As System.Windows.Forms.PictureBox
    Public WithEvents picBand1 As System.Windows.Forms.PictureBox
    Public WithEvents cmdClose As System.Windows.Forms.Button
	Public WithEvents lblWarning As System.Windows.Forms.Label
	Public WithEvents lblValue As System.Windows.Forms.Label
	Public WithEvents lblTolerance As System.Windows.Forms.Label
    Public WithEvents lineWireR As System.Windows.Forms.Label
    Public WithEvents linWireL As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsIndCalc))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cboTolerance = New System.Windows.Forms.ComboBox
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cboValue = New System.Windows.Forms.ComboBox
        Me.picSpacer1 = New System.Windows.Forms.PictureBox
        Me.picSpacer2 = New System.Windows.Forms.PictureBox
        Me.picSpacer4 = New System.Windows.Forms.PictureBox
        Me.picEndR = New System.Windows.Forms.PictureBox
        Me.picEndL = New System.Windows.Forms.PictureBox
        Me.picBandTol = New System.Windows.Forms.PictureBox
        Me.picBandMult = New System.Windows.Forms.PictureBox
        Me.picBand2 = New System.Windows.Forms.PictureBox
        Me.picBand1 = New System.Windows.Forms.PictureBox
        Me.lblWarning = New System.Windows.Forms.Label
        Me.lblValue = New System.Windows.Forms.Label
        Me.lblTolerance = New System.Windows.Forms.Label
        Me.lineWireR = New System.Windows.Forms.Label
        Me.linWireL = New System.Windows.Forms.Label
        CType(Me.picSpacer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSpacer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSpacer4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEndR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEndL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBandTol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBandMult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBand2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBand1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Image = My.Resources.Resources.PrintIcon
        Me.cmdPrint.Location = New System.Drawing.Point(134, 23)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(60, 33)
        Me.cmdPrint.TabIndex = 1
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
        Me.cmdSave.Location = New System.Drawing.Point(68, 23)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(60, 33)
        Me.cmdSave.TabIndex = 0
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdSave, "Save report as text file")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHelp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHelp.Image = My.Resources.Resources.HelpIcon
        Me.cmdHelp.Location = New System.Drawing.Point(200, 23)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(60, 33)
        Me.cmdHelp.TabIndex = 2
        Me.cmdHelp.Text = "&Help"
        Me.cmdHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdHelp, "Show help")
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'cboTolerance
        '
        Me.cboTolerance.BackColor = System.Drawing.SystemColors.Window
        Me.cboTolerance.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTolerance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTolerance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTolerance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTolerance.Items.AddRange(New Object() {"5%", "10%", "20%"})
        Me.cboTolerance.Location = New System.Drawing.Point(310, 168)
        Me.cboTolerance.Name = "cboTolerance"
        Me.cboTolerance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTolerance.Size = New System.Drawing.Size(49, 22)
        Me.cboTolerance.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cboTolerance, "Select tolerance to convert to colour, or select colour and read off tolerance")
        '
        'txtValue
        '
        Me.txtValue.AcceptsReturn = True
        Me.txtValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.Location = New System.Drawing.Point(76, 168)
        Me.txtValue.MaxLength = 0
        Me.txtValue.Name = "txtValue"
        Me.txtValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue.Size = New System.Drawing.Size(73, 20)
        Me.txtValue.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtValue, "Enter value and units to convert to colour code, or select colours and read off v" & _
                "alue")
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Image = My.Resources.Resources.CloseWinIcon
        Me.cmdClose.Location = New System.Drawing.Point(266, 23)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(60, 33)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdClose, "Close this calclulator")
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cboValue
        '
        Me.cboValue.BackColor = System.Drawing.SystemColors.Window
        Me.cboValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValue.Items.AddRange(New Object() {"Millihenrys", "Microhenrys"})
        Me.cboValue.Location = New System.Drawing.Point(156, 168)
        Me.cboValue.Name = "cboValue"
        Me.cboValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValue.Size = New System.Drawing.Size(88, 22)
        Me.cboValue.TabIndex = 5
        '
        'picSpacer1
        '
        Me.picSpacer1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.picSpacer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSpacer1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picSpacer1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picSpacer1.Location = New System.Drawing.Point(120, 72)
        Me.picSpacer1.Name = "picSpacer1"
        Me.picSpacer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSpacer1.Size = New System.Drawing.Size(25, 65)
        Me.picSpacer1.TabIndex = 12
        Me.picSpacer1.TabStop = False
        '
        'picSpacer2
        '
        Me.picSpacer2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.picSpacer2.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSpacer2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picSpacer2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picSpacer2.Location = New System.Drawing.Point(160, 72)
        Me.picSpacer2.Name = "picSpacer2"
        Me.picSpacer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSpacer2.Size = New System.Drawing.Size(25, 65)
        Me.picSpacer2.TabIndex = 13
        Me.picSpacer2.TabStop = False
        '
        'picSpacer4
        '
        Me.picSpacer4.BackColor = System.Drawing.Color.CornflowerBlue
        Me.picSpacer4.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSpacer4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picSpacer4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picSpacer4.Location = New System.Drawing.Point(200, 72)
        Me.picSpacer4.Name = "picSpacer4"
        Me.picSpacer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSpacer4.Size = New System.Drawing.Size(73, 65)
        Me.picSpacer4.TabIndex = 14
        Me.picSpacer4.TabStop = False
        '
        'picEndR
        '
        Me.picEndR.BackColor = System.Drawing.Color.CornflowerBlue
        Me.picEndR.Cursor = System.Windows.Forms.Cursors.Default
        Me.picEndR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picEndR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picEndR.Location = New System.Drawing.Point(288, 72)
        Me.picEndR.Name = "picEndR"
        Me.picEndR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picEndR.Size = New System.Drawing.Size(33, 65)
        Me.picEndR.TabIndex = 15
        Me.picEndR.TabStop = False
        '
        'picEndL
        '
        Me.picEndL.BackColor = System.Drawing.Color.CornflowerBlue
        Me.picEndL.Cursor = System.Windows.Forms.Cursors.Default
        Me.picEndL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picEndL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picEndL.Location = New System.Drawing.Point(72, 72)
        Me.picEndL.Name = "picEndL"
        Me.picEndL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picEndL.Size = New System.Drawing.Size(33, 65)
        Me.picEndL.TabIndex = 0
        Me.picEndL.TabStop = False
        '
        'picBandTol
        '
        Me.picBandTol.BackColor = System.Drawing.Color.Red
        Me.picBandTol.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBandTol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picBandTol.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picBandTol.Location = New System.Drawing.Point(272, 72)
        Me.picBandTol.Name = "picBandTol"
        Me.picBandTol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picBandTol.Size = New System.Drawing.Size(17, 65)
        Me.picBandTol.TabIndex = 11
        Me.picBandTol.TabStop = False
        '
        'picBandMult
        '
        Me.picBandMult.BackColor = System.Drawing.Color.Red
        Me.picBandMult.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBandMult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picBandMult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picBandMult.Location = New System.Drawing.Point(184, 72)
        Me.picBandMult.Name = "picBandMult"
        Me.picBandMult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picBandMult.Size = New System.Drawing.Size(17, 65)
        Me.picBandMult.TabIndex = 10
        Me.picBandMult.TabStop = False
        '
        'picBand2
        '
        Me.picBand2.BackColor = System.Drawing.Color.Red
        Me.picBand2.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBand2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picBand2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picBand2.Location = New System.Drawing.Point(144, 72)
        Me.picBand2.Name = "picBand2"
        Me.picBand2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picBand2.Size = New System.Drawing.Size(17, 65)
        Me.picBand2.TabIndex = 9
        Me.picBand2.TabStop = False
        '
        'picBand1
        '
        Me.picBand1.BackColor = System.Drawing.Color.Red
        Me.picBand1.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBand1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picBand1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picBand1.Location = New System.Drawing.Point(104, 72)
        Me.picBand1.Name = "picBand1"
        Me.picBand1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picBand1.Size = New System.Drawing.Size(17, 65)
        Me.picBand1.TabIndex = 8
        Me.picBand1.TabStop = False
        '
        'lblWarning
        '
        Me.lblWarning.BackColor = System.Drawing.SystemColors.Control
        Me.lblWarning.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWarning.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarning.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Location = New System.Drawing.Point(40, 144)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWarning.Size = New System.Drawing.Size(313, 17)
        Me.lblWarning.TabIndex = 18
        Me.lblWarning.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblValue
        '
        Me.lblValue.BackColor = System.Drawing.SystemColors.Control
        Me.lblValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblValue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValue.Location = New System.Drawing.Point(36, 168)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblValue.Size = New System.Drawing.Size(40, 17)
        Me.lblValue.TabIndex = 17
        Me.lblValue.Text = "Value:"
        '
        'lblTolerance
        '
        Me.lblTolerance.AutoSize = True
        Me.lblTolerance.BackColor = System.Drawing.SystemColors.Control
        Me.lblTolerance.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTolerance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTolerance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTolerance.Location = New System.Drawing.Point(249, 168)
        Me.lblTolerance.Name = "lblTolerance"
        Me.lblTolerance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTolerance.Size = New System.Drawing.Size(57, 14)
        Me.lblTolerance.TabIndex = 16
        Me.lblTolerance.Text = "Tolerance:"
        '
        'lineWireR
        '
        Me.lineWireR.BackColor = System.Drawing.SystemColors.WindowText
        Me.lineWireR.Location = New System.Drawing.Point(320, 104)
        Me.lineWireR.Name = "lineWireR"
        Me.lineWireR.Size = New System.Drawing.Size(32, 1)
        Me.lineWireR.TabIndex = 19
        '
        'linWireL
        '
        Me.linWireL.BackColor = System.Drawing.SystemColors.WindowText
        Me.linWireL.Location = New System.Drawing.Point(40, 104)
        Me.linWireL.Name = "linWireL"
        Me.linWireL.Size = New System.Drawing.Size(32, 1)
        Me.linWireL.TabIndex = 20
        '
        'fclsIndCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(394, 201)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cboValue)
        Me.Controls.Add(Me.cboTolerance)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.picSpacer1)
        Me.Controls.Add(Me.picSpacer2)
        Me.Controls.Add(Me.picSpacer4)
        Me.Controls.Add(Me.picEndR)
        Me.Controls.Add(Me.picEndL)
        Me.Controls.Add(Me.picBandTol)
        Me.Controls.Add(Me.picBandMult)
        Me.Controls.Add(Me.picBand2)
        Me.Controls.Add(Me.picBand1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblWarning)
        Me.Controls.Add(Me.lblValue)
        Me.Controls.Add(Me.lblTolerance)
        Me.Controls.Add(Me.lineWireR)
        Me.Controls.Add(Me.linWireL)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "fclsIndCalc"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Inductor Code Calculator"
        CType(Me.picSpacer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSpacer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSpacer4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEndR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEndL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBandTol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBandMult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBand2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBand1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
