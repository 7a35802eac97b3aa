Imports System.Reflection

''' <summary>
''' Reaches the private members of the project, survey, workflow, import and export forms, the
''' way their own event handlers call them.
''' </summary>
Friend Module ProjectsParts

    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Public Function CallPrivate(owner As Object, name As String, ParamArray args() As Object) As Object
        Return owner.GetType().GetMethod(name, Flags).Invoke(owner, args)
    End Function

    Public Function GetPrivate(owner As Object, name As String) As Object
        Dim f As FieldInfo = owner.GetType().GetField(name, Flags)
        If f IsNot Nothing Then Return f.GetValue(owner)
        Return owner.GetType().GetProperty(name, Flags).GetValue(owner)
    End Function

    Public Sub SetPrivate(owner As Object, name As String, value As Object)
        Dim f As FieldInfo = owner.GetType().GetField(name, Flags)
        If f IsNot Nothing Then f.SetValue(owner, value) Else owner.GetType().GetProperty(name, Flags).SetValue(owner, value)
    End Sub

    ''' <summary>A click as the user's, also on a button that takes no focus.</summary>
    Public Sub ClickOn(button As Control)
        GetType(Control).GetMethod("OnClick", Flags).Invoke(button, {EventArgs.Empty})
    End Sub

    ''' <summary>Every control under root of type T, depth first.</summary>
    Public Function ControlsOf(Of T As Control)(root As Control) As List(Of T)
        Dim found As New List(Of T)
        For Each c As Control In root.Controls
            If TypeOf c Is T Then found.Add(DirectCast(c, T))
            found.AddRange(ControlsOf(Of T)(c))
        Next
        Return found
    End Function

End Module

''' <summary>
''' Closes every modal window (a message box, the error window) that opens while it lives, and
''' keeps their text (frmMessage's message, else the caption) and their type names, so a test that reaches one ends instead of waiting on it.
''' </summary>
Friend Class ModalGuard
    Implements IDisposable

    Public ReadOnly Shown As New List(Of String)
    Public ReadOnly Closed As New List(Of String)
    Private ReadOnly _timer As New System.Windows.Forms.Timer With {.Interval = 100}

    ''' <param name="Answer">The answer each window is closed with; None closes it as its close box does.</param>
    Public Sub New(Optional Answer As DialogResult = DialogResult.None)
        AddHandler _timer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
                                        If Not f.Modal Then Continue For
                                        Dim message = f.Controls.Find("MessageText", True)
                                        Shown.Add(If(message.Length > 0, message(0).Text, f.Text))
                                        Closed.Add(f.GetType.Name)
                                        If Answer = DialogResult.None Then f.Close() Else f.DialogResult = Answer
                                    Next
                                End Sub
        _timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class
