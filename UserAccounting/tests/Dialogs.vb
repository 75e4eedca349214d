' Test helper: answers the modal dialogs that the program's own code opens during a test.
' A WinForms timer on the test's thread keeps ticking inside each modal loop; each queued step
' waits for an open form it accepts, acts on it and is then done.
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Dialogs
    Implements IDisposable

    Private ReadOnly steps As New Queue(Of Func(Of Form, Boolean))
    Private WithEvents ticker As New Timer With {.Interval = 50}
    Public ReadOnly Messages As New List(Of String)

    Public Sub New()
        ticker.Start()
    End Sub

    ''' <summary>When a form of type T is shown, act on it (set fields, click a button).</summary>
    Public Function Expect(Of T As Form)(act As Action(Of T)) As Dialogs
        steps.Enqueue(Function(f)
                          If TypeOf f IsNot T Then Return False
                          act(DirectCast(f, T))
                          Return True
                      End Function)
        Return Me
    End Function

    ''' <summary>When a message box is shown, record its text and answer it.</summary>
    Public Function Answer(result As DialogResult) As Dialogs
        steps.Enqueue(Function(f)
                          Dim text = MessageText(f)
                          If text Is Nothing Then Return False
                          Messages.Add(text)
                          f.DialogResult = result
                          Return True
                      End Function)
        Return Me
    End Function

    '''<summary>Drops the answers a failed test left queued.</summary>
    Public Sub DropPending()
        steps.Clear()
    End Sub

    Public ReadOnly Property Pending As Integer
        Get
            Return steps.Count
        End Get
    End Property

    Private Shared Function MessageText(f As Form) As String
        If f.GetType().Name <> "MessageBoxForm" Then Return Nothing
        Return CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
    End Function

    Private idleTicks As Integer

    Private Sub ticker_Tick(sender As Object, e As EventArgs) Handles ticker.Tick
        For i = Application.OpenForms.Count - 1 To 0 Step -1
            Dim f = Application.OpenForms(i)
            If Not f.Visible OrElse Not f.Modal Then Continue For
            If steps.Count > 0 Then
                Dim done As Boolean
                Try
                    done = steps.Peek()(f)
                Catch ex As Exception
                    ' A step that fails would run again on every tick: record it and close the dialog.
                    Messages.Add("step failed: " & ex.Message)
                    f.DialogResult = DialogResult.Cancel
                    done = True
                End Try
                If done Then
                    steps.Dequeue()
                    idleTicks = 0
                    Return
                End If
            End If
            ' A dialog that no step accepts would hang the test: record it and close it,
            ' a message box at once, any other dialog after five seconds.
            Dim text = MessageText(f)
            idleTicks += 1
            If text IsNot Nothing OrElse idleTicks > 100 Then
                Messages.Add("unexpected: " & If(text, f.Name))
                f.DialogResult = DialogResult.Cancel
                idleTicks = 0
            End If
            Return
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Stop()
        ticker.Dispose()
    End Sub
End Class
