Imports System.Reflection
Imports Xunit

' The controls are Windows Forms controls: the tests run one after another on one thread, under Xvfb.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reaches the designer fields (Friend) and the protected key handlers of the controls under test,
''' the way the user's keys and clicks reach them.
''' </summary>
Friend Module UI

    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>A Friend WithEvents field of a designer class (a property of the same name).</summary>
    Public Function Part(Of T)(owner As Object, name As String) As T
        Dim p As PropertyInfo = owner.GetType().GetProperty(name, Flags)
        Return DirectCast(p.GetValue(owner), T)
    End Function

    ''' <summary>Hands a key to the control as if it were pressed while the control has focus.</summary>
    Public Sub PressKey(target As Control, key As Keys)
        Dim m As MethodInfo = GetType(Control).GetMethod("OnKeyDown", Flags)
        m.Invoke(target, New Object() {New KeyEventArgs(key)})
    End Sub

    ''' <summary>A mouse click on the control (buttons that take no focus cannot PerformClick).</summary>
    Public Sub Click(target As Control)
        Dim m As MethodInfo = GetType(Control).GetMethod("OnClick", Flags)
        m.Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A shown form holding the control, so focus and visibility work as on screen.</summary>
    Public Function Host(ParamArray controls() As Control) As Form
        Dim f As New Form With {.Width = 800, .Height = 600}
        Dim top As Integer = 0
        For Each c As Control In controls
            c.Top = top
            f.Controls.Add(c)
            top += c.Height + 5
        Next
        f.Show()
        Application.DoEvents()
        Return f
    End Function

End Module
