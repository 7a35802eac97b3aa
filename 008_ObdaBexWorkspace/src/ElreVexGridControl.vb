' Wraps DevExpress editors with small additions, the largest being a drop-down button that prints
' or exports an assigned grid. On its first click the button builds a popup menu. Each menu choice
' passes its caption to ExportGrid. For exports, ExportGrid first asks ChooseExportFile for a
' path, then renders the grid into a landscape document and either previews it or writes it in the
' chosen format. The menu captions also serve as the keys in both Select Case blocks, so all three
' places must spell them identically.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Menu
Imports System.Drawing
Imports DevExpress.XtraPrinting
Public Class ElreVexGridControl
    ' This is the code half of the designer class in ElreVexGridControl.Designer.vb, which
    ' declares it Partial and inherits GridControl; the two build as one class.
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
End Class


''' <summary>
''' This drop-down button offers print preview or export for the grid in ElreVexGridSource. With no grid
''' assigned, a menu choice does nothing.
''' </summary>
<ToolboxItem(True)>
<ToolboxBitmap(GetType(ElreVexGridSupportControl), "tables_16")>
Public Class ElreVexGridSupportControl
    Inherits DevExpress.XtraEditors.DropDownButton
    ''' <summary>
    ''' Raised only for the Print choice, after the document has been created; a handler that sets
    ''' cancel to True stops the preview from opening.
    ''' </summary>
    Public Event OnBeforePrint(ByVal source As Object, ByVal grid As DevExpress.XtraGrid.GridControl, ByRef cancel As Boolean)
    Property ElreVexGridSource As DevExpress.XtraGrid.GridControl

    Public Sub New()
        MyBase.New()

    End Sub
    ''' <summary>
    ''' The getter always returns the embedded table icon, whatever was assigned, so a set value is
    ''' stored on the base but never shown through this property.
    ''' </summary>
    Public Overrides Property Image As Image
        Get
            Return My.Resources.tables_16
        End Get
        Set(value As Image)
            MyBase.Image = value
        End Set
    End Property


    ''' <summary>
    ''' Hiding the arrow leaves the button showing only its icon, even though it opens a menu.
    ''' </summary>
    Protected Overrides Function GetDropDownArrowStyle() As DropDownArrowStyle
        Return DropDownArrowStyle.Hide
    End Function
    ''' <summary>
    ''' Always reads as empty, so any caption set in the designer is stored but not displayed.
    ''' </summary>
    Public Overrides Property Text As String
        Get
            Return String.Empty
        End Get
        Set(value As String)
            MyBase.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The caption strings here are matched literally in ExportGrid and ChooseExportFile; renaming
    ''' one without the others makes that choice silently do nothing.
    ''' </summary>
    Private Function CreateDXPopupMenu() As DXPopupMenu
        Dim menu As DXPopupMenu = New DXPopupMenu()
        menu.Items.Add(New DXMenuItem("Print", AddressOf OnItemClick))
        Dim export As DXSubMenuItem = New DXSubMenuItem("Export")
        export.Items.Add(New DXMenuItem("Excel Workbook (*.xlsx)", AddressOf OnItemClick))
        export.Items.Add(New DXMenuItem("Excel Workbook 97-2003 (*.xls)", AddressOf OnItemClick))
        export.Items.Add(New DXMenuItem("CSV (Comma delimited) (*.csv)", AddressOf OnItemClick))
        export.Items.Add(New DXMenuItem("Text (*.txt)", AddressOf OnItemClick))
        export.Items.Add(New DXMenuItem("Rich Text Format (*.rtf)", AddressOf OnItemClick))
        export.Items.Add(New DXMenuItem("Web page (*.html)", AddressOf OnItemClick))
        export.Items.Add(New DXMenuItem("PDF (*.pdf)", AddressOf OnItemClick))
        export.Items.Add(New DXMenuItem("Image (*.jpg)", AddressOf OnItemClick))
        export.Items.Add(New DXMenuItem("Single File Web Page (*.mht)", AddressOf OnItemClick))
        menu.Items.Add(export)
        Return menu
    End Function

    ''' <summary>
    ''' The caption is the only information handed on, so the item's text decides the action.
    ''' </summary>
    Private Sub OnItemClick(sender As Object, e As System.EventArgs)
        Dim menuItem As DXMenuItem = TryCast(sender, DXMenuItem)
        ExportGrid(menuItem.Caption)
    End Sub

    ''' <summary>
    ''' Exports need a file path before rendering, while Print needs none and instead consults
    ''' OnBeforePrint after rendering.
    ''' </summary>
    Private Sub ExportGrid(ByVal exportType As String)
        If Not ElreVexGridSource Is Nothing Then
            Dim path As String = ""
            If exportType <> "Print" Then
                path = ChooseExportFile(exportType)
                ' An empty path means the dialog was cancelled or the file could not be opened, so
                ' no document is built.
                If path = "" Then Exit Sub
            End If
            Dim PrintSys As New DevExpress.XtraPrinting.PrintingSystem
            Dim printableComponentLink1 As New DevExpress.XtraPrinting.PrintableComponentLink(PrintSys)

            printableComponentLink1.Component = ElreVexGridSource
            printableComponentLink1.Landscape = True
            ' Rendering happens once before the branch, so preview and every export format work
            ' from the same landscape pages of the grid.
            printableComponentLink1.CreateDocument()

            Select Case exportType
                Case "Print"
                    Dim cancel As Boolean = False
                    RaiseEvent OnBeforePrint(Me, ElreVexGridSource, cancel)
                    If (cancel) Then Exit Sub
                    printableComponentLink1.ShowPreview()
                Case "Excel Workbook (*.xlsx)"
                    printableComponentLink1.PrintingSystemBase.ExportToXlsx(path)
                Case "Excel Workbook 97-2003 (*.xls)"
                    printableComponentLink1.PrintingSystemBase.ExportToXls(path)
                Case "CSV (Comma delimited) (*.csv)"
                    printableComponentLink1.PrintingSystemBase.ExportToCsv(path)
                Case "Text (*.txt)"
                    printableComponentLink1.PrintingSystemBase.ExportToText(path)
                Case "Rich Text Format (*.rtf)"
                    printableComponentLink1.PrintingSystemBase.ExportToRtf(path)
                Case "Web page (*.html)"
                    printableComponentLink1.PrintingSystemBase.ExportToHtml(path)
                Case "PDF (*.pdf)"
                    printableComponentLink1.PrintingSystemBase.ExportToPdf(path)
                Case "Image (*.jpg)"
                    printableComponentLink1.PrintingSystemBase.ExportToImage(path)
                Case "Single File Web Page (*.mht)"
                    printableComponentLink1.PrintingSystemBase.ExportToMht(path)
            End Select
            ' The preview window still uses the document, so only exports release it here.
            If exportType <> "Print" Then
                ' Export calls have finished writing by this point, so the link and printing
                ' system can be released.
                printableComponentLink1.Dispose()
                PrintSys.Dispose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the chosen file name, or an empty string when the user cancels or the file cannot be
    ''' opened.
    ''' </summary>
    Private Function ChooseExportFile(ByVal exportType As String) As String
        Using saveDialog As New SaveFileDialog()
            ' The filter offers a single entry matching the chosen format, so the user cannot pick
            ' a different extension.
            Select Case exportType
                Case "Excel Workbook (*.xlsx)"
                    saveDialog.Filter = "Excel Workbook (*.xlsx)|*.xlsx"
                Case "Excel Workbook 97-2003 (*.xls)"
                    saveDialog.Filter = "Excel Workbook 97-2003 (*.xls)|*.xls"
                Case "CSV (Comma delimited) (*.csv)"
                    saveDialog.Filter = "CSV (Comma delimited) (*.csv)|*.csv"
                Case "Text (*.txt)"
                    saveDialog.Filter = "Text (*.txt)|*.txt"
                Case "Rich Text Format (*.rtf)"
                    saveDialog.Filter = "Rich Text Format (*.rtf)|*.rtf"
                Case "Web page (*.html)"
                    saveDialog.Filter = "Web page (*.html)|*.html"
                Case "PDF (*.pdf)"
                    saveDialog.Filter = "PDF (*.pdf)|*.pdf"
                Case "Image (*.jpg)"
                    saveDialog.Filter = "Image (*.jpg)|*.jpg"
                Case "Single File Web Page (*.mht)"
                    saveDialog.Filter = "Single File Web Page (*.mht)|*.mht"
            End Select
            saveDialog.FilterIndex = 0
            If saveDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim stream As System.IO.Stream
                ' Opening the file creates it or truncates it, and closing it at once leaves the
                ' path free for the export call to write to.
                stream = saveDialog.OpenFile
                If Not stream Is Nothing Then
                    stream.Close()
                    Return saveDialog.FileName
                End If
            End If
        End Using
        Return ""
    End Function

    ''' <summary>
    ''' Ensures the popup menu is built only on the first click and then reused for later clicks.
    ''' </summary>
    Dim controlClicked As Boolean
    Private Sub ElreVexGridSupportControl_Click(sender As Object, e As EventArgs) Handles Me.Click
        If Not controlClicked Then
            Me.DropDownControl = CreateDXPopupMenu()
            controlClicked = True
        End If
    End Sub
