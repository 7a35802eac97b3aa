' A small stand-in for the DevExpress.XtraPivotGrid namespace, written from the callers in this repo.
' PivotGridControl computes no pivot: it shows the rows of its DataSource as a plain read-only table,
' one column per field outside the filter area (all columns while no field is placed).
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.Utils

Namespace DevExpress.XtraPivotGrid
    ''' <summary>
    ''' Stands in for the DevExpress pivot grid with a read-only DataGridView. RefreshData rebuilds
    ''' its columns from the field list whenever the data source, the fields or a restored layout
    ''' change. BeginUpdate and EndUpdate keep a nesting count, so RefreshData returns early until
    ''' the outermost EndUpdate brings the count back to zero.
    ''' </summary>
    Public Enum PivotArea : RowArea : ColumnArea : FilterArea : DataArea : End Enum

    Public Class PivotGridField
        Public Sub New()
        End Sub
        Public Sub New(ByVal fieldName As String, ByVal area As PivotArea)
            Me.FieldName = fieldName : Me.Area = area
        End Sub
        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Area As PivotArea
        Public Property AreaIndex As Integer
        Public Property Visible As Boolean = True
    End Class

    Public Class PivotGridOptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowDrag As Boolean = True
        Public Property AllowCustomizationForm As Boolean = True
    End Class
    Public Class PivotGridPageSettings
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property Landscape As Boolean
    End Class
    Public Class PivotGridOptionsPrint
        Public Property PrintColumnHeaders As DefaultBoolean = DefaultBoolean.Default
        Public Property PrintFilterHeaders As DefaultBoolean = DefaultBoolean.Default
        Public Property PrintUnusedFilterFields As Boolean = True
        Public ReadOnly Property PageSettings As New PivotGridPageSettings
    End Class
    Public Class PivotGridOptionsView
        Public Property ShowFilterHeaders As Boolean = True
    End Class
    Public Class PivotGridOptionsChartDataSource
        Public Property ProvideDataByColumns As Boolean = True
    End Class

    Public Class PivotGridFieldCollection
        Inherits System.Collections.ObjectModel.Collection(Of PivotGridField)
        Private ReadOnly _owner As PivotGridControl
        Public Sub New(ByVal owner As PivotGridControl)
            _owner = owner
        End Sub
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As PivotGridField
            Get
                Return Me.FirstOrDefault(Function(f) f.Name = name OrElse f.FieldName = name)
            End Get
        End Property
        Public Sub AddRange(ByVal fields As IEnumerable(Of PivotGridField))
            For Each f In fields : Add(f) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As PivotGridField)
            MyBase.InsertItem(index, item) : _owner.RefreshData()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : _owner.RefreshData()
        End Sub
    End Class

    Public Class PivotGridControl
        Inherits DataGridView
        Implements ISupportInitialize
        Private _src As Object, _updating As Integer
        Public ReadOnly Property Fields As PivotGridFieldCollection
        Public ReadOnly Property OptionsCustomization As New PivotGridOptionsCustomization
        Public ReadOnly Property OptionsPrint As New PivotGridOptionsPrint
        Public ReadOnly Property OptionsView As New PivotGridOptionsView
        Public ReadOnly Property OptionsChartDataSource As New PivotGridOptionsChartDataSource
        Public Property MenuManager As DevExpress.Utils.Menu.IDXMenuManager

        Public Sub New()
            Fields = New PivotGridFieldCollection(Me)
            [ReadOnly] = True : AllowUserToAddRows = False : AllowUserToDeleteRows = False : AutoGenerateColumns = False
            BackgroundColor = SystemColors.Window
        End Sub
        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub
        Private Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
        Public Sub BeginUpdate()
            _updating += 1
        End Sub
        Public Sub EndUpdate()
            _updating = Math.Max(0, _updating - 1) : RefreshData()
        End Sub
        Public Shadows Property DataSource As Object
            Get
                Return _src
            End Get
            Set(value As Object)
                _src = value : RefreshData()
            End Set
        End Property
        Public Sub RefreshData()
            If _updating > 0 Then Return
            Columns.Clear()
            Dim list = If(_src Is Nothing, Nothing, ListBindingHelper.GetList(_src, DataMember))
            MyBase.DataSource = list
            If list Is Nothing Then Return
            Dim props = ListBindingHelper.GetListItemProperties(list)
            Dim placed = Fields.Where(Function(f) f.Visible AndAlso f.Area <> PivotArea.FilterArea).OrderBy(Function(f) f.Area).ThenBy(Function(f) f.AreaIndex).ToList()
            Dim shown = If(placed.Count > 0, placed.Select(Function(f) Tuple.Create(f.FieldName, If(f.Caption = "", f.FieldName, f.Caption))), props.Cast(Of PropertyDescriptor)().Select(Function(p) Tuple.Create(p.Name, p.Name)))
            For Each s In shown
                If props.Find(s.Item1, True) IsNot Nothing Then Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = s.Item1, .HeaderText = s.Item2, .Name = s.Item1})
            Next
        End Sub

        ' The layout keeps each field's area, position and visibility by field name.
        Public Sub SaveLayoutToStream(ByVal stream As Stream, Optional ByVal options As Object = Nothing)
            ' This stub ignores the options argument, whereas DevExpress uses it to choose which
            ' parts of the layout are saved. The stream holds this stub's own small XML rather
            ' than the DevExpress layout format.
            Call New XElement("Layout", Fields.Select(Function(f) New XElement("Field", New XAttribute("Name", f.Name), New XAttribute("Area", CInt(f.Area)), New XAttribute("AreaIndex", f.AreaIndex), New XAttribute("Visible", f.Visible)))).Save(stream)
        End Sub
        Public Sub RestoreLayoutFromStream(ByVal stream As Stream, Optional ByVal options As Object = Nothing)
            For Each e In XElement.Load(stream).Elements("Field")
                Dim f = Fields.FirstOrDefault(Function(x) x.Name = CStr(e.@Name))
                If f Is Nothing Then Continue For
                f.Area = CType(CInt(e.@Area), PivotArea) : f.AreaIndex = CInt(e.@AreaIndex) : f.Visible = CBool(e.@Visible)
            Next
            RefreshData()
        End Sub

        Public Sub ExportToCsv(ByVal path As String)
            XtraGrid.TableExport.Document(Me, Sub(ps) ps.ExportToCsv(path))
        End Sub
        Public Sub ExportToText(ByVal path As String)
            XtraGrid.TableExport.Document(Me, Sub(ps) ps.ExportToText(path))
        End Sub
        Public Sub ExportToHtml(ByVal path As String)
            XtraGrid.TableExport.Document(Me, Sub(ps) ps.ExportToHtml(path))
        End Sub
        Public Sub ExportToMht(ByVal path As String)
            XtraGrid.TableExport.Document(Me, Sub(ps) ps.ExportToMht(path))
        End Sub
        Public Sub ExportToXls(ByVal path As String)
            XtraGrid.TableExport.Document(Me, Sub(ps) ps.ExportToXls(path))
        End Sub
        Public Sub ExportToXlsx(ByVal path As String)
            XtraGrid.TableExport.Document(Me, Sub(ps) ps.ExportToXlsx(path))
        End Sub
        Public Sub ExportToRtf(ByVal path As String)
            XtraGrid.TableExport.Document(Me, Sub(ps) ps.ExportToRtf(path))
        End Sub
        Public Sub ExportToPdf(ByVal path As String)
            XtraGrid.TableExport.Document(Me, Sub(ps) ps.ExportToPdf(path))
        End Sub
        Public Sub ExportToImage(ByVal path As String)
            XtraGrid.TableExport.Image(Me, path)
        End Sub
    End Class
End Namespace
