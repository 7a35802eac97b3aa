' Small stand-in for the DevExpress.XtraEditors.Drawing namespace, written from the callers in this repository.
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.ViewInfo

Namespace DevExpress.XtraEditors.Drawing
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
