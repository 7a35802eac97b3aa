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
    Private Watch As Timer

    ''' <summary>
    ''' Each act gets the next modal window that opens; a window the act leaves open is cancelled.
    ''' After ten seconds every modal window is cancelled, so no test waits for ever.
    ''' </summary>
    Public Sub Answer(ParamArray acts() As Action(Of Form))
        Answered = Nothing
        Dim done As New List(Of Form)
        Dim started As Date = Now
        Dim t As New Timer With {.Interval = 50}
        Watch = t
        AddHandler t.Tick, Sub()
                               Dim dlg = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not done.Contains(f))
                               If (Now - started).TotalSeconds > 10 Then
                                   Answered = New TimeoutException("A window was left open: " & If(dlg Is Nothing, "", dlg.Text))
                                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList() : f.DialogResult = DialogResult.Cancel : Next
                                   t.Stop() : Return
                               End If
                               If dlg Is Nothing Then Return
                               done.Add(dlg)
                               Try
                                   acts(done.Count - 1)(dlg)
                               Catch ex As Exception
                                   Answered = ex
                               Finally
                                   If dlg.Visible AndAlso dlg.DialogResult = DialogResult.None Then dlg.DialogResult = DialogResult.Cancel
                                   If done.Count = acts.Length Then t.Stop()
                               End Try
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Stops answering, and throws what went wrong in an answered window.</summary>
    Public Sub Rethrow()
        Watch.Stop()
        Watch.Dispose()
        If Answered IsNot Nothing Then Throw New Exception("In the window: " & Answered.Message, Answered)
    End Sub

End Module
