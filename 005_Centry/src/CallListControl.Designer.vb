<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CallListControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject45 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject46 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject47 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject48 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject49 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject50 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject51 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject52 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.pb_condition_menu = New DevExpress.XtraBars.BarSubItem()
        Me.pb_condition_direction_all = New DevExpress.XtraBars.BarCheckItem()
        Me.pb_condition_direction_in = New DevExpress.XtraBars.BarCheckItem()
        Me.pb_condition_direction_out = New DevExpress.XtraBars.BarCheckItem()
        Me.pb_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemRadioGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.BarToggleSwitchItem1 = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.pb_condition_direction = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem4 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarCheckItem5 = New DevExpress.XtraBars.BarCheckItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColPlay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_play_in = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colPhoneNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCallInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDirection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_play_out = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.popup_call_info = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRadioGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_play_in, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_play_out, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popup_call_info, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_refresh, Me.pb_print, Me.pb_condition_menu, Me.BarEditItem1, Me.BarEditItem2, Me.BarToggleSwitchItem1, Me.pb_condition_direction, Me.pb_condition_direction_in, Me.pb_condition_direction_out, Me.BarCheckItem4, Me.BarCheckItem5, Me.pb_condition_direction_all})
        Me.BM.MaxItemId = 12
        Me.BM.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemRadioGroup1})
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Standalone
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(241, 164)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_condition_menu), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_refresh), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Tools"
        '
        'pb_condition_menu
        '
        Me.pb_condition_menu.Caption = "Uvjeti"
        Me.pb_condition_menu.Id = 2
        Me.pb_condition_menu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_condition_direction_all), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_condition_direction_in), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_condition_direction_out)})
        Me.pb_condition_menu.Name = "pb_condition_menu"
        '
        'pb_condition_direction_all
        '
        Me.pb_condition_direction_all.BindableChecked = True
        Me.pb_condition_direction_all.Caption = "Dolazni i odlazni pozivi"
        Me.pb_condition_direction_all.Checked = True
        Me.pb_condition_direction_all.GroupIndex = 1
        Me.pb_condition_direction_all.Id = 11
        Me.pb_condition_direction_all.Name = "pb_condition_direction_all"
        '
        'pb_condition_direction_in
        '
        Me.pb_condition_direction_in.Caption = "Dolazni pozivi"
        Me.pb_condition_direction_in.GroupIndex = 1
        Me.pb_condition_direction_in.Id = 7
        Me.pb_condition_direction_in.Name = "pb_condition_direction_in"
        '
        'pb_condition_direction_out
        '
        Me.pb_condition_direction_out.Caption = "Odlazni pozivi"
        Me.pb_condition_direction_out.GroupIndex = 1
        Me.pb_condition_direction_out.Id = 8
        Me.pb_condition_direction_out.Name = "pb_condition_direction_out"
        '
        'pb_refresh
        '
        Me.pb_refresh.Caption = "Osvježi"
        Me.pb_refresh.Id = 0
        Me.pb_refresh.ImageOptions.Image = My.Resources.Resources.refresh_16
        Me.pb_refresh.Name = "pb_refresh"
        Me.pb_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Id = 1
        Me.pb_print.ImageOptions.Image = My.Resources.Resources.printer_16
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 20)
        Me.StandaloneBarDockControl1.Manager = Me.BM
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(314, 24)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BM
        Me.barDockControlTop.Size = New System.Drawing.Size(314, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 298)
        Me.barDockControlBottom.Manager = Me.BM
        Me.barDockControlBottom.Size = New System.Drawing.Size(314, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BM
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 298)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(314, 0)
        Me.barDockControlRight.Manager = Me.BM
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 298)
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemTextEdit1
        Me.BarEditItem1.Id = 3
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemRadioGroup1
        Me.BarEditItem2.Id = 4
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'RepositoryItemRadioGroup1
        '
        Me.RepositoryItemRadioGroup1.Name = "RepositoryItemRadioGroup1"
        '
        'BarToggleSwitchItem1
        '
        Me.BarToggleSwitchItem1.Caption = "BarToggleSwitchItem1"
        Me.BarToggleSwitchItem1.Id = 5
        Me.BarToggleSwitchItem1.Name = "BarToggleSwitchItem1"
        '
        'pb_condition_direction
        '
        Me.pb_condition_direction.Caption = "Svi pozivi"
        Me.pb_condition_direction.GroupIndex = 1
        Me.pb_condition_direction.Id = 6
        Me.pb_condition_direction.Name = "pb_condition_direction"
        '
        'BarCheckItem4
        '
        Me.BarCheckItem4.AllowAllUp = True
        Me.BarCheckItem4.Caption = "BarCheckItem4"
        Me.BarCheckItem4.GroupIndex = 2
        Me.BarCheckItem4.Id = 9
        Me.BarCheckItem4.Name = "BarCheckItem4"
        '
        'BarCheckItem5
        '
        Me.BarCheckItem5.AllowAllUp = True
        Me.BarCheckItem5.Caption = "BarCheckItem5"
        Me.BarCheckItem5.GroupIndex = 2
        Me.BarCheckItem5.Id = 10
        Me.BarCheckItem5.Name = "BarCheckItem5"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(314, 20)
        Me.PanelControl1.TabIndex = 19
        '
        'LabelControl1
        '
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Posljednji pozivi"
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 44)
        Me.Grid.MainView = Me.View
        Me.Grid.MenuManager = Me.BM
        Me.Grid.Name = "Grid"
        Me.Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.pb_play_in, Me.pb_play_out, Me.popup_call_info})
        Me.Grid.Size = New System.Drawing.Size(314, 254)
        Me.Grid.TabIndex = 24
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.ActiveFilterEnabled = False
        Me.View.Appearance.FocusedRow.BackColor = System.Drawing.SystemColors.ControlDark
        Me.View.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.View.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Transparent
        Me.View.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.View.Appearance.FocusedRow.Options.UseBackColor = True
        Me.View.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.View.Appearance.SelectedRow.BackColor = System.Drawing.SystemColors.ControlDark
        Me.View.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.View.Appearance.SelectedRow.BorderColor = System.Drawing.Color.Transparent
        Me.View.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.View.Appearance.SelectedRow.Options.UseBackColor = True
        Me.View.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColPlay, Me.colPhoneNumber, Me.colCallInfo, Me.colDirection, Me.ColState})
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsSelection.EnableAppearanceHideSelection = False
        Me.View.OptionsView.ShowColumnHeaders = False
        Me.View.OptionsView.ShowGroupPanel = False
        Me.View.OptionsView.ShowIndicator = False
        '
        'ColPlay
        '
        Me.ColPlay.Caption = "Smijer"
        Me.ColPlay.ColumnEdit = Me.pb_play_in
        Me.ColPlay.MaxWidth = 37
        Me.ColPlay.MinWidth = 37
        Me.ColPlay.Name = "ColPlay"
        Me.ColPlay.Visible = True
        Me.ColPlay.VisibleIndex = 0
        Me.ColPlay.Width = 37
        '
        'pb_play_in
        '
        Me.pb_play_in.AutoHeight = False
        EditorButtonImageOptions7.Image = My.Resources.Resources.Back_icon
        Me.pb_play_in.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject45, SerializableAppearanceObject46, SerializableAppearanceObject47, SerializableAppearanceObject48, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.pb_play_in.Name = "pb_play_in"
        Me.pb_play_in.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'colPhoneNumber
        '
        Me.colPhoneNumber.Caption = "Telefon"
        Me.colPhoneNumber.FieldName = "PhoneNumber"
        Me.colPhoneNumber.Name = "colPhoneNumber"
        Me.colPhoneNumber.OptionsColumn.AllowEdit = False
        Me.colPhoneNumber.OptionsColumn.AllowFocus = False
        Me.colPhoneNumber.OptionsColumn.ReadOnly = True
        Me.colPhoneNumber.Visible = True
        Me.colPhoneNumber.VisibleIndex = 1
        Me.colPhoneNumber.Width = 239
        '
        'colCallInfo
        '
        Me.colCallInfo.Caption = "Info"
        Me.colCallInfo.FieldName = "CallInfo"
        Me.colCallInfo.MaxWidth = 36
        Me.colCallInfo.MinWidth = 36
        Me.colCallInfo.Name = "colCallInfo"
        Me.colCallInfo.UnboundType = DevExpress.Data.UnboundColumnType.[Object]
        Me.colCallInfo.Visible = True
        Me.colCallInfo.VisibleIndex = 2
        Me.colCallInfo.Width = 36
        '
        'colDirection
        '
        Me.colDirection.Caption = "Direction"
        Me.colDirection.FieldName = "Direction"
        Me.colDirection.Name = "colDirection"
        Me.colDirection.OptionsColumn.AllowEdit = False
        Me.colDirection.OptionsColumn.AllowFocus = False
        Me.colDirection.OptionsColumn.ReadOnly = True
        '
        'ColState
        '
        Me.ColState.Caption = "Status"
        Me.ColState.FieldName = "State"
        Me.ColState.Name = "ColState"
        Me.ColState.OptionsColumn.AllowEdit = False
        Me.ColState.OptionsColumn.AllowFocus = False
        Me.ColState.OptionsColumn.ReadOnly = True
        '
        'pb_play_out
        '
        Me.pb_play_out.AutoHeight = False
        EditorButtonImageOptions8.Image = My.Resources.Resources.Forward_icon
        Me.pb_play_out.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject49, SerializableAppearanceObject50, SerializableAppearanceObject51, SerializableAppearanceObject52, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.pb_play_out.Name = "pb_play_out"
        Me.pb_play_out.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'popup_call_info
        '
        Me.popup_call_info.AutoHeight = False
        Me.popup_call_info.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.popup_call_info.Name = "popup_call_info"
        Me.popup_call_info.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'CallListControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "CallListControl"
        Me.Size = New System.Drawing.Size(314, 298)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRadioGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_play_in, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_play_out, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popup_call_info, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents pb_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_condition_menu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents pb_condition_direction As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents pb_condition_direction_in As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents pb_condition_direction_out As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem4 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem5 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents BarToggleSwitchItem1 As DevExpress.XtraBars.BarToggleSwitchItem
    Friend WithEvents pb_condition_direction_all As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColPlay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhoneNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCallInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_play_in As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colDirection As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_play_out As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents ColState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents popup_call_info As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit

End Class
