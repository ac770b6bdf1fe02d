Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  The program's shared images (Resources.resx): the calculators' button icons and the print status icon.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Electronics_Assistant.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property CloseWinIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloseWinIcon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DeleteIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DeleteIcon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HelpIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HelpIcon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PrintIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PrintIcon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SaveIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SaveIcon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