End Class


Public Class ElreVexHyperLinkEdit
    Inherits DevExpress.XtraEditors.HyperLinkEdit
End Class
<ToolboxItem(True)>
Public Class ElreVexListBoxControl
    Inherits DevExpress.XtraEditors.ListBoxControl

    ''' <summary>
    ''' Exposes the selected value as a string converted through ObdaBex.Functions.DBNullStr.
    ''' </summary>
    Public Property SelectedValueStr() As String
        Get
            Return ObdaBex.Functions.DBNullStr(Me.SelectedValue)
        End Get
        Set(ByVal Value As String)
            ' Items are compared by the DBNullStr form of their values, and only the first match
            ' is selected; with no match the current selection stays as it was.
            For I As Integer = 0 To Me.Items.Count - 1
                If ObdaBex.Functions.DBNullStr(Me.GetItemValue(I)) = Value Then
                    Me.SetSelected(I, True)
                    Exit For
                End If
            Next
        End Set
    End Property

End Class
<ToolboxItem(True)>
Public Class ElreVexMemoEdit
    Inherits DevExpress.XtraEditors.MemoEdit
    ''' <summary>
    ''' Builds a database-layer parameter with the given name and type from the editor's content.
    ''' </summary>
    Public Function GetDatabaseLayerParameter(ByVal ParameterName As String, ByVal DataType As Database.Types.DatabaseLayerDBType) As Database.DatabaseLayerParameter
        Dim parameter As New Database.DatabaseLayerParameter(ParameterName, DataType)
        ' When ObdaBex.Functions.Is_Nothing reports the edit value as empty, DBNull is sent so the
        ' database receives a null rather than the raw value.
        If ObdaBex.Functions.Is_Nothing(Me.EditValue) Then
            parameter.Value = System.DBNull.Value
        Else
            parameter.Value = Me.EditValue
        End If
        Return parameter
    End Function


End Class

Public Class ElreVexRadioGroup
    Inherits DevExpress.XtraEditors.RadioGroup

End Class
Public Class ElreVexScrollableControl
    Inherits DevExpress.XtraEditors.XtraScrollableControl

End Class
