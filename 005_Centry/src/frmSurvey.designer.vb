Partial Class frmSurvey
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.lblText = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.recLabel = New DevExpress.XtraRichEdit.RichEditControl
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.rtfBarClipboard = New DevExpress.XtraRichEdit.UI.ClipboardBar
        Me.PasteItem1 = New DevExpress.XtraRichEdit.UI.PasteItem
        Me.CutItem1 = New DevExpress.XtraRichEdit.UI.CutItem
        Me.CopyItem1 = New DevExpress.XtraRichEdit.UI.CopyItem
        Me.PasteSpecialItem1 = New DevExpress.XtraRichEdit.UI.PasteSpecialItem
        Me.standAloneBarCut = New DevExpress.XtraBars.StandaloneBarDockControl
        Me.rtfBarFont = New DevExpress.XtraRichEdit.UI.FontBar
        Me.ChangeFontNameItem1 = New DevExpress.XtraRichEdit.UI.ChangeFontNameItem
        Me.RepositoryItemFontEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
        Me.ChangeFontSizeItem1 = New DevExpress.XtraRichEdit.UI.ChangeFontSizeItem
        Me.RepositoryItemRichEditFontSizeEdit1 = New DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit
        Me.FontSizeIncreaseItem1 = New DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem
        Me.FontSizeDecreaseItem1 = New DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem
        Me.ToggleFontBoldItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontBoldItem
        Me.ToggleFontItalicItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontItalicItem
        Me.ToggleFontUnderlineItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem
        Me.ToggleFontDoubleUnderlineItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem
        Me.ToggleFontStrikeoutItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem
        Me.ToggleFontDoubleStrikeoutItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem
        Me.ToggleFontSuperscriptItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem
        Me.ToggleFontSubscriptItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem
        Me.ChangeFontColorItem1 = New DevExpress.XtraRichEdit.UI.ChangeFontColorItem
        Me.ChangeTextCaseItem1 = New DevExpress.XtraRichEdit.UI.ChangeTextCaseItem
        Me.MakeTextUpperCaseItem1 = New DevExpress.XtraRichEdit.UI.MakeTextUpperCaseItem
        Me.MakeTextLowerCaseItem1 = New DevExpress.XtraRichEdit.UI.MakeTextLowerCaseItem
        Me.ToggleTextCaseItem1 = New DevExpress.XtraRichEdit.UI.ToggleTextCaseItem
        Me.ClearFormattingItem1 = New DevExpress.XtraRichEdit.UI.ClearFormattingItem
        Me.ShowFontFormItem1 = New DevExpress.XtraRichEdit.UI.ShowFontFormItem
        Me.standAloneBarFont = New DevExpress.XtraBars.StandaloneBarDockControl
        Me.rtfBarParagraph = New DevExpress.XtraRichEdit.UI.ParagraphBar
        Me.ToggleBulletedListItem1 = New DevExpress.XtraRichEdit.UI.ToggleBulletedListItem
        Me.ToggleNumberingListItem1 = New DevExpress.XtraRichEdit.UI.ToggleNumberingListItem
        Me.ToggleMultiLevelListItem1 = New DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem
        Me.DecreaseIndentItem1 = New DevExpress.XtraRichEdit.UI.DecreaseIndentItem
        Me.IncreaseIndentItem1 = New DevExpress.XtraRichEdit.UI.IncreaseIndentItem
        Me.ToggleParagraphAlignmentLeftItem1 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem
        Me.ToggleParagraphAlignmentCenterItem1 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem
        Me.ToggleParagraphAlignmentRightItem1 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem
        Me.ToggleParagraphAlignmentJustifyItem1 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem
        Me.ChangeParagraphLineSpacingItem1 = New DevExpress.XtraRichEdit.UI.ChangeParagraphLineSpacingItem
        Me.SetSingleParagraphSpacingItem1 = New DevExpress.XtraRichEdit.UI.SetSingleParagraphSpacingItem
        Me.SetSesquialteralParagraphSpacingItem1 = New DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem
        Me.SetDoubleParagraphSpacingItem1 = New DevExpress.XtraRichEdit.UI.SetDoubleParagraphSpacingItem
        Me.ShowLineSpacingFormItem1 = New DevExpress.XtraRichEdit.UI.ShowLineSpacingFormItem
        Me.AddSpacingBeforeParagraphItem1 = New DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem
        Me.RemoveSpacingBeforeParagraphItem1 = New DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem
        Me.AddSpacingAfterParagraphItem1 = New DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem
        Me.RemoveSpacingAfterParagraphItem1 = New DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem
        Me.ChangeParagraphBackColorItem1 = New DevExpress.XtraRichEdit.UI.ChangeParagraphBackColorItem
        Me.standAloneBarBullet = New DevExpress.XtraBars.StandaloneBarDockControl
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.ChangeStyleItem1 = New DevExpress.XtraRichEdit.UI.ChangeStyleItem
        Me.RepositoryItemRichEditStyleEdit1 = New DevExpress.XtraRichEdit.Design.RepositoryItemRichEditStyleEdit
        Me.ShowEditStyleFormItem1 = New DevExpress.XtraRichEdit.UI.ShowEditStyleFormItem
        Me.FindItem1 = New DevExpress.XtraRichEdit.UI.FindItem
        Me.ReplaceItem1 = New DevExpress.XtraRichEdit.UI.ReplaceItem
        Me.ChangeTableCellsShadingItem1 = New DevExpress.XtraRichEdit.UI.ChangeTableCellsShadingItem
        Me.ChangeTableBordersItem1 = New DevExpress.XtraRichEdit.UI.ChangeTableBordersItem
        Me.ToggleTableCellsBottomBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomBorderItem
        Me.ToggleTableCellsTopBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsTopBorderItem
        Me.ToggleTableCellsLeftBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsLeftBorderItem
        Me.ToggleTableCellsRightBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsRightBorderItem
        Me.ResetTableCellsAllBordersItem1 = New DevExpress.XtraRichEdit.UI.ResetTableCellsAllBordersItem
        Me.ToggleTableCellsAllBordersItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsAllBordersItem
        Me.ToggleTableCellsOutsideBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsOutsideBorderItem
        Me.ToggleTableCellsInsideBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideBorderItem
        Me.ToggleTableCellsInsideHorizontalBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideHorizontalBorderItem
        Me.ToggleTableCellsInsideVerticalBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideVerticalBorderItem
        Me.ToggleShowTableGridLinesItem1 = New DevExpress.XtraRichEdit.UI.ToggleShowTableGridLinesItem
        Me.ChangeTableBorderLineStyleItem1 = New DevExpress.XtraRichEdit.UI.ChangeTableBorderLineStyleItem
        Me.RepositoryItemBorderLineStyle1 = New DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineStyle
        Me.ChangeTableBorderLineWeightItem1 = New DevExpress.XtraRichEdit.UI.ChangeTableBorderLineWeightItem
        Me.RepositoryItemBorderLineWeight1 = New DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineWeight
        Me.ChangeTableBorderColorItem1 = New DevExpress.XtraRichEdit.UI.ChangeTableBorderColorItem
        Me.SelectTableElementsItem1 = New DevExpress.XtraRichEdit.UI.SelectTableElementsItem
        Me.SelectTableCellItem1 = New DevExpress.XtraRichEdit.UI.SelectTableCellItem
        Me.SelectTableColumnItem1 = New DevExpress.XtraRichEdit.UI.SelectTableColumnItem
        Me.SelectTableRowItem1 = New DevExpress.XtraRichEdit.UI.SelectTableRowItem
        Me.SelectTableItem1 = New DevExpress.XtraRichEdit.UI.SelectTableItem
        Me.ShowTablePropertiesFormItem1 = New DevExpress.XtraRichEdit.UI.ShowTablePropertiesFormItem
        Me.DeleteTableElementsItem1 = New DevExpress.XtraRichEdit.UI.DeleteTableElementsItem
        Me.ShowDeleteTableCellsFormItem1 = New DevExpress.XtraRichEdit.UI.ShowDeleteTableCellsFormItem
        Me.DeleteTableColumnsItem1 = New DevExpress.XtraRichEdit.UI.DeleteTableColumnsItem
        Me.DeleteTableRowsItem1 = New DevExpress.XtraRichEdit.UI.DeleteTableRowsItem
        Me.DeleteTableItem1 = New DevExpress.XtraRichEdit.UI.DeleteTableItem
        Me.InsertTableRowAboveItem1 = New DevExpress.XtraRichEdit.UI.InsertTableRowAboveItem
        Me.InsertTableRowBelowItem1 = New DevExpress.XtraRichEdit.UI.InsertTableRowBelowItem
        Me.InsertTableColumnToLeftItem1 = New DevExpress.XtraRichEdit.UI.InsertTableColumnToLeftItem
        Me.InsertTableColumnToRightItem1 = New DevExpress.XtraRichEdit.UI.InsertTableColumnToRightItem
        Me.ShowInsertTableCellsFormItem1 = New DevExpress.XtraRichEdit.UI.ShowInsertTableCellsFormItem
        Me.MergeTableCellsItem1 = New DevExpress.XtraRichEdit.UI.MergeTableCellsItem
        Me.ShowSplitTableCellsForm1 = New DevExpress.XtraRichEdit.UI.ShowSplitTableCellsForm
        Me.SplitTableItem1 = New DevExpress.XtraRichEdit.UI.SplitTableItem
        Me.ToggleTableAutoFitItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableAutoFitItem
        Me.ToggleTableAutoFitContentsItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableAutoFitContentsItem
        Me.ToggleTableAutoFitWindowItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableAutoFitWindowItem
        Me.ToggleTableFixedColumnWidthItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableFixedColumnWidthItem
        Me.ToggleTableCellsTopLeftAlignmentItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsTopLeftAlignmentItem
        Me.ToggleTableCellsMiddleLeftAlignmentItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleLeftAlignmentItem
        Me.ToggleTableCellsBottomLeftAlignmentItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomLeftAlignmentItem
        Me.ToggleTableCellsTopCenterAlignmentItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsTopCenterAlignmentItem
        Me.ToggleTableCellsMiddleCenterAlignmentItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleCenterAlignmentItem
        Me.ToggleTableCellsBottomCenterAlignmentItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomCenterAlignmentItem
        Me.ToggleTableCellsTopRightAlignmentItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsTopRightAlignmentItem
        Me.ToggleTableCellsMiddleRightAlignmentItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleRightAlignmentItem
        Me.ToggleTableCellsBottomRightAlignmentItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomRightAlignmentItem
        Me.ShowTableOptionsFormItem1 = New DevExpress.XtraRichEdit.UI.ShowTableOptionsFormItem
        Me.memoEditText = New ObdaBex.Workspace.ElreVexMemoEdit
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.barPanel = New ObdaBex.Workspace.ElreVexPanelControl
        Me.lblLength = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.lblFontName = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.txtFontName = New DevExpress.XtraEditors.FontEdit
        Me.lblFontSize = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.chkFontBold = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.chkFontItalic = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.scrollChoose = New ObdaBex.Workspace.ElreVexScrollableControl
        Me.gcChoose = New ObdaBex.Workspace.ElreVexGridControl
        Me.gvChoose = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lblVisibilityCondition = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.txtVisibilityCondition = New ObdaBex.Workspace.ElreVexTextEdit
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit
        Me.ddlVisibilityCondition = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkVisibilityCondition = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.lblDateFrom = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.dateEditFrom = New ObdaBex.Workspace.ElreVexDateEdit
        Me.lblDateTo = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.dateEditTo = New ObdaBex.Workspace.ElreVexDateEdit
        Me.lblCalcFrom = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.lblCalcTo = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.calcEditTo = New ObdaBex.Workspace.ElreVexCalcEdit
        Me.calcEditFrom = New ObdaBex.Workspace.ElreVexCalcEdit
        Me.calcEditFontSize = New ObdaBex.Workspace.ElreVexCalcEdit
        Me.lblStatistic = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.txtStatistic = New ObdaBex.Workspace.ElreVexTextEdit
        Me.lblTxtDefault = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.txtDefault = New ObdaBex.Workspace.ElreVexTextEdit
        Me.chkDefault = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.ddlDefault = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblNumericDecimals = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.calcEditNumericDecimals = New ObdaBex.Workspace.ElreVexCalcEdit
        Me.lblDateFormat = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ddlDateFormat = New DevExpress.XtraEditors.ComboBoxEdit
        Me.dateEditDefault = New ObdaBex.Workspace.ElreVexDateEdit
        Me.calcEditDefault = New ObdaBex.Workspace.ElreVexCalcEdit
        Me.dateVisibilityCondition = New ObdaBex.Workspace.ElreVexDateEdit
        Me.calcVisibilityCondition = New ObdaBex.Workspace.ElreVexCalcEdit
        Me.ddlCalcFormat = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblCalcFormat = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.groupOsnovni = New ObdaBex.Workspace.ElreVexGroupControl
        Me.groupFont = New ObdaBex.Workspace.ElreVexGroupControl
        Me.chkUseProjectFont = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.panelFont = New System.Windows.Forms.Panel
        Me.groupPodaci = New ObdaBex.Workspace.ElreVexGroupControl
        Me.panelFieldLength = New System.Windows.Forms.Panel
        Me.calcFieldLength = New ObdaBex.Workspace.ElreVexCalcEdit
        Me.lblFieldLength = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.panelPodaciGroup = New System.Windows.Forms.Panel
        Me.panelPodaciTextBox = New System.Windows.Forms.Panel
        Me.calcTxtLength = New ObdaBex.Workspace.ElreVexCalcEdit
        Me.panelPodaciNumeric = New System.Windows.Forms.Panel
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.panelPodaciCheck = New System.Windows.Forms.Panel
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.panelPodaciDate = New System.Windows.Forms.Panel
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.panelPodaciDropDown = New System.Windows.Forms.Panel
        Me.chkRadioGroup = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.chkAddEmptyRow = New ObdaBex.Workspace.ElreVexCheckEdit
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.lblChoose = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.panelTitle = New ObdaBex.Workspace.ElreVexPanelControl
        Me.picEdit = New DevExpress.XtraEditors.PictureEdit
        Me.lblTitle = New ObdaBex.Workspace.ElreVexLabelControl
        Me.panelSplitterTop = New System.Windows.Forms.Panel
        Me.panelBottom = New System.Windows.Forms.Panel
        Me.panelChartType = New System.Windows.Forms.Panel
        Me.txt_chart_type = New ObdaBex.Workspace.ElreVexTextEdit
        Me.pb_chart_type = New DevExpress.XtraEditors.SimpleButton
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.RichEditBarController1 = New DevExpress.XtraRichEdit.UI.RichEditBarController
        Me.SetSingleParagraphSpacingItem2 = New DevExpress.XtraRichEdit.UI.SetSingleParagraphSpacingItem
        Me.SetSesquialteralParagraphSpacingItem2 = New DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem
        Me.SetDoubleParagraphSpacingItem2 = New DevExpress.XtraRichEdit.UI.SetDoubleParagraphSpacingItem
        Me.ShowLineSpacingFormItem2 = New DevExpress.XtraRichEdit.UI.ShowLineSpacingFormItem
        Me.AddSpacingBeforeParagraphItem2 = New DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem
        Me.RemoveSpacingBeforeParagraphItem2 = New DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem
        Me.AddSpacingAfterParagraphItem2 = New DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem
        Me.RemoveSpacingAfterParagraphItem2 = New DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem
        Me.fontDialog = New System.Windows.Forms.FontDialog
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichEditFontSizeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichEditStyleEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemBorderLineStyle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemBorderLineWeight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoEditText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.barPanel.SuspendLayout()
        CType(Me.txtFontName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFontBold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFontItalic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scrollChoose.SuspendLayout()
        CType(Me.gcChoose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvChoose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVisibilityCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddlVisibilityCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVisibilityCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEditFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEditFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEditTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEditTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcEditTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcEditFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcEditFontSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatistic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddlDefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcEditNumericDecimals.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddlDateFormat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEditDefault.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEditDefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcEditDefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateVisibilityCondition.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateVisibilityCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcVisibilityCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddlCalcFormat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupOsnovni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupOsnovni.SuspendLayout()
        CType(Me.groupFont, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupFont.SuspendLayout()
        CType(Me.chkUseProjectFont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelFont.SuspendLayout()
        CType(Me.groupPodaci, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupPodaci.SuspendLayout()
        Me.panelFieldLength.SuspendLayout()
        CType(Me.calcFieldLength.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelPodaciGroup.SuspendLayout()
        Me.panelPodaciTextBox.SuspendLayout()
        CType(Me.calcTxtLength.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelPodaciNumeric.SuspendLayout()
        Me.panelPodaciCheck.SuspendLayout()
        Me.panelPodaciDate.SuspendLayout()
        Me.panelPodaciDropDown.SuspendLayout()
        CType(Me.chkRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAddEmptyRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelTitle.SuspendLayout()
        CType(Me.picEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelBottom.SuspendLayout()
        Me.panelChartType.SuspendLayout()
        CType(Me.txt_chart_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RichEditBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "project_survey"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(1464, 13)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 103
        Me.pb_izlaz.Text = "Izlaz"
        Me.TM.SettmBindableProperty(Me.pb_izlaz, "")
        Me.TM.SettmColumnName(Me.pb_izlaz, "")
        Me.TM.SettmDataFormatString(Me.pb_izlaz, "")
        Me.TM.SettmDefaultValue(Me.pb_izlaz, "")
        Me.TM.SettmGroupBy(Me.pb_izlaz, "")
        Me.TM.SettmHaving(Me.pb_izlaz, "")
        Me.TM.SettmNullValue(Me.pb_izlaz, "")
        Me.TM.SettmSelectExpression(Me.pb_izlaz, "")
        '
        'lblText
        '
        Me.lblText.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblText.FillEmptySpace = True
        Me.lblText.Location = New System.Drawing.Point(7, 88)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(96, 13)
        Me.lblText.TabIndex = 104
        Me.lblText.Text = "Tekst"
        Me.TM.SettmBindableProperty(Me.lblText, "")
        Me.TM.SettmColumnName(Me.lblText, "")
        Me.TM.SettmDataFormatString(Me.lblText, "")
        Me.TM.SettmDefaultValue(Me.lblText, "")
        Me.TM.SettmGroupBy(Me.lblText, "")
        Me.TM.SettmHaving(Me.lblText, "")
        Me.TM.SettmNullValue(Me.lblText, "")
        Me.TM.SettmSelectExpression(Me.lblText, "")
        '
        'recLabel
        '
        Me.recLabel.EnableToolTips = True
        Me.recLabel.Location = New System.Drawing.Point(523, 390)
        Me.recLabel.MenuManager = Me.BarManager1
        Me.recLabel.Name = "recLabel"
        Me.recLabel.Options.Export.PlainText.ExportFinalParagraphMark = DevExpress.XtraRichEdit.Export.PlainText.ExportFinalParagraphMark.Never
        Me.recLabel.Options.Fields.UpdateFieldsInTextBoxes = False
        Me.recLabel.Options.HorizontalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
        Me.recLabel.Options.VerticalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
        Me.recLabel.Size = New System.Drawing.Size(299, 299)
        Me.recLabel.TabIndex = 105
        Me.TM.SettmBindableProperty(Me.recLabel, "RtfText")
        Me.TM.SettmColumnName(Me.recLabel, "text")
        Me.TM.SettmDataFormatString(Me.recLabel, "")
        Me.TM.SettmDefaultValue(Me.recLabel, "")
        Me.TM.SettmGroupBy(Me.recLabel, "")
        Me.TM.SettmHaving(Me.recLabel, "")
        Me.TM.SettmNullValue(Me.recLabel, "")
        Me.TM.SettmSelectExpression(Me.recLabel, "")
        Me.TM.SettmUseInInsert(Me.recLabel, True)
        Me.TM.SettmUseInSelect(Me.recLabel, True)
        Me.TM.SettmUseInUpdate(Me.recLabel, True)
        Me.recLabel.Unit = DevExpress.Office.DocumentUnit.Centimeter
        Me.recLabel.Visible = False
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.rtfBarClipboard, Me.rtfBarFont, Me.rtfBarParagraph})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.standAloneBarFont)
        Me.BarManager1.DockControls.Add(Me.standAloneBarCut)
        Me.BarManager1.DockControls.Add(Me.standAloneBarBullet)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.PasteItem1, Me.CutItem1, Me.CopyItem1, Me.PasteSpecialItem1, Me.ChangeFontNameItem1, Me.ChangeFontSizeItem1, Me.FontSizeIncreaseItem1, Me.FontSizeDecreaseItem1, Me.ToggleFontBoldItem1, Me.ToggleFontItalicItem1, Me.ToggleFontUnderlineItem1, Me.ToggleFontDoubleUnderlineItem1, Me.ToggleFontStrikeoutItem1, Me.ToggleFontDoubleStrikeoutItem1, Me.ToggleFontSuperscriptItem1, Me.ToggleFontSubscriptItem1, Me.ChangeFontColorItem1, Me.ChangeTextCaseItem1, Me.MakeTextUpperCaseItem1, Me.MakeTextLowerCaseItem1, Me.ToggleTextCaseItem1, Me.ClearFormattingItem1, Me.ShowFontFormItem1, Me.ToggleBulletedListItem1, Me.ToggleNumberingListItem1, Me.ToggleMultiLevelListItem1, Me.DecreaseIndentItem1, Me.IncreaseIndentItem1, Me.ToggleParagraphAlignmentLeftItem1, Me.ToggleParagraphAlignmentCenterItem1, Me.ToggleParagraphAlignmentRightItem1, Me.ToggleParagraphAlignmentJustifyItem1, Me.SetSingleParagraphSpacingItem1, Me.SetSesquialteralParagraphSpacingItem1, Me.SetDoubleParagraphSpacingItem1, Me.ShowLineSpacingFormItem1, Me.AddSpacingBeforeParagraphItem1, Me.RemoveSpacingBeforeParagraphItem1, Me.AddSpacingAfterParagraphItem1, Me.RemoveSpacingAfterParagraphItem1, Me.ChangeStyleItem1, Me.ShowEditStyleFormItem1, Me.FindItem1, Me.ReplaceItem1, Me.ChangeTableCellsShadingItem1, Me.ChangeTableBordersItem1, Me.ToggleTableCellsBottomBorderItem1, Me.ToggleTableCellsTopBorderItem1, Me.ToggleTableCellsLeftBorderItem1, Me.ToggleTableCellsRightBorderItem1, Me.ResetTableCellsAllBordersItem1, Me.ToggleTableCellsAllBordersItem1, Me.ToggleTableCellsOutsideBorderItem1, Me.ToggleTableCellsInsideBorderItem1, Me.ToggleTableCellsInsideHorizontalBorderItem1, Me.ToggleTableCellsInsideVerticalBorderItem1, Me.ToggleShowTableGridLinesItem1, Me.ChangeTableBorderLineStyleItem1, Me.ChangeTableBorderLineWeightItem1, Me.ChangeTableBorderColorItem1, Me.SelectTableElementsItem1, Me.SelectTableCellItem1, Me.SelectTableColumnItem1, Me.SelectTableRowItem1, Me.SelectTableItem1, Me.ShowTablePropertiesFormItem1, Me.DeleteTableElementsItem1, Me.ShowDeleteTableCellsFormItem1, Me.DeleteTableColumnsItem1, Me.DeleteTableRowsItem1, Me.DeleteTableItem1, Me.InsertTableRowAboveItem1, Me.InsertTableRowBelowItem1, Me.InsertTableColumnToLeftItem1, Me.InsertTableColumnToRightItem1, Me.ShowInsertTableCellsFormItem1, Me.MergeTableCellsItem1, Me.ShowSplitTableCellsForm1, Me.SplitTableItem1, Me.ToggleTableAutoFitItem1, Me.ToggleTableAutoFitContentsItem1, Me.ToggleTableAutoFitWindowItem1, Me.ToggleTableFixedColumnWidthItem1, Me.ToggleTableCellsTopLeftAlignmentItem1, Me.ToggleTableCellsMiddleLeftAlignmentItem1, Me.ToggleTableCellsBottomLeftAlignmentItem1, Me.ToggleTableCellsTopCenterAlignmentItem1, Me.ToggleTableCellsMiddleCenterAlignmentItem1, Me.ToggleTableCellsBottomCenterAlignmentItem1, Me.ToggleTableCellsTopRightAlignmentItem1, Me.ToggleTableCellsMiddleRightAlignmentItem1, Me.ToggleTableCellsBottomRightAlignmentItem1, Me.ShowTableOptionsFormItem1, Me.ChangeParagraphLineSpacingItem1, Me.ChangeParagraphBackColorItem1})
        Me.BarManager1.MaxItemId = 139
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemFontEdit1, Me.RepositoryItemRichEditFontSizeEdit1, Me.RepositoryItemRichEditStyleEdit1, Me.RepositoryItemBorderLineStyle1, Me.RepositoryItemBorderLineWeight1})
        '
        'rtfBarClipboard
        '
        Me.rtfBarClipboard.Control = Me.recLabel
        Me.rtfBarClipboard.DockCol = 0
        Me.rtfBarClipboard.DockRow = 0
        Me.rtfBarClipboard.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.rtfBarClipboard.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PasteItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.CutItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.CopyItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PasteSpecialItem1)})
        Me.rtfBarClipboard.OptionsBar.DisableCustomization = True
        Me.rtfBarClipboard.OptionsBar.DrawBorder = False
        Me.rtfBarClipboard.OptionsBar.DrawDragBorder = False
        Me.rtfBarClipboard.StandaloneBarDockControl = Me.standAloneBarCut
        '
        'PasteItem1
        '
        Me.PasteItem1.Id = 38
        Me.PasteItem1.Name = "PasteItem1"
        '
        'CutItem1
        '
        Me.CutItem1.Id = 39
        Me.CutItem1.Name = "CutItem1"
        '
        'CopyItem1
        '
        Me.CopyItem1.Id = 40
        Me.CopyItem1.Name = "CopyItem1"
        '
        'PasteSpecialItem1
        '
        Me.PasteSpecialItem1.Id = 41
        Me.PasteSpecialItem1.Name = "PasteSpecialItem1"
        '
        'standAloneBarCut
        '
        Me.standAloneBarCut.CausesValidation = False
        Me.standAloneBarCut.Location = New System.Drawing.Point(5, 6)
        Me.standAloneBarCut.Name = "standAloneBarCut"
        Me.standAloneBarCut.Size = New System.Drawing.Size(129, 32)
        Me.standAloneBarCut.Text = "StandaloneBarDockControl1"
        Me.TM.SettmBindableProperty(Me.standAloneBarCut, "")
        Me.TM.SettmColumnName(Me.standAloneBarCut, "")
        Me.TM.SettmDataFormatString(Me.standAloneBarCut, "")
        Me.TM.SettmDefaultValue(Me.standAloneBarCut, "")
        Me.TM.SettmGroupBy(Me.standAloneBarCut, "")
        Me.TM.SettmHaving(Me.standAloneBarCut, "")
        Me.TM.SettmNullValue(Me.standAloneBarCut, "")
        Me.TM.SettmSelectExpression(Me.standAloneBarCut, "")
        '
        'rtfBarFont
        '
        Me.rtfBarFont.Control = Me.recLabel
        Me.rtfBarFont.DockCol = 0
        Me.rtfBarFont.DockRow = 0
        Me.rtfBarFont.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.rtfBarFont.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeFontNameItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeFontSizeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FontSizeIncreaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FontSizeDecreaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontBoldItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontItalicItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontUnderlineItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontDoubleUnderlineItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontStrikeoutItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontDoubleStrikeoutItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontSuperscriptItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontSubscriptItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeFontColorItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeTextCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ClearFormattingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowFontFormItem1)})
        Me.rtfBarFont.OptionsBar.DisableCustomization = True
        Me.rtfBarFont.OptionsBar.DrawBorder = False
        Me.rtfBarFont.OptionsBar.DrawDragBorder = False
        Me.rtfBarFont.StandaloneBarDockControl = Me.standAloneBarFont
        '
        'ChangeFontNameItem1
        '
        Me.ChangeFontNameItem1.Edit = Me.RepositoryItemFontEdit1
        Me.ChangeFontNameItem1.EditWidth = 130
        Me.ChangeFontNameItem1.Id = 42
        Me.ChangeFontNameItem1.Name = "ChangeFontNameItem1"
        '
        'RepositoryItemFontEdit1
        '
        Me.RepositoryItemFontEdit1.AutoHeight = False
        Me.RepositoryItemFontEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFontEdit1.Name = "RepositoryItemFontEdit1"
        '
        'ChangeFontSizeItem1
        '
        Me.ChangeFontSizeItem1.Edit = Me.RepositoryItemRichEditFontSizeEdit1
        Me.ChangeFontSizeItem1.Id = 43
        Me.ChangeFontSizeItem1.Name = "ChangeFontSizeItem1"
        '
        'RepositoryItemRichEditFontSizeEdit1
        '
        Me.RepositoryItemRichEditFontSizeEdit1.AutoHeight = False
        Me.RepositoryItemRichEditFontSizeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemRichEditFontSizeEdit1.Control = Me.recLabel
        Me.RepositoryItemRichEditFontSizeEdit1.Name = "RepositoryItemRichEditFontSizeEdit1"
        '
        'FontSizeIncreaseItem1
        '
        Me.FontSizeIncreaseItem1.Id = 44
        Me.FontSizeIncreaseItem1.Name = "FontSizeIncreaseItem1"
        '
        'FontSizeDecreaseItem1
        '
        Me.FontSizeDecreaseItem1.Id = 45
        Me.FontSizeDecreaseItem1.Name = "FontSizeDecreaseItem1"
        '
        'ToggleFontBoldItem1
        '
        Me.ToggleFontBoldItem1.Id = 46
        Me.ToggleFontBoldItem1.Name = "ToggleFontBoldItem1"
        '
        'ToggleFontItalicItem1
        '
        Me.ToggleFontItalicItem1.Id = 47
        Me.ToggleFontItalicItem1.Name = "ToggleFontItalicItem1"
        '
        'ToggleFontUnderlineItem1
        '
        Me.ToggleFontUnderlineItem1.Id = 48
        Me.ToggleFontUnderlineItem1.Name = "ToggleFontUnderlineItem1"
        '
        'ToggleFontDoubleUnderlineItem1
        '
        Me.ToggleFontDoubleUnderlineItem1.Id = 49
        Me.ToggleFontDoubleUnderlineItem1.Name = "ToggleFontDoubleUnderlineItem1"
        '
        'ToggleFontStrikeoutItem1
        '
        Me.ToggleFontStrikeoutItem1.Id = 50
        Me.ToggleFontStrikeoutItem1.Name = "ToggleFontStrikeoutItem1"
        '
        'ToggleFontDoubleStrikeoutItem1
        '
        Me.ToggleFontDoubleStrikeoutItem1.Id = 51
        Me.ToggleFontDoubleStrikeoutItem1.Name = "ToggleFontDoubleStrikeoutItem1"
        '
        'ToggleFontSuperscriptItem1
        '
        Me.ToggleFontSuperscriptItem1.Id = 52
        Me.ToggleFontSuperscriptItem1.Name = "ToggleFontSuperscriptItem1"
        '
        'ToggleFontSubscriptItem1
        '
        Me.ToggleFontSubscriptItem1.Id = 53
        Me.ToggleFontSubscriptItem1.Name = "ToggleFontSubscriptItem1"
        '
        'ChangeFontColorItem1
        '
        Me.ChangeFontColorItem1.Id = 54
        Me.ChangeFontColorItem1.Name = "ChangeFontColorItem1"
        '
        'ChangeTextCaseItem1
        '
        Me.ChangeTextCaseItem1.Id = 56
        Me.ChangeTextCaseItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextUpperCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextLowerCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTextCaseItem1)})
        Me.ChangeTextCaseItem1.Name = "ChangeTextCaseItem1"
        '
        'MakeTextUpperCaseItem1
        '
        Me.MakeTextUpperCaseItem1.Id = 57
        Me.MakeTextUpperCaseItem1.Name = "MakeTextUpperCaseItem1"
        '
        'MakeTextLowerCaseItem1
        '
        Me.MakeTextLowerCaseItem1.Id = 58
        Me.MakeTextLowerCaseItem1.Name = "MakeTextLowerCaseItem1"
        '
        'ToggleTextCaseItem1
        '
        Me.ToggleTextCaseItem1.Id = 59
        Me.ToggleTextCaseItem1.Name = "ToggleTextCaseItem1"
        '
        'ClearFormattingItem1
        '
        Me.ClearFormattingItem1.Id = 60
        Me.ClearFormattingItem1.Name = "ClearFormattingItem1"
        '
        'ShowFontFormItem1
        '
        Me.ShowFontFormItem1.Id = 61
        Me.ShowFontFormItem1.Name = "ShowFontFormItem1"
        '
        'standAloneBarFont
        '
        Me.standAloneBarFont.CausesValidation = False
        Me.standAloneBarFont.Location = New System.Drawing.Point(133, 5)
        Me.standAloneBarFont.Name = "standAloneBarFont"
        Me.standAloneBarFont.Size = New System.Drawing.Size(659, 33)
        Me.standAloneBarFont.Text = "StandaloneBarDockControl1"
        Me.TM.SettmBindableProperty(Me.standAloneBarFont, "")
        Me.TM.SettmColumnName(Me.standAloneBarFont, "")
        Me.TM.SettmDataFormatString(Me.standAloneBarFont, "")
        Me.TM.SettmDefaultValue(Me.standAloneBarFont, "")
        Me.TM.SettmGroupBy(Me.standAloneBarFont, "")
        Me.TM.SettmHaving(Me.standAloneBarFont, "")
        Me.TM.SettmNullValue(Me.standAloneBarFont, "")
        Me.TM.SettmSelectExpression(Me.standAloneBarFont, "")
        '
        'rtfBarParagraph
        '
        Me.rtfBarParagraph.Control = Me.recLabel
        Me.rtfBarParagraph.DockCol = 0
        Me.rtfBarParagraph.DockRow = 0
        Me.rtfBarParagraph.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.rtfBarParagraph.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleBulletedListItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleNumberingListItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleMultiLevelListItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DecreaseIndentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.IncreaseIndentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentLeftItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentCenterItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentRightItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentJustifyItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeParagraphLineSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeParagraphBackColorItem1)})
        Me.rtfBarParagraph.OptionsBar.DisableCustomization = True
        Me.rtfBarParagraph.OptionsBar.DrawBorder = False
        Me.rtfBarParagraph.OptionsBar.DrawDragBorder = False
        Me.rtfBarParagraph.StandaloneBarDockControl = Me.standAloneBarBullet
        '
        'ToggleBulletedListItem1
        '
        Me.ToggleBulletedListItem1.Id = 62
        Me.ToggleBulletedListItem1.Name = "ToggleBulletedListItem1"
        '
        'ToggleNumberingListItem1
        '
        Me.ToggleNumberingListItem1.Id = 63
        Me.ToggleNumberingListItem1.Name = "ToggleNumberingListItem1"
        '
        'ToggleMultiLevelListItem1
        '
        Me.ToggleMultiLevelListItem1.Id = 64
        Me.ToggleMultiLevelListItem1.Name = "ToggleMultiLevelListItem1"
        '
        'DecreaseIndentItem1
        '
        Me.DecreaseIndentItem1.Id = 65
        Me.DecreaseIndentItem1.Name = "DecreaseIndentItem1"
        '
        'IncreaseIndentItem1
        '
        Me.IncreaseIndentItem1.Id = 66
        Me.IncreaseIndentItem1.Name = "IncreaseIndentItem1"
        '
        'ToggleParagraphAlignmentLeftItem1
        '
        Me.ToggleParagraphAlignmentLeftItem1.Id = 67
        Me.ToggleParagraphAlignmentLeftItem1.Name = "ToggleParagraphAlignmentLeftItem1"
        '
        'ToggleParagraphAlignmentCenterItem1
        '
        Me.ToggleParagraphAlignmentCenterItem1.Id = 68
        Me.ToggleParagraphAlignmentCenterItem1.Name = "ToggleParagraphAlignmentCenterItem1"
        '
        'ToggleParagraphAlignmentRightItem1
        '
        Me.ToggleParagraphAlignmentRightItem1.Id = 69
        Me.ToggleParagraphAlignmentRightItem1.Name = "ToggleParagraphAlignmentRightItem1"
        '
        'ToggleParagraphAlignmentJustifyItem1
        '
        Me.ToggleParagraphAlignmentJustifyItem1.Id = 70
        Me.ToggleParagraphAlignmentJustifyItem1.Name = "ToggleParagraphAlignmentJustifyItem1"
        '
        'ChangeParagraphLineSpacingItem1
        '
        Me.ChangeParagraphLineSpacingItem1.Id = 137
        Me.ChangeParagraphLineSpacingItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetSingleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSesquialteralParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetDoubleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowLineSpacingFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingAfterParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingAfterParagraphItem1)})
        Me.ChangeParagraphLineSpacingItem1.Name = "ChangeParagraphLineSpacingItem1"
        '
        'SetSingleParagraphSpacingItem1
        '
        Me.SetSingleParagraphSpacingItem1.Id = 73
        Me.SetSingleParagraphSpacingItem1.Name = "SetSingleParagraphSpacingItem1"
        '
        'SetSesquialteralParagraphSpacingItem1
        '
        Me.SetSesquialteralParagraphSpacingItem1.Id = 74
        Me.SetSesquialteralParagraphSpacingItem1.Name = "SetSesquialteralParagraphSpacingItem1"
        '
        'SetDoubleParagraphSpacingItem1
        '
        Me.SetDoubleParagraphSpacingItem1.Id = 75
        Me.SetDoubleParagraphSpacingItem1.Name = "SetDoubleParagraphSpacingItem1"
        '
        'ShowLineSpacingFormItem1
        '
        Me.ShowLineSpacingFormItem1.Id = 76
        Me.ShowLineSpacingFormItem1.Name = "ShowLineSpacingFormItem1"
        '
        'AddSpacingBeforeParagraphItem1
        '
        Me.AddSpacingBeforeParagraphItem1.Id = 77
        Me.AddSpacingBeforeParagraphItem1.Name = "AddSpacingBeforeParagraphItem1"
        '
        'RemoveSpacingBeforeParagraphItem1
        '
        Me.RemoveSpacingBeforeParagraphItem1.Id = 78
        Me.RemoveSpacingBeforeParagraphItem1.Name = "RemoveSpacingBeforeParagraphItem1"
        '
        'AddSpacingAfterParagraphItem1
        '
        Me.AddSpacingAfterParagraphItem1.Id = 79
        Me.AddSpacingAfterParagraphItem1.Name = "AddSpacingAfterParagraphItem1"
        '
        'RemoveSpacingAfterParagraphItem1
        '
        Me.RemoveSpacingAfterParagraphItem1.Id = 80
        Me.RemoveSpacingAfterParagraphItem1.Name = "RemoveSpacingAfterParagraphItem1"
        '
        'ChangeParagraphBackColorItem1
        '
        Me.ChangeParagraphBackColorItem1.Id = 138
        Me.ChangeParagraphBackColorItem1.Name = "ChangeParagraphBackColorItem1"
        '
        'standAloneBarBullet
        '
        Me.standAloneBarBullet.CausesValidation = False
        Me.standAloneBarBullet.Location = New System.Drawing.Point(5, 36)
        Me.standAloneBarBullet.Name = "standAloneBarBullet"
        Me.standAloneBarBullet.Size = New System.Drawing.Size(368, 29)
        Me.standAloneBarBullet.Text = "StandaloneBarDockControl1"
        Me.TM.SettmBindableProperty(Me.standAloneBarBullet, "")
        Me.TM.SettmColumnName(Me.standAloneBarBullet, "")
        Me.TM.SettmDataFormatString(Me.standAloneBarBullet, "")
        Me.TM.SettmDefaultValue(Me.standAloneBarBullet, "")
        Me.TM.SettmGroupBy(Me.standAloneBarBullet, "")
        Me.TM.SettmHaving(Me.standAloneBarBullet, "")
        Me.TM.SettmNullValue(Me.standAloneBarBullet, "")
        Me.TM.SettmSelectExpression(Me.standAloneBarBullet, "")
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(5, 5)
        Me.barDockControlTop.Size = New System.Drawing.Size(1550, 0)
        Me.TM.SettmBindableProperty(Me.barDockControlTop, "")
        Me.TM.SettmColumnName(Me.barDockControlTop, "")
        Me.TM.SettmDataFormatString(Me.barDockControlTop, "")
        Me.TM.SettmDefaultValue(Me.barDockControlTop, "")
        Me.TM.SettmGroupBy(Me.barDockControlTop, "")
        Me.TM.SettmHaving(Me.barDockControlTop, "")
        Me.TM.SettmNullValue(Me.barDockControlTop, "")
        Me.TM.SettmSelectExpression(Me.barDockControlTop, "")
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(5, 771)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1550, 0)
        Me.TM.SettmBindableProperty(Me.barDockControlBottom, "")
        Me.TM.SettmColumnName(Me.barDockControlBottom, "")
        Me.TM.SettmDataFormatString(Me.barDockControlBottom, "")
        Me.TM.SettmDefaultValue(Me.barDockControlBottom, "")
        Me.TM.SettmGroupBy(Me.barDockControlBottom, "")
        Me.TM.SettmHaving(Me.barDockControlBottom, "")
        Me.TM.SettmNullValue(Me.barDockControlBottom, "")
        Me.TM.SettmSelectExpression(Me.barDockControlBottom, "")
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(5, 5)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 766)
        Me.TM.SettmBindableProperty(Me.barDockControlLeft, "")
        Me.TM.SettmColumnName(Me.barDockControlLeft, "")
        Me.TM.SettmDataFormatString(Me.barDockControlLeft, "")
        Me.TM.SettmDefaultValue(Me.barDockControlLeft, "")
        Me.TM.SettmGroupBy(Me.barDockControlLeft, "")
        Me.TM.SettmHaving(Me.barDockControlLeft, "")
        Me.TM.SettmNullValue(Me.barDockControlLeft, "")
        Me.TM.SettmSelectExpression(Me.barDockControlLeft, "")
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1555, 5)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 766)
        Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
        Me.TM.SettmColumnName(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
        Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
        Me.TM.SettmGroupBy(Me.barDockControlRight, "")
        Me.TM.SettmHaving(Me.barDockControlRight, "")
        Me.TM.SettmNullValue(Me.barDockControlRight, "")
        Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
        '
        'ChangeStyleItem1
        '
        Me.ChangeStyleItem1.Edit = Me.RepositoryItemRichEditStyleEdit1
        Me.ChangeStyleItem1.EditWidth = 130
        Me.ChangeStyleItem1.Id = 83
        Me.ChangeStyleItem1.Name = "ChangeStyleItem1"
        '
        'RepositoryItemRichEditStyleEdit1
        '
        Me.RepositoryItemRichEditStyleEdit1.AutoHeight = False
        Me.RepositoryItemRichEditStyleEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemRichEditStyleEdit1.Control = Me.recLabel
        Me.RepositoryItemRichEditStyleEdit1.Name = "RepositoryItemRichEditStyleEdit1"
        '
        'ShowEditStyleFormItem1
        '
        Me.ShowEditStyleFormItem1.Id = 84
        Me.ShowEditStyleFormItem1.Name = "ShowEditStyleFormItem1"
        '
        'FindItem1
        '
        Me.FindItem1.Id = 85
        Me.FindItem1.Name = "FindItem1"
        '
        'ReplaceItem1
        '
        Me.ReplaceItem1.Id = 86
        Me.ReplaceItem1.Name = "ReplaceItem1"
        '
        'ChangeTableCellsShadingItem1
        '
        Me.ChangeTableCellsShadingItem1.Id = 87
        Me.ChangeTableCellsShadingItem1.Name = "ChangeTableCellsShadingItem1"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
