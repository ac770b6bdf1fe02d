''' <summary>
''' About dialog that shows the version taken from CurrentVersion and opens help or web pages when
''' its labels are clicked. It can also serve as a splash screen: StartTimer enables tmrSplash,
''' whose Tick closes the form. Enter or Escape closes it at any time.
''' </summary>
Friend Class fclsAbout
    Inherits System.Windows.Forms.Form

    Private Sub fclsAbout_KeyPress(ByVal eventSender As Object, ByVal eventArgs As KeyPressEventArgs) Handles MyBase.KeyPress
        ' Turns the typed character into its character code so the keys can be compared as
        ' numbers.
        Dim KeyAscii As Short = CShort(Asc(eventArgs.KeyChar))

        If KeyAscii = 13 Or KeyAscii = 27 Then
            'ENTER OR ESC
            Me.Close()
        End If

        ' A code of zero is marked handled so no further key processing happens.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub fclsAbout_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        lblVersion.Text = "Version " & CurrentVersion
        Me.Text = "About Electronics Assistant V" & CurrentVersion

        lblWeb.Text = "http://www.circuit-helper.example"
    End Sub

    Private Sub lblCopyright_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles lblCopyright.Click
        ' Opens the compiled help file in the Help folder beside the executable, at the
        ' distribution topic.
        Help.ShowHelp(Me, Application.StartupPath & "\Help\Assistant.chm", HelpNavigator.Topic, "Distribution.htm")
    End Sub

    Private Sub lblEMail_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs)
        SendFeedback("")
    End Sub

    Private Sub lblWeb_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles lblWeb.Click
        OpenURL("http://www.circuit-helper.example")
    End Sub

    Private Sub tmrSplash_Tick(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The timer's interval decides how long the form stays open before Tick closes it.
    ''' </summary>
    Public Sub StartTimer()
        tmrSplash.Enabled = True
    End Sub

    Private Sub lblIconsCredit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblIconsCredit.Click
        OpenURL("http://www.famfamfam.com/lab/icons/silk/")
    End Sub

    Private Sub tmrSplash_Tick_1(sender As Object, e As EventArgs) Handles tmrSplash.Tick
        Me.Close()
    End Sub
End Class
