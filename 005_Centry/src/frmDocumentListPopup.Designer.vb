<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentListPopup
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentListPopup))
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchContact = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexGridSupportControl1 = New GridSupportControl()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_search_clear = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_search = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.SearchMidfielderNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.SearchPersonName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.SearchCaseNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_prihvati = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.SearchContact.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchMidfielderNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchPersonName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchCaseNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchContact)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_search_clear)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_search)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.ElreVexGroupControl1.Controls.Add(Me.lblName)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchMidfielderNumber)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchPersonName)
        Me.ElreVexGroupControl1.Controls.Add(Me.SearchCaseNumber)
        Me.ElreVexGroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(883, 116)
        Me.ElreVexGroupControl1.TabIndex = 29
        Me.ElreVexGroupControl1.Text = "Pretraga"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(333, 55)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(103, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 13
        Me.ElreVexSpaceLabel1.Text = "Kontakt"
        '
        'SearchContact
        '
        Me.SearchContact.EnterMoveNextControl = True
        Me.SearchContact.Location = New System.Drawing.Point(442, 52)
        Me.SearchContact.Name = "SearchContact"
        Me.SearchContact.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchContact.Properties.Appearance.Options.UseFont = True
        Me.SearchContact.Properties.MaxLength = 200
        Me.SearchContact.Size = New System.Drawing.Size(165, 20)
        Me.SearchContact.TabIndex = 4
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.Grid
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(811, 87)
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 12
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(2, 118)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(883, 492)
        Me.Grid.TabIndex = 30
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn1, Me.GridColumn8, Me.GridColumn26, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11})
        Me.View.DetailTabHeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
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
        Me.GridColumn1.Caption = "Projekt"
        Me.GridColumn1.FieldName = "project_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 137
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Broj"
        Me.GridColumn8.FieldName = "case_number"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        Me.GridColumn8.Width = 90
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Vezni broj"
        Me.GridColumn26.FieldName = "midfielder_number"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn26.OptionsFilter.AllowFilter = False
        Me.GridColumn26.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 2
        Me.GridColumn26.Width = 100
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Adresa"
        Me.GridColumn4.FieldName = "address"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 100
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Pošta"
        Me.GridColumn5.FieldName = "city_zip"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Mjesto"
        Me.GridColumn6.FieldName = "city_name"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 100
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "OIB"
        Me.GridColumn7.FieldName = "id_number"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        Me.GridColumn7.Width = 90
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Status"
        Me.GridColumn9.FieldName = "status_name"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn9.Width = 120
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "project_id"
        Me.GridColumn10.FieldName = "project_id"
        Me.GridColumn10.Name = "GridColumn10"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Osoba"
        Me.GridColumn11.FieldName = "person_name"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        '
        'pb_search_clear
        '
        Me.pb_search_clear.AllowFocus = False
        Me.pb_search_clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_search_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search_clear.Location = New System.Drawing.Point(107, 87)
        Me.pb_search_clear.Name = "pb_search_clear"
        Me.pb_search_clear.Size = New System.Drawing.Size(89, 23)
        Me.pb_search_clear.TabIndex = 11
        Me.pb_search_clear.Text = "Očisti uvjete"
        '
        'pb_search
        '
        Me.pb_search.AllowFocus = False
        Me.pb_search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search.Image = My.Resources.Resources.search_16
        Me.pb_search.Location = New System.Drawing.Point(12, 87)
        Me.pb_search.Name = "pb_search"
        Me.pb_search.Size = New System.Drawing.Size(89, 23)
        Me.pb_search.TabIndex = 10
        Me.pb_search.Text = "Traži"
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(333, 32)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(103, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 4
        Me.ElreVexSpaceLabel8.Text = "Vezni broj"
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(12, 32)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(103, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 4
        Me.ElreVexSpaceLabel5.Text = "Osoba"
        '
        'lblName
        '
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblName.FillEmptySpace = True
        Me.lblName.Location = New System.Drawing.Point(12, 55)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(103, 13)
        Me.lblName.TabIndex = 4
        Me.lblName.Text = "Predmet"
        '
        'SearchMidfielderNumber
        '
        Me.SearchMidfielderNumber.EnterMoveNextControl = True
        Me.SearchMidfielderNumber.Location = New System.Drawing.Point(442, 29)
        Me.SearchMidfielderNumber.Name = "SearchMidfielderNumber"
        Me.SearchMidfielderNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchMidfielderNumber.Properties.Appearance.Options.UseFont = True
        Me.SearchMidfielderNumber.Properties.MaxLength = 200
        Me.SearchMidfielderNumber.Size = New System.Drawing.Size(165, 20)
        Me.SearchMidfielderNumber.TabIndex = 2
        '
        'SearchPersonName
        '
        Me.SearchPersonName.EnterMoveNextControl = True
        Me.SearchPersonName.Location = New System.Drawing.Point(121, 29)
        Me.SearchPersonName.Name = "SearchPersonName"
        Me.SearchPersonName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchPersonName.Properties.Appearance.Options.UseFont = True
        Me.SearchPersonName.Properties.MaxLength = 200
        Me.SearchPersonName.Size = New System.Drawing.Size(165, 20)
        Me.SearchPersonName.TabIndex = 1
        '
        'SearchCaseNumber
        '
        Me.SearchCaseNumber.EnterMoveNextControl = True
        Me.SearchCaseNumber.Location = New System.Drawing.Point(121, 52)
        Me.SearchCaseNumber.Name = "SearchCaseNumber"
        Me.SearchCaseNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchCaseNumber.Properties.Appearance.Options.UseFont = True
        Me.SearchCaseNumber.Properties.MaxLength = 200
        Me.SearchCaseNumber.Size = New System.Drawing.Size(165, 20)
        Me.SearchCaseNumber.TabIndex = 3
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.pb_izlaz)
        Me.PanelControl1.Controls.Add(Me.pb_prihvati)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 624)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(907, 48)
        Me.PanelControl1.TabIndex = 35
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(820, 13)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 103
        Me.pb_izlaz.Text = "Izlaz"
        '
        'pb_prihvati
        '
        Me.pb_prihvati.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_prihvati.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_prihvati.Image = My.Resources.Resources.save_16
        Me.pb_prihvati.Location = New System.Drawing.Point(739, 13)
        Me.pb_prihvati.Name = "pb_prihvati"
        Me.pb_prihvati.Size = New System.Drawing.Size(75, 23)
        Me.pb_prihvati.TabIndex = 102
        Me.pb_prihvati.Text = "Prihvati"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Grid)
        Me.PanelControl2.Controls.Add(Me.ElreVexGroupControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(10, 6)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(887, 612)
        Me.PanelControl2.TabIndex = 36
        '
        'frmDocumentListPopup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(907, 672)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentListPopup"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Odabir predmeta"
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.SearchContact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchMidfielderNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchPersonName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchCaseNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchContact As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexGridSupportControl1 As GridSupportControl
    Friend WithEvents pb_search_clear As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_search As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblName As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents SearchMidfielderNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents SearchPersonName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents SearchCaseNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_prihvati As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
End Class
