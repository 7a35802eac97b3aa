<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmContentType
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContentType))
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtCode = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Active = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.pb_close = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.gcFields = New DevExpress.XtraGrid.GridControl()
        Me.gvFields = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumnId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.spin_field_position = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.memo_field_name = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.combo_field_type = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.spin_field_index = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.spin_field_length = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.spin_field_decimals = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.UserId = New Centry.ChooserControl()
        Me.pb_save_and_continue = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Active.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spin_field_position, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memo_field_name, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.combo_field_type, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spin_field_index, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spin_field_length, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spin_field_decimals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(5, 54)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 313
        Me.ElreVexSpaceLabel3.Text = "Oznaka"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'txtCode
        '
        Me.txtCode.EnterMoveNextControl = True
        Me.txtCode.Location = New System.Drawing.Point(118, 51)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Properties.MaxLength = 20
        Me.txtCode.Size = New System.Drawing.Size(150, 20)
        Me.txtCode.TabIndex = 2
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
        'txtName
        '
        Me.txtName.EnterMoveNextControl = True
        Me.txtName.Location = New System.Drawing.Point(118, 25)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 200
        Me.txtName.Size = New System.Drawing.Size(300, 20)
        Me.txtName.TabIndex = 1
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
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(5, 28)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 312
        Me.ElreVexSpaceLabel1.Text = "Naziv"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'Active
        '
        Me.Active.EnterMoveNextControl = True
        Me.Active.Location = New System.Drawing.Point(5, 77)
        Me.Active.Name = "Active"
        Me.Active.Properties.Caption = "Aktivna"
        Me.Active.Size = New System.Drawing.Size(218, 19)
        Me.Active.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.Active, "EditValue")
        Me.TM.SettmColumnName(Me.Active, "active")
        Me.TM.SettmDataFormatString(Me.Active, "")
        Me.TM.SettmDefaultValue(Me.Active, "")
        Me.TM.SettmGroupBy(Me.Active, "")
        Me.TM.SettmHaving(Me.Active, "")
        Me.TM.SettmNullValue(Me.Active, "")
        Me.TM.SettmSelectExpression(Me.Active, "")
        Me.TM.SettmUseInInsert(Me.Active, True)
        Me.TM.SettmUseInSelect(Me.Active, True)
        Me.TM.SettmUseInUpdate(Me.Active, True)
        '
        'pb_close
        '
        Me.pb_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_close.Image = My.Resources.Resources.exit_16
        Me.pb_close.Location = New System.Drawing.Point(699, 329)
        Me.pb_close.Name = "pb_close"
        Me.pb_close.Size = New System.Drawing.Size(75, 23)
        Me.pb_close.TabIndex = 315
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
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(618, 329)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 314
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
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "Content_type"
        '
        'gcFields
        '
        Me.gcFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcFields.Location = New System.Drawing.Point(2, 20)
        Me.gcFields.MainView = Me.gvFields
        Me.gcFields.Name = "gcFields"
        Me.gcFields.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.spin_field_position, Me.memo_field_name, Me.spin_field_decimals, Me.spin_field_index, Me.combo_field_type, Me.spin_field_length})
        Me.gcFields.Size = New System.Drawing.Size(764, 185)
        Me.gcFields.TabIndex = 316
        Me.TM.SettmBindableProperty(Me.gcFields, "")
        Me.TM.SettmColumnName(Me.gcFields, "")
        Me.TM.SettmDataFormatString(Me.gcFields, "")
        Me.TM.SettmDefaultValue(Me.gcFields, "")
        Me.TM.SettmGroupBy(Me.gcFields, "")
        Me.TM.SettmHaving(Me.gcFields, "")
        Me.TM.SettmNullValue(Me.gcFields, "")
        Me.TM.SettmSelectExpression(Me.gcFields, "")
        Me.gcFields.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFields})
        '
        'gvFields
        '
        Me.gvFields.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumnId, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.gvFields.GridControl = Me.gcFields
        Me.gvFields.Name = "gvFields"
        Me.gvFields.NewItemRowText = "Nova stavka"
        Me.gvFields.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvFields.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvFields.OptionsCustomization.AllowFilter = False
        Me.gvFields.OptionsNavigation.EnterMoveNextColumn = True
        Me.gvFields.OptionsSelection.MultiSelect = True
        Me.gvFields.OptionsView.ColumnAutoWidth = False
        Me.gvFields.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvFields.OptionsView.ShowGroupPanel = False
        Me.gvFields.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumnId
        '
        Me.GridColumnId.Caption = "Id"
        Me.GridColumnId.FieldName = "id"
        Me.GridColumnId.Name = "GridColumnId"
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.Caption = "Pozicija"
        Me.GridColumn1.ColumnEdit = Me.spin_field_position
        Me.GridColumn1.DisplayFormat.FormatString = "f0"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "field_position"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 100
        '
        'spin_field_position
        '
        Me.spin_field_position.AutoHeight = False
        Me.spin_field_position.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spin_field_position.DisplayFormat.FormatString = "f0"
        Me.spin_field_position.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spin_field_position.IsFloatValue = False
        Me.spin_field_position.Mask.EditMask = "f0"
        Me.spin_field_position.Mask.UseMaskAsDisplayFormat = True
        Me.spin_field_position.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.spin_field_position.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spin_field_position.Name = "spin_field_position"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Naziv"
        Me.GridColumn2.ColumnEdit = Me.memo_field_name
        Me.GridColumn2.FieldName = "field_name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 200
        '
        'memo_field_name
        '
        Me.memo_field_name.AutoHeight = False
        Me.memo_field_name.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.memo_field_name.Name = "memo_field_name"
        Me.memo_field_name.ShowIcon = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Vrsta podatka"
        Me.GridColumn3.ColumnEdit = Me.combo_field_type
        Me.GridColumn3.FieldName = "field_type"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 100
        '
        'combo_field_type
        '
        Me.combo_field_type.AutoHeight = False
        Me.combo_field_type.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.combo_field_type.Name = "combo_field_type"
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.Caption = "Polje"
        Me.GridColumn4.ColumnEdit = Me.spin_field_index
        Me.GridColumn4.DisplayFormat.FormatString = "f0"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "field_index"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 100
        '
        'spin_field_index
        '
        Me.spin_field_index.AutoHeight = False
        Me.spin_field_index.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spin_field_index.DisplayFormat.FormatString = "f0"
        Me.spin_field_index.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spin_field_index.EditFormat.FormatString = "f0"
        Me.spin_field_index.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spin_field_index.Mask.EditMask = "f0"
        Me.spin_field_index.Mask.UseMaskAsDisplayFormat = True
        Me.spin_field_index.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.spin_field_index.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spin_field_index.Name = "spin_field_index"
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn5.Caption = "Duljina polja"
        Me.GridColumn5.ColumnEdit = Me.spin_field_length
        Me.GridColumn5.DisplayFormat.FormatString = "f0"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "field_length"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 100
        '
        'spin_field_length
        '
        Me.spin_field_length.AutoHeight = False
        Me.spin_field_length.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spin_field_length.DisplayFormat.FormatString = "f0"
        Me.spin_field_length.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spin_field_length.EditFormat.FormatString = "f0"
        Me.spin_field_length.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spin_field_length.Mask.EditMask = "f0"
        Me.spin_field_length.Mask.UseMaskAsDisplayFormat = True
        Me.spin_field_length.Name = "spin_field_length"
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.Caption = "Broj decimala"
        Me.GridColumn6.ColumnEdit = Me.spin_field_decimals
        Me.GridColumn6.DisplayFormat.FormatString = "f0"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "field_decimals"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 100
        '
        'spin_field_decimals
        '
        Me.spin_field_decimals.AutoHeight = False
        Me.spin_field_decimals.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spin_field_decimals.DisplayFormat.FormatString = "f0"
        Me.spin_field_decimals.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spin_field_decimals.EditFormat.FormatString = "f0"
        Me.spin_field_decimals.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spin_field_decimals.Mask.EditMask = "f0"
        Me.spin_field_decimals.Mask.UseMaskAsDisplayFormat = True
        Me.spin_field_decimals.MaxValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.spin_field_decimals.Name = "spin_field_decimals"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.gcFields)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 116)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(768, 207)
        Me.GroupControl1.TabIndex = 317
        Me.GroupControl1.Text = "Definirana polja"
        Me.TM.SettmBindableProperty(Me.GroupControl1, "")
        Me.TM.SettmColumnName(Me.GroupControl1, "")
        Me.TM.SettmDataFormatString(Me.GroupControl1, "")
        Me.TM.SettmDefaultValue(Me.GroupControl1, "")
        Me.TM.SettmGroupBy(Me.GroupControl1, "")
        Me.TM.SettmHaving(Me.GroupControl1, "")
        Me.TM.SettmNullValue(Me.GroupControl1, "")
        Me.TM.SettmSelectExpression(Me.GroupControl1, "")
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.GroupControl2.Controls.Add(Me.txtName)
        Me.GroupControl2.Controls.Add(Me.txtCode)
        Me.GroupControl2.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.GroupControl2.Controls.Add(Me.Active)
        Me.GroupControl2.Location = New System.Drawing.Point(8, 6)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(768, 104)
        Me.GroupControl2.TabIndex = 318
        Me.GroupControl2.Text = "Osnovni podaci"
        Me.TM.SettmBindableProperty(Me.GroupControl2, "")
        Me.TM.SettmColumnName(Me.GroupControl2, "")
        Me.TM.SettmDataFormatString(Me.GroupControl2, "")
        Me.TM.SettmDefaultValue(Me.GroupControl2, "")
        Me.TM.SettmGroupBy(Me.GroupControl2, "")
        Me.TM.SettmHaving(Me.GroupControl2, "")
        Me.TM.SettmNullValue(Me.GroupControl2, "")
        Me.TM.SettmSelectExpression(Me.GroupControl2, "")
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
        Me.UserId.Location = New System.Drawing.Point(12, 332)
        Me.UserId.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UserId.MultiSelect = False
        Me.UserId.Name = "UserId"
        Me.UserId.Size = New System.Drawing.Size(83, 20)
        Me.UserId.TabIndex = 319
        Me.TM.SettmBindableProperty(Me.UserId, "ID")
        Me.TM.SettmColumnName(Me.UserId, "user_id")
        Me.TM.SettmDataFormatString(Me.UserId, "")
        Me.TM.SettmDataFormatting(Me.UserId, ObdaBex.Database.TransactionManager.DataFormatting.None)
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
        'pb_save_and_continue
        '
        Me.pb_save_and_continue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save_and_continue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save_and_continue.Image = My.Resources.Resources.save_16
        Me.pb_save_and_continue.Location = New System.Drawing.Point(492, 330)
        Me.pb_save_and_continue.Name = "pb_save_and_continue"
        Me.pb_save_and_continue.Size = New System.Drawing.Size(120, 22)
        Me.pb_save_and_continue.TabIndex = 320
        Me.pb_save_and_continue.Text = "Spremi i nastavi"
        Me.TM.SettmBindableProperty(Me.pb_save_and_continue, "")
        Me.TM.SettmColumnName(Me.pb_save_and_continue, "")
        Me.TM.SettmDataFormatString(Me.pb_save_and_continue, "")
        Me.TM.SettmDefaultValue(Me.pb_save_and_continue, "")
        Me.TM.SettmGroupBy(Me.pb_save_and_continue, "")
        Me.TM.SettmHaving(Me.pb_save_and_continue, "")
        Me.TM.SettmNullValue(Me.pb_save_and_continue, "")
        Me.TM.SettmSelectExpression(Me.pb_save_and_continue, "")
        '
        'frmContentType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_close
        Me.ClientSize = New System.Drawing.Size(784, 361)
        Me.CloseOnEscape = True
        Me.Controls.Add(Me.pb_save_and_continue)
        Me.Controls.Add(Me.UserId)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.pb_close)
        Me.Controls.Add(Me.pb_save)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContentType"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vrsta dokumenata"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Active.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spin_field_position, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memo_field_name, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.combo_field_type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spin_field_index, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spin_field_length, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spin_field_decimals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtCode As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents txtName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Active As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents pb_close As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents gcFields As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvFields As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumnId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents spin_field_position As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents memo_field_name As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents UserId As Centry.ChooserControl
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents spin_field_decimals As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents combo_field_type As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents spin_field_index As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents spin_field_length As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents pb_save_and_continue As ObdaBex.Workspace.ElreVexSimpleButton
End Class
