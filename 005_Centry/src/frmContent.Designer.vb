<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContent))
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.scrollableCtrl = New ObdaBex.Workspace.ElreVexScrollableControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TLDocument = New ObdaBex.Workspace.ElreVexTreeList()
        Me.colName = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCreated = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colPromijenjen = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colSize = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.pb_close = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.UserId = New Centry.ChooserControl()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarDocument = New DevExpress.XtraBars.Bar()
        Me.pb_document_add = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_document_remove = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TLDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TM.TableViewName = "Content"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.scrollableCtrl)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(778, 358)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Podaci o dokumentu"
        Me.TM.SettmBindableProperty(Me.GroupControl1, "")
        Me.TM.SettmColumnName(Me.GroupControl1, "")
        Me.TM.SettmDataFormatString(Me.GroupControl1, "")
        Me.TM.SettmDefaultValue(Me.GroupControl1, "")
        Me.TM.SettmGroupBy(Me.GroupControl1, "")
        Me.TM.SettmHaving(Me.GroupControl1, "")
        Me.TM.SettmNullValue(Me.GroupControl1, "")
        Me.TM.SettmSelectExpression(Me.GroupControl1, "")
        '
        'scrollableCtrl
        '
        Me.scrollableCtrl.Appearance.BackColor = System.Drawing.Color.White
        Me.scrollableCtrl.Appearance.Options.UseBackColor = True
        Me.scrollableCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scrollableCtrl.Location = New System.Drawing.Point(2, 20)
        Me.scrollableCtrl.Name = "scrollableCtrl"
        Me.scrollableCtrl.Size = New System.Drawing.Size(774, 336)
        Me.scrollableCtrl.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.scrollableCtrl, "")
        Me.TM.SettmColumnName(Me.scrollableCtrl, "")
        Me.TM.SettmDataFormatString(Me.scrollableCtrl, "")
        Me.TM.SettmDefaultValue(Me.scrollableCtrl, "")
        Me.TM.SettmGroupBy(Me.scrollableCtrl, "")
        Me.TM.SettmHaving(Me.scrollableCtrl, "")
        Me.TM.SettmNullValue(Me.scrollableCtrl, "")
        Me.TM.SettmSelectExpression(Me.scrollableCtrl, "")
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.TLDocument)
        Me.GroupControl2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 367)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(778, 158)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Priložena datoteka"
        Me.TM.SettmBindableProperty(Me.GroupControl2, "")
        Me.TM.SettmColumnName(Me.GroupControl2, "")
        Me.TM.SettmDataFormatString(Me.GroupControl2, "")
        Me.TM.SettmDefaultValue(Me.GroupControl2, "")
        Me.TM.SettmGroupBy(Me.GroupControl2, "")
        Me.TM.SettmHaving(Me.GroupControl2, "")
        Me.TM.SettmNullValue(Me.GroupControl2, "")
        Me.TM.SettmSelectExpression(Me.GroupControl2, "")
        '
        'TLDocument
        '
        Me.TLDocument.AllowDrop = True
        Me.TLDocument.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colName, Me.colCreated, Me.colPromijenjen, Me.colSize})
        Me.TLDocument.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLDocument.Location = New System.Drawing.Point(2, 47)
        Me.TLDocument.Name = "TLDocument"
        Me.TLDocument.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.TLDocument.OptionsSelection.MultiSelect = True
        Me.TLDocument.OptionsView.ShowHorzLines = False
        Me.TLDocument.OptionsView.ShowIndicator = False
        Me.TLDocument.OptionsView.ShowVertLines = False
        Me.TLDocument.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.TLDocument.Size = New System.Drawing.Size(774, 109)
        Me.TLDocument.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.TLDocument, "")
        Me.TM.SettmColumnName(Me.TLDocument, "")
        Me.TM.SettmDataFormatString(Me.TLDocument, "")
        Me.TM.SettmDefaultValue(Me.TLDocument, "")
        Me.TM.SettmGroupBy(Me.TLDocument, "")
        Me.TM.SettmHaving(Me.TLDocument, "")
        Me.TM.SettmNullValue(Me.TLDocument, "")
        Me.TM.SettmSelectExpression(Me.TLDocument, "")
        '
        'colName
        '
        Me.colName.Caption = "Naziv"
        Me.colName.FieldName = "Name"
        Me.colName.MinWidth = 49
        Me.colName.Name = "colName"
        Me.colName.OptionsColumn.AllowEdit = False
        Me.colName.OptionsColumn.AllowMove = False
        Me.colName.OptionsColumn.ReadOnly = True
        Me.colName.OptionsColumn.ShowInCustomizationForm = False
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        Me.colName.Width = 500
        '
        'colCreated
        '
        Me.colCreated.Caption = "Izrađen"
        Me.colCreated.FieldName = "Created"
        Me.colCreated.Name = "colCreated"
        Me.colCreated.OptionsColumn.AllowEdit = False
        Me.colCreated.OptionsColumn.AllowMove = False
        Me.colCreated.OptionsColumn.FixedWidth = True
        Me.colCreated.OptionsColumn.ReadOnly = True
        Me.colCreated.OptionsColumn.ShowInCustomizationForm = False
        Me.colCreated.Visible = True
        Me.colCreated.VisibleIndex = 1
        Me.colCreated.Width = 150
        '
        'colPromijenjen
        '
        Me.colPromijenjen.Caption = "Promijenjen"
        Me.colPromijenjen.FieldName = "Modified"
        Me.colPromijenjen.Name = "colPromijenjen"
        Me.colPromijenjen.OptionsColumn.AllowEdit = False
        Me.colPromijenjen.OptionsColumn.AllowMove = False
        Me.colPromijenjen.OptionsColumn.FixedWidth = True
        Me.colPromijenjen.OptionsColumn.ReadOnly = True
        Me.colPromijenjen.OptionsColumn.ShowInCustomizationForm = False
        Me.colPromijenjen.Visible = True
        Me.colPromijenjen.VisibleIndex = 2
        Me.colPromijenjen.Width = 150
        '
        'colSize
        '
        Me.colSize.Caption = "Veličina (bytes)"
        Me.colSize.FieldName = "size"
        Me.colSize.Name = "colSize"
        Me.colSize.OptionsColumn.AllowEdit = False
        Me.colSize.OptionsColumn.AllowMove = False
        Me.colSize.OptionsColumn.FixedWidth = True
        Me.colSize.OptionsColumn.ReadOnly = True
        Me.colSize.OptionsColumn.ShowInCustomizationForm = False
        Me.colSize.Visible = True
        Me.colSize.VisibleIndex = 3
        Me.colSize.Width = 100
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(774, 27)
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
        'pb_close
        '
        Me.pb_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_close.Image = My.Resources.Resources.exit_16
        Me.pb_close.Location = New System.Drawing.Point(698, 530)
        Me.pb_close.Name = "pb_close"
        Me.pb_close.Size = New System.Drawing.Size(75, 23)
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
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(617, 530)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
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
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 0)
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 561)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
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
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 561)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 561)
        Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
        Me.TM.SettmColumnName(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
        Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
        Me.TM.SettmGroupBy(Me.barDockControlRight, "")
        Me.TM.SettmHaving(Me.barDockControlRight, "")
        Me.TM.SettmNullValue(Me.barDockControlRight, "")
        Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
        '
        'UserId
        '
        Me.UserId.CentryAddNewAllowed = True
        Me.UserId.CentryAutoFetchDataOnPopup = True
        Me.UserId.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.User
        Me.UserId.CentryEnabledEntry = True
        Me.UserId.CentryEnabledFinder = True
        Me.UserId.CentryReadOnly = False
        Me.UserId.CentryReadOnlyShowLabel = False
        Me.UserId.CentryRemoveAllowed = True
        Me.UserId.CentryShowOnlyButton = False
        Me.UserId.CentryWhere = ""
        Me.UserId.ID = Nothing
        Me.UserId.IDArray = CType(resources.GetObject("UserId.IDArray"), System.Collections.Generic.List(Of Long))
        Me.UserId.Location = New System.Drawing.Point(12, 532)
        Me.UserId.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UserId.MultiSelect = False
        Me.UserId.Name = "UserId"
        Me.UserId.Size = New System.Drawing.Size(83, 20)
        Me.UserId.TabIndex = 322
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
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.BarDocument})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_document_add, Me.pb_document_remove})
        Me.BM.MaxItemId = 2
        '
        'BarDocument
        '
        Me.BarDocument.BarName = "Tools"
        Me.BarDocument.DockCol = 0
        Me.BarDocument.DockRow = 0
        Me.BarDocument.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.BarDocument.FloatLocation = New System.Drawing.Point(213, 517)
        Me.BarDocument.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_document_add), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_document_remove)})
        Me.BarDocument.OptionsBar.AllowQuickCustomization = False
        Me.BarDocument.OptionsBar.DisableCustomization = True
        Me.BarDocument.OptionsBar.DrawDragBorder = False
        Me.BarDocument.OptionsBar.UseWholeRow = True
        Me.BarDocument.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.BarDocument.Text = "Tools"
        '
        'pb_document_add
        '
        Me.pb_document_add.Caption = "Ubaci"
        Me.pb_document_add.Glyph = My.Resources.Resources.folder_into_16
        Me.pb_document_add.Id = 0
        Me.pb_document_add.Name = "pb_document_add"
        Me.pb_document_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_document_remove
        '
        Me.pb_document_remove.Caption = "Obriši"
        Me.pb_document_remove.Glyph = My.Resources.Resources.delete_16
        Me.pb_document_remove.Id = 1
        Me.pb_document_remove.Name = "pb_document_remove"
        Me.pb_document_remove.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'frmContent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_close
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.UserId)
        Me.Controls.Add(Me.pb_close)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContent"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dokument"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.TLDocument, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents TM As ObdaBex.Database.TransactionManager

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents pb_close As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents scrollableCtrl As ObdaBex.Workspace.ElreVexScrollableControl
    Friend WithEvents TLDocument As ObdaBex.Workspace.ElreVexTreeList
    Friend WithEvents colName As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCreated As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPromijenjen As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSize As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents BarDocument As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pb_document_add As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_document_remove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents UserId As ChooserControl
End Class
