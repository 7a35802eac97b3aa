<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContactResult
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Naziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.gridOutcome = New ObdaBex.Workspace.ElreVexGridControl()
        Me.viewOutcome = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NameTextEdit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.pb_delete = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gridOutcome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewOutcome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameTextEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Naziv
        '
        Me.Naziv.EnterMoveNextControl = True
        Me.Naziv.Location = New System.Drawing.Point(191, 26)
        Me.Naziv.Name = "Naziv"
        Me.Naziv.Properties.MaxLength = 100
        Me.Naziv.Size = New System.Drawing.Size(370, 20)
        Me.Naziv.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.Naziv, "EditValue")
        Me.TM.SettmColumnName(Me.Naziv, "name")
        Me.TM.SettmDataFormatString(Me.Naziv, "")
        Me.TM.SettmDefaultValue(Me.Naziv, "")
        Me.TM.SettmGroupBy(Me.Naziv, "")
        Me.TM.SettmHaving(Me.Naziv, "")
        Me.TM.SettmNullValue(Me.Naziv, "")
        Me.TM.SettmSelectExpression(Me.Naziv, "")
        Me.TM.SettmUseInInsert(Me.Naziv, True)
        Me.TM.SettmUseInSelect(Me.Naziv, True)
        Me.TM.SettmUseInUpdate(Me.Naziv, True)
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(78, 29)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 310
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
        'ElreVexCheckEdit1
        '
        Me.ElreVexCheckEdit1.EnterMoveNextControl = True
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(78, 135)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Aktivan"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(218, 19)
        Me.ElreVexCheckEdit1.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit1, "active")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit1, "1")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit1, True)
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
        Me.TM.TableViewName = "contact_result"
        '
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(191, 52)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 4000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(370, 77)
        Me.ElreVexMemoEdit1.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmColumnName(Me.ElreVexMemoEdit1, "description")
        Me.TM.SettmDataFormatString(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexMemoEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexMemoEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexMemoEdit1, True)
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(78, 55)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 314
        Me.ElreVexSpaceLabel2.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.transform_48
        Me.PictureEdit1.Location = New System.Drawing.Point(9, 23)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 313
        Me.TM.SettmBindableProperty(Me.PictureEdit1, "")
        Me.TM.SettmColumnName(Me.PictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit1, "")
        Me.TM.SettmGroupBy(Me.PictureEdit1, "")
        Me.TM.SettmHaving(Me.PictureEdit1, "")
        Me.TM.SettmNullValue(Me.PictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit1, "")
        '
        'LabelGroupStatus
        '
        Me.LabelGroupStatus.Location = New System.Drawing.Point(478, 108)
        Me.LabelGroupStatus.Name = "LabelGroupStatus"
        Me.LabelGroupStatus.Size = New System.Drawing.Size(0, 13)
        Me.LabelGroupStatus.TabIndex = 312
        Me.TM.SettmBindableProperty(Me.LabelGroupStatus, "")
        Me.TM.SettmColumnName(Me.LabelGroupStatus, "")
        Me.TM.SettmDataFormatString(Me.LabelGroupStatus, "")
        Me.TM.SettmDefaultValue(Me.LabelGroupStatus, "")
        Me.TM.SettmGroupBy(Me.LabelGroupStatus, "")
        Me.TM.SettmHaving(Me.LabelGroupStatus, "")
        Me.TM.SettmNullValue(Me.LabelGroupStatus, "")
        Me.TM.SettmSelectExpression(Me.LabelGroupStatus, "")
        Me.LabelGroupStatus.Visible = False
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(514, 395)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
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
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(433, 395)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Spremi"
        Me.TM.SettmBindableProperty(Me.pb_spremi, "")
        Me.TM.SettmColumnName(Me.pb_spremi, "")
        Me.TM.SettmDataFormatString(Me.pb_spremi, "")
        Me.TM.SettmDefaultValue(Me.pb_spremi, "")
        Me.TM.SettmGroupBy(Me.pb_spremi, "")
        Me.TM.SettmHaving(Me.pb_spremi, "")
        Me.TM.SettmNullValue(Me.pb_spremi, "")
        Me.TM.SettmSelectExpression(Me.pb_spremi, "")
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.gridOutcome)
        Me.GroupControl1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 184)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(577, 200)
        Me.GroupControl1.TabIndex = 10
        Me.GroupControl1.Text = "Ishod rezultata"
        Me.TM.SettmBindableProperty(Me.GroupControl1, "")
        Me.TM.SettmColumnName(Me.GroupControl1, "")
        Me.TM.SettmDataFormatString(Me.GroupControl1, "")
        Me.TM.SettmDefaultValue(Me.GroupControl1, "")
        Me.TM.SettmGroupBy(Me.GroupControl1, "")
        Me.TM.SettmHaving(Me.GroupControl1, "")
        Me.TM.SettmNullValue(Me.GroupControl1, "")
        Me.TM.SettmSelectExpression(Me.GroupControl1, "")
        '
        'gridOutcome
        '
        Me.gridOutcome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridOutcome.Location = New System.Drawing.Point(2, 51)
        Me.gridOutcome.MainView = Me.viewOutcome
        Me.gridOutcome.Name = "gridOutcome"
        Me.gridOutcome.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.NameTextEdit})
        Me.gridOutcome.Size = New System.Drawing.Size(573, 147)
        Me.gridOutcome.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.gridOutcome, "")
        Me.TM.SettmColumnName(Me.gridOutcome, "")
        Me.TM.SettmDataFormatString(Me.gridOutcome, "")
        Me.TM.SettmDefaultValue(Me.gridOutcome, "")
        Me.TM.SettmGroupBy(Me.gridOutcome, "")
        Me.TM.SettmHaving(Me.gridOutcome, "")
        Me.TM.SettmNullValue(Me.gridOutcome, "")
        Me.TM.SettmSelectExpression(Me.gridOutcome, "")
        Me.gridOutcome.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewOutcome})
        '
        'viewOutcome
        '
        Me.viewOutcome.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNaziv})
        Me.viewOutcome.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.viewOutcome.GridControl = Me.gridOutcome
        Me.viewOutcome.Name = "viewOutcome"
        Me.viewOutcome.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.viewOutcome.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.viewOutcome.OptionsCustomization.AllowFilter = False
        Me.viewOutcome.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewOutcome.OptionsFilter.AllowFilterEditor = False
        Me.viewOutcome.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewOutcome.OptionsView.EnableAppearanceEvenRow = True
        Me.viewOutcome.OptionsView.EnableAppearanceOddRow = True
        Me.viewOutcome.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.viewOutcome.OptionsView.ShowGroupPanel = False
        '
        'colNaziv
        '
        Me.colNaziv.Caption = "Naziv"
        Me.colNaziv.ColumnEdit = Me.NameTextEdit
        Me.colNaziv.FieldName = "name"
        Me.colNaziv.Name = "colNaziv"
        Me.colNaziv.Visible = True
        Me.colNaziv.VisibleIndex = 0
        '
        'NameTextEdit
        '
        Me.NameTextEdit.AutoHeight = False
        Me.NameTextEdit.MaxLength = 100
        Me.NameTextEdit.Name = "NameTextEdit"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(573, 31)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl1, "")
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.PictureEdit1)
        Me.GroupControl2.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.GroupControl2.Controls.Add(Me.ElreVexCheckEdit1)
        Me.GroupControl2.Controls.Add(Me.Naziv)
        Me.GroupControl2.Controls.Add(Me.ElreVexMemoEdit1)
        Me.GroupControl2.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(577, 166)
        Me.GroupControl2.TabIndex = 315
        Me.GroupControl2.Text = "Rezultat kontakta"
        Me.TM.SettmBindableProperty(Me.GroupControl2, "")
        Me.TM.SettmColumnName(Me.GroupControl2, "")
        Me.TM.SettmDataFormatString(Me.GroupControl2, "")
        Me.TM.SettmDefaultValue(Me.GroupControl2, "")
        Me.TM.SettmGroupBy(Me.GroupControl2, "")
        Me.TM.SettmHaving(Me.GroupControl2, "")
        Me.TM.SettmNullValue(Me.GroupControl2, "")
        Me.TM.SettmSelectExpression(Me.GroupControl2, "")
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(601, 0)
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 430)
        Me.barDockControlBottom.Size = New System.Drawing.Size(601, 0)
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
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 430)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(601, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 430)
        Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
        Me.TM.SettmColumnName(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
        Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
        Me.TM.SettmGroupBy(Me.barDockControlRight, "")
        Me.TM.SettmHaving(Me.barDockControlRight, "")
        Me.TM.SettmNullValue(Me.barDockControlRight, "")
        Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_delete})
        Me.BM.MaxItemId = 1
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 2"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(70, 337)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_delete)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Custom 2"
        '
        'pb_delete
        '
        Me.pb_delete.Caption = "Obriši"
        Me.pb_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.pb_delete.Id = 0
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'frmContactResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ElreVexTransactionManager = Me.TM
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(601, 430)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.LabelGroupStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.DataID = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContactResult"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rezultat kontakta"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.gridOutcome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewOutcome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameTextEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents Naziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelGroupStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gridOutcome As ObdaBex.Workspace.ElreVexGridControl
    Friend WithEvents viewOutcome As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents pb_delete As DevExpress.XtraBars.BarButtonItem
End Class
