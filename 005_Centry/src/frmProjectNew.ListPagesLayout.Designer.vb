Partial Class frmProjectNew
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        TM.SettmHaving(ElreVexSpaceLabel1, "")
        TM.SettmNullValue(ElreVexSpaceLabel1, "")
        TM.SettmSelectExpression(ElreVexSpaceLabel1, "")
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(16, 90)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 117
        Me.ElreVexSpaceLabel2.Text = "Opis"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexSpaceLabel12
        '
        Me.ElreVexSpaceLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel12.FillEmptySpace = True
        Me.ElreVexSpaceLabel12.Location = New System.Drawing.Point(16, 186)
        Me.ElreVexSpaceLabel12.Name = "ElreVexSpaceLabel12"
        Me.ElreVexSpaceLabel12.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel12.TabIndex = 122
        Me.ElreVexSpaceLabel12.Text = "Organizacija"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel12, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel12, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel12, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel12, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel12, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel12, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel12, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel12, "")
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(16, 238)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 122
        Me.ElreVexSpaceLabel6.Text = "Dijagram"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(16, 212)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 122
        Me.ElreVexSpaceLabel3.Text = "Partner"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'Mark
        '
        Me.Mark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Mark.EnterMoveNextControl = True
        Me.Mark.Location = New System.Drawing.Point(129, 61)
        Me.Mark.Name = "Mark"
        Me.Mark.Properties.MaxLength = 10
        Me.Mark.Size = New System.Drawing.Size(97, 20)
        Me.Mark.TabIndex = 1
        TM.SettmBindableProperty(Me.Mark, "")
        TM.SettmColumnName(Me.Mark, "mark")
        TM.SettmDataFormatString(Me.Mark, "")
        TM.SettmDefaultValue(Me.Mark, "")
        TM.SettmGroupBy(Me.Mark, "")
        TM.SettmHaving(Me.Mark, "")
        TM.SettmNullValue(Me.Mark, "")
        TM.SettmSelectExpression(Me.Mark, "")
        TM.SettmUseInInsert(Me.Mark, True)
        TM.SettmUseInSelect(Me.Mark, True)
        TM.SettmUseInUpdate(Me.Mark, True)
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.EnterMoveNextControl = True
        Me.txtName.Location = New System.Drawing.Point(129, 35)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 100
        Me.txtName.Size = New System.Drawing.Size(441, 20)
        Me.txtName.TabIndex = 0
        TM.SettmBindableProperty(Me.txtName, "EditValue")
        TM.SettmColumnName(Me.txtName, "name")
        TM.SettmDataFormatString(Me.txtName, "")
        TM.SettmDefaultValue(Me.txtName, "")
        TM.SettmGroupBy(Me.txtName, "")
        TM.SettmHaving(Me.txtName, "")
        TM.SettmNullValue(Me.txtName, "")
        TM.SettmSelectExpression(Me.txtName, "")
        TM.SettmUseInInsert(Me.txtName, True)
        TM.SettmUseInSelect(Me.txtName, True)
        TM.SettmUseInUpdate(Me.txtName, True)
        '
        'ElreVexCheckEdit1
        '
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(16, 262)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Aktivan projekt"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(157, 19)
        Me.ElreVexCheckEdit1.TabIndex = 6
        TM.SettmBindableProperty(Me.ElreVexCheckEdit1, "Checked")
        TM.SettmColumnName(Me.ElreVexCheckEdit1, "active")
        TM.SettmDataFormatString(Me.ElreVexCheckEdit1, "")
        TM.SettmDataFormatting(Me.ElreVexCheckEdit1, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        TM.SettmDefaultValue(Me.ElreVexCheckEdit1, "1")
        TM.SettmGroupBy(Me.ElreVexCheckEdit1, "")
        TM.SettmHaving(Me.ElreVexCheckEdit1, "")
        TM.SettmNullValue(Me.ElreVexCheckEdit1, "")
        TM.SettmSelectExpression(Me.ElreVexCheckEdit1, "")
        TM.SettmUseInInsert(Me.ElreVexCheckEdit1, True)
        TM.SettmUseInSelect(Me.ElreVexCheckEdit1, True)
        TM.SettmUseInUpdate(Me.ElreVexCheckEdit1, True)
        '
        'LabelProjectStatus
        '
        Me.LabelProjectStatus.Location = New System.Drawing.Point(400, 36)
        Me.LabelProjectStatus.Name = "LabelProjectStatus"
        Me.LabelProjectStatus.Size = New System.Drawing.Size(0, 13)
        Me.LabelProjectStatus.TabIndex = 119
        TM.SettmBindableProperty(Me.LabelProjectStatus, "")
        TM.SettmColumnName(Me.LabelProjectStatus, "")
        TM.SettmDataFormatString(Me.LabelProjectStatus, "")
        TM.SettmDefaultValue(Me.LabelProjectStatus, "")
        TM.SettmGroupBy(Me.LabelProjectStatus, "")
        TM.SettmHaving(Me.LabelProjectStatus, "")
        TM.SettmNullValue(Me.LabelProjectStatus, "")
        TM.SettmSelectExpression(Me.LabelProjectStatus, "")
        Me.LabelProjectStatus.Visible = False
        '
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(129, 87)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 4000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(441, 87)
        Me.ElreVexMemoEdit1.TabIndex = 2
        TM.SettmBindableProperty(Me.ElreVexMemoEdit1, "EditValue")
        TM.SettmColumnName(Me.ElreVexMemoEdit1, "description")
        TM.SettmDataFormatString(Me.ElreVexMemoEdit1, "")
        TM.SettmDefaultValue(Me.ElreVexMemoEdit1, "")
        TM.SettmGroupBy(Me.ElreVexMemoEdit1, "")
        TM.SettmHaving(Me.ElreVexMemoEdit1, "")
        TM.SettmNullValue(Me.ElreVexMemoEdit1, "")
        TM.SettmSelectExpression(Me.ElreVexMemoEdit1, "")
        TM.SettmUseInInsert(Me.ElreVexMemoEdit1, True)
        TM.SettmUseInSelect(Me.ElreVexMemoEdit1, True)
        TM.SettmUseInUpdate(Me.ElreVexMemoEdit1, True)
        '
        'PageImportProc
        '
        Me.PageImportProc.Controls.Add(Me.PanelImportProc)
        Me.PageImportProc.Name = "PageImportProc"
        Me.PageImportProc.Size = New System.Drawing.Size(1207, 888)
        Me.PageImportProc.Text = "Importne procedure"
        TM.SettmBindableProperty(Me.PageImportProc, "")
        TM.SettmColumnName(Me.PageImportProc, "")
        TM.SettmDataFormatString(Me.PageImportProc, "")
        TM.SettmDefaultValue(Me.PageImportProc, "")
        TM.SettmGroupBy(Me.PageImportProc, "")
        TM.SettmHaving(Me.PageImportProc, "")
        TM.SettmNullValue(Me.PageImportProc, "")
        TM.SettmSelectExpression(Me.PageImportProc, "")
        '
        'PanelImportProc
        '
        Me.PanelImportProc.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelImportProc.Controls.Add(Me.Grid)
        Me.PanelImportProc.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelImportProc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelImportProc.Location = New System.Drawing.Point(0, 0)
        Me.PanelImportProc.Name = "PanelImportProc"
        Me.PanelImportProc.Size = New System.Drawing.Size(1207, 888)
        Me.PanelImportProc.TabIndex = 8
        TM.SettmBindableProperty(Me.PanelImportProc, "")
        TM.SettmColumnName(Me.PanelImportProc, "")
        TM.SettmDataFormatString(Me.PanelImportProc, "")
        TM.SettmDefaultValue(Me.PanelImportProc, "")
        TM.SettmGroupBy(Me.PanelImportProc, "")
        TM.SettmHaving(Me.PanelImportProc, "")
        TM.SettmNullValue(Me.PanelImportProc, "")
        TM.SettmSelectExpression(Me.PanelImportProc, "")
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 31)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(1207, 857)
        Me.Grid.TabIndex = 6
        TM.SettmBindableProperty(Me.Grid, "")
        TM.SettmColumnName(Me.Grid, "")
        TM.SettmDataFormatString(Me.Grid, "")
        TM.SettmDefaultValue(Me.Grid, "")
        TM.SettmGroupBy(Me.Grid, "")
        TM.SettmHaving(Me.Grid, "")
        TM.SettmNullValue(Me.Grid, "")
        TM.SettmSelectExpression(Me.Grid, "")
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View, Me.GridView1})
        '
        'View
        '
        Me.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn1, Me.GridColumn2, Me.GridColumn4})
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsBehavior.Editable = False
        Me.View.OptionsBehavior.ReadOnly = True
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsView.ColumnAutoWidth = False
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "id"
        Me.GridColumn3.FieldName = "id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Naziv"
        Me.GridColumn1.FieldName = "name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 233
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Opis"
        Me.GridColumn2.FieldName = "description"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 432
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tip"
        Me.GridColumn4.FieldName = "type"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 84
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.Grid
        Me.GridView1.Name = "GridView1"
        '
        'PageAction
        '
        Me.PageAction.Controls.Add(Me.PanelAction)
        Me.PageAction.Name = "PageAction"
        Me.PageAction.Size = New System.Drawing.Size(1207, 888)
        Me.PageAction.Text = "Radnje"
        TM.SettmBindableProperty(Me.PageAction, "")
        TM.SettmColumnName(Me.PageAction, "")
        TM.SettmDataFormatString(Me.PageAction, "")
        TM.SettmDefaultValue(Me.PageAction, "")
        TM.SettmGroupBy(Me.PageAction, "")
        TM.SettmHaving(Me.PageAction, "")
        TM.SettmNullValue(Me.PageAction, "")
        TM.SettmSelectExpression(Me.PageAction, "")
        '
        'PanelAction
        '
        Me.PanelAction.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAction.Controls.Add(Me.PanelActionBottom)
        Me.PanelAction.Controls.Add(Me.PanelControl1)
        Me.PanelAction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelAction.Location = New System.Drawing.Point(0, 0)
        Me.PanelAction.Name = "PanelAction"
        Me.PanelAction.Size = New System.Drawing.Size(1207, 888)
        Me.PanelAction.TabIndex = 9
        TM.SettmBindableProperty(Me.PanelAction, "")
        TM.SettmColumnName(Me.PanelAction, "")
        TM.SettmDataFormatString(Me.PanelAction, "")
        TM.SettmDefaultValue(Me.PanelAction, "")
        TM.SettmGroupBy(Me.PanelAction, "")
        TM.SettmHaving(Me.PanelAction, "")
        TM.SettmNullValue(Me.PanelAction, "")
        TM.SettmSelectExpression(Me.PanelAction, "")
        '
        'PanelActionBottom
        '
        Me.PanelActionBottom.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelActionBottom.Appearance.Options.UseBackColor = True
        Me.PanelActionBottom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelActionBottom.Controls.Add(Me.gcActions)
        Me.PanelActionBottom.Controls.Add(Me.standAloneBarAction)
        Me.PanelActionBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelActionBottom.Enabled = False
        Me.PanelActionBottom.Location = New System.Drawing.Point(0, 41)
        Me.PanelActionBottom.Name = "PanelActionBottom"
        Me.PanelActionBottom.Size = New System.Drawing.Size(1207, 847)
        Me.PanelActionBottom.TabIndex = 9
        TM.SettmBindableProperty(Me.PanelActionBottom, "")
        TM.SettmColumnName(Me.PanelActionBottom, "")
        TM.SettmDataFormatString(Me.PanelActionBottom, "")
        TM.SettmDefaultValue(Me.PanelActionBottom, "")
        TM.SettmGroupBy(Me.PanelActionBottom, "")
        TM.SettmHaving(Me.PanelActionBottom, "")
        TM.SettmNullValue(Me.PanelActionBottom, "")
        TM.SettmSelectExpression(Me.PanelActionBottom, "")
        '
        'gcActions
        '
        Me.gcActions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcActions.Location = New System.Drawing.Point(0, 31)
        Me.gcActions.MainView = Me.gvActions
        Me.gcActions.Name = "gcActions"
        Me.gcActions.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repActionItemLookUp, Me.repPriorityItemLookUp, Me.repItemBtnActionDelete})
        Me.gcActions.Size = New System.Drawing.Size(1207, 816)
        Me.gcActions.TabIndex = 7
        TM.SettmBindableProperty(Me.gcActions, "")
        TM.SettmColumnName(Me.gcActions, "")
        TM.SettmDataFormatString(Me.gcActions, "")
        TM.SettmDefaultValue(Me.gcActions, "")
        TM.SettmGroupBy(Me.gcActions, "")
        TM.SettmHaving(Me.gcActions, "")
        TM.SettmNullValue(Me.gcActions, "")
        TM.SettmSelectExpression(Me.gcActions, "")
        Me.gcActions.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvActions, Me.GridView3})
        '
        'gvActions
        '
        Me.gvActions.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gvActions.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.gcActionName, Me.gcActionPriority, Me.GridColumn29})
        Me.gvActions.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvActions.GridControl = Me.gcActions
        Me.gvActions.Name = "gvActions"
        Me.gvActions.OptionsCustomization.AllowFilter = False
        Me.gvActions.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvActions.OptionsFilter.AllowFilterEditor = False
        Me.gvActions.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvActions.OptionsFilter.AllowMRUFilterList = False
        Me.gvActions.OptionsView.ColumnAutoWidth = False
        Me.gvActions.OptionsView.EnableAppearanceEvenRow = True
        Me.gvActions.OptionsView.EnableAppearanceOddRow = True
        Me.gvActions.OptionsView.ShowGroupPanel = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "id"
        Me.GridColumn5.FieldName = "id"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'gcActionName
        '
        Me.gcActionName.Caption = "Naziv"
        Me.gcActionName.ColumnEdit = Me.repActionItemLookUp
        Me.gcActionName.FieldName = "action_id"
        Me.gcActionName.Name = "gcActionName"
        Me.gcActionName.Visible = True
        Me.gcActionName.VisibleIndex = 0
        Me.gcActionName.Width = 390
        '
        'repActionItemLookUp
        '
        Me.repActionItemLookUp.AutoHeight = False
        Me.repActionItemLookUp.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repActionItemLookUp.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", 200, "Naziv"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("priority", 50, "Prioritet")})
        Me.repActionItemLookUp.DisplayMember = "name"
        Me.repActionItemLookUp.DropDownRows = 10
        Me.repActionItemLookUp.Name = "repActionItemLookUp"
        Me.repActionItemLookUp.NullText = ""
        Me.repActionItemLookUp.PopupFormMinSize = New System.Drawing.Size(300, 0)
        Me.repActionItemLookUp.ShowFooter = False
        Me.repActionItemLookUp.ValueMember = "id"
        '
        'gcActionPriority
        '
        Me.gcActionPriority.Caption = "Prioritet"
        Me.gcActionPriority.ColumnEdit = Me.repPriorityItemLookUp
        Me.gcActionPriority.FieldName = "priority"
        Me.gcActionPriority.Name = "gcActionPriority"
        Me.gcActionPriority.Visible = True
        Me.gcActionPriority.VisibleIndex = 1
        Me.gcActionPriority.Width = 65
        '
        'repPriorityItemLookUp
        '
        Me.repPriorityItemLookUp.AutoHeight = False
        Me.repPriorityItemLookUp.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repPriorityItemLookUp.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("priority", "Prioritet")})
        Me.repPriorityItemLookUp.DisplayMember = "priority"
        Me.repPriorityItemLookUp.DropDownRows = 3
        Me.repPriorityItemLookUp.MaxLength = 40
        Me.repPriorityItemLookUp.Name = "repPriorityItemLookUp"
        Me.repPriorityItemLookUp.NullText = ""
        Me.repPriorityItemLookUp.PopupSizeable = False
        Me.repPriorityItemLookUp.ShowFooter = False
        Me.repPriorityItemLookUp.ShowHeader = False
        Me.repPriorityItemLookUp.ValueMember = "id"
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Obriši"
        Me.GridColumn29.ColumnEdit = Me.repItemBtnActionDelete
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 2
        '
        'repItemBtnActionDelete
        '
        Me.repItemBtnActionDelete.AutoHeight = False
        Me.repItemBtnActionDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Obriši", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(Nothing, System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.repItemBtnActionDelete.Name = "repItemBtnActionDelete"
        Me.repItemBtnActionDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.gcActions
        Me.GridView3.Name = "GridView3"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.cbSystemActions)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1207, 41)
        Me.PanelControl1.TabIndex = 9
        TM.SettmBindableProperty(Me.PanelControl1, "")
        TM.SettmColumnName(Me.PanelControl1, "")
        TM.SettmDataFormatString(Me.PanelControl1, "")
        TM.SettmDefaultValue(Me.PanelControl1, "")
        TM.SettmGroupBy(Me.PanelControl1, "")
        TM.SettmHaving(Me.PanelControl1, "")
        TM.SettmNullValue(Me.PanelControl1, "")
        TM.SettmSelectExpression(Me.PanelControl1, "")
        '
        'cbSystemActions
        '
        Me.cbSystemActions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbSystemActions.Location = New System.Drawing.Point(9, 11)
        Me.cbSystemActions.Name = "cbSystemActions"
        Me.cbSystemActions.Properties.Caption = "Koriste se sve radnje iz sustava"
        Me.cbSystemActions.Size = New System.Drawing.Size(235, 19)
        Me.cbSystemActions.TabIndex = 51
        TM.SettmBindableProperty(Me.cbSystemActions, "Checked")
        TM.SettmColumnName(Me.cbSystemActions, "use_system_action")
        TM.SettmDataFormatString(Me.cbSystemActions, "")
        TM.SettmDataFormatting(Me.cbSystemActions, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        TM.SettmDefaultValue(Me.cbSystemActions, "1")
        TM.SettmGroupBy(Me.cbSystemActions, "")
        TM.SettmHaving(Me.cbSystemActions, "")
        TM.SettmNullValue(Me.cbSystemActions, "")
        TM.SettmSelectExpression(Me.cbSystemActions, "")
        TM.SettmUseInInsert(Me.cbSystemActions, True)
        TM.SettmUseInSelect(Me.cbSystemActions, True)
        TM.SettmUseInUpdate(Me.cbSystemActions, True)
        '
        'PageStatus
        '
        Me.PageStatus.Controls.Add(Me.PanelStatus)
        Me.PageStatus.Name = "PageStatus"
        Me.PageStatus.Size = New System.Drawing.Size(1207, 888)
        Me.PageStatus.Text = "Statusi"
        TM.SettmBindableProperty(Me.PageStatus, "")
        TM.SettmColumnName(Me.PageStatus, "")
        TM.SettmDataFormatString(Me.PageStatus, "")
        TM.SettmDefaultValue(Me.PageStatus, "")
        TM.SettmGroupBy(Me.PageStatus, "")
        TM.SettmHaving(Me.PageStatus, "")
        TM.SettmNullValue(Me.PageStatus, "")
        TM.SettmSelectExpression(Me.PageStatus, "")
        '
        'PanelStatus
        '
        Me.PanelStatus.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelStatus.Controls.Add(Me.gcStatus)
        Me.PanelStatus.Controls.Add(Me.standAloneBarStatus)
        Me.PanelStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelStatus.Location = New System.Drawing.Point(0, 0)
        Me.PanelStatus.Name = "PanelStatus"
        Me.PanelStatus.Size = New System.Drawing.Size(1207, 888)
        Me.PanelStatus.TabIndex = 9
        TM.SettmBindableProperty(Me.PanelStatus, "")
        TM.SettmColumnName(Me.PanelStatus, "")
        TM.SettmDataFormatString(Me.PanelStatus, "")
        TM.SettmDefaultValue(Me.PanelStatus, "")
        TM.SettmGroupBy(Me.PanelStatus, "")
        TM.SettmHaving(Me.PanelStatus, "")
        TM.SettmNullValue(Me.PanelStatus, "")
        TM.SettmSelectExpression(Me.PanelStatus, "")
        '
        'gcStatus
        '
        Me.gcStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcStatus.Location = New System.Drawing.Point(0, 47)
        Me.gcStatus.MainView = Me.gvStatus
        Me.gcStatus.Name = "gcStatus"
        Me.gcStatus.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repStatusItemLookUp, Me.repTypeItemLookUp, Me.repItemBtnStatusDelete})
        Me.gcStatus.Size = New System.Drawing.Size(1207, 841)
        Me.gcStatus.TabIndex = 7
        TM.SettmBindableProperty(Me.gcStatus, "")
        TM.SettmColumnName(Me.gcStatus, "")
        TM.SettmDataFormatString(Me.gcStatus, "")
        TM.SettmDefaultValue(Me.gcStatus, "")
        TM.SettmGroupBy(Me.gcStatus, "")
        TM.SettmHaving(Me.gcStatus, "")
        TM.SettmNullValue(Me.gcStatus, "")
        TM.SettmSelectExpression(Me.gcStatus, "")
        Me.gcStatus.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStatus, Me.GridView6})
        '
        'gvStatus
        '
        Me.gvStatus.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gvStatus.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn12, Me.gcStatusName, Me.gcStatusType, Me.GridColumn30})
        Me.gvStatus.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvStatus.GridControl = Me.gcStatus
        Me.gvStatus.Name = "gvStatus"
        Me.gvStatus.OptionsCustomization.AllowFilter = False
        Me.gvStatus.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvStatus.OptionsFilter.AllowFilterEditor = False
        Me.gvStatus.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvStatus.OptionsFilter.AllowMRUFilterList = False
        Me.gvStatus.OptionsView.ColumnAutoWidth = False
        Me.gvStatus.OptionsView.EnableAppearanceEvenRow = True
        Me.gvStatus.OptionsView.EnableAppearanceOddRow = True
        Me.gvStatus.OptionsView.ShowGroupPanel = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "id"
        Me.GridColumn12.FieldName = "id"
        Me.GridColumn12.Name = "GridColumn12"
        '
        'gcStatusName
        '
        Me.gcStatusName.Caption = "Naziv"
        Me.gcStatusName.ColumnEdit = Me.repStatusItemLookUp
        Me.gcStatusName.FieldName = "status_id"
        Me.gcStatusName.Name = "gcStatusName"
        Me.gcStatusName.Visible = True
        Me.gcStatusName.VisibleIndex = 0
        Me.gcStatusName.Width = 355
        '
        'repStatusItemLookUp
        '
        Me.repStatusItemLookUp.AutoHeight = False
        Me.repStatusItemLookUp.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repStatusItemLookUp.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", 150, "Naziv"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("status_type", 50, "Tip")})
        Me.repStatusItemLookUp.DisplayMember = "name"
        Me.repStatusItemLookUp.Name = "repStatusItemLookUp"
        Me.repStatusItemLookUp.NullText = ""
        Me.repStatusItemLookUp.PopupSizeable = False
        Me.repStatusItemLookUp.ShowFooter = False
        Me.repStatusItemLookUp.ValueMember = "id"
        '
        'gcStatusType
        '
        Me.gcStatusType.Caption = "Tip statusa"
        Me.gcStatusType.ColumnEdit = Me.repTypeItemLookUp
        Me.gcStatusType.FieldName = "status_type"
        Me.gcStatusType.Name = "gcStatusType"
        Me.gcStatusType.Visible = True
        Me.gcStatusType.VisibleIndex = 1
        Me.gcStatusType.Width = 87
        '
        'repTypeItemLookUp
        '
        Me.repTypeItemLookUp.AutoHeight = False
        Me.repTypeItemLookUp.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repTypeItemLookUp.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Tip")})
        Me.repTypeItemLookUp.DisplayMember = "name"
        Me.repTypeItemLookUp.DropDownRows = 2
        Me.repTypeItemLookUp.MaxLength = 50
        Me.repTypeItemLookUp.Name = "repTypeItemLookUp"
        Me.repTypeItemLookUp.NullText = ""
        Me.repTypeItemLookUp.PopupSizeable = False
        Me.repTypeItemLookUp.ShowFooter = False
        Me.repTypeItemLookUp.ShowHeader = False
        Me.repTypeItemLookUp.ValueMember = "id"
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Obriši"
        Me.GridColumn30.ColumnEdit = Me.repItemBtnStatusDelete
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 2
        '
        'repItemBtnStatusDelete
        '
        Me.repItemBtnStatusDelete.AutoHeight = False
        Me.repItemBtnStatusDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Obriši", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(Nothing, System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.repItemBtnStatusDelete.Name = "repItemBtnStatusDelete"
        Me.repItemBtnStatusDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.gcStatus
        Me.GridView6.Name = "GridView6"
        '
        'PageExtendedFields
        '
        Me.PageExtendedFields.Controls.Add(Me.PanelExtendedFields)
        Me.PageExtendedFields.Name = "PageExtendedFields"
        Me.PageExtendedFields.Size = New System.Drawing.Size(1207, 888)
        Me.PageExtendedFields.Text = "Dodatni podaci"
        TM.SettmBindableProperty(Me.PageExtendedFields, "")
        TM.SettmColumnName(Me.PageExtendedFields, "")
        TM.SettmDataFormatString(Me.PageExtendedFields, "")
        TM.SettmDefaultValue(Me.PageExtendedFields, "")
        TM.SettmGroupBy(Me.PageExtendedFields, "")
        TM.SettmHaving(Me.PageExtendedFields, "")
        TM.SettmNullValue(Me.PageExtendedFields, "")
        TM.SettmSelectExpression(Me.PageExtendedFields, "")
        '
        'PanelExtendedFields
        '
        Me.PanelExtendedFields.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelExtendedFields.Controls.Add(Me.xtraTabControlFields)
        Me.PanelExtendedFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelExtendedFields.Location = New System.Drawing.Point(0, 0)
        Me.PanelExtendedFields.Name = "PanelExtendedFields"
        Me.PanelExtendedFields.Size = New System.Drawing.Size(1207, 888)
        Me.PanelExtendedFields.TabIndex = 2
        TM.SettmBindableProperty(Me.PanelExtendedFields, "")
        TM.SettmColumnName(Me.PanelExtendedFields, "")
        TM.SettmDataFormatString(Me.PanelExtendedFields, "")
        TM.SettmDefaultValue(Me.PanelExtendedFields, "")
        TM.SettmGroupBy(Me.PanelExtendedFields, "")
        TM.SettmHaving(Me.PanelExtendedFields, "")
        TM.SettmNullValue(Me.PanelExtendedFields, "")
        TM.SettmSelectExpression(Me.PanelExtendedFields, "")
        '
        'xtraTabControlFields
        '
        Me.xtraTabControlFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtraTabControlFields.Location = New System.Drawing.Point(0, 0)
        Me.xtraTabControlFields.Name = "xtraTabControlFields"
        Me.xtraTabControlFields.SelectedTabPage = Me.PageTextual
        Me.xtraTabControlFields.Size = New System.Drawing.Size(1207, 888)
        Me.xtraTabControlFields.TabIndex = 1
        Me.xtraTabControlFields.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PageTextual, Me.PageNumeric, Me.PageDate, Me.PageBit})
        TM.SettmBindableProperty(Me.xtraTabControlFields, "")
        TM.SettmColumnName(Me.xtraTabControlFields, "")
        TM.SettmDataFormatString(Me.xtraTabControlFields, "")
        TM.SettmDefaultValue(Me.xtraTabControlFields, "")
        TM.SettmGroupBy(Me.xtraTabControlFields, "")
        TM.SettmHaving(Me.xtraTabControlFields, "")
        TM.SettmNullValue(Me.xtraTabControlFields, "")
        TM.SettmSelectExpression(Me.xtraTabControlFields, "")
        '
        'PageTextual
        '
        Me.PageTextual.Controls.Add(Me.gcTextual)
        Me.PageTextual.Name = "PageTextual"
        Me.PageTextual.Padding = New System.Windows.Forms.Padding(5)
        Me.PageTextual.Size = New System.Drawing.Size(1201, 860)
        Me.PageTextual.Text = "Tekstualna polja"
        TM.SettmBindableProperty(Me.PageTextual, "")
        TM.SettmColumnName(Me.PageTextual, "")
        TM.SettmDataFormatString(Me.PageTextual, "")
        TM.SettmDefaultValue(Me.PageTextual, "")
        TM.SettmGroupBy(Me.PageTextual, "")
        TM.SettmHaving(Me.PageTextual, "")
        TM.SettmNullValue(Me.PageTextual, "")
        TM.SettmSelectExpression(Me.PageTextual, "")
        '
        'gcTextual
        '
        Me.gcTextual.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTextual.Location = New System.Drawing.Point(5, 5)
        Me.gcTextual.MainView = Me.gvTextual
        Me.gcTextual.MenuManager = Me.BM
        Me.gcTextual.Name = "gcTextual"
        Me.gcTextual.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lookupField})
        Me.gcTextual.Size = New System.Drawing.Size(1191, 850)
        Me.gcTextual.TabIndex = 0
        TM.SettmBindableProperty(Me.gcTextual, "")
        TM.SettmColumnName(Me.gcTextual, "")
        TM.SettmDataFormatString(Me.gcTextual, "")
        TM.SettmDefaultValue(Me.gcTextual, "")
        TM.SettmGroupBy(Me.gcTextual, "")
        TM.SettmHaving(Me.gcTextual, "")
        TM.SettmNullValue(Me.gcTextual, "")
        TM.SettmSelectExpression(Me.gcTextual, "")
        Me.gcTextual.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTextual})
        '
        'gvTextual
        '
        Me.gvTextual.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.gcNaziv, Me.gcField, Me.GridColumn25})
        Me.gvTextual.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvTextual.GridControl = Me.gcTextual
        Me.gvTextual.Name = "gvTextual"
        Me.gvTextual.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvTextual.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvTextual.OptionsCustomization.AllowFilter = False
        Me.gvTextual.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvTextual.OptionsFilter.AllowFilterEditor = False
        Me.gvTextual.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvTextual.OptionsView.EnableAppearanceEvenRow = True
        Me.gvTextual.OptionsView.EnableAppearanceOddRow = True
        Me.gvTextual.OptionsView.ShowGroupPanel = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "id"
        Me.GridColumn15.FieldName = "id"
        Me.GridColumn15.Name = "GridColumn15"
        '
        'gcNaziv
        '
        Me.gcNaziv.Caption = "Naziv"
        Me.gcNaziv.FieldName = "caption"
        Me.gcNaziv.Name = "gcNaziv"
        Me.gcNaziv.Visible = True
        Me.gcNaziv.VisibleIndex = 0
        '
        'gcField
        '
        Me.gcField.Caption = "Polje"
        Me.gcField.FieldName = "field"
        Me.gcField.Name = "gcField"
        Me.gcField.OptionsColumn.AllowEdit = False
        Me.gcField.OptionsColumn.ReadOnly = True
        Me.gcField.Visible = True
        Me.gcField.VisibleIndex = 1
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Format"
        Me.GridColumn25.FieldName = "format"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 2
        '
        'lookupField
        '
        Me.lookupField.AutoHeight = False
        Me.lookupField.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupField.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "name")})
        Me.lookupField.DisplayMember = "name"
        Me.lookupField.DropDownRows = 10
        Me.lookupField.Name = "lookupField"
        Me.lookupField.NullText = ""
        Me.lookupField.ShowFooter = False
        Me.lookupField.ShowHeader = False
        Me.lookupField.ValueMember = "name"
        '
        'PageNumeric
        '
        Me.PageNumeric.Controls.Add(Me.gcNumeric)
        Me.PageNumeric.Name = "PageNumeric"
        Me.PageNumeric.Padding = New System.Windows.Forms.Padding(5)
        Me.PageNumeric.Size = New System.Drawing.Size(1201, 860)
        Me.PageNumeric.Text = "Brojčana polja"
        TM.SettmBindableProperty(Me.PageNumeric, "")
        TM.SettmColumnName(Me.PageNumeric, "")
        TM.SettmDataFormatString(Me.PageNumeric, "")
        TM.SettmDefaultValue(Me.PageNumeric, "")
        TM.SettmGroupBy(Me.PageNumeric, "")
        TM.SettmHaving(Me.PageNumeric, "")
        TM.SettmNullValue(Me.PageNumeric, "")
        TM.SettmSelectExpression(Me.PageNumeric, "")
        '
        'gcNumeric
        '
        Me.gcNumeric.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcNumeric.Location = New System.Drawing.Point(5, 5)
        Me.gcNumeric.MainView = Me.gvNumeric
        Me.gcNumeric.MenuManager = Me.BM
        Me.gcNumeric.Name = "gcNumeric"
        Me.gcNumeric.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.gcNumeric.Size = New System.Drawing.Size(1191, 850)
        Me.gcNumeric.TabIndex = 1
        TM.SettmBindableProperty(Me.gcNumeric, "")
        TM.SettmColumnName(Me.gcNumeric, "")
        TM.SettmDataFormatString(Me.gcNumeric, "")
        TM.SettmDefaultValue(Me.gcNumeric, "")
        TM.SettmGroupBy(Me.gcNumeric, "")
        TM.SettmHaving(Me.gcNumeric, "")
        TM.SettmNullValue(Me.gcNumeric, "")
        TM.SettmSelectExpression(Me.gcNumeric, "")
        Me.gcNumeric.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvNumeric})
        '
        'gvNumeric
        '
        Me.gvNumeric.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn26})
        Me.gvNumeric.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvNumeric.GridControl = Me.gcNumeric
        Me.gvNumeric.Name = "gvNumeric"
        Me.gvNumeric.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvNumeric.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvNumeric.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvNumeric.OptionsFilter.AllowFilterEditor = False
        Me.gvNumeric.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvNumeric.OptionsView.EnableAppearanceEvenRow = True
        Me.gvNumeric.OptionsView.EnableAppearanceOddRow = True
        Me.gvNumeric.OptionsView.ShowGroupPanel = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "id"
        Me.GridColumn16.FieldName = "id"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Naziv"
        Me.GridColumn17.FieldName = "caption"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 0
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Polje"
        Me.GridColumn18.FieldName = "field"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.ReadOnly = True
    End Sub

End Class
