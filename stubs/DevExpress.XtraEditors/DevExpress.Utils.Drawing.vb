' Small stand-in for the DevExpress.Utils.Drawing namespace, written from the callers in this repository.
Namespace DevExpress.Utils.Drawing
    ''' Wraps the Graphics of a paint event.
    Public Class GraphicsCache
        Implements IDisposable
        Public Sub New(ByVal e As PaintEventArgs)
            Graphics = e.Graphics
        End Sub
        Public Sub New(ByVal g As Graphics)
            Graphics = g
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public Sub FillRectangle(ByVal color As Color, ByVal r As Rectangle)
            Using b As New SolidBrush(color) : Graphics.FillRectangle(b, r) : End Using
        End Sub
        Public Sub FillRectangle(ByVal brush As Brush, ByVal r As Rectangle)
            Graphics.FillRectangle(brush, r)
        End Sub
        Public Sub DrawRectangle(ByVal pen As Pen, ByVal r As Rectangle)
            Graphics.DrawRectangle(pen, r)
        End Sub
        ''' <summary>
        ''' Trimming and HotkeyPrefix are not read, and text always ends in an ellipsis when cut,
        ''' whereas the DevExpress GraphicsCache draws text by the trimming the options ask for.
        ''' </summary>
        Public Sub DrawString(ByVal text As String, ByVal font As Font, ByVal color As Color, ByVal r As Rectangle, ByVal options As TextOptions)
            Dim flags As TextFormatFlags = TextFormatFlags.EndEllipsis
            If options IsNot Nothing Then
                If options.HAlignment = HorzAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
                If options.HAlignment = HorzAlignment.Far Then flags = flags Or TextFormatFlags.Right
                If options.VAlignment <> VertAlignment.Top Then flags = flags Or If(options.VAlignment = VertAlignment.Bottom, TextFormatFlags.Bottom, TextFormatFlags.VerticalCenter)
                If options.WordWrap = WordWrap.Wrap Then flags = flags Or TextFormatFlags.WordBreak
            End If
            TextRenderer.DrawText(Graphics, text, font, r, color, flags)
        End Sub
        ''' <summary>
        ''' The body is empty here, whereas the DevExpress GraphicsCache frees the pens, brushes and
        ''' fonts it has cached when it is disposed.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
    ''' What a painter draws: the bounds, the cache to draw with and the state.
    Public Class ObjectInfoArgs
        Public Sub New()
        End Sub
        Public Sub New(ByVal cache As GraphicsCache)
            Me.Cache = cache
        End Sub
        Public Property Cache As GraphicsCache
        Public Property Bounds As Rectangle
        Public Property State As ObjectState
        Public ReadOnly Property Graphics As Graphics
            Get
                Return If(Cache Is Nothing, Nothing, Cache.Graphics)
            End Get
        End Property
    End Class
    Public Class StyleObjectInfoArgs
        Inherits ObjectInfoArgs
        Public Property Appearance As New AppearanceObject
    End Class
    Public Class DrawElementInfo
        Public Property ElementPainter As ObjectPainter
        Public Property ElementInfo As ObjectInfoArgs
        Public Property Visible As Boolean = True
    End Class
    Public Class DrawElementInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of DrawElementInfo)
    End Class
    Public Class HeaderObjectInfoArgs
        Inherits StyleObjectInfoArgs
        Public Property Caption As String
        Public Property CaptionRect As Rectangle
        Public ReadOnly Property InnerElements As New DrawElementInfoCollection
    End Class
    ''' Draws an object's background and, for headers, its caption and inner elements.
    Public Class ObjectPainter
        Public Overridable Sub DrawObject(ByVal e As ObjectInfoArgs)
            If e Is Nothing OrElse e.Cache Is Nothing Then Return
            Dim s = TryCast(e, StyleObjectInfoArgs)
            If s IsNot Nothing Then s.Appearance.DrawBackground(e.Cache, e.Bounds)
            Dim h = TryCast(e, HeaderObjectInfoArgs)
            If h Is Nothing Then Return
            e.Cache.Graphics.DrawRectangle(SystemPens.ControlDark, New Rectangle(e.Bounds.X, e.Bounds.Y, e.Bounds.Width - 1, e.Bounds.Height - 1))
            If Not String.IsNullOrEmpty(h.Caption) Then h.Appearance.DrawString(e.Cache, h.Caption, If(h.CaptionRect.IsEmpty, e.Bounds, h.CaptionRect))
            For Each i As DrawElementInfo In h.InnerElements
                If i.Visible AndAlso i.ElementPainter IsNot Nothing Then
                    i.ElementInfo.Cache = e.Cache : i.ElementPainter.DrawObject(i.ElementInfo)
                End If
            Next
        End Sub
        ''' <summary>
        ''' This returns the bounds unchanged, whereas DevExpress painters measure the content to
        ''' find the smallest bounds it needs.
        ''' </summary>
        Public Overridable Function CalcObjectMinBounds(ByVal e As ObjectInfoArgs) As Rectangle
            Return e.Bounds
        End Function
    End Class
    Public Class HeaderObjectPainter
        Inherits ObjectPainter
    End Class

    Public Enum ObjectState
        Normal = 0
        Hot = 1
        Pressed = 2
        Disabled = 4
        Selected = 8
    End Enum
End Namespace
