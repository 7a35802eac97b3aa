' Handles the print and export options of the preview form: it fills a popup menu with the
' installed printers, keeps the chosen printer, duplex, collation, orientation and copy count, and
' shows each choice on its toolbar button. The property setters are the one path from a value to
' the display, so menu clicks, printer changes and the Load defaults all go through them. Choosing
' a printer reads that printer's own duplex and collation settings and passes them through the
' Duplex and Collation setters. The form does no printing, exporting or record moving itself; it
' raises events, and their handlers do the work.
#Region " Imports "

Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Net.Mime.MediaTypeNames
Imports System.Runtime.CompilerServices
Imports ObdaBex.Workspace.Classes
Imports ObdaBex.Workspace.Enumerators
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.Utils
Imports DevExpress.Utils.CommonDialogs.Internal
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraRichEdit

#End Region

Partial Friend Class frmPreview
    Inherits ObdaBex.Workspace.ElreVexSearchForm

#Region "Events"

#End Region

#Region "Copies"

    Private Sub Copies_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Copies.ButtonClick

        ' The button's Tag tells the step direction; a button with any other tag does nothing. The
        ' 1 to 999 range matches the clamp in PrintCopies, so both paths keep the same bounds.
        Select Case CStr(e.Button.Tag)
            Case "+"
                If Copies.Value < 999 Then
                    Copies.Value += 1
                End If
            Case "-"
                If Copies.Value > 1 Then
                    Copies.Value -= 1
                End If
        End Select

    End Sub

    Private Sub Copies_EditValueChanged(sender As Object, e As EventArgs) Handles Copies.EditValueChanged

    End Sub

