Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChooserControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(ChooserControl))
        Me.EditControl = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.PopUpControl = New DevExpress.XtraEditors.PopupContainerControl()
        Me.ElreVexPanelControl3 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridDefault = New DevExpress.XtraGrid.GridControl()
        Me.ViewDefault = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridSearch = New DevExpress.XtraGrid.GridControl()
        Me.ViewSearch = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_clear_all = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_choose_all = New DevExpress.XtraEditors.SimpleButton()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.Aktivan = New DevExpress.XtraEditors.CheckEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchUvjet = New DevExpress.XtraEditors.TextEdit()
        Me.pb_new = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_trazi = New DevExpress.XtraEditors.SimpleButton()
        Me.TextLabel = New DevExpress.XtraEditors.LabelControl()
        CType(Me.EditControl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopUpControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopUpControl.SuspendLayout()
        CType(Me.ElreVexPanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl3.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridDefault, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewDefault, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl2.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.Aktivan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchUvjet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EditControl
        '
        Me.EditControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.EditControl.EnterMoveNextControl = True
        Me.EditControl.Location = New System.Drawing.Point(0, 0)
        Me.EditControl.Name = "EditControl"
        Me.EditControl.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", "DOWN", Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", "NEW", Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", "DEL", Nothing, True)})
        Me.EditControl.Properties.PopupControl = Me.PopUpControl
        Me.EditControl.Properties.ShowPopupCloseButton = False
        Me.EditControl.Size = New System.Drawing.Size(562, 20)
        Me.EditControl.TabIndex = 22
        '
        'PopUpControl
        '
        Me.PopUpControl.Controls.Add(Me.ElreVexPanelControl3)
        Me.PopUpControl.Controls.Add(Me.ElreVexPanelControl2)
        Me.PopUpControl.Controls.Add(Me.ElreVexPanelControl1)
        Me.PopUpControl.Location = New System.Drawing.Point(3, 26)
        Me.PopUpControl.Name = "PopUpControl"
        Me.PopUpControl.Size = New System.Drawing.Size(547, 461)
        Me.PopUpControl.TabIndex = 23
        '
        'ElreVexPanelControl3
        '
        Me.ElreVexPanelControl3.Controls.Add(Me.SplitContainerControl1)
        Me.ElreVexPanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElreVexPanelControl3.Location = New System.Drawing.Point(0, 65)
        Me.ElreVexPanelControl3.Name = "ElreVexPanelControl3"
        Me.ElreVexPanelControl3.Size = New System.Drawing.Size(547, 332)
        Me.ElreVexPanelControl3.TabIndex = 110
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(2, 2)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridDefault)
        Me.SplitContainerControl1.Panel1.MinSize = 200
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridSearch)
        Me.SplitContainerControl1.Panel2.MinSize = 200
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(543, 328)
        Me.SplitContainerControl1.SplitterPosition = 281
        Me.SplitContainerControl1.TabIndex = 28
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GridDefault
        '
        Me.GridDefault.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridDefault.EmbeddedNavigator.TextStringFormat = "Stavka {0} od {1}"
        Me.GridDefault.Location = New System.Drawing.Point(0, 0)
        Me.GridDefault.MainView = Me.ViewDefault
        Me.GridDefault.Name = "GridDefault"
        Me.GridDefault.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit2})
        Me.GridDefault.Size = New System.Drawing.Size(281, 328)
        Me.GridDefault.TabIndex = 27
        Me.GridDefault.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewDefault, Me.GridView2})
        '
        'ViewDefault
        '
        Me.ViewDefault.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ViewDefault.Appearance.FooterPanel.Options.UseFont = True
        Me.ViewDefault.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
        Me.ViewDefault.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ViewDefault.GridControl = Me.GridDefault
        Me.ViewDefault.GroupPanelText = "Povucite kolonu ovdje da grupirate po toj koloni"
        Me.ViewDefault.Name = "ViewDefault"
        Me.ViewDefault.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewDefault.OptionsView.EnableAppearanceEvenRow = True
        Me.ViewDefault.OptionsView.EnableAppearanceOddRow = True
        Me.ViewDefault.OptionsView.ShowGroupPanel = False
        Me.ViewDefault.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Guid"
        Me.GridColumn1.FieldName = "guid"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.OptionsColumn.ShowInCustomizationForm = False
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Tag = "0"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Naziv"
        Me.GridColumn2.FieldName = "naziv"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowIncrementalSearch = False
        Me.GridColumn2.OptionsColumn.AllowMove = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.OptionsColumn.ShowInCustomizationForm = False
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 176
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.NullText = " "
        Me.RepositoryItemPictureEdit2.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.Image
        Me.RepositoryItemPictureEdit2.ReadOnly = True
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridDefault
        Me.GridView2.Name = "GridView2"
        '
        'GridSearch
        '
        Me.GridSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSearch.EmbeddedNavigator.TextStringFormat = "Stavka {0} od {1}"
        Me.GridSearch.Location = New System.Drawing.Point(0, 0)
        Me.GridSearch.MainView = Me.ViewSearch
        Me.GridSearch.Name = "GridSearch"
        Me.GridSearch.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1})
        Me.GridSearch.Size = New System.Drawing.Size(257, 328)
        Me.GridSearch.TabIndex = 0
        Me.GridSearch.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewSearch, Me.GridView3})
        '
        'ViewSearch
        '
        Me.ViewSearch.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ViewSearch.Appearance.FooterPanel.Options.UseFont = True
        Me.ViewSearch.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5})
        Me.ViewSearch.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ViewSearch.GridControl = Me.GridSearch
        Me.ViewSearch.GroupPanelText = "Povucite kolonu ovdje da grupirate po toj koloni"
        Me.ViewSearch.Name = "ViewSearch"
        Me.ViewSearch.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewSearch.OptionsView.EnableAppearanceEvenRow = True
        Me.ViewSearch.OptionsView.EnableAppearanceOddRow = True
        Me.ViewSearch.OptionsView.ShowGroupPanel = False
        Me.ViewSearch.OptionsView.ShowIndicator = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Guid"
        Me.GridColumn4.FieldName = "guid"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.OptionsColumn.ShowInCustomizationForm = False
        Me.GridColumn4.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn4.OptionsFilter.AllowFilter = False
        Me.GridColumn4.Tag = "0"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Naziv"
        Me.GridColumn5.FieldName = "naziv"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowIncrementalSearch = False
        Me.GridColumn5.OptionsColumn.AllowMove = False
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        Me.GridColumn5.OptionsColumn.ShowInCustomizationForm = False
        Me.GridColumn5.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn5.OptionsFilter.AllowFilter = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 176
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.NullText = " "
        Me.RepositoryItemPictureEdit1.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.Image
        Me.RepositoryItemPictureEdit1.ReadOnly = True
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridSearch
        Me.GridView3.Name = "GridView3"
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.Controls.Add(Me.pb_spremi)
        Me.ElreVexPanelControl2.Controls.Add(Me.pb_clear_all)
        Me.ElreVexPanelControl2.Controls.Add(Me.pb_choose_all)
        Me.ElreVexPanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(0, 397)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(547, 64)
        Me.ElreVexPanelControl2.TabIndex = 109
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(469, 36)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(74, 23)
        Me.pb_spremi.TabIndex = 101
        Me.pb_spremi.Text = "Prihvati"
        '
        'pb_clear_all
        '
        Me.pb_clear_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_clear_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_clear_all.Location = New System.Drawing.Point(469, 7)
        Me.pb_clear_all.Name = "pb_clear_all"
        Me.pb_clear_all.Size = New System.Drawing.Size(75, 23)
        Me.pb_clear_all.TabIndex = 1
        Me.pb_clear_all.Text = "Očisti sve"
        '
        'pb_choose_all
        '
        Me.pb_choose_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_choose_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_choose_all.Location = New System.Drawing.Point(13, 7)
        Me.pb_choose_all.Name = "pb_choose_all"
        Me.pb_choose_all.Size = New System.Drawing.Size(75, 23)
        Me.pb_choose_all.TabIndex = 0
        Me.pb_choose_all.Text = "Označi sve"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.Aktivan)
        Me.ElreVexPanelControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexPanelControl1.Controls.Add(Me.SearchUvjet)
        Me.ElreVexPanelControl1.Controls.Add(Me.pb_new)
        Me.ElreVexPanelControl1.Controls.Add(Me.pb_trazi)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(547, 65)
        Me.ElreVexPanelControl1.TabIndex = 24
        '
        'Aktivan
        '
        Me.Aktivan.EditValue = True
        Me.Aktivan.Location = New System.Drawing.Point(441, 38)
        Me.Aktivan.Name = "Aktivan"
        Me.Aktivan.Properties.AllowGrayed = True
        Me.Aktivan.Properties.Caption = "Aktivni"
        Me.Aktivan.Size = New System.Drawing.Size(65, 19)
        Me.Aktivan.TabIndex = 107
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(13, 13)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(75, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 0
        Me.ElreVexSpaceLabel1.Text = "Uvjet"
        '
        'SearchUvjet
        '
        Me.SearchUvjet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchUvjet.Location = New System.Drawing.Point(94, 10)
        Me.SearchUvjet.Name = "SearchUvjet"
        Me.SearchUvjet.Size = New System.Drawing.Size(341, 20)
        Me.SearchUvjet.TabIndex = 104
        Me.SearchUvjet.Tag = "NOENTER"
        '
        'pb_new
        '
        Me.pb_new.AllowFocus = False
        Me.pb_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_new.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_new.Image = My.Resources.Resources.add_16
        Me.pb_new.Location = New System.Drawing.Point(512, 7)
        Me.pb_new.Name = "pb_new"
        Me.pb_new.Size = New System.Drawing.Size(29, 25)
        Me.pb_new.TabIndex = 103
        Me.pb_new.ToolTip = "Novi podatak"
        '
        'pb_trazi
        '
        Me.pb_trazi.AllowFocus = False
        Me.pb_trazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_trazi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_trazi.Image = CType(resources.GetObject("pb_trazi.Image"), System.Drawing.Image)
        Me.pb_trazi.Location = New System.Drawing.Point(441, 7)
        Me.pb_trazi.Name = "pb_trazi"
        Me.pb_trazi.Size = New System.Drawing.Size(65, 25)
        Me.pb_trazi.TabIndex = 2
        Me.pb_trazi.TabStop = False
        Me.pb_trazi.Text = "Traži"
        '
        'TextLabel
        '
        Me.TextLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TextLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextLabel.Location = New System.Drawing.Point(0, 20)
        Me.TextLabel.Name = "TextLabel"
        Me.TextLabel.Size = New System.Drawing.Size(562, 13)
        Me.TextLabel.TabIndex = 108
        Me.TextLabel.Visible = False
        '
        'ChooserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TextLabel)
        Me.Controls.Add(Me.PopUpControl)
        Me.Controls.Add(Me.EditControl)
        Me.Name = "ChooserControl"
        Me.Size = New System.Drawing.Size(562, 488)
        CType(Me.EditControl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopUpControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpControl.ResumeLayout(False)
        CType(Me.ElreVexPanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl3.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridDefault, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewDefault, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl2.ResumeLayout(False)
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        CType(Me.Aktivan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchUvjet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EditControl As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents PopUpControl As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents GridSearch As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewSearch As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents Aktivan As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchUvjet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pb_new As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_trazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridDefault As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewDefault As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ElreVexPanelControl2 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents pb_clear_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_choose_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ElreVexPanelControl3 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
End Class
