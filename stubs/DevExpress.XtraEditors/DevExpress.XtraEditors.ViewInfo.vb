' Small stand-in for the DevExpress.XtraEditors.ViewInfo namespace, written from the callers in this repository.
' A view info holds what a painter needs to draw an editor without a control.
Imports DevExpress.XtraEditors.Repository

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
End Namespace
