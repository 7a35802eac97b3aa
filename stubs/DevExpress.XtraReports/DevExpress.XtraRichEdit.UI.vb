' Small stand-in for the DevExpress.XtraRichEdit.UI namespace, written from the callers in this repository.
' The bars, ribbon pages and command items exist so that the designer files build; each shows a caption made
' from its type's name ("ToggleFontBoldItem" is "Font Bold"). The bar controller joins
' its items to its RichEditControl: undo/redo, clipboard, bold/italic/underline/strikeout, alignment, bullets,
' indent, font size, case and zoom act on the control's RichTextBox; the other items do nothing.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon

Namespace DevExpress.XtraRichEdit.UI
    Public Class RichEditBar : Inherits Bar
        Public Property Control As RichEditControl
    End Class
    Friend Module Captions
        ''' <summary>
        ''' Captions made from type names differ from DevExpress, whose items show localized command
        ''' captions (the bold item shows "Bold", not "Font Bold").
        ''' </summary>
        Friend Function CaptionOf(t As Type) As String
            Dim n = System.Text.RegularExpressions.Regex.Replace(t.Name, "^(Toggle|Show)|(UICommand|UI)?(Item|RibbonPageGroup|RibbonPage)\d*$", "")
            Return System.Text.RegularExpressions.Regex.Replace(n, "(?<=[a-z])(?=[A-Z])", " ")
        End Function
    End Module
    Public Class RichEditCommandButtonItem : Inherits BarButtonItem
        Public Sub New()
            Caption = CaptionOf(Me.GetType())
        End Sub
    End Class
    Public Class RichEditCommandCheckItem : Inherits BarCheckItem
        Public Sub New()
            Caption = CaptionOf(Me.GetType())
        End Sub
    End Class
    Public Class RichEditCommandSubItem : Inherits BarSubItem
        Public Sub New()
            Caption = CaptionOf(Me.GetType())
        End Sub
    End Class
    Public Class RichEditCommandEditItem : Inherits BarEditItem
        Public Sub New()
            Caption = CaptionOf(Me.GetType())
        End Sub
    End Class
    Public Class RichEditRibbonPage : Inherits RibbonPage
        Public Sub New()
            Text = CaptionOf(Me.GetType())
        End Sub
    End Class
    Public Class RichEditRibbonPageGroup : Inherits RibbonPageGroup
        Public Sub New()
            Text = CaptionOf(Me.GetType())
        End Sub
    End Class
    Public Class RichEditGalleryItem : Inherits BarItem
        Public ReadOnly Property Gallery As New InRibbonGallery
        Public Property PopupGallery As Object
    End Class
    Public Class GalleryChangeStyleItem : Inherits RichEditGalleryItem : End Class
    Public Class GalleryChangeTableStyleItem : Inherits RichEditGalleryItem
        Public Property CurrentItem As Object
        Public Property CurrentItemStyle As Object
        Public Property CurrentStyle As Object
        Public Property DeleteItemLink As Object
        Public Property ModifyItemLink As Object
        Public Property NewItemLink As Object
    End Class
    Public Class ClipboardBar : Inherits RichEditBar : End Class
    Public Class FontBar : Inherits RichEditBar : End Class
    Public Class ParagraphBar : Inherits RichEditBar : End Class
    Public Class FileRibbonPage : Inherits RichEditRibbonPage : End Class
    Public Class HomeRibbonPage : Inherits RichEditRibbonPage : End Class
    Public Class InsertRibbonPage : Inherits RichEditRibbonPage : End Class
    Public Class ViewRibbonPage : Inherits RichEditRibbonPage : End Class
    Public Class ClipboardRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class CommonRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class DocumentViewsRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class EditingRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class FontRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class HeaderFooterRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class IllustrationsRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class LinksRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class PagesRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class ParagraphRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class ShowRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class StylesRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class SymbolsRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class TablesRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class TextRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class ZoomRibbonPageGroup : Inherits RichEditRibbonPageGroup : End Class
    Public Class ChangeFontNameItem : Inherits RichEditCommandEditItem : End Class
    Public Class ChangeFontSizeItem : Inherits RichEditCommandEditItem : End Class
    Public Class ChangeStyleItem : Inherits RichEditCommandEditItem : End Class
    Public Class ChangeTableBorderLineStyleItem : Inherits RichEditCommandEditItem : End Class
    Public Class ChangeTableBorderLineWeightItem : Inherits RichEditCommandEditItem : End Class
    Public Class ChangeParagraphLineSpacingItem : Inherits RichEditCommandSubItem : End Class
    Public Class ChangeTableBordersItem : Inherits RichEditCommandSubItem : End Class
    Public Class ChangeTextCaseItem : Inherits RichEditCommandSubItem : End Class
    Public Class DeleteTableElementsItem : Inherits RichEditCommandSubItem : End Class
    Public Class SelectTableElementsItem : Inherits RichEditCommandSubItem : End Class
    Public Class ToggleTableAutoFitItem : Inherits RichEditCommandSubItem : End Class
    Public Class SwitchToDraftViewItem : Inherits RichEditCommandCheckItem : End Class
    Public Class SwitchToPrintLayoutViewItem : Inherits RichEditCommandCheckItem : End Class
    Public Class SwitchToSimpleViewItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleBandedColumnsItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleBandedRowsItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleBulletedListItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleFirstColumnItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleFirstRowItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleFontBoldItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleFontDoubleStrikeoutItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleFontDoubleUnderlineItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleFontItalicItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleFontStrikeoutItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleFontSubscriptItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleFontSuperscriptItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleFontUnderlineItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleLastColumnItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleLastRowItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleMultiLevelListItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleNumberingListItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleParagraphAlignmentCenterItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleParagraphAlignmentJustifyItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleParagraphAlignmentLeftItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleParagraphAlignmentRightItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleShowHorizontalRulerItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleShowTableGridLinesItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleShowVerticalRulerItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleShowWhitespaceItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableAutoFitContentsItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableAutoFitWindowItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsAllBordersItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsBottomBorderItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsBottomCenterAlignmentItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsBottomLeftAlignmentItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsBottomRightAlignmentItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsInsideBorderItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsInsideHorizontalBorderItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsInsideVerticalBorderItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsLeftBorderItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsMiddleCenterAlignmentItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsMiddleLeftAlignmentItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsMiddleRightAlignmentItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsOutsideBorderItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsRightBorderItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsTopBorderItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsTopCenterAlignmentItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsTopLeftAlignmentItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableCellsTopRightAlignmentItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTableFixedColumnWidthItem : Inherits RichEditCommandCheckItem : End Class
    Public Class ToggleTextCaseItem : Inherits RichEditCommandCheckItem : End Class
    Public Class AddSpacingAfterParagraphItem : Inherits RichEditCommandButtonItem : End Class
    Public Class AddSpacingBeforeParagraphItem : Inherits RichEditCommandButtonItem : End Class
    Public Class CapitalizeEachWordCaseItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ChangeFontBackColorItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ChangeFontColorItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ChangeParagraphBackColorItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ChangeTableBorderColorItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ChangeTableCellsShadingItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ClearFormattingItem : Inherits RichEditCommandButtonItem : End Class
    Public Class CopyItem : Inherits RichEditCommandButtonItem : End Class
    Public Class CutItem : Inherits RichEditCommandButtonItem : End Class
    Public Class DecreaseIndentItem : Inherits RichEditCommandButtonItem : End Class
    Public Class DeleteTableColumnsItem : Inherits RichEditCommandButtonItem : End Class
    Public Class DeleteTableItem : Inherits RichEditCommandButtonItem : End Class
    Public Class DeleteTableRowsItem : Inherits RichEditCommandButtonItem : End Class
    Public Class EditPageFooterItem : Inherits RichEditCommandButtonItem : End Class
    Public Class EditPageHeaderItem : Inherits RichEditCommandButtonItem : End Class
    Public Class FindItem : Inherits RichEditCommandButtonItem : End Class
    Public Class FontSizeDecreaseItem : Inherits RichEditCommandButtonItem : End Class
    Public Class FontSizeIncreaseItem : Inherits RichEditCommandButtonItem : End Class
    Public Class IncreaseIndentItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertBookmarkItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertFloatingPictureItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertHyperlinkItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertPageBreakItem2 : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertPageCountItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertPageNumberItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertPictureItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertSymbolItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertTableColumnToLeftItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertTableColumnToRightItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertTableItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertTableRowAboveItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertTableRowBelowItem : Inherits RichEditCommandButtonItem : End Class
    Public Class InsertTextBoxItem : Inherits RichEditCommandButtonItem : End Class
    Public Class MakeTextLowerCaseItem : Inherits RichEditCommandButtonItem : End Class
    Public Class MakeTextUpperCaseItem : Inherits RichEditCommandButtonItem : End Class
    Public Class MergeTableCellsItem : Inherits RichEditCommandButtonItem : End Class
    Public Class PasteItem : Inherits RichEditCommandButtonItem : End Class
    Public Class PasteSpecialItem : Inherits RichEditCommandButtonItem : End Class
    Public Class PrintItem : Inherits RichEditCommandButtonItem : End Class
    Public Class PrintPreviewItem : Inherits RichEditCommandButtonItem : End Class
    Public Class QuickPrintItem : Inherits RichEditCommandButtonItem : End Class
    Public Class RedoItem : Inherits RichEditCommandButtonItem : End Class
    Public Class RemoveSpacingAfterParagraphItem : Inherits RichEditCommandButtonItem : End Class
    Public Class RemoveSpacingBeforeParagraphItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ReplaceItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ResetTableCellsAllBordersItem : Inherits RichEditCommandButtonItem : End Class
    Public Class SelectTableCellItem : Inherits RichEditCommandButtonItem : End Class
    Public Class SelectTableColumnItem : Inherits RichEditCommandButtonItem : End Class
    Public Class SelectTableItem : Inherits RichEditCommandButtonItem : End Class
    Public Class SelectTableRowItem : Inherits RichEditCommandButtonItem : End Class
    Public Class SetDoubleParagraphSpacingItem : Inherits RichEditCommandButtonItem : End Class
    Public Class SetSesquialteralParagraphSpacingItem : Inherits RichEditCommandButtonItem : End Class
    Public Class SetSingleParagraphSpacingItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ShowDeleteTableCellsFormItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ShowEditStyleFormItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ShowFontFormItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ShowInsertTableCellsFormItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ShowLineSpacingFormItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ShowSplitTableCellsForm : Inherits RichEditCommandButtonItem : End Class
    Public Class ShowTableOptionsFormItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ShowTablePropertiesFormItem : Inherits RichEditCommandButtonItem : End Class
    Public Class SplitTableItem : Inherits RichEditCommandButtonItem : End Class
    Public Class UndoItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ZoomInItem : Inherits RichEditCommandButtonItem : End Class
    Public Class ZoomOutItem : Inherits RichEditCommandButtonItem : End Class

    Public Class RichEditBarController : Inherits Component : Implements ISupportInitialize
        Public Property Control As RichEditControl
        Public ReadOnly Property BarItems As New ObjectModel.ObservableCollection(Of BarItem)
        Public Sub New()
            AddHandler BarItems.CollectionChanged, Sub(s, e)
                                                       If e.NewItems IsNot Nothing Then
                                                           For Each i As BarItem In e.NewItems : AddHandler i.ItemClick, AddressOf ItemClicked : Next
                                                       End If
                                                   End Sub
        End Sub
        Private Sub ItemClicked(sender As Object, e As ItemClickEventArgs)
            If Control Is Nothing Then Return
            Dim b = Control.Box, f = If(b.SelectionFont, b.Font)
            ' The whole selection gets one Font built from the font at the selection, or the box
            ' font when the selection mixes fonts, so a mixed selection loses its sizes and
            ' families; DevExpress changes only the style flag of each run.
            Dim toggle = Sub(st As FontStyle) b.SelectionFont = New Font(f, f.Style Xor st)
            Select Case e.Item.GetType().Name
                Case "UndoItem" : b.Undo()
                Case "RedoItem" : b.Redo()
                Case "CutItem" : b.Cut()
                Case "CopyItem" : b.Copy()
                ' Paste Special pastes at once with no dialog in this stub, unlike DevExpress,
                ' which first asks for the paste format.
                Case "PasteItem", "PasteSpecialItem" : b.Paste()
                Case "ToggleFontBoldItem" : toggle(FontStyle.Bold)
                Case "ToggleFontItalicItem" : toggle(FontStyle.Italic)
                ' Double underline gives a single underline here, since FontStyle has only one
                ' underline flag, unlike DevExpress, which applies a double underline.
                Case "ToggleFontUnderlineItem", "ToggleFontDoubleUnderlineItem" : toggle(FontStyle.Underline)
                ' Double strikeout likewise gives a single strikeout, since FontStyle has only one
                ' strikeout flag.
                Case "ToggleFontStrikeoutItem", "ToggleFontDoubleStrikeoutItem" : toggle(FontStyle.Strikeout)
                ' Justify sets left alignment in this stub, since HorizontalAlignment has no
                ' justify value, unlike DevExpress, which justifies the paragraph.
                Case "ToggleParagraphAlignmentLeftItem", "ToggleParagraphAlignmentJustifyItem" : b.SelectionAlignment = HorizontalAlignment.Left
                Case "ToggleParagraphAlignmentCenterItem" : b.SelectionAlignment = HorizontalAlignment.Center
                Case "ToggleParagraphAlignmentRightItem" : b.SelectionAlignment = HorizontalAlignment.Right
                Case "ToggleBulletedListItem" : b.SelectionBullet = Not b.SelectionBullet
                Case "IncreaseIndentItem" : b.SelectionIndent += 30
                Case "DecreaseIndentItem" : b.SelectionIndent = Math.Max(0, b.SelectionIndent - 30)
                ' Each click adds one point here, for example 11 becomes 12; DevExpress steps the
                ' size to the next entry of its preset size list instead.
                Case "FontSizeIncreaseItem" : b.SelectionFont = New Font(f.FontFamily, f.Size + 1, f.Style)
                Case "FontSizeDecreaseItem" : b.SelectionFont = New Font(f.FontFamily, Math.Max(1, f.Size - 1), f.Style)
                Case "MakeTextUpperCaseItem" : b.SelectedText = b.SelectedText.ToUpper()
                Case "MakeTextLowerCaseItem" : b.SelectedText = b.SelectedText.ToLower()
                ' Only font and text colour return to the box defaults here; back colour, bullets,
                ' indent and alignment stay, unlike DevExpress, which clears the selection's
                ' formatting.
                Case "ClearFormattingItem" : b.SelectionFont = b.Font : b.SelectionColor = b.ForeColor
                Case "ZoomInItem" : b.ZoomFactor = Math.Min(64, b.ZoomFactor * 1.1F)
                Case "ZoomOutItem" : b.ZoomFactor = Math.Max(0.1F, b.ZoomFactor / 1.1F)
            End Select
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
