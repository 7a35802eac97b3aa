' A small stand-in for the DevExpress.XtraGrid.Views.BandedGrid namespace, written from the callers in this repo.
' Bands are kept as the designer sets them; the columns show side by side like those of a GridView.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.BandedGrid
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class BandedGridColumn
        Inherits GridColumn
        ''' <summary>
        ''' Setting OwnerBand here only stores the band and does not add the column to that band's
        ''' Columns, unlike DevExpress, where the column moves into the band.
        ''' </summary>
        Public Property OwnerBand As GridBand
    End Class

    Public Class OptionsBand
        Public Property ShowCaption As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
    End Class

    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class GridBand
        Inherits Component
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property VisibleIndex As Integer
        Public Property Width As Integer
        Public Property Visible As Boolean = True
        Public ReadOnly Property OptionsBand As New OptionsBand
        Public ReadOnly Property Columns As New BandedGridColumnCollection(Me)
        Public ReadOnly Property Children As New List(Of GridBand)
    End Class

    Public Class BandedGridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of BandedGridColumn)
        Private ReadOnly _band As GridBand
        Public Sub New(ByVal band As GridBand)
            _band = band
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BandedGridColumn)
            MyBase.InsertItem(index, item) : item.OwnerBand = _band
        End Sub
    End Class

    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class BandedGridView
        Inherits GridView
        Public ReadOnly Property Bands As New List(Of GridBand)
        Public Sub New()
        End Sub
        Public Sub New(ByVal grid As GridControl)
            MyBase.New(grid)
        End Sub
    End Class
End Namespace
