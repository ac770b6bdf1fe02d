<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class fclsAbout
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsAbout))
		Me.imgAbout = New System.Windows.Forms.PictureBox()
		Me.lblAppName = New System.Windows.Forms.Label()
		Me.lblVersion = New System.Windows.Forms.Label()
		Me.lblAuthor = New System.Windows.Forms.Label()
		Me.lblIconsCredit = New System.Windows.Forms.Label()
		Me.tmrSplash = New System.Windows.Forms.Timer(Me.components)
		Me.lblCopyright = New System.Windows.Forms.Label()
		Me.lblWeb = New System.Windows.Forms.Label()
		CType(Me.imgAbout, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'imgAbout
		'
		Me.imgAbout.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgAbout.Image = CType(resources.GetObject("imgAbout.Image"), System.Drawing.Image)
		Me.imgAbout.Location = New System.Drawing.Point(5, 7)
		Me.imgAbout.Name = "imgAbout"
		Me.imgAbout.Size = New System.Drawing.Size(185, 174)
		Me.imgAbout.TabIndex = 16
		Me.imgAbout.TabStop = False
		'
		'lblAppName
		'
		Me.lblAppName.BackColor = System.Drawing.SystemColors.Control
		Me.lblAppName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAppName.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAppName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAppName.Location = New System.Drawing.Point(205, 15)
		Me.lblAppName.Name = "lblAppName"
		Me.lblAppName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAppName.Size = New System.Drawing.Size(225, 33)
		Me.lblAppName.TabIndex = 14
		Me.lblAppName.Text = "Electronics Assistant"
		'
		'lblVersion
		'
		Me.lblVersion.BackColor = System.Drawing.SystemColors.Control
		Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVersion.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVersion.Location = New System.Drawing.Point(269, 63)
		Me.lblVersion.Name = "lblVersion"
		Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVersion.Size = New System.Drawing.Size(97, 17)
		Me.lblVersion.TabIndex = 13
		Me.lblVersion.Text = "Version (?)"
		Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblAuthor
		'
		Me.lblAuthor.BackColor = System.Drawing.SystemColors.Control
		Me.lblAuthor.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAuthor.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAuthor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAuthor.Location = New System.Drawing.Point(200, 95)
		Me.lblAuthor.Name = "lblAuthor"
		Me.lblAuthor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAuthor.Size = New System.Drawing.Size(230, 25)
		Me.lblAuthor.TabIndex = 12
		Me.lblAuthor.Text = "© Alex Morgan 2001-2022"
		'
		'lblIconsCredit
		'
		Me.lblIconsCredit.BackColor = System.Drawing.SystemColors.Control
		Me.lblIconsCredit.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblIconsCredit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIconsCredit.ForeColor = System.Drawing.Color.Blue
		Me.lblIconsCredit.Location = New System.Drawing.Point(5, 187)
		Me.lblIconsCredit.Name = "lblIconsCredit"
		Me.lblIconsCredit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIconsCredit.Size = New System.Drawing.Size(425, 17)
		Me.lblIconsCredit.TabIndex = 10
		Me.lblIconsCredit.Text = "Menu / Toolbar Icons by FAMFAMFAM - www.famfamfam.com/lab/icons/silk/"
		Me.lblIconsCredit.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'tmrSplash
		'
		Me.tmrSplash.Interval = 1500
		'
		'lblCopyright
		'
		Me.lblCopyright.BackColor = System.Drawing.SystemColors.Control
		Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCopyright.ForeColor = System.Drawing.Color.Blue
		Me.lblCopyright.Location = New System.Drawing.Point(5, 204)
		Me.lblCopyright.Name = "lblCopyright"
		Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCopyright.Size = New System.Drawing.Size(425, 17)
		Me.lblCopyright.TabIndex = 11
		Me.lblCopyright.Text = "Distribution of Electronics Assistant is welcomed - click here for details"
		Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblWeb
		'
		Me.lblWeb.BackColor = System.Drawing.SystemColors.Control
		Me.lblWeb.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblWeb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWeb.ForeColor = System.Drawing.Color.Blue
		Me.lblWeb.Location = New System.Drawing.Point(197, 135)
		Me.lblWeb.Name = "lblWeb"
		Me.lblWeb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWeb.Size = New System.Drawing.Size(233, 17)
		Me.lblWeb.TabIndex = 9
		Me.lblWeb.Text = "(URL)"
		Me.lblWeb.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'fclsAbout
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(433, 223)
		Me.Controls.Add(Me.imgAbout)
		Me.Controls.Add(Me.lblAppName)
		Me.Controls.Add(Me.lblVersion)
		Me.Controls.Add(Me.lblAuthor)
		Me.Controls.Add(Me.lblIconsCredit)
		Me.Controls.Add(Me.lblCopyright)
		Me.Controls.Add(Me.lblWeb)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(1, 1)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "fclsAbout"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "About Electronics Assistant "
		CType(Me.imgAbout, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents imgAbout As PictureBox
    Public WithEvents lblAppName As Label
    Public WithEvents lblVersion As Label
    Public WithEvents lblAuthor As Label
    Public WithEvents lblIconsCredit As Label
    Friend WithEvents tmrSplash As System.Windows.Forms.Timer
    Public WithEvents lblCopyright As Label
    Public WithEvents lblWeb As Label
#End Region
End Class
