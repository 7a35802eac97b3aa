Imports System.Reflection
Imports Xunit

' The windows are Windows Forms windows: the tests run one after another on one thread, under Xvfb.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Clicks the controls the way the user does, and answers the modal windows the code under test
''' opens, one after another, while their message loop runs.
''' </summary>
Friend Module UI

    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>A mouse click on the control.</summary>
    Public Sub Click(target As Control)
        GetType(Control).GetMethod("OnClick", Flags).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>The control loses the focus, as when the user moves on.</summary>
    Public Sub Leave(target As Control)
        GetType(Control).GetMethod("OnLostFocus", Flags).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    Private Answered As Exception
    Private ReadOnly Watches As New List(Of Timer)

    ''' <summary>
    ''' Each act gets the next modal window that opens; a window the act leaves open is cancelled.
    ''' After ten seconds every modal window is cancelled, so no test waits for ever.
    ''' </summary>
    Public Sub Answer(ParamArray acts() As Action(Of Form))
        Answered = Nothing
        Dim dog As New Timer With {.Interval = 10000}
        Watches.Add(dog)
        AddHandler dog.Tick, Sub()
                                 If Answered Is Nothing Then Answered = New TimeoutException("A window was left open.")
                                 StopWatching()
                                 For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList() : f.DialogResult = DialogResult.Cancel : Next
                             End Sub
        dog.Start()
        Watch(acts, 0, New List(Of Form))
    End Sub

    ''' <summary>
    ''' A timer does not tick again while its own tick runs, so the next window is watched by a
    ''' timer of its own, started before the act that may open that window.
    ''' </summary>
    Private Sub Watch(acts() As Action(Of Form), index As Integer, done As List(Of Form))
        If index >= acts.Length Then Return
        Dim t As New Timer With {.Interval = 50}
        Watches.Add(t)
        AddHandler t.Tick, Sub()
                               Dim dlg = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not done.Contains(f))
                               If dlg Is Nothing Then Return
                               t.Stop()
                               done.Add(dlg)
                               Watch(acts, index + 1, done)
                               Try
                                   acts(index)(dlg)
                               Catch ex As Exception
                                   If Answered Is Nothing Then Answered = ex
                               Finally
                                   If dlg.Visible AndAlso dlg.DialogResult = DialogResult.None Then dlg.DialogResult = DialogResult.Cancel
                               End Try
                           End Sub
        t.Start()
    End Sub

    Private Sub StopWatching()
        For Each t In Watches.ToList() : t.Stop() : t.Dispose() : Next
        Watches.Clear()
    End Sub

    ''' <summary>Stops answering, and throws what went wrong in an answered window.</summary>
    Public Sub Rethrow()
        StopWatching()
        If Answered IsNot Nothing Then Throw New Exception("In the window: " & Answered.Message, Answered)
    End Sub

End Module
