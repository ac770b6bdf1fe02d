<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsOptions
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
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
    Public WithEvents cmdSelectPath As System.Windows.Forms.Button
    Public WithEvents txtDefaultPath As System.Windows.Forms.TextBox
    Public WithEvents chkOpenAfterSave As System.Windows.Forms.CheckBox
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents chkWinLayout As System.Windows.Forms.CheckBox
    Public WithEvents chkConfirmPrint As System.Windows.Forms.CheckBox
    Public WithEvents chkRemindUpdate As System.Windows.Forms.CheckBox
    Public WithEvents chkConfirmExit As System.Windows.Forms.CheckBox
    Public WithEvents chkOpenWindows As System.Windows.Forms.CheckBox
    Public WithEvents chkSplash As System.Windows.Forms.CheckBox
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents grpPaths As System.Windows.Forms.GroupBox
    Friend WithEvents grpGeneralOptions As System.Windows.Forms.GroupBox
    Public WithEvents txtCalcPath As System.Windows.Forms.TextBox
    Public WithEvents cmdCalcPathDefault As System.Windows.Forms.Button
    Public WithEvents cmdSelectCalcPath As System.Windows.Forms.Button
    Public WithEvents cmdReportPathDefault As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdBackColour As System.Windows.Forms.Button
    Friend WithEvents grpUserApps As System.Windows.Forms.GroupBox
    Public WithEvents chkUserApp1 As System.Windows.Forms.CheckBox
    Public WithEvents txtUserApp1Name As System.Windows.Forms.TextBox
    Public WithEvents txtUserApp1Path As System.Windows.Forms.TextBox
    Public WithEvents lblUserApp1Name As System.Windows.Forms.Label
    Public WithEvents cmdUserApp1SetPath As System.Windows.Forms.Button
    Public WithEvents lblUserApp1Path As System.Windows.Forms.Label
    Public WithEvents chkUserApp3 As System.Windows.Forms.CheckBox
    Public WithEvents chkUserApp2 As System.Windows.Forms.CheckBox
    Public WithEvents txtUserApp3Name As System.Windows.Forms.TextBox
    Public WithEvents txtUserApp3Path As System.Windows.Forms.TextBox
    Public WithEvents txtUserApp2Name As System.Windows.Forms.TextBox
    Public WithEvents txtUserApp2Path As System.Windows.Forms.TextBox
    Public WithEvents lblUserApp3Path As System.Windows.Forms.Label
    Public WithEvents lblUserApp2Path As System.Windows.Forms.Label
    Public WithEvents lblUserApp3Name As System.Windows.Forms.Label
    Public WithEvents lblUserApp2Name As System.Windows.Forms.Label
    Public WithEvents cmdUserApp3SetPath As System.Windows.Forms.Button
    Public WithEvents cmdUserApp2SetPath As System.Windows.Forms.Button
    Friend WithEvents picUserApp3Icon As System.Windows.Forms.PictureBox
    Friend WithEvents picUserApp2Icon As System.Windows.Forms.PictureBox
    Friend WithEvents picUserApp1Icon As System.Windows.Forms.PictureBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtNotepadPath As System.Windows.Forms.TextBox
    Friend WithEvents chkUseDefaultTextEditor As System.Windows.Forms.CheckBox
    Public WithEvents cmdSelectNotepadPath As System.Windows.Forms.Button
    Public WithEvents chkPrefChangeWarning As System.Windows.Forms.CheckBox
    Public WithEvents lblDefaultPath As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsOptions))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdSelectPath = New System.Windows.Forms.Button
		Me.txtDefaultPath = New System.Windows.Forms.TextBox
		Me.chkOpenAfterSave = New System.Windows.Forms.CheckBox
		Me.cmdHelp = New System.Windows.Forms.Button
		Me.chkWinLayout = New System.Windows.Forms.CheckBox
		Me.chkConfirmPrint = New System.Windows.Forms.CheckBox
		Me.chkRemindUpdate = New System.Windows.Forms.CheckBox
		Me.chkConfirmExit = New System.Windows.Forms.CheckBox
		Me.chkOpenWindows = New System.Windows.Forms.CheckBox
		Me.chkSplash = New System.Windows.Forms.CheckBox
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.cmdOK = New System.Windows.Forms.Button
		Me.lblDefaultPath = New System.Windows.Forms.Label
		Me.grpPaths = New System.Windows.Forms.GroupBox
		Me.chkUseDefaultTextEditor = New System.Windows.Forms.CheckBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.txtNotepadPath = New System.Windows.Forms.TextBox
		Me.cmdSelectNotepadPath = New System.Windows.Forms.Button
		Me.txtCalcPath = New System.Windows.Forms.TextBox
		Me.cmdCalcPathDefault = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.cmdSelectCalcPath = New System.Windows.Forms.Button
		Me.cmdReportPathDefault = New System.Windows.Forms.Button
		Me.grpGeneralOptions = New System.Windows.Forms.GroupBox
		Me.cmdBackColour = New System.Windows.Forms.Button
		Me.chkPrefChangeWarning = New System.Windows.Forms.CheckBox
		Me.grpUserApps = New System.Windows.Forms.GroupBox
		Me.picUserApp3Icon = New System.Windows.Forms.PictureBox
		Me.picUserApp2Icon = New System.Windows.Forms.PictureBox
		Me.picUserApp1Icon = New System.Windows.Forms.PictureBox
		Me.chkUserApp3 = New System.Windows.Forms.CheckBox
		Me.chkUserApp2 = New System.Windows.Forms.CheckBox
		Me.chkUserApp1 = New System.Windows.Forms.CheckBox
		Me.txtUserApp3Name = New System.Windows.Forms.TextBox
		Me.txtUserApp3Path = New System.Windows.Forms.TextBox
		Me.txtUserApp2Name = New System.Windows.Forms.TextBox
		Me.txtUserApp2Path = New System.Windows.Forms.TextBox
		Me.lblUserApp3Path = New System.Windows.Forms.Label
		Me.txtUserApp1Name = New System.Windows.Forms.TextBox
		Me.lblUserApp2Path = New System.Windows.Forms.Label
		Me.lblUserApp3Name = New System.Windows.Forms.Label
		Me.txtUserApp1Path = New System.Windows.Forms.TextBox
		Me.lblUserApp2Name = New System.Windows.Forms.Label
		Me.cmdUserApp3SetPath = New System.Windows.Forms.Button
		Me.lblUserApp1Path = New System.Windows.Forms.Label
		Me.cmdUserApp2SetPath = New System.Windows.Forms.Button
		Me.lblUserApp1Name = New System.Windows.Forms.Label
		Me.cmdUserApp1SetPath = New System.Windows.Forms.Button
		Me.grpPaths.SuspendLayout()
		Me.grpGeneralOptions.SuspendLayout()
		Me.grpUserApps.SuspendLayout()
		CType(Me.picUserApp3Icon, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picUserApp2Icon, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picUserApp1Icon, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdSelectPath
		'
		Me.cmdSelectPath.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSelectPath.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSelectPath.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSelectPath.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelectPath.Location = New System.Drawing.Point(261, 36)
		Me.cmdSelectPath.Name = "cmdSelectPath"
		Me.cmdSelectPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSelectPath.Size = New System.Drawing.Size(28, 20)
		Me.cmdSelectPath.TabIndex = 11
		Me.cmdSelectPath.Text = "..."
		Me.cmdSelectPath.UseVisualStyleBackColor = True
		'
		'txtDefaultPath
		'
		Me.txtDefaultPath.AcceptsReturn = True
		Me.txtDefaultPath.BackColor = System.Drawing.SystemColors.Window
		Me.txtDefaultPath.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDefaultPath.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDefaultPath.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDefaultPath.Location = New System.Drawing.Point(9, 36)
		Me.txtDefaultPath.MaxLength = 0
		Me.txtDefaultPath.Name = "txtDefaultPath"
		Me.txtDefaultPath.ReadOnly = True
		Me.txtDefaultPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDefaultPath.Size = New System.Drawing.Size(246, 20)
		Me.txtDefaultPath.TabIndex = 10
		'
		'chkOpenAfterSave
		'
		Me.chkOpenAfterSave.AutoSize = True
		Me.chkOpenAfterSave.BackColor = System.Drawing.SystemColors.Control
		Me.chkOpenAfterSave.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkOpenAfterSave.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkOpenAfterSave.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOpenAfterSave.Location = New System.Drawing.Point(203, 51)
		Me.chkOpenAfterSave.Name = "chkOpenAfterSave"
		Me.chkOpenAfterSave.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkOpenAfterSave.Size = New System.Drawing.Size(145, 18)
		Me.chkOpenAfterSave.TabIndex = 9
		Me.chkOpenAfterSave.Text = "Open report after saving"
		Me.chkOpenAfterSave.UseVisualStyleBackColor = False
		'
		'cmdHelp
		'
		Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHelp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHelp.Image = CType(resources.GetObject("cmdHelp.Image"), System.Drawing.Image)
		Me.cmdHelp.Location = New System.Drawing.Point(564, 305)
		Me.cmdHelp.Name = "cmdHelp"
		Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHelp.Size = New System.Drawing.Size(70, 25)
		Me.cmdHelp.TabIndex = 8
		Me.cmdHelp.Text = "&Help"
		Me.cmdHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.cmdHelp.UseVisualStyleBackColor = True
		'
		'chkWinLayout
		'
		Me.chkWinLayout.AutoSize = True
		Me.chkWinLayout.BackColor = System.Drawing.SystemColors.Control
		Me.chkWinLayout.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkWinLayout.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkWinLayout.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkWinLayout.Location = New System.Drawing.Point(6, 75)
		Me.chkWinLayout.Name = "chkWinLayout"
		Me.chkWinLayout.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkWinLayout.Size = New System.Drawing.Size(190, 18)
		Me.chkWinLayout.TabIndex = 7
		Me.chkWinLayout.Text = "Save calculator window positions"
		Me.chkWinLayout.UseVisualStyleBackColor = False
		'
		'chkConfirmPrint
		'
		Me.chkConfirmPrint.AutoSize = True
		Me.chkConfirmPrint.BackColor = System.Drawing.SystemColors.Control
		Me.chkConfirmPrint.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkConfirmPrint.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkConfirmPrint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConfirmPrint.Location = New System.Drawing.Point(203, 75)
		Me.chkConfirmPrint.Name = "chkConfirmPrint"
		Me.chkConfirmPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkConfirmPrint.Size = New System.Drawing.Size(133, 18)
		Me.chkConfirmPrint.TabIndex = 6
		Me.chkConfirmPrint.Text = "Confirm report printing"
		Me.chkConfirmPrint.UseVisualStyleBackColor = False
		'
		'chkRemindUpdate
		'
		Me.chkRemindUpdate.AutoSize = True
		Me.chkRemindUpdate.BackColor = System.Drawing.SystemColors.Control
		Me.chkRemindUpdate.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkRemindUpdate.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRemindUpdate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRemindUpdate.Location = New System.Drawing.Point(6, 123)
		Me.chkRemindUpdate.Name = "chkRemindUpdate"
		Me.chkRemindUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkRemindUpdate.Size = New System.Drawing.Size(142, 18)
		Me.chkRemindUpdate.TabIndex = 5
		Me.chkRemindUpdate.Text = "Display update reminder"
		Me.chkRemindUpdate.UseVisualStyleBackColor = False
		'
		'chkConfirmExit
		'
		Me.chkConfirmExit.AutoSize = True
		Me.chkConfirmExit.BackColor = System.Drawing.SystemColors.Control
		Me.chkConfirmExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkConfirmExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkConfirmExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConfirmExit.Location = New System.Drawing.Point(203, 27)
		Me.chkConfirmExit.Name = "chkConfirmExit"
		Me.chkConfirmExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkConfirmExit.Size = New System.Drawing.Size(143, 18)
		Me.chkConfirmExit.TabIndex = 4
		Me.chkConfirmExit.Text = "Display exit confirmation"
		Me.chkConfirmExit.UseVisualStyleBackColor = False
		'
		'chkOpenWindows
		'
		Me.chkOpenWindows.AutoSize = True
		Me.chkOpenWindows.BackColor = System.Drawing.SystemColors.Control
		Me.chkOpenWindows.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkOpenWindows.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkOpenWindows.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOpenWindows.Location = New System.Drawing.Point(6, 51)
		Me.chkOpenWindows.Name = "chkOpenWindows"
		Me.chkOpenWindows.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkOpenWindows.Size = New System.Drawing.Size(172, 18)
		Me.chkOpenWindows.TabIndex = 3
		Me.chkOpenWindows.Text = "Re-open calculators at startup"
		Me.chkOpenWindows.UseVisualStyleBackColor = False
		'
		'chkSplash
		'
		Me.chkSplash.AutoSize = True
		Me.chkSplash.BackColor = System.Drawing.SystemColors.Control
		Me.chkSplash.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSplash.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSplash.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSplash.Location = New System.Drawing.Point(6, 27)
		Me.chkSplash.Name = "chkSplash"
		Me.chkSplash.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSplash.Size = New System.Drawing.Size(176, 18)
		Me.chkSplash.TabIndex = 2
		Me.chkSplash.Text = "Show splash screen at startup"
		Me.chkSplash.UseVisualStyleBackColor = False
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
		Me.cmdCancel.Location = New System.Drawing.Point(488, 305)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(70, 25)
		Me.cmdCancel.TabIndex = 1
		Me.cmdCancel.Text = "&Cancel"
		Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.cmdCancel.UseVisualStyleBackColor = True
		'
		'cmdOK
		'
		Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOK.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOK.Image = CType(resources.GetObject("cmdOK.Image"), System.Drawing.Image)
		Me.cmdOK.Location = New System.Drawing.Point(412, 305)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.Size = New System.Drawing.Size(70, 25)
		Me.cmdOK.TabIndex = 0
		Me.cmdOK.Text = "&OK"
		Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.cmdOK.UseVisualStyleBackColor = True
		'
		'lblDefaultPath
		'
		Me.lblDefaultPath.AutoSize = True
		Me.lblDefaultPath.BackColor = System.Drawing.SystemColors.Control
		Me.lblDefaultPath.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDefaultPath.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDefaultPath.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDefaultPath.Location = New System.Drawing.Point(6, 19)
		Me.lblDefaultPath.Name = "lblDefaultPath"
		Me.lblDefaultPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDefaultPath.Size = New System.Drawing.Size(215, 14)
		Me.lblDefaultPath.TabIndex = 12
		Me.lblDefaultPath.Text = "Default location to save calculation reports:"
		'
		'grpPaths
		'
		Me.grpPaths.Controls.Add(Me.chkUseDefaultTextEditor)
		Me.grpPaths.Controls.Add(Me.Label2)
		Me.grpPaths.Controls.Add(Me.txtNotepadPath)
		Me.grpPaths.Controls.Add(Me.cmdSelectNotepadPath)
		Me.grpPaths.Controls.Add(Me.txtCalcPath)
		Me.grpPaths.Controls.Add(Me.txtDefaultPath)
		Me.grpPaths.Controls.Add(Me.cmdCalcPathDefault)
		Me.grpPaths.Controls.Add(Me.Label1)
		Me.grpPaths.Controls.Add(Me.lblDefaultPath)
		Me.grpPaths.Controls.Add(Me.cmdSelectCalcPath)
		Me.grpPaths.Controls.Add(Me.cmdReportPathDefault)
		Me.grpPaths.Controls.Add(Me.cmdSelectPath)
		Me.grpPaths.Location = New System.Drawing.Point(8, 163)
		Me.grpPaths.Name = "grpPaths"
		Me.grpPaths.Size = New System.Drawing.Size(356, 167)
		Me.grpPaths.TabIndex = 13
		Me.grpPaths.TabStop = False
		Me.grpPaths.Text = "Paths"
		'
		'chkUseDefaultTextEditor
		'
		Me.chkUseDefaultTextEditor.AutoSize = True
		Me.chkUseDefaultTextEditor.Location = New System.Drawing.Point(9, 104)
		Me.chkUseDefaultTextEditor.Name = "chkUseDefaultTextEditor"
		Me.chkUseDefaultTextEditor.Size = New System.Drawing.Size(306, 18)
		Me.chkUseDefaultTextEditor.TabIndex = 17
		Me.chkUseDefaultTextEditor.Text = "Use default associated program to open reports (.txt files)"
		Me.chkUseDefaultTextEditor.UseVisualStyleBackColor = True
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(6, 123)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(158, 14)
		Me.Label2.TabIndex = 16
		Me.Label2.Text = "Location of text editor program:"
		'
		'txtNotepadPath
		'
		Me.txtNotepadPath.AcceptsReturn = True
		Me.txtNotepadPath.BackColor = System.Drawing.SystemColors.Window
		Me.txtNotepadPath.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNotepadPath.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNotepadPath.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNotepadPath.Location = New System.Drawing.Point(9, 140)
		Me.txtNotepadPath.MaxLength = 0
		Me.txtNotepadPath.Name = "txtNotepadPath"
		Me.txtNotepadPath.ReadOnly = True
		Me.txtNotepadPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNotepadPath.Size = New System.Drawing.Size(304, 20)
		Me.txtNotepadPath.TabIndex = 13
		'
		'cmdSelectNotepadPath
		'
		Me.cmdSelectNotepadPath.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSelectNotepadPath.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSelectNotepadPath.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSelectNotepadPath.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelectNotepadPath.Location = New System.Drawing.Point(319, 140)
		Me.cmdSelectNotepadPath.Name = "cmdSelectNotepadPath"
		Me.cmdSelectNotepadPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSelectNotepadPath.Size = New System.Drawing.Size(28, 20)
		Me.cmdSelectNotepadPath.TabIndex = 14
		Me.cmdSelectNotepadPath.Text = "..."
		Me.cmdSelectNotepadPath.UseVisualStyleBackColor = True
		'
		'txtCalcPath
		'
		Me.txtCalcPath.AcceptsReturn = True
		Me.txtCalcPath.BackColor = System.Drawing.SystemColors.Window
		Me.txtCalcPath.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCalcPath.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCalcPath.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCalcPath.Location = New System.Drawing.Point(9, 78)
		Me.txtCalcPath.MaxLength = 0
		Me.txtCalcPath.Name = "txtCalcPath"
		Me.txtCalcPath.ReadOnly = True
		Me.txtCalcPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCalcPath.Size = New System.Drawing.Size(246, 20)
		Me.txtCalcPath.TabIndex = 10
		'
		'cmdCalcPathDefault
		'
		Me.cmdCalcPathDefault.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCalcPathDefault.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCalcPathDefault.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCalcPathDefault.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCalcPathDefault.Location = New System.Drawing.Point(295, 78)
		Me.cmdCalcPathDefault.Name = "cmdCalcPathDefault"
		Me.cmdCalcPathDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCalcPathDefault.Size = New System.Drawing.Size(52, 20)
		Me.cmdCalcPathDefault.TabIndex = 11
		Me.cmdCalcPathDefault.Text = "Default"
		Me.cmdCalcPathDefault.UseVisualStyleBackColor = True
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(6, 61)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(157, 14)
		Me.Label1.TabIndex = 12
		Me.Label1.Text = "Location of calculator program:"
		'
		'cmdSelectCalcPath
		'
		Me.cmdSelectCalcPath.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSelectCalcPath.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSelectCalcPath.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSelectCalcPath.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelectCalcPath.Location = New System.Drawing.Point(261, 78)
		Me.cmdSelectCalcPath.Name = "cmdSelectCalcPath"
		Me.cmdSelectCalcPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSelectCalcPath.Size = New System.Drawing.Size(28, 20)
		Me.cmdSelectCalcPath.TabIndex = 11
		Me.cmdSelectCalcPath.Text = "..."
		Me.cmdSelectCalcPath.UseVisualStyleBackColor = True
		'
		'cmdReportPathDefault
		'
		Me.cmdReportPathDefault.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReportPathDefault.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReportPathDefault.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdReportPathDefault.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReportPathDefault.Location = New System.Drawing.Point(295, 36)
		Me.cmdReportPathDefault.Name = "cmdReportPathDefault"
		Me.cmdReportPathDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReportPathDefault.Size = New System.Drawing.Size(52, 20)
		Me.cmdReportPathDefault.TabIndex = 11
		Me.cmdReportPathDefault.Text = "Default"
		Me.cmdReportPathDefault.UseVisualStyleBackColor = True
		'
		'grpGeneralOptions
		'
		Me.grpGeneralOptions.Controls.Add(Me.cmdBackColour)
		Me.grpGeneralOptions.Controls.Add(Me.chkPrefChangeWarning)
		Me.grpGeneralOptions.Controls.Add(Me.chkWinLayout)
		Me.grpGeneralOptions.Controls.Add(Me.chkSplash)
		Me.grpGeneralOptions.Controls.Add(Me.chkOpenAfterSave)
		Me.grpGeneralOptions.Controls.Add(Me.chkOpenWindows)
		Me.grpGeneralOptions.Controls.Add(Me.chkConfirmPrint)
		Me.grpGeneralOptions.Controls.Add(Me.chkRemindUpdate)
		Me.grpGeneralOptions.Controls.Add(Me.chkConfirmExit)
		Me.grpGeneralOptions.Location = New System.Drawing.Point(8, 4)
		Me.grpGeneralOptions.Name = "grpGeneralOptions"
		Me.grpGeneralOptions.Size = New System.Drawing.Size(356, 153)
		Me.grpGeneralOptions.TabIndex = 14
		Me.grpGeneralOptions.TabStop = False
		Me.grpGeneralOptions.Text = "General Options"
		'
		'cmdBackColour
		'
		Me.cmdBackColour.BackColor = System.Drawing.SystemColors.ControlDark
		Me.cmdBackColour.FlatAppearance.BorderSize = 0
		Me.cmdBackColour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdBackColour.Location = New System.Drawing.Point(203, 123)
		Me.cmdBackColour.Name = "cmdBackColour"
		Me.cmdBackColour.Size = New System.Drawing.Size(144, 23)
		Me.cmdBackColour.TabIndex = 10
		Me.cmdBackColour.Text = "Set Background Colour..."
		Me.cmdBackColour.UseVisualStyleBackColor = False
		'
		'chkPrefChangeWarning
		'
		Me.chkPrefChangeWarning.AutoSize = True
		Me.chkPrefChangeWarning.BackColor = System.Drawing.SystemColors.Control
		Me.chkPrefChangeWarning.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPrefChangeWarning.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPrefChangeWarning.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPrefChangeWarning.Location = New System.Drawing.Point(6, 99)
		Me.chkPrefChangeWarning.Name = "chkPrefChangeWarning"
		Me.chkPrefChangeWarning.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPrefChangeWarning.Size = New System.Drawing.Size(294, 18)
		Me.chkPrefChangeWarning.TabIndex = 7
		Me.chkPrefChangeWarning.Text = "Display warning after changing preferred values series"
		Me.chkPrefChangeWarning.UseVisualStyleBackColor = False
		'
		'grpUserApps
		'
		Me.grpUserApps.Controls.Add(Me.picUserApp3Icon)
		Me.grpUserApps.Controls.Add(Me.picUserApp2Icon)
		Me.grpUserApps.Controls.Add(Me.picUserApp1Icon)
		Me.grpUserApps.Controls.Add(Me.chkUserApp3)
		Me.grpUserApps.Controls.Add(Me.chkUserApp2)
		Me.grpUserApps.Controls.Add(Me.chkUserApp1)
		Me.grpUserApps.Controls.Add(Me.txtUserApp3Name)
		Me.grpUserApps.Controls.Add(Me.txtUserApp3Path)
		Me.grpUserApps.Controls.Add(Me.txtUserApp2Name)
		Me.grpUserApps.Controls.Add(Me.txtUserApp2Path)
		Me.grpUserApps.Controls.Add(Me.lblUserApp3Path)
		Me.grpUserApps.Controls.Add(Me.txtUserApp1Name)
		Me.grpUserApps.Controls.Add(Me.lblUserApp2Path)
		Me.grpUserApps.Controls.Add(Me.lblUserApp3Name)
		Me.grpUserApps.Controls.Add(Me.txtUserApp1Path)
		Me.grpUserApps.Controls.Add(Me.lblUserApp2Name)
		Me.grpUserApps.Controls.Add(Me.cmdUserApp3SetPath)
		Me.grpUserApps.Controls.Add(Me.lblUserApp1Path)
		Me.grpUserApps.Controls.Add(Me.cmdUserApp2SetPath)
		Me.grpUserApps.Controls.Add(Me.lblUserApp1Name)
		Me.grpUserApps.Controls.Add(Me.cmdUserApp1SetPath)
		Me.grpUserApps.Location = New System.Drawing.Point(371, 4)
		Me.grpUserApps.Name = "grpUserApps"
		Me.grpUserApps.Size = New System.Drawing.Size(293, 267)
		Me.grpUserApps.TabIndex = 15
		Me.grpUserApps.TabStop = False
		Me.grpUserApps.Text = "External Tools"
		'
		'picUserApp3Icon
		'
		Me.picUserApp3Icon.Location = New System.Drawing.Point(236, 181)
		Me.picUserApp3Icon.Name = "picUserApp3Icon"
		Me.picUserApp3Icon.Size = New System.Drawing.Size(16, 16)
		Me.picUserApp3Icon.TabIndex = 13
		Me.picUserApp3Icon.TabStop = False
		'
		'picUserApp2Icon
		'
		Me.picUserApp2Icon.Location = New System.Drawing.Point(236, 105)
		Me.picUserApp2Icon.Name = "picUserApp2Icon"
		Me.picUserApp2Icon.Size = New System.Drawing.Size(16, 16)
		Me.picUserApp2Icon.TabIndex = 13
		Me.picUserApp2Icon.TabStop = False
		'
		'picUserApp1Icon
		'
		Me.picUserApp1Icon.Location = New System.Drawing.Point(236, 29)
		Me.picUserApp1Icon.Name = "picUserApp1Icon"
		Me.picUserApp1Icon.Size = New System.Drawing.Size(16, 16)
		Me.picUserApp1Icon.TabIndex = 13
		Me.picUserApp1Icon.TabStop = False
		'
		'chkUserApp3
		'
		Me.chkUserApp3.AutoSize = True
		Me.chkUserApp3.BackColor = System.Drawing.SystemColors.Control
		Me.chkUserApp3.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkUserApp3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUserApp3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUserApp3.Location = New System.Drawing.Point(6, 179)
		Me.chkUserApp3.Name = "chkUserApp3"
		Me.chkUserApp3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkUserApp3.Size = New System.Drawing.Size(141, 18)
		Me.chkUserApp3.TabIndex = 4
		Me.chkUserApp3.Text = "User-defined program 3"
		Me.chkUserApp3.UseVisualStyleBackColor = False
		'
		'chkUserApp2
		'
		Me.chkUserApp2.AutoSize = True
		Me.chkUserApp2.BackColor = System.Drawing.SystemColors.Control
		Me.chkUserApp2.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkUserApp2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUserApp2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUserApp2.Location = New System.Drawing.Point(6, 103)
		Me.chkUserApp2.Name = "chkUserApp2"
		Me.chkUserApp2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkUserApp2.Size = New System.Drawing.Size(141, 18)
		Me.chkUserApp2.TabIndex = 4
		Me.chkUserApp2.Text = "User-defined program 2"
		Me.chkUserApp2.UseVisualStyleBackColor = False
		'
		'chkUserApp1
		'
		Me.chkUserApp1.AutoSize = True
		Me.chkUserApp1.BackColor = System.Drawing.SystemColors.Control
		Me.chkUserApp1.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkUserApp1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUserApp1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUserApp1.Location = New System.Drawing.Point(6, 27)
		Me.chkUserApp1.Name = "chkUserApp1"
		Me.chkUserApp1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkUserApp1.Size = New System.Drawing.Size(141, 18)
		Me.chkUserApp1.TabIndex = 4
		Me.chkUserApp1.Text = "User-defined program 1"
		Me.chkUserApp1.UseVisualStyleBackColor = False
		'
		'txtUserApp3Name
		'
		Me.txtUserApp3Name.AcceptsReturn = True
		Me.txtUserApp3Name.BackColor = System.Drawing.SystemColors.Window
		Me.txtUserApp3Name.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUserApp3Name.Enabled = False
		Me.txtUserApp3Name.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUserApp3Name.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUserApp3Name.Location = New System.Drawing.Point(79, 229)
		Me.txtUserApp3Name.MaxLength = 0
		Me.txtUserApp3Name.Name = "txtUserApp3Name"
		Me.txtUserApp3Name.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUserApp3Name.Size = New System.Drawing.Size(173, 20)
		Me.txtUserApp3Name.TabIndex = 10
		'
		'txtUserApp3Path
		'
		Me.txtUserApp3Path.AcceptsReturn = True
		Me.txtUserApp3Path.BackColor = System.Drawing.SystemColors.Window
		Me.txtUserApp3Path.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUserApp3Path.Enabled = False
		Me.txtUserApp3Path.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUserApp3Path.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUserApp3Path.Location = New System.Drawing.Point(79, 203)
		Me.txtUserApp3Path.MaxLength = 0
		Me.txtUserApp3Path.Name = "txtUserApp3Path"
		Me.txtUserApp3Path.ReadOnly = True
		Me.txtUserApp3Path.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUserApp3Path.Size = New System.Drawing.Size(173, 20)
		Me.txtUserApp3Path.TabIndex = 10
		'
		'txtUserApp2Name
		'
		Me.txtUserApp2Name.AcceptsReturn = True
		Me.txtUserApp2Name.BackColor = System.Drawing.SystemColors.Window
		Me.txtUserApp2Name.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUserApp2Name.Enabled = False
		Me.txtUserApp2Name.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUserApp2Name.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUserApp2Name.Location = New System.Drawing.Point(79, 153)
		Me.txtUserApp2Name.MaxLength = 0
		Me.txtUserApp2Name.Name = "txtUserApp2Name"
		Me.txtUserApp2Name.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUserApp2Name.Size = New System.Drawing.Size(173, 20)
		Me.txtUserApp2Name.TabIndex = 10
		'
		'txtUserApp2Path
		'
		Me.txtUserApp2Path.AcceptsReturn = True
		Me.txtUserApp2Path.BackColor = System.Drawing.SystemColors.Window
		Me.txtUserApp2Path.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUserApp2Path.Enabled = False
		Me.txtUserApp2Path.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUserApp2Path.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUserApp2Path.Location = New System.Drawing.Point(79, 127)
		Me.txtUserApp2Path.MaxLength = 0
		Me.txtUserApp2Path.Name = "txtUserApp2Path"
		Me.txtUserApp2Path.ReadOnly = True
		Me.txtUserApp2Path.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUserApp2Path.Size = New System.Drawing.Size(173, 20)
		Me.txtUserApp2Path.TabIndex = 10
		'
		'lblUserApp3Path
		'
		Me.lblUserApp3Path.AutoSize = True
		Me.lblUserApp3Path.BackColor = System.Drawing.SystemColors.Control
		Me.lblUserApp3Path.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUserApp3Path.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUserApp3Path.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUserApp3Path.Location = New System.Drawing.Point(6, 206)
		Me.lblUserApp3Path.Name = "lblUserApp3Path"
		Me.lblUserApp3Path.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUserApp3Path.Size = New System.Drawing.Size(31, 14)
		Me.lblUserApp3Path.TabIndex = 12
		Me.lblUserApp3Path.Text = "Path:"
		'
		'txtUserApp1Name
		'
		Me.txtUserApp1Name.AcceptsReturn = True
		Me.txtUserApp1Name.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUserApp1Name.Enabled = False
		Me.txtUserApp1Name.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUserApp1Name.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUserApp1Name.Location = New System.Drawing.Point(79, 77)
		Me.txtUserApp1Name.MaxLength = 0
		Me.txtUserApp1Name.Name = "txtUserApp1Name"
		Me.txtUserApp1Name.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUserApp1Name.Size = New System.Drawing.Size(173, 20)
		Me.txtUserApp1Name.TabIndex = 10
		'
		'lblUserApp2Path
		'
		Me.lblUserApp2Path.AutoSize = True
		Me.lblUserApp2Path.BackColor = System.Drawing.SystemColors.Control
		Me.lblUserApp2Path.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUserApp2Path.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUserApp2Path.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUserApp2Path.Location = New System.Drawing.Point(6, 130)
		Me.lblUserApp2Path.Name = "lblUserApp2Path"
		Me.lblUserApp2Path.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUserApp2Path.Size = New System.Drawing.Size(31, 14)
		Me.lblUserApp2Path.TabIndex = 12
		Me.lblUserApp2Path.Text = "Path:"
		'
		'lblUserApp3Name
		'
		Me.lblUserApp3Name.AutoSize = True
		Me.lblUserApp3Name.BackColor = System.Drawing.SystemColors.Control
		Me.lblUserApp3Name.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUserApp3Name.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUserApp3Name.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUserApp3Name.Location = New System.Drawing.Point(6, 232)
		Me.lblUserApp3Name.Name = "lblUserApp3Name"
		Me.lblUserApp3Name.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUserApp3Name.Size = New System.Drawing.Size(37, 14)
		Me.lblUserApp3Name.TabIndex = 12
		Me.lblUserApp3Name.Text = "Name:"
		'
		'txtUserApp1Path
		'
		Me.txtUserApp1Path.AcceptsReturn = True
		Me.txtUserApp1Path.BackColor = System.Drawing.SystemColors.Window
		Me.txtUserApp1Path.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUserApp1Path.Enabled = False
		Me.txtUserApp1Path.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUserApp1Path.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUserApp1Path.Location = New System.Drawing.Point(79, 51)
		Me.txtUserApp1Path.MaxLength = 0
		Me.txtUserApp1Path.Name = "txtUserApp1Path"
		Me.txtUserApp1Path.ReadOnly = True
		Me.txtUserApp1Path.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUserApp1Path.Size = New System.Drawing.Size(173, 20)
		Me.txtUserApp1Path.TabIndex = 10
		'
		'lblUserApp2Name
		'
		Me.lblUserApp2Name.AutoSize = True
		Me.lblUserApp2Name.BackColor = System.Drawing.SystemColors.Control
		Me.lblUserApp2Name.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUserApp2Name.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUserApp2Name.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUserApp2Name.Location = New System.Drawing.Point(6, 156)
		Me.lblUserApp2Name.Name = "lblUserApp2Name"
		Me.lblUserApp2Name.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUserApp2Name.Size = New System.Drawing.Size(37, 14)
		Me.lblUserApp2Name.TabIndex = 12
		Me.lblUserApp2Name.Text = "Name:"
		'
		'cmdUserApp3SetPath
		'
		Me.cmdUserApp3SetPath.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUserApp3SetPath.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUserApp3SetPath.Enabled = False
		Me.cmdUserApp3SetPath.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUserApp3SetPath.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUserApp3SetPath.Location = New System.Drawing.Point(258, 203)
		Me.cmdUserApp3SetPath.Name = "cmdUserApp3SetPath"
		Me.cmdUserApp3SetPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUserApp3SetPath.Size = New System.Drawing.Size(28, 20)
		Me.cmdUserApp3SetPath.TabIndex = 11
		Me.cmdUserApp3SetPath.Text = "..."
		Me.cmdUserApp3SetPath.UseVisualStyleBackColor = True
		'
		'lblUserApp1Path
		'
		Me.lblUserApp1Path.AutoSize = True
		Me.lblUserApp1Path.BackColor = System.Drawing.SystemColors.Control
		Me.lblUserApp1Path.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUserApp1Path.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUserApp1Path.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUserApp1Path.Location = New System.Drawing.Point(6, 54)
		Me.lblUserApp1Path.Name = "lblUserApp1Path"
		Me.lblUserApp1Path.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUserApp1Path.Size = New System.Drawing.Size(31, 14)
		Me.lblUserApp1Path.TabIndex = 12
		Me.lblUserApp1Path.Text = "Path:"
		'
		'cmdUserApp2SetPath
		'
		Me.cmdUserApp2SetPath.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUserApp2SetPath.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUserApp2SetPath.Enabled = False
		Me.cmdUserApp2SetPath.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUserApp2SetPath.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUserApp2SetPath.Location = New System.Drawing.Point(258, 127)
		Me.cmdUserApp2SetPath.Name = "cmdUserApp2SetPath"
		Me.cmdUserApp2SetPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUserApp2SetPath.Size = New System.Drawing.Size(28, 20)
		Me.cmdUserApp2SetPath.TabIndex = 11
		Me.cmdUserApp2SetPath.Text = "..."
		Me.cmdUserApp2SetPath.UseVisualStyleBackColor = True
		'
		'lblUserApp1Name
		'
		Me.lblUserApp1Name.AutoSize = True
		Me.lblUserApp1Name.BackColor = System.Drawing.SystemColors.Control
		Me.lblUserApp1Name.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUserApp1Name.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUserApp1Name.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUserApp1Name.Location = New System.Drawing.Point(6, 80)
		Me.lblUserApp1Name.Name = "lblUserApp1Name"
		Me.lblUserApp1Name.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUserApp1Name.Size = New System.Drawing.Size(37, 14)
		Me.lblUserApp1Name.TabIndex = 12
		Me.lblUserApp1Name.Text = "Name:"
		'
		'cmdUserApp1SetPath
		'
		Me.cmdUserApp1SetPath.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUserApp1SetPath.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUserApp1SetPath.Enabled = False
		Me.cmdUserApp1SetPath.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdUserApp1SetPath.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUserApp1SetPath.Location = New System.Drawing.Point(258, 51)
		Me.cmdUserApp1SetPath.Name = "cmdUserApp1SetPath"
		Me.cmdUserApp1SetPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUserApp1SetPath.Size = New System.Drawing.Size(28, 20)
		Me.cmdUserApp1SetPath.TabIndex = 11
		Me.cmdUserApp1SetPath.Text = "..."
		Me.cmdUserApp1SetPath.UseVisualStyleBackColor = True
		'
		'fclsOptions
		'
		Me.AcceptButton = Me.cmdOK
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.cmdCancel
		Me.ClientSize = New System.Drawing.Size(672, 337)
		Me.ControlBox = False
		Me.Controls.Add(Me.grpUserApps)
		Me.Controls.Add(Me.grpGeneralOptions)
		Me.Controls.Add(Me.grpPaths)
		Me.Controls.Add(Me.cmdHelp)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.cmdOK)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "fclsOptions"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Options"
		Me.grpPaths.ResumeLayout(False)
		Me.grpPaths.PerformLayout()
		Me.grpGeneralOptions.ResumeLayout(False)
		Me.grpGeneralOptions.PerformLayout()
		Me.grpUserApps.ResumeLayout(False)
		Me.grpUserApps.PerformLayout()
		CType(Me.picUserApp3Icon, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picUserApp2Icon, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picUserApp1Icon, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
