' Small stand-in for the DevExpress.XtraEditors.ViewInfo namespace, written from the callers in this repository.
' A view info holds what a painter needs to draw an editor without a control. The painters stand here too: a
' DevExpress.XtraEditors.Drawing namespace would hide System.Drawing from files that import DevExpress.XtraEditors.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Drawing

Namespace DevExpress.XtraEditors.ViewInfo
    Public Class BaseEditViewInfo
        Public Sub New(ByVal item As RepositoryItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As RepositoryItem
        Public Property EditValue As Object
        Public Property Bounds As Rectangle
        Public Property State As DevExpress.Utils.Drawing.ObjectState
        Public ReadOnly Property DisplayText As String
            Get
                Return Item.GetDisplayText(EditValue)
            End Get
        End Property
        ''' <summary>
        ''' Does nothing in this stub; in DevExpress this call works out the bounds of the editor's
        ''' parts, so a caller gets no layout from the base class here.
        ''' </summary>
        Public Overridable Sub CalcViewInfo(ByVal g As Graphics)
        End Sub
    End Class
    Public Class GroupControlViewInfo
        Public Property CaptionBounds As Rectangle
        Public Property CaptionImageBounds As Rectangle
    End Class
    Public Class CheckEditViewInfo
        Inherits BaseEditViewInfo
        Public Sub New(ByVal item As RepositoryItem)
            MyBase.New(item)
        End Sub
        Public Property CheckState As CheckState
        Public Property CheckBounds As Rectangle
        Public Overrides Sub CalcViewInfo(ByVal g As Graphics)
            Dim c = TryCast(Item, RepositoryItemCheckEdit)
            Dim v As Object = EditValue
            CheckState = If(v Is Nothing OrElse IsDBNull(v), CheckState.Indeterminate, If(c Is Nothing, CheckState.Unchecked, c.GetStateByValue(v)))
            Dim sz As Size = If(g Is Nothing, New Size(13, 13), CheckBoxRenderer.GetGlyphSize(g, Windows.Forms.VisualStyles.CheckBoxState.UncheckedNormal))
            Dim x As Integer = Bounds.X + 2
            If c IsNot Nothing AndAlso c.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far Then x = Bounds.Right - sz.Width - 2
            If c IsNot Nothing AndAlso c.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center Then x = Bounds.X + (Bounds.Width - sz.Width) \ 2
            CheckBounds = New Rectangle(x, Bounds.Y + (Bounds.Height - sz.Height) \ 2, sz.Width, sz.Height)
        End Sub
    End Class
    Public Class ControlGraphicsInfoArgs
        Public Sub New(ByVal viewInfo As BaseEditViewInfo, ByVal cache As GraphicsCache, ByVal bounds As Rectangle)
            Me.ViewInfo = viewInfo : Me.Cache = cache : Me.Bounds = bounds
        End Sub
        Public ReadOnly Property ViewInfo As BaseEditViewInfo
        Public ReadOnly Property Cache As GraphicsCache
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Graphics As Graphics
            Get
                Return Cache.Graphics
            End Get
        End Property
    End Class
    ''' Draws the display text of an editor.
    Public Class BaseEditPainter
        Public Overridable Sub Draw(ByVal info As ControlGraphicsInfoArgs)
            Dim v = info.ViewInfo
            ' Draws only the display text; DevExpress painters also draw the editor's background
            ' and border.
            v.Item.Appearance.DrawString(info.Cache, v.DisplayText, info.Bounds)
        End Sub
    End Class
    ''' Draws a check box in the state of the view info.
    Public Class CheckEditPainter
        Inherits BaseEditPainter
        Public Overrides Sub Draw(ByVal info As ControlGraphicsInfoArgs)
            Dim v = TryCast(info.ViewInfo, CheckEditViewInfo)
            If v Is Nothing Then MyBase.Draw(info) : Return
            If v.CheckBounds.IsEmpty Then v.CalcViewInfo(info.Graphics)
            Dim s As Windows.Forms.VisualStyles.CheckBoxState = If(v.CheckState = CheckState.Checked, Windows.Forms.VisualStyles.CheckBoxState.CheckedNormal, If(v.CheckState = CheckState.Indeterminate, Windows.Forms.VisualStyles.CheckBoxState.MixedNormal, Windows.Forms.VisualStyles.CheckBoxState.UncheckedNormal))
            CheckBoxRenderer.DrawCheckBox(info.Graphics, v.CheckBounds.Location, s)
        End Sub
    End Class
End Namespace
