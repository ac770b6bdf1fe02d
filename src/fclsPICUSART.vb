' Child form with an empty load handler; when it closes it passes itself and the parent's
' mnuPICBaudCalc menu item to FormCollection.RemoveForm.
Option Explicit On 

Friend Class fclsPICUSART
    Inherits fclsChildBase
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub


    '-----------------------------------------------------
    Private Sub frmPICUSART_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


    End Sub
    Private Sub frmPICUSART_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed

        ' The form must be shown with an fclsAssistant as MdiParent; otherwise this cast or the
        ' menu access throws.
        FormCollection.RemoveForm(Me, CType(Me.MdiParent, fclsAssistant).mnuPICBaudCalc)
    End Sub
End Class
