' Hosts a WebBrowser in a form and hands the form to page script, so a loaded page can close,
' retitle and resize its window and switch scrollbars on or off. Each DocumentCompleted event
' hides the loading label and progress bar and shows the browser.
Imports System.Runtime.InteropServices
Imports System.Security.Permissions

''' <summary>
''' ObjectForScripting only accepts a COM-visible object, so this attribute lets the public members
''' be called from script as window.external.
''' </summary>
<ComVisible(True)> _
<PermissionSet(SecurityAction.Demand, Name:="FullTrust")> _
Public Class fclsBrowser

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property URL() As String
        Get
            Return WebBrowser1.Url.ToString
        End Get
        Set(ByVal Value As String)
            ' New Uri throws on a relative or malformed string.
            WebBrowser1.Url = New Uri(Value)
        End Set
    End Property

    Public Property Title() As String
        Get
            Return Me.Text
        End Get
        Set(ByVal Value As String)
            Me.Text = Value
        End Set
    End Property


    Private Sub fclsFeedback_Load(ByVal sender As Object, _
                       ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set at load, before script can call back into the form.
        WebBrowser1.ObjectForScripting = Me
    End Sub

    Public Sub CloseWindow()
        Me.Close()
    End Sub

    Public Sub SetTitle(ByVal Title As String)
        Me.Text = Title
    End Sub

    Public Sub SetSize(ByVal Width As Integer, ByVal Height As Integer)
        ' A call of SetSize(400, 300) gives a 406 by 324 form.
        Me.Width = Width + 6
        Me.Height = Height + 24
        ' Recentres because the new size shifts the window.
        Me.CenterToScreen()
    End Sub

    Public Sub ShowScrollbars()
        WebBrowser1.ScrollBarsEnabled = True
    End Sub

    Public Sub HideScrollbars()
        WebBrowser1.ScrollBarsEnabled = False
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, _
                                    ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' This can fire more than once, for example once per frame.
        prgLoadingPage.Visible = False
        lblLoading.Visible = False
        WebBrowser1.Visible = True
    End Sub

End Class
