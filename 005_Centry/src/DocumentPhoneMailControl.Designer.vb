<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentPhoneMailControl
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
        Me.components = New System.ComponentModel.Container()
        Dim superToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.pb_new_free_call = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new_data = New DevExpress.XtraBars.BarSubItem()
        Me.pb_new_mail = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new_phone = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new_cell_phone = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new_fax = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_valid_only = New DevExpress.XtraBars.BarCheckItem()
        Me.pb_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.pb_popup_phone_call = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_popup_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_popup_checked = New DevExpress.XtraBars.BarCheckItem()
        Me.pb_popup_valid = New DevExpress.XtraBars.BarCheckItem()
        Me.pb_popup_sms = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_popup_email = New DevExpress.XtraBars.BarButtonItem()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ContactLinkEdit = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CheckedCheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ValidCheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ContactPopUp = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactLinkEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedCheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValidCheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactPopUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.LabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(341, 18)
        Me.LabelControl1.TabIndex = 327
        Me.LabelControl1.Text = "Komunikacija"
        '
        'BM
        '
        Me.BM.AllowCustomization = False
        Me.BM.AllowQuickCustomization = False
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_new_data, Me.pb_new_mail, Me.pb_new_phone, Me.pb_new_cell_phone, Me.pb_new_fax, Me.pb_valid_only, Me.pb_popup_phone_call, Me.pb_popup_edit, Me.pb_popup_checked, Me.pb_popup_valid, Me.pb_refresh, Me.pb_popup_sms, Me.pb_popup_email, Me.pb_new_free_call})
        Me.BM.MaxItemId = 16
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(364, 203)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new_free_call), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new_data), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_valid_only), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_refresh)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Tools"
        '
        'pb_new_free_call
        '
        Me.pb_new_free_call.Caption = "Slobodan"
        Me.pb_new_free_call.Glyph = My.Resources.Resources.ios_call_centar_16
        Me.pb_new_free_call.Id = 15
        Me.pb_new_free_call.Name = "pb_new_free_call"
        Me.pb_new_free_call.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        toolTipItem1.Text = "Napravi slobodan poziv"
        superToolTip1.Items.Add(toolTipItem1)
        Me.pb_new_free_call.SuperTip = superToolTip1
        '
        'pb_new_data
        '
        Me.pb_new_data.Caption = "Novi"
        Me.pb_new_data.Glyph = My.Resources.Resources.add_16
        Me.pb_new_data.Id = 1
        Me.pb_new_data.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new_mail), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new_phone), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new_cell_phone), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new_fax)})
        Me.pb_new_data.Name = "pb_new_data"
        Me.pb_new_data.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_new_mail
        '
        Me.pb_new_mail.Caption = "Mail"
        Me.pb_new_mail.Glyph = My.Resources.Resources.ios_mail_16
        Me.pb_new_mail.Id = 2
        Me.pb_new_mail.Name = "pb_new_mail"
        '
        'pb_new_phone
        '
        Me.pb_new_phone.Caption = "Telefon"
        Me.pb_new_phone.Glyph = My.Resources.Resources.ios_call_centar_16
        Me.pb_new_phone.Id = 3
        Me.pb_new_phone.Name = "pb_new_phone"
        '
        'pb_new_cell_phone
        '
        Me.pb_new_cell_phone.Caption = "Mobitel"
        Me.pb_new_cell_phone.Glyph = My.Resources.Resources.ios_call_centar_16
        Me.pb_new_cell_phone.Id = 4
        Me.pb_new_cell_phone.Name = "pb_new_cell_phone"
        '
        'pb_new_fax
        '
        Me.pb_new_fax.Caption = "Fax"
        Me.pb_new_fax.Glyph = My.Resources.Resources.phone_16
        Me.pb_new_fax.Id = 5
        Me.pb_new_fax.Name = "pb_new_fax"
        '
        'pb_valid_only
        '
        Me.pb_valid_only.Caption = "Samo dobri"
        Me.pb_valid_only.Glyph = My.Resources.Resources.check_16
        Me.pb_valid_only.Id = 7
        Me.pb_valid_only.Name = "pb_valid_only"
        Me.pb_valid_only.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_refresh
        '
        Me.pb_refresh.Caption = "Osvježi"
        Me.pb_refresh.Glyph = My.Resources.Resources.refresh_16
        Me.pb_refresh.Id = 12
        Me.pb_refresh.Name = "pb_refresh"
        Me.pb_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 18)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(341, 31)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(341, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 194)
        Me.barDockControlBottom.Size = New System.Drawing.Size(341, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 194)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(341, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 194)
        '
        'pb_popup_phone_call
        '
        Me.pb_popup_phone_call.Caption = "Poziv"
        Me.pb_popup_phone_call.Glyph = My.Resources.Resources.ios_call_centar_16
        Me.pb_popup_phone_call.Id = 8
        Me.pb_popup_phone_call.Name = "pb_popup_phone_call"
        '
        'pb_popup_edit
        '
        Me.pb_popup_edit.Caption = "Izmjeni"
        Me.pb_popup_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.pb_popup_edit.Id = 9
        Me.pb_popup_edit.Name = "pb_popup_edit"
        '
        'pb_popup_checked
        '
        Me.pb_popup_checked.Caption = "Provjereno"
        Me.pb_popup_checked.Id = 10
        Me.pb_popup_checked.Name = "pb_popup_checked"
        '
        'pb_popup_valid
        '
        Me.pb_popup_valid.Caption = "Ispravno"
        Me.pb_popup_valid.Id = 11
        Me.pb_popup_valid.Name = "pb_popup_valid"
        '
        'pb_popup_sms
        '
        Me.pb_popup_sms.Caption = "SMS"
        Me.pb_popup_sms.Glyph = My.Resources.Resources.ios_sms_16
        Me.pb_popup_sms.Id = 13
        Me.pb_popup_sms.Name = "pb_popup_sms"
        '
        'pb_popup_email
        '
        Me.pb_popup_email.Caption = "Pošalji E-mail"
        Me.pb_popup_email.Glyph = My.Resources.Resources.ios_mail_16
        Me.pb_popup_email.Id = 14
        Me.pb_popup_email.Name = "pb_popup_email"
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Grid.Location = New System.Drawing.Point(0, 49)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ContactLinkEdit, Me.CheckedCheckEdit, Me.ValidCheckEdit})
        Me.Grid.Size = New System.Drawing.Size(341, 145)
        Me.Grid.TabIndex = 335
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View, Me.GridView6})
        '
        'View
        '
        Me.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn3, Me.GridColumn4})
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowGroupPanel = False
        Me.View.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Kontakt"
        Me.GridColumn1.ColumnEdit = Me.ContactLinkEdit
        Me.GridColumn1.FieldName = "data"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 241
        '
        'ContactLinkEdit
        '
        Me.ContactLinkEdit.AutoHeight = False
        Me.ContactLinkEdit.Name = "ContactLinkEdit"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "P"
        Me.GridColumn3.ColumnEdit = Me.CheckedCheckEdit
        Me.GridColumn3.FieldName = "checked"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowMove = False
        Me.GridColumn3.OptionsColumn.AllowSize = False
        Me.GridColumn3.OptionsColumn.FixedWidth = True
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn3.OptionsFilter.AllowFilter = False
        Me.GridColumn3.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 30
        '
        'CheckedCheckEdit
        '
        Me.CheckedCheckEdit.AutoHeight = False
        Me.CheckedCheckEdit.Name = "CheckedCheckEdit"
        Me.CheckedCheckEdit.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "D"
        Me.GridColumn4.ColumnEdit = Me.ValidCheckEdit
        Me.GridColumn4.FieldName = "valid"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowMove = False
        Me.GridColumn4.OptionsColumn.AllowSize = False
        Me.GridColumn4.OptionsColumn.FixedWidth = True
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn4.OptionsFilter.AllowFilter = False
        Me.GridColumn4.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 30
        '
        'ValidCheckEdit
        '
        Me.ValidCheckEdit.AutoHeight = False
        Me.ValidCheckEdit.Name = "ValidCheckEdit"
        Me.ValidCheckEdit.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.Grid
        Me.GridView6.Name = "GridView6"
        '
        'ContactPopUp
        '
        Me.ContactPopUp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_popup_phone_call), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_popup_sms), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_popup_email), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_popup_edit, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_popup_checked, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_popup_valid)})
        Me.ContactPopUp.Manager = Me.BM
        Me.ContactPopUp.Name = "ContactPopUp"
        '
        'DocumentPhoneMailControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "DocumentPhoneMailControl"
        Me.Size = New System.Drawing.Size(341, 194)
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactLinkEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedCheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValidCheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactPopUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pb_new_data As DevExpress.XtraBars.BarSubItem
    Friend WithEvents pb_new_mail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_new_phone As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_new_cell_phone As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_new_fax As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_valid_only As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ContactLinkEdit As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CheckedCheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ValidCheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents pb_popup_phone_call As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_popup_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_popup_checked As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents pb_popup_valid As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents ContactPopUp As DevExpress.XtraBars.PopupMenu
    Friend WithEvents pb_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_popup_sms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_popup_email As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_new_free_call As DevExpress.XtraBars.BarButtonItem
End Class
