Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one UI thread with a message loop, as the program runs, and answers the
''' dialogs that code opens the way a user would.
''' </summary>
Module UI

    Private Marshal As Control

    ''' <summary>Runs the action on the UI thread and waits for it.</summary>
    Public Sub Run(ByVal Action As Action)
        If Marshal Is Nothing Then
            Dim Ready As New ManualResetEvent(False)
            Dim StartFailure As Exception = Nothing
            Dim Thread As New Thread(Sub()
                                         Try
                                             Marshal = New Control
                                             Marshal.CreateControl()
                                             Dim Handle = Marshal.Handle
                                         Catch ex As Exception
                                             StartFailure = ex
                                             Marshal = Nothing
                                         Finally
                                             Ready.Set()
                                         End Try
                                         If StartFailure Is Nothing Then Application.Run()
                                     End Sub)
            Thread.SetApartmentState(ApartmentState.STA)
            Thread.IsBackground = True
            Thread.Start()
            Ready.WaitOne()
            If StartFailure IsNot Nothing Then Throw New Exception("The UI thread did not start: " & StartFailure.Message, StartFailure)
        End If
        Dim Failure As Exception = Nothing
        Dim Pending = Marshal.BeginInvoke(Sub()
                                           Try
                                               Action()
                                           Catch ex As Exception
                                               Failure = ex
                                           End Try
                                       End Sub)
        If Not Pending.AsyncWaitHandle.WaitOne(60000) Then Throw New TimeoutException("The window did not answer within a minute")
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ''' <summary>
    ''' The next time a visible form that Match accepts is open, calls Respond with it. Call before
    ''' the code that shows the dialog, on the UI thread.
    ''' </summary>
    Public Sub WhenShown(ByVal Match As Func(Of Form, Boolean), ByVal Respond As Action(Of Form))
        Dim Poll As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler Poll.Tick, Sub()
                                  For Each Open As Form In Application.OpenForms
                                      If Open.Visible AndAlso Match(Open) Then
                                          Poll.Stop()
                                          Waiting.Remove(Poll)
                                          Respond(Open)
                                          Exit For
                                      End If
                                  Next
                              End Sub
        Waiting.Add(Poll)
        Poll.Start()
    End Sub

    Private ReadOnly Waiting As New List(Of Windows.Forms.Timer)

    ''' <summary>Stops waiting for the windows that did not open, so no later test's window is answered.</summary>
    Public Sub Forget()
        For Each Poll In Waiting
            Poll.Stop()
        Next
        Waiting.Clear()
    End Sub

    ''' <summary>Clicks a control such as a picture box, as the mouse would.</summary>
    Public Sub ClickOn(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Presses the button with this text on the next message box, after Seen when one is given, and
    ''' returns the message it showed.
    ''' </summary>
    Public Function AnswerMessage(ByVal Button As String, Optional ByVal Seen As Action = Nothing) As Func(Of String)
        Dim Message As String = Nothing
        WhenShown(Function(f) f.GetType.Name = "MessageBoxForm",
                  Sub(f)
                      Message = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(f)
                      Seen?.Invoke()
                      Click(f, Button)
                  End Sub)
        Return Function() Message
    End Function

    ''' <summary>Clicks the button on the form whose text, without its access key, is Text.</summary>
    Public Function Click(ByVal Owner As Control, ByVal Text As String) As Boolean
        For Each Item As Control In Owner.Controls
            If TypeOf Item Is Button AndAlso Item.Text.Replace("&", "") = Text Then
                CType(Item, Button).PerformClick()
                Return True
            End If
            If Click(Item, Text) Then Return True
        Next
        Return False
    End Function

End Module
