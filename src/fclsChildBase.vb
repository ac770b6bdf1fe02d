''' <summary>
''' Empty overridable members are hooks: each calculator overrides the ones it supports, and calling
''' one a child does not override does nothing.
''' </summary>
Public Class fclsChildBase


    'The purpose of this form is to act as a static version of all Calculator child forms
    'Each Child form inherits it's form information from this Base form
    'Base form disained to be opened using code and not at design time as allows intellisense
    'of inherited forms as this would not happen using design time form inheritance


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Public Overridable Sub Print_Report(Optional ByVal Preview As Boolean = False)

    End Sub

    Public Overridable Sub Save_Report()

    End Sub
    Public Overridable Sub Load_Help()

    End Sub

    Public Overridable Sub Hide_InfoPanel()

    End Sub

    Public Overridable Sub Show_InfoPanel()

    End Sub

    Public Overridable Sub fclsChildBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Saved positions are restored only while SaveWinPositions is on (default True); with no
        ' saved value the window opens at 0,0.
        If CurrentUser.GetSetting("Options", "SaveWinPositions", True) Then
            Me.Left = CurrentUser.GetSetting("Windows", Me.Name & "X", 0)
            Me.Top = CurrentUser.GetSetting("Windows", Me.Name & "Y", 0)
        End If

        'ParentForm only useful when ultimate parent is not an MDI form
        If Not ParentForm Is Nothing Then
            ' A position leaving less than 100 pixels across or 150 down inside the parent is
            ' reset to 20.
            If Me.Left > ParentForm.Width - 100 Then Me.Left = 20
            If Me.Top > ParentForm.Height - 150 Then Me.Top = 20
        End If

        'Hide the info panel for the form if the global setting for all calculators says so
        If CurrentUser.GetSetting("Options", "ShowInfo", True) = False Then
            Hide_InfoPanel()
        End If

    End Sub

    Public Overridable Sub fclsChildBase_Closed(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Closed

        ' Saved on every close regardless of SaveWinPositions, keyed by Me.Name, so all instances
        ' of a form share one position.
        CurrentUser.SaveSetting("Windows", Me.Name & "X", Me.Left)
        CurrentUser.SaveSetting("Windows", Me.Name & "Y", Me.Top)

    End Sub


End Class
