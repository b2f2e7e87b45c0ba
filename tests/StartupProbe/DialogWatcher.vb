' Test helper: answers the modal dialogs that the program opens while a test drives it, the way a
' person would: message boxes get the next queued answer (OK when none is queued), and the
' program's own dialogs go to the handler registered for their form type or caption.
Imports System.Reflection

Public Class DialogWatcher
    Implements IDisposable

    Public Event DialogShown(caption As String, text As String)
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Public ReadOnly Handlers As New Dictionary(Of String, Action(Of Form))
    ''' <summary>"caption: text" of every dialog answered, in order.</summary>
    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 100}

    Public Sub New()
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal OrElse Not f.Visible OrElse seen.Contains(f) Then Continue For
            seen.Add(f)
            Dim text = MessageText(f)
            Shown.Add(f.Text & ": " & text)
            RaiseEvent DialogShown(f.Text, text)
            Dim key = If(Handlers.ContainsKey(f.GetType().Name), f.GetType().Name, f.Text)
            If Handlers.ContainsKey(key) Then
                ' Posted, so that the watcher can answer the dialogs the handler itself opens.
                Dim handler = Handlers(key)
                f.BeginInvoke(New MethodInvoker(Sub()
                                                    Try
                                                        handler(f)
                                                    Catch ex As Exception
                                                        ' A failing handler closes its dialog, so the test fails rather than waits.
                                                        Shown.Add("handler failed: " & ex.ToString())
                                                        f.DialogResult = DialogResult.Cancel
                                                    End Try
                                                End Sub))
            Else
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>The message of a message box (kept in a private field of Mono's box form).</summary>
    Private Shared Function MessageText(f As Form) As String
        For Each fld In f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
            If fld.FieldType Is GetType(String) AndAlso fld.Name.ToLower().Contains("text") Then Return CStr(fld.GetValue(f))
        Next
        Return ""
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
