' A small stand-in for the DevExpress.XtraCharts.Native namespace, written from the callers in this repo.
' The view factory turns a stored view name back into its ViewType.
Namespace DevExpress.XtraCharts.Native
    Public NotInheritable Class SeriesViewFactory
        Public Shared Function GetViewType(ByVal name As String) As ViewType
            Return CType([Enum].Parse(GetType(ViewType), name.Replace(" ", ""), True), ViewType)
        End Function
    End Class
End Namespace