#End Region

    Private Sub frmPreview_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Escape closes the form without raising OnPrintClick.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub frmPreview_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The captions must be set before the Duplex and Collation assignments below, because
        ' those setters copy the item captions onto the toolbar buttons.
        duplex_one_sided.Caption = "Print one sided" & vbNewLine & "Only print on one side of the page"
        duplex_both_horizontal.Caption = "Print on both sides" & vbNewLine & "Flip pages on long edge"
        duplex_both_vertical.Caption = "Print on both sides" & vbNewLine & "Flip pages on short edge"

        collation_collated.Caption = "Collated" & vbNewLine & "1,2,3  1,2,3  1,2,3"
        collation_uncollated.Caption = "Uncollated" & vbNewLine & "1,1,1  2,2,2  3,3,3"

        ' These are the starting values. If a default printer is found in the loop, its own
        ' settings replace the duplex and collation chosen here.
        Duplex = Variables.ElreVexDuplexType.OneSided
        Collation = Variables.ElreVexCollationType.Collated
        Orientation = Variables.ElreVexOrientationType.Portrait

        Dim menuitem As DevExpress.XtraBars.BarButtonItem = Nothing
        ' Each printer gets its own menu item, all sharing one click handler. A fresh
        ' PrinterSettings is used only to ask whether that name is the default printer. If none is
        ' the default, SelectedPrinter stays unset and the button keeps its designer text.
        For Each printer As String In PrinterSettings.InstalledPrinters
            Dim settings As New PrinterSettings()

            menuitem = New BarButtonItem()
            menuitem.Caption = printer
            menuitem.Glyph = My.Resources.printer_32
            settings.PrinterName = printer

            If settings.IsDefaultPrinter Then
                SelectedPrinter = printer
            End If

            AddHandler menuitem.ItemClick, AddressOf PrinterMenuClicked
            PrinterPopupMenu.AddItem(menuitem)
        Next

        ' Called by hand so the current report's OnReportChanged fires once at load, before the
        ' user changes the selection.
        ReportList_SelectedIndexChanged(Nothing, Nothing)
        ' Each popup menu is made at least as wide as the button that opens it.
        PrinterPopupMenu.MinWidth = pb_pisac.Width
        DuplexPopupMenu.MinWidth = pb_Duplex.Width
        CollationPopupMenu.MinWidth = pb_Collation.Width
        OrientationPopupMenu.MinWidth = pb_Orientation.Width
    End Sub

    Private Sub PrinterMenuClicked(sender As Object, e As ItemClickEventArgs)
        ' The menu item's caption is the printer name set in Load, so it can be passed straight to
        ' the setter.
        SelectedPrinter = e.Item.Caption
    End Sub

    Friend Property SelectedPrinter As String
        Get
            Return _SelectedPrinter
        End Get
        Set(value As String)

            ' Besides storing the name, the setter updates the button and loads that printer's
            ' default duplex and collation. This overwrites any choice the user made for the
            ' previous printer.
            _SelectedPrinter = value
            pb_pisac.Image = My.Resources.printer_32
            pb_pisac.Text = _SelectedPrinter

            Dim setting As New PrinterSettings()
            setting.PrinterName = _SelectedPrinter

            ' Duplex values not listed here, such as Default, leave the current Duplex unchanged.
            Select Case setting.Duplex
                Case System.Drawing.Printing.Duplex.Simplex
                    Duplex = Variables.ElreVexDuplexType.OneSided
                Case System.Drawing.Printing.Duplex.Vertical
                    Duplex = Variables.ElreVexDuplexType.BothSidedLongEdge
                Case System.Drawing.Printing.Duplex.Horizontal
                    Duplex = Variables.ElreVexDuplexType.BothSidedShortEdge
            End Select

            If setting.Collate = True Then
                Collation = Variables.ElreVexCollationType.Collated
            Else
                Collation = Variables.ElreVexCollationType.Uncollated
            End If

        End Set
    End Property
    Friend Property Duplex As Variables.ElreVexDuplexType
        Get
            Return _Duplex
        End Get
        Set(value As Variables.ElreVexDuplexType)
            _Duplex = value

            ' The button shows the glyph and the two-line caption of the matching menu item. A
            ' value outside these cases is stored but changes nothing on screen.
            Select Case _Duplex
                Case Variables.ElreVexDuplexType.OneSided
                    pb_Duplex.Image = duplex_one_sided.Glyph
                    pb_Duplex.Text = duplex_one_sided.Caption
                Case Variables.ElreVexDuplexType.BothSidedLongEdge
                    pb_Duplex.Image = duplex_both_horizontal.Glyph
                    pb_Duplex.Text = duplex_both_horizontal.Caption
                Case Variables.ElreVexDuplexType.BothSidedShortEdge
                    pb_Duplex.Image = duplex_both_vertical.Glyph
                    pb_Duplex.Text = duplex_both_vertical.Caption
            End Select

        End Set
    End Property

    Friend Property Collation As Variables.ElreVexCollationType
        Get
            Return _Collation
        End Get
        Set(value As Variables.ElreVexCollationType)
            _Collation = value

            ' Same pattern as Duplex: the button mirrors the chosen menu item's glyph and caption.
            Select Case _Collation
                Case Variables.ElreVexCollationType.Collated
                    pb_Collation.Image = collation_collated.Glyph
                    pb_Collation.Text = collation_collated.Caption
                Case Variables.ElreVexCollationType.Uncollated
                    pb_Collation.Image = collation_uncollated.Glyph
                    pb_Collation.Text = collation_uncollated.Caption
            End Select

        End Set
    End Property

    Friend Property Orientation As Variables.ElreVexOrientationType
        Get
            Return _Orientation
        End Get
        Set(value As Variables.ElreVexOrientationType)
            _Orientation = value

            ' Same pattern as Duplex and Collation, using the orientation menu items.
            Select Case _Orientation
                Case Variables.ElreVexOrientationType.Portrait
                    pb_Orientation.Image = Orientation_portrait.Glyph
                    pb_Orientation.Text = Orientation_portrait.Caption
                Case Variables.ElreVexOrientationType.Landscape
                    pb_Orientation.Image = Orientation_landscape.Glyph
                    pb_Orientation.Text = Orientation_landscape.Caption
            End Select

        End Set
    End Property

    Friend Property PrintCopies As Integer
        Get
            Return CInt(Copies.Value)
        End Get
        Set(value As Integer)

            ' Clamps to 1 through 999, the same range the +/- buttons allow. For example, 0
            ' becomes 1 and 1500 becomes 999.
            If value <= 0 Then
                value = 1
            End If

            If value > 999 Then
                value = 999
            End If

            Copies.Value = value

        End Set

    End Property

    Private Sub pb_print_Click(sender As Object, e As EventArgs) Handles pb_print.Click
        ' Handlers run before the close, so they can still read SelectedPrinter, Duplex,
        ' Collation, Orientation and PrintCopies from the open form.
        RaiseEvent OnPrintClick(Me, New ElreVexEventArgs)
        Me.Close()
    End Sub

    Private Sub NotifyExport(ByVal Format As ElreVexExportFormatType)
        ' Unlike printing, exporting leaves the form open. The handler receives only the format
        ' and chooses the output itself.
        RaiseEvent OnExport(Me, New ElreVexEventArgs, Format)
    End Sub

    Private Sub pb_export_pdf_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_export_pdf.ItemClick
        NotifyExport(ElreVexExportFormatType.Acrobat)
    End Sub

    Private Sub pb_export_rtf_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_export_rtf.ItemClick
        NotifyExport(ElreVexExportFormatType.Rtf)
    End Sub

    ''' <summary>
    ''' Word (DOC) gets the Rich Text Format, which Word opens: Enumerators.vb has no DOC format.
    ''' </summary>
    Private Sub pb_export_doc_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_export_doc.ItemClick
        NotifyExport(ElreVexExportFormatType.RTF)
    End Sub

    Private Sub pb_export_xls_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_export_xls.ItemClick
        NotifyExport(ElreVexExportFormatType.Excel_XLS)
    End Sub

    Private Sub pb_export_csv_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_export_csv.ItemClick
        NotifyExport(ElreVexExportFormatType.Csv)
    End Sub

    Private Sub pb_export_html_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_export_html.ItemClick
        NotifyExport(ElreVexExportFormatType.Html)
    End Sub

    Private Sub pb_export_image_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_export_image.ItemClick
        NotifyExport(ElreVexExportFormatType.Image)
    End Sub

    Private Sub pb_export_mht_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_export_mht.ItemClick
        NotifyExport(ElreVexExportFormatType.Mht)
    End Sub

    Private Sub pb_export_text_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_export_text.ItemClick
        NotifyExport(ElreVexExportFormatType.Text)
    End Sub

    Private Sub pb_export_xlsx_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_export_xlsx.ItemClick
        NotifyExport(ElreVexExportFormatType.Excel_XLSX)
    End Sub

    Private Sub ReportList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ReportList.SelectedIndexChanged

        'raise reportchanged event
        Dim Description As String = ""
        ' Description starts empty, and the item is renamed only if it comes back non-empty after
        ' the event. With no item selected, SelectedValue is Nothing and CInt turns it into 0.
        RaiseEvent OnReportChanged(Me, New ElreVexEventArgs, CInt(ReportList.SelectedValue), Description)

        If Description <> "" Then
            If Not ReportList.SelectedItem Is Nothing Then
                With CType(ReportList.SelectedItem, DataRowView)
                    ' Built from the "name" column rather than the current display name, so
                    ' choosing the same report again replaces the suffix instead of adding
                    ' another. For example, name "Sales" with description "Q1" gives "Sales (Q1)".
                    .Row("list_display_name") = (.Row("name") & " (" & Description & ")")
                End With
            End If
        End If

    End Sub

    Private Sub pb_refresh_Click(sender As Object, e As EventArgs) Handles pb_refresh.Click
        ' The navigation buttons below only raise events; the handlers move through the records
        ' and refresh the preview.
        RaiseEvent OnRefreshClick(Me, New ElreVexEventArgs)
    End Sub

    Private Sub pb_move_first_Click(sender As Object, e As EventArgs) Handles pb_move_first.Click
        RaiseEvent OnMoveFirstClick(Me, New ElreVexEventArgs)
    End Sub

    Private Sub pb_move_previous_Click(sender As Object, e As EventArgs) Handles pb_move_previous.Click
        RaiseEvent OnMovePreviousClick(Me, New ElreVexEventArgs)
    End Sub

    Private Sub pb_move_next_Click(sender As Object, e As EventArgs) Handles pb_move_next.Click
        RaiseEvent OnMoveNextClick(Me, New ElreVexEventArgs)
    End Sub

    Private Sub pb_move_last_Click(sender As Object, e As EventArgs) Handles pb_move_last.Click
        RaiseEvent OnMoveLastClick(Me, New ElreVexEventArgs)
    End Sub

    Private Sub duplex_one_sided_ItemClick(sender As Object, e As ItemClickEventArgs) Handles duplex_one_sided.ItemClick
        Duplex = Variables.ElreVexDuplexType.OneSided
    End Sub

    ''' <summary>
    ''' The vertical item maps to short-edge flipping and the horizontal item to long-edge flipping,
    ''' matching the glyphs the Duplex setter picks for each value.
    ''' </summary>
    Private Sub duplex_both_vertical_ItemClick(sender As Object, e As ItemClickEventArgs) Handles duplex_both_vertical.ItemClick
        Duplex = Variables.ElreVexDuplexType.BothSidedShortEdge
    End Sub

    Private Sub duplex_both_horizontal_ItemClick(sender As Object, e As ItemClickEventArgs) Handles duplex_both_horizontal.ItemClick
        Duplex = Variables.ElreVexDuplexType.BothSidedLongEdge
    End Sub

    Private Sub collation_collated_ItemClick(sender As Object, e As ItemClickEventArgs) Handles collation_collated.ItemClick
        Collation = Variables.ElreVexCollationType.Collated
    End Sub

    Private Sub collation_uncollated_ItemClick(sender As Object, e As ItemClickEventArgs) Handles collation_uncollated.ItemClick
        Collation = Variables.ElreVexCollationType.Uncollated
    End Sub
End Class
