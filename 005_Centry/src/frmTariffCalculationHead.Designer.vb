<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTariffCalculationHead
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTariffCalculationHead))
        Me.tariffCalculationType = New Centry.ChooserControl()
        Me.StartDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.gcItems = New DevExpress.XtraGrid.GridControl()
        Me.gvItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColPaymentId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColValueFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColValueTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_item_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_item_edit = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_item_delete = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_close = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.txtCode = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.UserId = New Centry.ChooserControl()
        Me.check_active = New ObdaBex.Workspace.ElreVexCheckEdit()
        CType(Me.StartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_active.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tariffCalculationType
        '
        Me.tariffCalculationType.CentryAddNewAllowed = True
        Me.tariffCalculationType.CentryAutoFetchDataOnPopup = False
        Me.tariffCalculationType.CentryDataObjectType = mdlEnumerators.DataObjectType.TariffCalculationType
        Me.tariffCalculationType.CentryEnabledEntry = True
        Me.tariffCalculationType.CentryEnabledFinder = True
        Me.tariffCalculationType.CentryReadOnly = False
        Me.tariffCalculationType.CentryReadOnlyShowLabel = False
        Me.tariffCalculationType.CentryRemoveAllowed = True
        Me.tariffCalculationType.CentryShowOnlyButton = False
        Me.tariffCalculationType.CentryWhere = ""
        Me.tariffCalculationType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tariffCalculationType.ID = Nothing
        Me.tariffCalculationType.IDArray = CType(resources.GetObject("tariffCalculationType.IDArray"), System.Collections.Generic.List(Of Long))
        Me.tariffCalculationType.Location = New System.Drawing.Point(164, 8)
        Me.tariffCalculationType.MultiSelect = False
        Me.tariffCalculationType.Name = "tariffCalculationType"
        Me.tariffCalculationType.Size = New System.Drawing.Size(408, 20)
        Me.tariffCalculationType.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.tariffCalculationType, "ID")
        Me.TM.SettmColumnName(Me.tariffCalculationType, "tariff_calculation_type_id")
        Me.TM.SettmDataFormatString(Me.tariffCalculationType, "")
        Me.TM.SettmDataFormatting(Me.tariffCalculationType, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.tariffCalculationType, "")
        Me.TM.SettmGroupBy(Me.tariffCalculationType, "")
        Me.TM.SettmHaving(Me.tariffCalculationType, "")
        Me.TM.SettmNullValue(Me.tariffCalculationType, "")
        Me.TM.SettmSelectExpression(Me.tariffCalculationType, "")
        Me.TM.SettmUseInInsert(Me.tariffCalculationType, True)
        Me.TM.SettmUseInSelect(Me.tariffCalculationType, True)
        Me.TM.SettmUseInUpdate(Me.tariffCalculationType, True)
        '
        'StartDate
        '
        Me.StartDate.EditValue = Nothing
        Me.StartDate.Location = New System.Drawing.Point(164, 34)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StartDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.StartDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.StartDate.Size = New System.Drawing.Size(150, 20)
        Me.StartDate.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.StartDate, "EditValue")
        Me.TM.SettmColumnName(Me.StartDate, "start_date")
        Me.TM.SettmDataFormatString(Me.StartDate, "")
        Me.TM.SettmDataFormatting(Me.StartDate, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.StartDate, "")
        Me.TM.SettmGroupBy(Me.StartDate, "")
        Me.TM.SettmHaving(Me.StartDate, "")
        Me.TM.SettmNullValue(Me.StartDate, "")
        Me.TM.SettmSelectExpression(Me.StartDate, "")
        Me.TM.SettmUseInInsert(Me.StartDate, True)
        Me.TM.SettmUseInSelect(Me.StartDate, True)
        Me.TM.SettmUseInUpdate(Me.StartDate, True)
        '
        'txtName
        '
        Me.txtName.EnterMoveNextControl = True
        Me.txtName.Location = New System.Drawing.Point(164, 60)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 200
        Me.txtName.Size = New System.Drawing.Size(408, 20)
        Me.txtName.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.txtName, "EditValue")
        Me.TM.SettmColumnName(Me.txtName, "name")
        Me.TM.SettmDataFormatString(Me.txtName, "")
        Me.TM.SettmDefaultValue(Me.txtName, "")
        Me.TM.SettmGroupBy(Me.txtName, "")
        Me.TM.SettmHaving(Me.txtName, "")
        Me.TM.SettmNullValue(Me.txtName, "")
        Me.TM.SettmSelectExpression(Me.txtName, "")
        Me.TM.SettmUseInInsert(Me.txtName, True)
        Me.TM.SettmUseInSelect(Me.txtName, True)
        Me.TM.SettmUseInUpdate(Me.txtName, True)
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(146, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 304
        Me.ElreVexSpaceLabel1.Text = "Vrsta tablice"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 37)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(146, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 305
        Me.ElreVexSpaceLabel2.Text = "Datum od kojeg vrijedi"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(12, 63)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(146, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 306
        Me.ElreVexSpaceLabel3.Text = "Naziv"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'gcItems
        '
        Me.gcItems.Location = New System.Drawing.Point(12, 227)
        Me.gcItems.MainView = Me.gvItems
        Me.gcItems.Name = "gcItems"
        Me.gcItems.Size = New System.Drawing.Size(560, 146)
        Me.gcItems.TabIndex = 307
        Me.TM.SettmBindableProperty(Me.gcItems, "")
        Me.TM.SettmColumnName(Me.gcItems, "")
        Me.TM.SettmDataFormatString(Me.gcItems, "")
        Me.TM.SettmDefaultValue(Me.gcItems, "")
        Me.TM.SettmGroupBy(Me.gcItems, "")
        Me.TM.SettmHaving(Me.gcItems, "")
        Me.TM.SettmNullValue(Me.gcItems, "")
        Me.TM.SettmSelectExpression(Me.gcItems, "")
        Me.gcItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvItems})
        '
        'gvItems
        '
        Me.gvItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColPaymentId, Me.ColValueFrom, Me.ColValueTo, Me.ColAmount})
        Me.gvItems.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvItems.GridControl = Me.gcItems
        Me.gvItems.Name = "gvItems"
        Me.gvItems.OptionsBehavior.Editable = False
        Me.gvItems.OptionsBehavior.ReadOnly = True
        Me.gvItems.OptionsCustomization.AllowFilter = False
        Me.gvItems.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvItems.OptionsFilter.AllowFilterEditor = False
        Me.gvItems.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvItems.OptionsFilter.AllowMRUFilterList = False
        Me.gvItems.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvItems.OptionsSelection.MultiSelect = True
        Me.gvItems.OptionsView.ShowGroupPanel = False
        Me.gvItems.OptionsView.ShowIndicator = False
        '
        'ColPaymentId
        '
        Me.ColPaymentId.Caption = "Id"
        Me.ColPaymentId.FieldName = "id"
        Me.ColPaymentId.Name = "ColPaymentId"
        '
        'ColValueFrom
        '
        Me.ColValueFrom.AppearanceHeader.Options.UseTextOptions = True
        Me.ColValueFrom.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColValueFrom.Caption = "Iznos od"
        Me.ColValueFrom.DisplayFormat.FormatString = "n2"
        Me.ColValueFrom.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColValueFrom.FieldName = "value_from"
        Me.ColValueFrom.Name = "ColValueFrom"
        Me.ColValueFrom.Visible = True
        Me.ColValueFrom.VisibleIndex = 0
        '
        'ColValueTo
        '
        Me.ColValueTo.AppearanceHeader.Options.UseTextOptions = True
        Me.ColValueTo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColValueTo.Caption = "Iznos do"
        Me.ColValueTo.DisplayFormat.FormatString = "n2"
        Me.ColValueTo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColValueTo.FieldName = "value_to"
        Me.ColValueTo.Name = "ColValueTo"
        Me.ColValueTo.Visible = True
        Me.ColValueTo.VisibleIndex = 1
        '
        'ColAmount
        '
        Me.ColAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColAmount.Caption = "Iznos"
        Me.ColAmount.DisplayFormat.FormatString = "n2"
        Me.ColAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColAmount.FieldName = "amount"
        Me.ColAmount.Name = "ColAmount"
        Me.ColAmount.Visible = True
        Me.ColAmount.VisibleIndex = 2
        '
        'pb_item_add
        '
        Me.pb_item_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_item_add.Image = My.Resources.Resources.document_add_16
        Me.pb_item_add.Location = New System.Drawing.Point(12, 379)
        Me.pb_item_add.Name = "pb_item_add"
        Me.pb_item_add.Size = New System.Drawing.Size(75, 25)
        Me.pb_item_add.TabIndex = 7
        Me.pb_item_add.Text = "Dodaj"
        Me.TM.SettmBindableProperty(Me.pb_item_add, "")
        Me.TM.SettmColumnName(Me.pb_item_add, "")
        Me.TM.SettmDataFormatString(Me.pb_item_add, "")
        Me.TM.SettmDefaultValue(Me.pb_item_add, "")
        Me.TM.SettmGroupBy(Me.pb_item_add, "")
        Me.TM.SettmHaving(Me.pb_item_add, "")
        Me.TM.SettmNullValue(Me.pb_item_add, "")
        Me.TM.SettmSelectExpression(Me.pb_item_add, "")
        '
        'pb_item_edit
        '
        Me.pb_item_edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_item_edit.Image = My.Resources.Resources.document_edit_16
        Me.pb_item_edit.Location = New System.Drawing.Point(93, 379)
        Me.pb_item_edit.Name = "pb_item_edit"
        Me.pb_item_edit.Size = New System.Drawing.Size(75, 25)
        Me.pb_item_edit.TabIndex = 8
        Me.pb_item_edit.Text = "Ažuriraj"
        Me.TM.SettmBindableProperty(Me.pb_item_edit, "")
        Me.TM.SettmColumnName(Me.pb_item_edit, "")
        Me.TM.SettmDataFormatString(Me.pb_item_edit, "")
        Me.TM.SettmDefaultValue(Me.pb_item_edit, "")
        Me.TM.SettmGroupBy(Me.pb_item_edit, "")
        Me.TM.SettmHaving(Me.pb_item_edit, "")
        Me.TM.SettmNullValue(Me.pb_item_edit, "")
        Me.TM.SettmSelectExpression(Me.pb_item_edit, "")
        '
        'pb_item_delete
        '
        Me.pb_item_delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_item_delete.Image = My.Resources.Resources.document_delete_16
        Me.pb_item_delete.Location = New System.Drawing.Point(174, 379)
        Me.pb_item_delete.Name = "pb_item_delete"
        Me.pb_item_delete.Size = New System.Drawing.Size(75, 25)
        Me.pb_item_delete.TabIndex = 9
        Me.pb_item_delete.Text = "Obriši"
        Me.TM.SettmBindableProperty(Me.pb_item_delete, "")
        Me.TM.SettmColumnName(Me.pb_item_delete, "")
        Me.TM.SettmDataFormatString(Me.pb_item_delete, "")
        Me.TM.SettmDefaultValue(Me.pb_item_delete, "")
        Me.TM.SettmGroupBy(Me.pb_item_delete, "")
        Me.TM.SettmHaving(Me.pb_item_delete, "")
        Me.TM.SettmNullValue(Me.pb_item_delete, "")
        Me.TM.SettmSelectExpression(Me.pb_item_delete, "")
        '
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(366, 421)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(100, 25)
        Me.pb_save.TabIndex = 101
        Me.pb_save.Text = "Spremi"
        Me.TM.SettmBindableProperty(Me.pb_save, "")
        Me.TM.SettmColumnName(Me.pb_save, "")
        Me.TM.SettmDataFormatString(Me.pb_save, "")
        Me.TM.SettmDefaultValue(Me.pb_save, "")
        Me.TM.SettmGroupBy(Me.pb_save, "")
        Me.TM.SettmHaving(Me.pb_save, "")
        Me.TM.SettmNullValue(Me.pb_save, "")
        Me.TM.SettmSelectExpression(Me.pb_save, "")
        '
        'pb_close
        '
        Me.pb_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_close.Image = My.Resources.Resources.exit_16
        Me.pb_close.Location = New System.Drawing.Point(472, 421)
        Me.pb_close.Name = "pb_close"
        Me.pb_close.Size = New System.Drawing.Size(100, 25)
        Me.pb_close.TabIndex = 102
        Me.pb_close.Text = "Izlaz"
        Me.TM.SettmBindableProperty(Me.pb_close, "")
        Me.TM.SettmColumnName(Me.pb_close, "")
        Me.TM.SettmDataFormatString(Me.pb_close, "")
        Me.TM.SettmDefaultValue(Me.pb_close, "")
        Me.TM.SettmGroupBy(Me.pb_close, "")
        Me.TM.SettmHaving(Me.pb_close, "")
        Me.TM.SettmNullValue(Me.pb_close, "")
        Me.TM.SettmSelectExpression(Me.pb_close, "")
        '
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.NUMBER
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "Tariff_calculation_head"
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(12, 114)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(146, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 316
        Me.ElreVexSpaceLabel4.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(12, 89)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(146, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 315
        Me.ElreVexSpaceLabel5.Text = "Oznaka"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(164, 112)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.MaxLength = 1000
        Me.txtDescription.Size = New System.Drawing.Size(408, 79)
        Me.txtDescription.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.txtDescription, "EditValue")
        Me.TM.SettmColumnName(Me.txtDescription, "description")
        Me.TM.SettmDataFormatString(Me.txtDescription, "")
        Me.TM.SettmDefaultValue(Me.txtDescription, "")
        Me.TM.SettmGroupBy(Me.txtDescription, "")
        Me.TM.SettmHaving(Me.txtDescription, "")
        Me.TM.SettmNullValue(Me.txtDescription, "")
        Me.TM.SettmSelectExpression(Me.txtDescription, "")
        Me.TM.SettmUseInInsert(Me.txtDescription, True)
        Me.TM.SettmUseInSelect(Me.txtDescription, True)
        Me.TM.SettmUseInUpdate(Me.txtDescription, True)
        '
        'txtCode
        '
        Me.txtCode.EnterMoveNextControl = True
        Me.txtCode.Location = New System.Drawing.Point(164, 86)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Properties.MaxLength = 20
        Me.txtCode.Size = New System.Drawing.Size(150, 20)
        Me.txtCode.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.txtCode, "EditValue")
        Me.TM.SettmColumnName(Me.txtCode, "code")
        Me.TM.SettmDataFormatString(Me.txtCode, "")
        Me.TM.SettmDefaultValue(Me.txtCode, "")
        Me.TM.SettmGroupBy(Me.txtCode, "")
        Me.TM.SettmHaving(Me.txtCode, "")
        Me.TM.SettmNullValue(Me.txtCode, "")
        Me.TM.SettmSelectExpression(Me.txtCode, "")
        Me.TM.SettmUseInInsert(Me.txtCode, True)
        Me.TM.SettmUseInSelect(Me.txtCode, True)
        Me.TM.SettmUseInUpdate(Me.txtCode, True)
        '
        'UserId
        '
        Me.UserId.CentryAddNewAllowed = True
        Me.UserId.CentryAutoFetchDataOnPopup = True
        Me.UserId.CentryDataObjectType = mdlEnumerators.DataObjectType.User
        Me.UserId.CentryEnabledEntry = True
        Me.UserId.CentryEnabledFinder = True
        Me.UserId.CentryReadOnly = False
        Me.UserId.CentryReadOnlyShowLabel = False
        Me.UserId.CentryRemoveAllowed = True
        Me.UserId.CentryShowOnlyButton = False
        Me.UserId.CentryWhere = ""
        Me.UserId.ID = Nothing
        Me.UserId.IDArray = CType(resources.GetObject("UserId.IDArray"), System.Collections.Generic.List(Of Long))
        Me.UserId.Location = New System.Drawing.Point(12, 426)
        Me.UserId.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UserId.MultiSelect = False
        Me.UserId.Name = "UserId"
        Me.UserId.Size = New System.Drawing.Size(83, 20)
        Me.UserId.TabIndex = 317
        Me.TM.SettmBindableProperty(Me.UserId, "ID")
        Me.TM.SettmColumnName(Me.UserId, "user_id")
        Me.TM.SettmDataFormatString(Me.UserId, "")
        Me.TM.SettmDataFormatting(Me.UserId, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.UserId, "")
        Me.TM.SettmGroupBy(Me.UserId, "")
        Me.TM.SettmHaving(Me.UserId, "")
        Me.TM.SettmNullValue(Me.UserId, "")
        Me.TM.SettmSelectExpression(Me.UserId, "")
        Me.TM.SettmUseInInsert(Me.UserId, True)
        Me.TM.SettmUseInSelect(Me.UserId, True)
        Me.TM.SettmUseInUpdate(Me.UserId, True)
        Me.UserId.Visible = False
        '
        'check_active
        '
        Me.check_active.EnterMoveNextControl = True
        Me.check_active.Location = New System.Drawing.Point(12, 197)
        Me.check_active.Name = "check_active"
        Me.check_active.Properties.Caption = "Aktivna"
        Me.check_active.Size = New System.Drawing.Size(218, 19)
        Me.check_active.TabIndex = 6
        Me.TM.SettmBindableProperty(Me.check_active, "EditValue")
        Me.TM.SettmColumnName(Me.check_active, "active")
        Me.TM.SettmDataFormatString(Me.check_active, "")
        Me.TM.SettmDefaultValue(Me.check_active, "1")
        Me.TM.SettmGroupBy(Me.check_active, "")
        Me.TM.SettmHaving(Me.check_active, "")
        Me.TM.SettmNullValue(Me.check_active, "")
        Me.TM.SettmSelectExpression(Me.check_active, "")
        Me.TM.SettmUseInInsert(Me.check_active, True)
        Me.TM.SettmUseInSelect(Me.check_active, True)
        Me.TM.SettmUseInUpdate(Me.check_active, True)
        '
        'frmTariffCalculationHead
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_close
        Me.ClientSize = New System.Drawing.Size(584, 458)
        Me.Controls.Add(Me.check_active)
        Me.Controls.Add(Me.UserId)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.pb_close)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.pb_item_delete)
        Me.Controls.Add(Me.pb_item_edit)
        Me.Controls.Add(Me.pb_item_add)
        Me.Controls.Add(Me.gcItems)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.StartDate)
        Me.Controls.Add(Me.tariffCalculationType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTariffCalculationHead"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tablica za izračun tarifa"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.StartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_active.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tariffCalculationType As Centry.ChooserControl
    Friend WithEvents StartDate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents txtName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents gcItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColPaymentId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColValueFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColValueTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_item_add As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_item_edit As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_item_delete As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_close As ObdaBex.Workspace.ElreVexSimpleButton
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtDescription As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents txtCode As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents UserId As ChooserControl
    Friend WithEvents check_active As ObdaBex.Workspace.ElreVexCheckEdit
End Class
