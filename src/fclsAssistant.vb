' Declares the component container and a public tooltip field for part of a partial form class.
Option Explicit On
Option Strict On
Imports System.IO, System.ComponentModel, System.Runtime.InteropServices

Partial Friend Class fclsAssistant
    Inherits System.Windows.Forms.Form
#Region "VARIABLES (main form)"
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Public, so code outside the form can reach this tooltip.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
End Class
