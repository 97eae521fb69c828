Imports System.Reflection
Imports App.Support

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests. A Windows Forms timer on the test's thread closes every message box that
''' shows, on whatever thread, and keeps its text; dialogs the test names are answered by its
''' handler. Each test starts from an empty settings file and no login.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Protected ReadOnly Messages As New List(Of String)
    ''' <summary>The button a message box is answered with; Nothing closes it.</summary>
    Protected Answer As DialogResult = DialogResult.None
    Private ReadOnly _dialogs As New Dictionary(Of Type, Action(Of Form))
    Private ReadOnly _handled As New HashSet(Of Form)
    Private ReadOnly _timer As New Timer With {.Interval = 50}

    Protected Sub New()
        IO.File.WriteAllText(AppState.Settings.GetConfigFileLocation(), "<veriler></veriler>")
        InvoiceExporter.Settings = New InvoiceExporter.ConnectionSettings
        AppState.IsSqlMode = False
        AddHandler _timer.Tick, AddressOf Sweep
        _timer.Start()
    End Sub

    Protected Sub OnDialog(Of T As Form)(answer As Action(Of T))
        _dialogs(GetType(T)) = Sub(f) answer(CType(f, T))
    End Sub

    Private Sub Sweep(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse _handled.Contains(f) Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                _handled.Add(f)
                SyncLock Messages
                    Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                End SyncLock
                Dim result = Answer
                f.BeginInvoke(New MethodInvoker(Sub() If result = DialogResult.None Then f.Close() Else f.DialogResult = result))
            ElseIf _dialogs.ContainsKey(f.GetType()) Then
                _handled.Add(f)
                AddHandler f.VisibleChanged, Sub() _handled.Remove(f)
                Dim answer = _dialogs(f.GetType())
                f.BeginInvoke(New MethodInvoker(Sub()
                                                    Try
                                                        answer(f)
                                                    Catch ex As Exception
                                                        Messages.Add("Dialog handler failed: " & ex.ToString)
                                                        f.Close()
                                                    End Try
                                                End Sub))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs this thread's messages until the condition holds or ten seconds pass.
    ''' </summary>
    Protected Function WaitFor(condition As Func(Of Boolean), Optional milliseconds As Integer = 10000) As Boolean
        Dim until = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Threading.Thread.Sleep(20)
        Loop While Now < until
        Return False
    End Function

    Protected Function MessageCount() As Integer
        SyncLock Messages
            Return Messages.Count
        End SyncLock
    End Function

    Protected Function Invoke(target As Object, name As String, ParamArray args As Object()) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
        Next
        WaitFor(Function() Application.OpenForms.Count = 0, 3000)
        _timer.Dispose()
    End Sub
End Class
