<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsRegistration
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.btnNow = New System.Windows.Forms.Button()
        Me.btnLater = New System.Windows.Forms.Button()
        Me.chkNever = New System.Windows.Forms.CheckBox()
        Me.lblHeading = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.prgLoadingPage = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 246)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(292, 20)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'btnNow
        '
        Me.btnNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNow.Location = New System.Drawing.Point(23, 106)
        Me.btnNow.Name = "btnNow"
        Me.btnNow.Size = New System.Drawing.Size(109, 39)
        Me.btnNow.TabIndex = 1
        Me.btnNow.Text = "Register Now"
        Me.btnNow.UseVisualStyleBackColor = True
        '
        'btnLater
        '
        Me.btnLater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLater.Location = New System.Drawing.Point(148, 106)
        Me.btnLater.Name = "btnLater"
        Me.btnLater.Size = New System.Drawing.Size(122, 39)
        Me.btnLater.TabIndex = 1
        Me.btnLater.Text = "Remind Me Later"
        Me.btnLater.UseVisualStyleBackColor = True
        '
        'chkNever
        '
        Me.chkNever.AutoSize = True
        Me.chkNever.Location = New System.Drawing.Point(23, 151)
        Me.chkNever.Name = "chkNever"
        Me.chkNever.Size = New System.Drawing.Size(136, 17)
        Me.chkNever.TabIndex = 2
        Me.chkNever.Text = "Don't ask me this again"
        Me.chkNever.UseVisualStyleBackColor = True
        '
        'lblHeading
        '
        Me.lblHeading.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.Location = New System.Drawing.Point(12, 9)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Size = New System.Drawing.Size(269, 21)
        Me.lblHeading.TabIndex = 3
        Me.lblHeading.Text = "Welcome to Electronics Assistant"
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(13, 34)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(268, 69)
        Me.lblMessage.TabIndex = 4
        Me.lblMessage.Text = "Message"
        '
        'prgLoadingPage
        '
        Me.prgLoadingPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prgLoadingPage.Location = New System.Drawing.Point(16, 61)
        Me.prgLoadingPage.MarqueeAnimationSpeed = 20
        Me.prgLoadingPage.Name = "prgLoadingPage"
        Me.prgLoadingPage.Size = New System.Drawing.Size(265, 18)
        Me.prgLoadingPage.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.prgLoadingPage.TabIndex = 5
        Me.prgLoadingPage.Visible = False
        '
        'fclsRegistration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(293, 173)
        Me.Controls.Add(Me.prgLoadingPage)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.lblHeading)
        Me.Controls.Add(Me.chkNever)
        Me.Controls.Add(Me.btnLater)
        Me.Controls.Add(Me.btnNow)
        Me.Controls.Add(Me.lblMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsRegistration"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Register Electronics Assistant"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents btnNow As Button
    Friend WithEvents btnLater As Button
    Friend WithEvents chkNever As CheckBox
    Friend WithEvents lblHeading As Label
    Friend WithEvents lblMessage As Label
    Friend WithEvents prgLoadingPage As ProgressBar
End Class
