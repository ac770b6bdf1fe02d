''' <summary>
''' Keeps a shared list of open child forms so that a form is added once and shown inside an MDI
''' parent. ShowChild matches forms by reference and shows the form every time. ShowChildAtFront
''' matches forms by caption text: on a match it brings the existing form forward and closes the new
''' one; otherwise it adds the form, ticks the menu item and shows it. RemoveForm unticks the menu
''' item and drops the form.
''' </summary>
Public Class FormCollection

    'This class manages all open forms so they can be minimised and restored as appropriate

    Private Shared m_colFormsCollection As ArrayList = New ArrayList

    Public Shared Property Forms() As ArrayList
        Get
            Return m_colFormsCollection
        End Get
        Set(value As ArrayList)
            m_colFormsCollection = value
        End Set
    End Property


    Public Shared Sub ShowChild(ByVal Parent As Form, ByVal frm As Form)

        Dim obj As Object
        Dim Found As Boolean = False

        For Each obj In m_colFormsCollection
            Dim colForm As Form = DirectCast(obj, Form)
            ' Matching is by reference, so a second instance with the same caption is still added.
            If frm Is colForm Then
                Found = True
                Exit For
            End If
        Next

        If Not Found Then
            m_colFormsCollection.Add(frm)
        End If

        frm.MdiParent = Parent
        frm.Show()
    End Sub

    Public Shared Sub ShowChildAtFront(ByVal Parent As Form, ByVal frm As Form, ByRef menu As ToolStripMenuItem)

        Dim obj As Object
        Dim Found As Boolean = False

        For Each obj In m_colFormsCollection
            Dim colForm As Form = DirectCast(obj, Form)
            If colForm.Text = frm.Text Then
                colForm.BringToFront()
                frm.Close()
                Exit Sub
            End If
        Next

        If Not Found Then
            m_colFormsCollection.Add(frm)
            menu.Checked = True
            frm.MdiParent = Parent
            frm.Show()
        End If

    End Sub

    Public Shared Sub RemoveForm(ByVal frm As Form, ByVal mnu As ToolStripMenuItem)
        mnu.Checked = False
        m_colFormsCollection.Remove(frm)
    End Sub


End Class
