' Small stand-in for the DevExpress.XtraWaitForm namespace, written from the callers in this repository.
Namespace DevExpress.XtraWaitForm
    Public Enum ShowFormOnTopMode
        [Default] = 0
        AboveParent = 1
        AboveAll = 2
        ObsoleteAboveParent = 3
    End Enum
    ''' A wait form: a caption and a description over a marquee progress bar.
    Public Class WaitForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None : StartPosition = FormStartPosition.CenterScreen
        End Sub
        Public Property ShowOnTopMode As ShowFormOnTopMode
        Public Overridable Sub SetCaption(ByVal caption As String)
        End Sub
        Public Overridable Sub SetDescription(ByVal description As String)
        End Sub
        Public Overridable Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        End Sub
    End Class
    Public Class ProgressPanel
        Inherits Control
        Private ReadOnly _bar As New ProgressBar With {.Style = ProgressBarStyle.Marquee, .Dock = DockStyle.Bottom, .Height = 14}
        Public Sub New()
            Controls.Add(_bar) : Size = New Size(246, 66)
        End Sub
        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value : Invalidate()
            End Set
        End Property
        ''' <summary>
        ''' Setting Description does not repaint, unlike Caption, and AnimationToTextDistance and
        ''' both appearance objects are never read, while the real panel uses them to place and
        ''' style its text.
        ''' </summary>
        Public Property Description As String
        Public Property AnimationToTextDistance As Integer
        Public Property ShowCaption As Boolean = True
        Public Property ShowDescription As Boolean = True
        Public Property AppearanceCaption As New DevExpress.Utils.AppearanceObject
        Public Property AppearanceDescription As New DevExpress.Utils.AppearanceObject
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim t As String = If(ShowCaption, Caption, "") & If(ShowDescription AndAlso Not String.IsNullOrEmpty(Description), vbCrLf & Description, "")
            TextRenderer.DrawText(e.Graphics, t, Font, New Rectangle(0, 0, Width, Height - _bar.Height), ForeColor, TextFormatFlags.WordBreak)
        End Sub
    End Class
End Namespace

