' Child form with an empty load handler; its only behaviour is to pass itself and the parent's
' mnuPICPWMCalc menu item to FormCollection.RemoveForm when it closes.
Option Explicit On 

Friend Class fclsPICPWM
    Inherits fclsChildBase
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    '-----------------------------------------------------
    Private Sub frmPICPWM_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


    End Sub
    Private Sub frmPICPWM_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed

        ' Needs an fclsAssistant MDI parent; with any other parent or none, the cast or member
        ' access throws.
        FormCollection.RemoveForm(Me, CType(Me.MdiParent, fclsAssistant).mnuPICPWMCalc)
    End Sub

End Class
