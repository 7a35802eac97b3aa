<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportProc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportProc))
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.groupInfo = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.radImportTypes = New DevExpress.XtraEditors.RadioGroup()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnSaveAndContinue = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barBtnAddRow = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.standAloneBar = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.popupmenuProjectNew = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectActivate = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectDeactivate = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectCopy = New DevExpress.XtraBars.BarButtonItem()
        Me.popupmenuProjectDocs = New DevExpress.XtraBars.BarButtonItem()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblTypeWarning = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lookupType = New ObdaBex.Workspace.ElreVexLookUpEdit()
        Me.Description = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtDelimiter = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.lblDelimiter = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCalcEdit1 = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.groupCsv = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcPosition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PozicijaStupcaEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.gcFormat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcPositionStart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcPositionLength = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DuljinaEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.gcImportDefinitionId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcPolje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PoljeEdit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gcIdentificator = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.IdentificatorEdit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gcActive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ActiveCheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.TipPodatkaEdit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GrupaEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.btnDown = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.btnUp = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexPanelControl3 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexLabelControl4 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.groupProcedureOptions = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.radProcedureOptions = New DevExpress.XtraEditors.RadioGroup()
        Me.gcChangeValidation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ChangeValidationCheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.groupInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupInfo.SuspendLayout()
        CType(Me.radImportTypes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDelimiter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupCsv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupCsv.SuspendLayout()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl2.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PozicijaStupcaEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DuljinaEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoljeEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdentificatorEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveCheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipPodatkaEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupaEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl3.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.groupProcedureOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupProcedureOptions.SuspendLayout()
        CType(Me.radProcedureOptions.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangeValidationCheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TM.TableViewName = "Import_definition"
        '
        'groupInfo
        '
        Me.groupInfo.Controls.Add(Me.radImportTypes)
        Me.groupInfo.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.groupInfo.Controls.Add(Me.lblTypeWarning)
        Me.groupInfo.Controls.Add(Me.lookupType)
        Me.groupInfo.Controls.Add(Me.Description)
        Me.groupInfo.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.groupInfo.Controls.Add(Me.txtName)
        Me.groupInfo.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.groupInfo.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.TM.SettmBindableProperty(Me.groupInfo, "")
        Me.TM.SettmColumnName(Me.groupInfo, "")
        Me.TM.SettmDataFormatString(Me.groupInfo, "")
        Me.TM.SettmDefaultValue(Me.groupInfo, "")
        Me.TM.SettmGroupBy(Me.groupInfo, "")
        Me.TM.SettmHaving(Me.groupInfo, "")
        Me.TM.SettmNullValue(Me.groupInfo, "")
        Me.TM.SettmSelectExpression(Me.groupInfo, "")
        Me.groupInfo.Location = New System.Drawing.Point(5, 104)
        Me.groupInfo.Name = "groupInfo"
        Me.groupInfo.Size = New System.Drawing.Size(486, 261)
        Me.groupInfo.TabIndex = 301
        Me.groupInfo.Text = "Osnovi podaci"
        '
        'radImportTypes
        '
        Me.radImportTypes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.radImportTypes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.radImportTypes.EditValue = "predmeti"
        Me.radImportTypes.EnterMoveNextControl = True
        Me.radImportTypes.Location = New System.Drawing.Point(138, 164)
        Me.radImportTypes.MenuManager = Me.BM
        Me.radImportTypes.Name = "radImportTypes"
        Me.radImportTypes.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radImportTypes.Properties.Appearance.Options.UseBackColor = True
        Me.radImportTypes.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radImportTypes.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("predmeti", "Import predmeta"), New DevExpress.XtraEditors.Controls.RadioGroupItem("dug", "Import stanja duga"), New DevExpress.XtraEditors.Controls.RadioGroupItem("uplate", "Import uplata"), New DevExpress.XtraEditors.Controls.RadioGroupItem("kontakti", "Import kontakt podataka")})
        Me.radImportTypes.Size = New System.Drawing.Size(330, 89)
        Me.radImportTypes.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.radImportTypes, "EditValue")
        Me.TM.SettmColumnName(Me.radImportTypes, "import_type")
        Me.TM.SettmDataFormatString(Me.radImportTypes, "")
        Me.TM.SettmDefaultValue(Me.radImportTypes, "")
        Me.TM.SettmGroupBy(Me.radImportTypes, "")
        Me.TM.SettmHaving(Me.radImportTypes, "")
        Me.TM.SettmNullValue(Me.radImportTypes, "")
        Me.TM.SettmSelectExpression(Me.radImportTypes, "")
        Me.TM.SettmUseInInsert(Me.radImportTypes, True)
        Me.TM.SettmUseInSelect(Me.radImportTypes, True)
        Me.TM.SettmUseInUpdate(Me.radImportTypes, True)
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar1})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.standAloneBar)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.popupmenuProjectNew, Me.popupmenuProjectEdit, Me.popupmenuProjectPrint, Me.popupmenuProjectActivate, Me.popupmenuProjectDeactivate, Me.popupmenuProjectCopy, Me.popupmenuProjectDocs, Me.barBtnClose, Me.barBtnAddRow, Me.barBtnDelete, Me.barBtnSave, Me.barBtnSaveAndContinue})
        Me.BM.MaxItemId = 20
        '
        'Bar2
        '
        Me.Bar2.BarName = "Tools"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(56, 136)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnClose, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnSave, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnSaveAndContinue)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableClose = True
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Tools"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 13
        Me.barBtnClose.Name = "barBtnClose"
        '
        'barBtnSave
        '
        Me.barBtnSave.Caption = "Spremi"
        Me.barBtnSave.Glyph = My.Resources.Resources.save_32
        Me.barBtnSave.Id = 18
        Me.barBtnSave.Name = "barBtnSave"
        '
        'barBtnSaveAndContinue
        '
        Me.barBtnSaveAndContinue.Caption = "Spremi i nastavi"
        Me.barBtnSaveAndContinue.Glyph = My.Resources.Resources.save_32
        Me.barBtnSaveAndContinue.Id = 19
        Me.barBtnSaveAndContinue.Name = "barBtnSaveAndContinue"
        Me.barBtnSaveAndContinue.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnAddRow, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barBtnDelete, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.standAloneBar
        Me.Bar1.Text = "Custom 3"
        '
        'barBtnAddRow
        '
        Me.barBtnAddRow.Caption = "Dodaj red"
        Me.barBtnAddRow.Glyph = My.Resources.Resources.row_add_16
        Me.barBtnAddRow.Id = 16
        Me.barBtnAddRow.Name = "barBtnAddRow"
        '
        'barBtnDelete
        '
        Me.barBtnDelete.Caption = "Obriši"
        Me.barBtnDelete.Glyph = My.Resources.Resources.context_delete_16
        Me.barBtnDelete.Id = 17
        Me.barBtnDelete.Name = "barBtnDelete"
        '
        'standAloneBar
        '
        Me.standAloneBar.CausesValidation = False
        Me.standAloneBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.standAloneBar.Location = New System.Drawing.Point(0, 0)
        Me.standAloneBar.Name = "standAloneBar"
        Me.standAloneBar.Size = New System.Drawing.Size(1164, 30)
        Me.standAloneBar.Text = "StandaloneBarDockControl1"
        Me.TM.SettmBindableProperty(Me.standAloneBar, "")
        Me.TM.SettmColumnName(Me.standAloneBar, "")
        Me.TM.SettmDataFormatString(Me.standAloneBar, "")
        Me.TM.SettmDefaultValue(Me.standAloneBar, "")
        Me.TM.SettmGroupBy(Me.standAloneBar, "")
        Me.TM.SettmHaving(Me.standAloneBar, "")
        Me.TM.SettmNullValue(Me.standAloneBar, "")
        Me.TM.SettmSelectExpression(Me.standAloneBar, "")
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1185, 47)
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 800)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1185, 0)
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
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 753)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(1185, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 753)
        Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
        Me.TM.SettmColumnName(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
        Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
        Me.TM.SettmGroupBy(Me.barDockControlRight, "")
        Me.TM.SettmHaving(Me.barDockControlRight, "")
        Me.TM.SettmNullValue(Me.barDockControlRight, "")
        Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
        '
        'popupmenuProjectNew
        '
        Me.popupmenuProjectNew.Caption = "Novi projekt"
        Me.popupmenuProjectNew.Glyph = My.Resources.Resources.project_add_16
        Me.popupmenuProjectNew.Id = 4
        Me.popupmenuProjectNew.Name = "popupmenuProjectNew"
        '
        'popupmenuProjectEdit
        '
        Me.popupmenuProjectEdit.Caption = "Ažuriraj projekt"
        Me.popupmenuProjectEdit.Glyph = My.Resources.Resources.project_open_16
        Me.popupmenuProjectEdit.Id = 5
        Me.popupmenuProjectEdit.Name = "popupmenuProjectEdit"
        '
        'popupmenuProjectPrint
        '
        Me.popupmenuProjectPrint.Caption = "Ispis"
        Me.popupmenuProjectPrint.Glyph = My.Resources.Resources.printer_16
        Me.popupmenuProjectPrint.Id = 6
        Me.popupmenuProjectPrint.Name = "popupmenuProjectPrint"
        '
        'popupmenuProjectActivate
        '
        Me.popupmenuProjectActivate.Caption = "Aktiviraj projekt"
        Me.popupmenuProjectActivate.Glyph = My.Resources.Resources.bullet_green_16
        Me.popupmenuProjectActivate.Id = 7
        Me.popupmenuProjectActivate.Name = "popupmenuProjectActivate"
        '
        'popupmenuProjectDeactivate
        '
        Me.popupmenuProjectDeactivate.Caption = "Deaktiviraj projekt"
        Me.popupmenuProjectDeactivate.Glyph = My.Resources.Resources.bullet_red_16
        Me.popupmenuProjectDeactivate.Id = 8
        Me.popupmenuProjectDeactivate.Name = "popupmenuProjectDeactivate"
        '
        'popupmenuProjectCopy
        '
        Me.popupmenuProjectCopy.Caption = "Kopiraj projekt"
        Me.popupmenuProjectCopy.Glyph = My.Resources.Resources.copy_16
        Me.popupmenuProjectCopy.Id = 9
        Me.popupmenuProjectCopy.Name = "popupmenuProjectCopy"
        '
        'popupmenuProjectDocs
        '
        Me.popupmenuProjectDocs.Caption = "Dokumenti"
        Me.popupmenuProjectDocs.Glyph = My.Resources.Resources.file_16
        Me.popupmenuProjectDocs.Id = 12
        Me.popupmenuProjectDocs.Name = "popupmenuProjectDocs"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(8, 164)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 255
        Me.ElreVexSpaceLabel1.Text = "Tip importa"
        '
        'lblTypeWarning
        '
        Me.lblTypeWarning.Appearance.ForeColor = System.Drawing.Color.Red
        Me.TM.SettmBindableProperty(Me.lblTypeWarning, "")
        Me.TM.SettmColumnName(Me.lblTypeWarning, "")
        Me.TM.SettmDataFormatString(Me.lblTypeWarning, "")
        Me.TM.SettmDefaultValue(Me.lblTypeWarning, "")
        Me.TM.SettmGroupBy(Me.lblTypeWarning, "")
        Me.TM.SettmHaving(Me.lblTypeWarning, "")
        Me.TM.SettmNullValue(Me.lblTypeWarning, "")
        Me.TM.SettmSelectExpression(Me.lblTypeWarning, "")
        Me.lblTypeWarning.Location = New System.Drawing.Point(397, 134)
        Me.lblTypeWarning.Name = "lblTypeWarning"
        Me.lblTypeWarning.Size = New System.Drawing.Size(71, 13)
        Me.lblTypeWarning.TabIndex = 253
        Me.lblTypeWarning.Text = "(Odaberite tip)"
        '
        'lookupType
        '
        Me.lookupType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TM.SettmBindableProperty(Me.lookupType, "EditValue")
        Me.TM.SettmColumnName(Me.lookupType, "file_type")
        Me.TM.SettmDataFormatString(Me.lookupType, "")
        Me.TM.SettmDefaultValue(Me.lookupType, "")
        Me.TM.SettmGroupBy(Me.lookupType, "")
        Me.TM.SettmHaving(Me.lookupType, "")
        Me.TM.SettmNullValue(Me.lookupType, "")
        Me.TM.SettmSelectExpression(Me.lookupType, "")
        Me.TM.SettmUseInInsert(Me.lookupType, True)
        Me.TM.SettmUseInSelect(Me.lookupType, True)
        Me.TM.SettmUseInUpdate(Me.lookupType, True)
        Me.lookupType.Location = New System.Drawing.Point(138, 131)
        Me.lookupType.Name = "lookupType"
        Me.lookupType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupType.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("file_type", "file_type", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "name")})
        Me.lookupType.Properties.DisplayMember = "name"
        Me.lookupType.Properties.DropDownRows = 3
        Me.lookupType.Properties.NullText = ""
        Me.lookupType.Properties.PopupSizeable = False
        Me.lookupType.Properties.ShowFooter = False
        Me.lookupType.Properties.ShowHeader = False
        Me.lookupType.Properties.ValueMember = "file_type"
        Me.lookupType.Size = New System.Drawing.Size(241, 20)
        Me.lookupType.TabIndex = 4
        '
        'Description
        '
        Me.TM.SettmBindableProperty(Me.Description, "EditValue")
        Me.TM.SettmColumnName(Me.Description, "description")
        Me.TM.SettmDataFormatString(Me.Description, "")
        Me.TM.SettmDefaultValue(Me.Description, "")
        Me.TM.SettmGroupBy(Me.Description, "")
        Me.TM.SettmHaving(Me.Description, "")
        Me.TM.SettmNullValue(Me.Description, "")
        Me.TM.SettmSelectExpression(Me.Description, "")
        Me.TM.SettmUseInInsert(Me.Description, True)
        Me.TM.SettmUseInSelect(Me.Description, True)
        Me.TM.SettmUseInUpdate(Me.Description, True)
        Me.Description.Location = New System.Drawing.Point(138, 52)
        Me.Description.Name = "Description"
        Me.Description.Properties.MaxLength = 4000
        Me.Description.Size = New System.Drawing.Size(330, 73)
        Me.Description.TabIndex = 3
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(8, 32)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 0
        Me.ElreVexSpaceLabel4.Text = "Naziv"
        '
        'txtName
        '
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
        Me.txtName.Location = New System.Drawing.Point(138, 27)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 500
        Me.txtName.Size = New System.Drawing.Size(330, 20)
        Me.txtName.TabIndex = 2
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(8, 134)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 252
        Me.ElreVexSpaceLabel6.Text = "Tip datoteke"
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(8, 54)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 0
        Me.ElreVexSpaceLabel5.Text = "Opis"
        '
        'txtDelimiter
        '
        Me.TM.SettmBindableProperty(Me.txtDelimiter, "EditValue")
        Me.TM.SettmColumnName(Me.txtDelimiter, "delimiter")
        Me.TM.SettmDataFormatString(Me.txtDelimiter, "")
        Me.TM.SettmDefaultValue(Me.txtDelimiter, "")
        Me.TM.SettmGroupBy(Me.txtDelimiter, "")
        Me.TM.SettmHaving(Me.txtDelimiter, "")
        Me.TM.SettmNullValue(Me.txtDelimiter, "")
        Me.TM.SettmSelectExpression(Me.txtDelimiter, "")
        Me.TM.SettmUseInInsert(Me.txtDelimiter, True)
        Me.TM.SettmUseInSelect(Me.txtDelimiter, True)
        Me.TM.SettmUseInUpdate(Me.txtDelimiter, True)
        Me.txtDelimiter.Location = New System.Drawing.Point(135, 16)
        Me.txtDelimiter.Name = "txtDelimiter"
        Me.txtDelimiter.Properties.MaxLength = 1
        Me.txtDelimiter.Size = New System.Drawing.Size(58, 20)
        Me.txtDelimiter.TabIndex = 6
        Me.txtDelimiter.Visible = False
        '
        'lblDelimiter
        '
        Me.lblDelimiter.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TM.SettmBindableProperty(Me.lblDelimiter, "")
        Me.TM.SettmColumnName(Me.lblDelimiter, "")
        Me.TM.SettmDataFormatString(Me.lblDelimiter, "")
        Me.TM.SettmDefaultValue(Me.lblDelimiter, "")
        Me.TM.SettmGroupBy(Me.lblDelimiter, "")
        Me.TM.SettmHaving(Me.lblDelimiter, "")
        Me.TM.SettmNullValue(Me.lblDelimiter, "")
        Me.TM.SettmSelectExpression(Me.lblDelimiter, "")
        Me.lblDelimiter.FillEmptySpace = True
        Me.lblDelimiter.Location = New System.Drawing.Point(5, 19)
        Me.lblDelimiter.Name = "lblDelimiter"
        Me.lblDelimiter.Size = New System.Drawing.Size(125, 13)
        Me.lblDelimiter.TabIndex = 253
        Me.lblDelimiter.Text = "Delimiter"
        Me.lblDelimiter.Visible = False
        '
        'ElreVexCalcEdit1
        '
        Me.TM.SettmBindableProperty(Me.ElreVexCalcEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexCalcEdit1, "header_rows")
        Me.TM.SettmDataFormatString(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCalcEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCalcEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCalcEdit1, True)
        Me.ElreVexCalcEdit1.Location = New System.Drawing.Point(135, 42)
        Me.ElreVexCalcEdit1.Name = "ElreVexCalcEdit1"
        Me.ElreVexCalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatString = "d0"
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatString = "d0"
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ElreVexCalcEdit1.Properties.Mask.EditMask = "d0"
        Me.ElreVexCalcEdit1.Properties.Precision = 0
        Me.ElreVexCalcEdit1.Size = New System.Drawing.Size(58, 20)
        Me.ElreVexCalcEdit1.TabIndex = 7
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(5, 45)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(125, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 0
        Me.ElreVexSpaceLabel8.Text = "Broj redaka zaglavlja"
        '
        'groupCsv
        '
        Me.groupCsv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupCsv.Controls.Add(Me.ElreVexPanelControl2)
        Me.groupCsv.Controls.Add(Me.btnDown)
        Me.groupCsv.Controls.Add(Me.btnUp)
        Me.groupCsv.Controls.Add(Me.ElreVexPanelControl3)
        Me.TM.SettmBindableProperty(Me.groupCsv, "")
        Me.TM.SettmColumnName(Me.groupCsv, "")
        Me.TM.SettmDataFormatString(Me.groupCsv, "")
        Me.TM.SettmDefaultValue(Me.groupCsv, "")
        Me.TM.SettmGroupBy(Me.groupCsv, "")
        Me.TM.SettmHaving(Me.groupCsv, "")
        Me.TM.SettmNullValue(Me.groupCsv, "")
        Me.TM.SettmSelectExpression(Me.groupCsv, "")
        Me.groupCsv.Location = New System.Drawing.Point(5, 371)
        Me.groupCsv.Name = "groupCsv"
        Me.groupCsv.Size = New System.Drawing.Size(1168, 420)
        Me.groupCsv.TabIndex = 302
        Me.groupCsv.Text = "Definiranje polja"
        Me.groupCsv.Visible = False
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ElreVexPanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl2.Controls.Add(Me.Grid)
        Me.ElreVexPanelControl2.Controls.Add(Me.standAloneBar)
        Me.TM.SettmBindableProperty(Me.ElreVexPanelControl2, "")
        Me.TM.SettmColumnName(Me.ElreVexPanelControl2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPanelControl2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexPanelControl2, "")
        Me.TM.SettmGroupBy(Me.ElreVexPanelControl2, "")
        Me.TM.SettmHaving(Me.ElreVexPanelControl2, "")
        Me.TM.SettmNullValue(Me.ElreVexPanelControl2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPanelControl2, "")
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(2, 99)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(1164, 282)
        Me.ElreVexPanelControl2.TabIndex = 255
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 30)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.PozicijaStupcaEdit, Me.TipPodatkaEdit, Me.DuljinaEdit, Me.PoljeEdit, Me.GrupaEdit, Me.IdentificatorEdit, Me.ActiveCheckEdit, Me.ChangeValidationCheckEdit})
        Me.TM.SettmBindableProperty(Me.Grid, "")
        Me.TM.SettmColumnName(Me.Grid, "")
        Me.TM.SettmDataFormatString(Me.Grid, "")
        Me.TM.SettmDefaultValue(Me.Grid, "")
        Me.TM.SettmGroupBy(Me.Grid, "")
        Me.TM.SettmHaving(Me.Grid, "")
        Me.TM.SettmNullValue(Me.Grid, "")
        Me.TM.SettmSelectExpression(Me.Grid, "")
        Me.Grid.Size = New System.Drawing.Size(1164, 252)
        Me.Grid.TabIndex = 100
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.gcPosition, Me.gcFormat, Me.gcPositionStart, Me.gcPositionLength, Me.gcImportDefinitionId, Me.gcPolje, Me.gcIdentificator, Me.gcActive, Me.gcChangeValidation})
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.View.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsView.ColumnAutoWidth = False
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowGroupPanel = False
        Me.View.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.gcPosition, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "id"
        Me.GridColumn1.FieldName = "id"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'gcPosition
        '
        Me.gcPosition.Caption = "Stupac"
        Me.gcPosition.ColumnEdit = Me.PozicijaStupcaEdit
        Me.gcPosition.FieldName = "column_position"
        Me.gcPosition.Name = "gcPosition"
        Me.gcPosition.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.gcPosition.Visible = True
        Me.gcPosition.VisibleIndex = 0
        Me.gcPosition.Width = 70
        '
        'PozicijaStupcaEdit
        '
        Me.PozicijaStupcaEdit.AutoHeight = False
        Me.PozicijaStupcaEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PozicijaStupcaEdit.DisplayFormat.FormatString = "d0"
        Me.PozicijaStupcaEdit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PozicijaStupcaEdit.EditFormat.FormatString = "d0"
        Me.PozicijaStupcaEdit.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PozicijaStupcaEdit.Mask.EditMask = "d0"
        Me.PozicijaStupcaEdit.Name = "PozicijaStupcaEdit"
        Me.PozicijaStupcaEdit.Precision = 0
        Me.PozicijaStupcaEdit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'gcFormat
        '
        Me.gcFormat.Caption = "Format"
        Me.gcFormat.FieldName = "format"
        Me.gcFormat.Name = "gcFormat"
        Me.gcFormat.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.gcFormat.Visible = True
        Me.gcFormat.VisibleIndex = 1
        '
        'gcPositionStart
        '
        Me.gcPositionStart.Caption = "Početna pozicija"
        Me.gcPositionStart.FieldName = "position_start"
        Me.gcPositionStart.Name = "gcPositionStart"
        Me.gcPositionStart.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.gcPositionStart.Width = 91
        '
        'gcPositionLength
        '
        Me.gcPositionLength.Caption = "Duljina"
        Me.gcPositionLength.ColumnEdit = Me.DuljinaEdit
        Me.gcPositionLength.FieldName = "position_length"
        Me.gcPositionLength.Name = "gcPositionLength"
        Me.gcPositionLength.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'DuljinaEdit
        '
        Me.DuljinaEdit.AutoHeight = False
        Me.DuljinaEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DuljinaEdit.DisplayFormat.FormatString = "d0"
        Me.DuljinaEdit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.DuljinaEdit.EditFormat.FormatString = "d0"
        Me.DuljinaEdit.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.DuljinaEdit.Name = "DuljinaEdit"
        Me.DuljinaEdit.Precision = 0
        Me.DuljinaEdit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'gcImportDefinitionId
        '
        Me.gcImportDefinitionId.Caption = "ImportDefinitionId"
        Me.gcImportDefinitionId.FieldName = "import_definition_id"
        Me.gcImportDefinitionId.Name = "gcImportDefinitionId"
        Me.gcImportDefinitionId.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'gcPolje
        '
        Me.gcPolje.Caption = "Polje"
        Me.gcPolje.ColumnEdit = Me.PoljeEdit
        Me.gcPolje.FieldName = "field"
        Me.gcPolje.Name = "gcPolje"
        Me.gcPolje.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.gcPolje.Visible = True
        Me.gcPolje.VisibleIndex = 2
        Me.gcPolje.Width = 105
        '
        'PoljeEdit
        '
        Me.PoljeEdit.AutoHeight = False
        Me.PoljeEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PoljeEdit.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("field", "Name10", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("caption", "Naziv")})
        Me.PoljeEdit.DisplayMember = "caption"
        Me.PoljeEdit.Name = "PoljeEdit"
        Me.PoljeEdit.NullText = ""
        Me.PoljeEdit.PopupFormMinSize = New System.Drawing.Size(200, 300)
        Me.PoljeEdit.ShowFooter = False
        Me.PoljeEdit.ShowHeader = False
        Me.PoljeEdit.ThrowExceptionOnInvalidLookUpEditValueType = True
        Me.PoljeEdit.ValueMember = "field"
        '
        'gcIdentificator
        '
        Me.gcIdentificator.Caption = "Identifikator"
        Me.gcIdentificator.ColumnEdit = Me.IdentificatorEdit
        Me.gcIdentificator.FieldName = "identificator"
        Me.gcIdentificator.Name = "gcIdentificator"
        Me.gcIdentificator.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.gcIdentificator.Visible = True
        Me.gcIdentificator.VisibleIndex = 3
        '
        'IdentificatorEdit
        '
        Me.IdentificatorEdit.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.IdentificatorEdit.AutoHeight = False
        Me.IdentificatorEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdentificatorEdit.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "ID", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Name")})
        Me.IdentificatorEdit.DisplayMember = "name"
        Me.IdentificatorEdit.DropDownRows = 2
        Me.IdentificatorEdit.Name = "IdentificatorEdit"
        Me.IdentificatorEdit.NullText = ""
        Me.IdentificatorEdit.PopupFormMinSize = New System.Drawing.Size(50, 50)
        Me.IdentificatorEdit.PopupWidth = 80
        Me.IdentificatorEdit.ShowFooter = False
        Me.IdentificatorEdit.ShowHeader = False
        Me.IdentificatorEdit.ThrowExceptionOnInvalidLookUpEditValueType = True
        Me.IdentificatorEdit.ValueMember = "id"
        '
        'gcActive
        '
        Me.gcActive.Caption = "Aktivan"
        Me.gcActive.ColumnEdit = Me.ActiveCheckEdit
        Me.gcActive.FieldName = "active"
        Me.gcActive.Name = "gcActive"
        Me.gcActive.Visible = True
        Me.gcActive.VisibleIndex = 4
        '
        'ActiveCheckEdit
        '
        Me.ActiveCheckEdit.AutoHeight = False
        Me.ActiveCheckEdit.Name = "ActiveCheckEdit"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'TipPodatkaEdit
        '
        Me.TipPodatkaEdit.AutoHeight = False
        Me.TipPodatkaEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TipPodatkaEdit.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Name1")})
        Me.TipPodatkaEdit.DisplayMember = "name"
        Me.TipPodatkaEdit.DropDownRows = 4
        Me.TipPodatkaEdit.Name = "TipPodatkaEdit"
        Me.TipPodatkaEdit.NullText = ""
        Me.TipPodatkaEdit.PopupFormMinSize = New System.Drawing.Size(20, 0)
        Me.TipPodatkaEdit.PopupWidth = 80
        Me.TipPodatkaEdit.ShowFooter = False
        Me.TipPodatkaEdit.ShowHeader = False
        Me.TipPodatkaEdit.ValueMember = "id"
        '
        'GrupaEdit
        '
        Me.GrupaEdit.AutoHeight = False
        Me.GrupaEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GrupaEdit.DisplayFormat.FormatString = "d0"
        Me.GrupaEdit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GrupaEdit.EditFormat.FormatString = "d0"
        Me.GrupaEdit.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GrupaEdit.Mask.EditMask = "d0"
        Me.GrupaEdit.Name = "GrupaEdit"
        Me.GrupaEdit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'btnDown
        '
        Me.btnDown.AllowFocus = False
        Me.btnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDown.Image = My.Resources.Resources.sort_down_green_24
        Me.btnDown.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.TM.SettmBindableProperty(Me.btnDown, "")
        Me.TM.SettmColumnName(Me.btnDown, "")
        Me.TM.SettmDataFormatString(Me.btnDown, "")
        Me.TM.SettmDefaultValue(Me.btnDown, "")
        Me.TM.SettmGroupBy(Me.btnDown, "")
        Me.TM.SettmHaving(Me.btnDown, "")
        Me.TM.SettmNullValue(Me.btnDown, "")
        Me.TM.SettmSelectExpression(Me.btnDown, "")
        Me.btnDown.Location = New System.Drawing.Point(42, 388)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(30, 27)
        Me.btnDown.TabIndex = 11
        Me.btnDown.ToolTip = "Pomakni dolje"
        '
        'btnUp
        '
        Me.btnUp.AllowFocus = False
        Me.btnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUp.Image = My.Resources.Resources.sort_up_green_24
        Me.btnUp.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.TM.SettmBindableProperty(Me.btnUp, "")
        Me.TM.SettmColumnName(Me.btnUp, "")
        Me.TM.SettmDataFormatString(Me.btnUp, "")
        Me.TM.SettmDefaultValue(Me.btnUp, "")
        Me.TM.SettmGroupBy(Me.btnUp, "")
        Me.TM.SettmHaving(Me.btnUp, "")
        Me.TM.SettmNullValue(Me.btnUp, "")
        Me.TM.SettmSelectExpression(Me.btnUp, "")
        Me.btnUp.Location = New System.Drawing.Point(6, 388)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(30, 27)
        Me.btnUp.TabIndex = 10
        Me.btnUp.ToolTip = "Pomakni gore"
        '
        'ElreVexPanelControl3
        '
        Me.ElreVexPanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl3.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexPanelControl3.Controls.Add(Me.ElreVexCalcEdit1)
        Me.ElreVexPanelControl3.Controls.Add(Me.lblDelimiter)
        Me.ElreVexPanelControl3.Controls.Add(Me.txtDelimiter)
        Me.TM.SettmBindableProperty(Me.ElreVexPanelControl3, "")
        Me.TM.SettmColumnName(Me.ElreVexPanelControl3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPanelControl3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexPanelControl3, "")
        Me.TM.SettmGroupBy(Me.ElreVexPanelControl3, "")
        Me.TM.SettmHaving(Me.ElreVexPanelControl3, "")
        Me.TM.SettmNullValue(Me.ElreVexPanelControl3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPanelControl3, "")
        Me.ElreVexPanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl3.Location = New System.Drawing.Point(2, 20)
        Me.ElreVexPanelControl3.Name = "ElreVexPanelControl3"
        Me.ElreVexPanelControl3.Size = New System.Drawing.Size(1164, 79)
        Me.ElreVexPanelControl3.TabIndex = 256
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexLabelControl4)
        Me.TM.SettmBindableProperty(Me.ElreVexPanelControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexPanelControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPanelControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexPanelControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexPanelControl1, "")
        Me.TM.SettmHaving(Me.ElreVexPanelControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexPanelControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPanelControl1, "")
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1185, 46)
        Me.ElreVexPanelControl1.TabIndex = 308
        '
        'ElreVexLabelControl4
        '
        Me.ElreVexLabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl4, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl4, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl4, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl4, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl4, "")
        Me.ElreVexLabelControl4.Location = New System.Drawing.Point(7, 6)
        Me.ElreVexLabelControl4.Name = "ElreVexLabelControl4"
        Me.ElreVexLabelControl4.Size = New System.Drawing.Size(239, 33)
        Me.ElreVexLabelControl4.TabIndex = 209
        Me.ElreVexLabelControl4.Text = "Importna procedura"
        '
        'groupProcedureOptions
        '
        Me.groupProcedureOptions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupProcedureOptions.Controls.Add(Me.radProcedureOptions)
        Me.TM.SettmBindableProperty(Me.groupProcedureOptions, "")
        Me.TM.SettmColumnName(Me.groupProcedureOptions, "")
        Me.TM.SettmDataFormatString(Me.groupProcedureOptions, "")
        Me.TM.SettmDefaultValue(Me.groupProcedureOptions, "")
        Me.TM.SettmGroupBy(Me.groupProcedureOptions, "")
        Me.TM.SettmHaving(Me.groupProcedureOptions, "")
        Me.TM.SettmNullValue(Me.groupProcedureOptions, "")
        Me.TM.SettmSelectExpression(Me.groupProcedureOptions, "")
        Me.groupProcedureOptions.Location = New System.Drawing.Point(497, 104)
        Me.groupProcedureOptions.Name = "groupProcedureOptions"
        Me.groupProcedureOptions.Size = New System.Drawing.Size(676, 261)
        Me.groupProcedureOptions.TabIndex = 313
        Me.groupProcedureOptions.Text = "Opcije stanja duga"
        Me.groupProcedureOptions.Visible = False
        '
        'radProcedureOptions
        '
        Me.radProcedureOptions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TM.SettmBindableProperty(Me.radProcedureOptions, "EditValue")
        Me.TM.SettmColumnName(Me.radProcedureOptions, "import_type_option")
        Me.TM.SettmDataFormatString(Me.radProcedureOptions, "")
        Me.TM.SettmDefaultValue(Me.radProcedureOptions, "")
        Me.TM.SettmGroupBy(Me.radProcedureOptions, "")
        Me.TM.SettmHaving(Me.radProcedureOptions, "")
        Me.TM.SettmNullValue(Me.radProcedureOptions, "")
        Me.TM.SettmSelectExpression(Me.radProcedureOptions, "")
        Me.TM.SettmUseInInsert(Me.radProcedureOptions, True)
        Me.TM.SettmUseInSelect(Me.radProcedureOptions, True)
        Me.TM.SettmUseInUpdate(Me.radProcedureOptions, True)
        Me.radProcedureOptions.EditValue = "iznos_jed"
        Me.radProcedureOptions.Location = New System.Drawing.Point(0, 23)
        Me.radProcedureOptions.MenuManager = Me.BM
        Me.radProcedureOptions.Name = "radProcedureOptions"
        Me.radProcedureOptions.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radProcedureOptions.Properties.Appearance.Options.UseBackColor = True
        Me.radProcedureOptions.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radProcedureOptions.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("iznos_jed", "Importirani iznos je jedinstven"), New DevExpress.XtraEditors.Controls.RadioGroupItem("iznos_nad", "Importirani iznos se nadodaje na dug")})
        Me.radProcedureOptions.Size = New System.Drawing.Size(335, 44)
        Me.radProcedureOptions.TabIndex = 0
        '
        'gcChangeValidation
        '
        Me.gcChangeValidation.Caption = "Validacija"
        Me.gcChangeValidation.ColumnEdit = Me.ChangeValidationCheckEdit
        Me.gcChangeValidation.FieldName = "change_validation"
        Me.gcChangeValidation.Name = "gcChangeValidation"
        Me.gcChangeValidation.Visible = True
        Me.gcChangeValidation.VisibleIndex = 5
        '
        'ChangeValidationCheckEdit
        '
        Me.ChangeValidationCheckEdit.AutoHeight = False
        Me.ChangeValidationCheckEdit.Name = "ChangeValidationCheckEdit"
        '
        'frmImportProc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ElreVexTransactionManager = Me.TM
        Me.ClientSize = New System.Drawing.Size(1185, 800)
        Me.Controls.Add(Me.groupProcedureOptions)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.groupCsv)
        Me.Controls.Add(Me.groupInfo)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.DataID = Nothing
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportProc"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Importna procedura"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.groupInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupInfo.ResumeLayout(False)
        Me.groupInfo.PerformLayout()
        CType(Me.radImportTypes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDelimiter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupCsv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupCsv.ResumeLayout(False)
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl2.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PozicijaStupcaEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DuljinaEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoljeEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdentificatorEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveCheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipPodatkaEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupaEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl3.ResumeLayout(False)
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.groupProcedureOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupProcedureOptions.ResumeLayout(False)
        CType(Me.radProcedureOptions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangeValidationCheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents groupInfo As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents Description As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents groupCsv As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCalcEdit1 As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcPosition As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcFormat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcPositionStart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcPositionLength As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcImportDefinitionId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents PozicijaStupcaEdit As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents TipPodatkaEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DuljinaEdit As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents gcPolje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PoljeEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GrupaEdit As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents txtDelimiter As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents lblDelimiter As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lookupType As ObdaBex.Workspace.ElreVexLookUpEdit
    Friend WithEvents btnUp As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents btnDown As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents popupmenuProjectNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectActivate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectDeactivate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectCopy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupmenuProjectDocs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexLabelControl4 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents standAloneBar As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents ElreVexPanelControl2 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexPanelControl3 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents barBtnAddRow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblTypeWarning As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents radImportTypes As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents groupProcedureOptions As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents radProcedureOptions As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents gcIdentificator As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents IdentificatorEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ActiveCheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents gcActive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents barBtnSaveAndContinue As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gcChangeValidation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChangeValidationCheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
