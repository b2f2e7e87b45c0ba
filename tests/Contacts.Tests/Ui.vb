' Test helper: one thread with a message loop on which every test drives the program's forms, as
' the program runs them on its own UI thread, plus the way to raise a stand-in control's event.
Imports System.Reflection
Imports System.Threading

Public Module Ui
    Private host As Form

    ''' <summary>Runs the body on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(body As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    host = New Form
                                    Dim h = host.Handle
                                    ready.Set()
                                    Application.Run()
                                End Sub)
            t.IsBackground = True
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        host.Invoke(New MethodInvoker(Sub()
                                          Try
                                              body()
                                          Catch ex As Exception
                                              failure = ex
                                          End Try
                                      End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Runs the body on the UI thread with a watcher that answers the program's dialogs.</summary>
    Public Sub Run(body As Action(Of DialogWatcher))
        Run(Sub()
                Using w As New DialogWatcher
                    body(w)
                End Using
            End Sub)
    End Sub

    ''' <summary>Lets the UI thread handle pending messages and idle work, as its message loop does.</summary>
    Public Sub Pump(Optional ms As Integer = 200)
        Dim until = Date.Now.AddMilliseconds(ms)
        While Date.Now < until
            Application.DoEvents()
            Application.RaiseIdle(EventArgs.Empty)
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Raises a Visual Basic event of a control, such as a ribbon item's ItemClick.</summary>
    Public Sub Fire(source As Object, eventName As String, e As Object)
        Dim t = source.GetType()
        Dim f As FieldInfo = Nothing
        While f Is Nothing AndAlso t IsNot Nothing
            f = t.GetField(eventName & "Event", BindingFlags.NonPublic Or BindingFlags.Instance)
            t = t.BaseType
        End While
        Dim handler = CType(f.GetValue(source), [Delegate])
        If handler IsNot Nothing Then handler.DynamicInvoke(source, e)
    End Sub

    ''' <summary>A private member of a form, such as a control the designer declared.</summary>
    Public Function Member(target As Object, name As String) As Object
        Dim t = target.GetType()
        Dim p = t.GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        If p IsNot Nothing Then Return p.GetValue(target)
        Return t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(target)
    End Function
End Module
