<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProjectSecurity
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
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.groupCurrent = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.gcCurrent = New DevExpress.XtraGrid.GridControl()
        Me.gvCurrent = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pb_remove = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.groupAdd = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.gcAdd = New DevExpress.XtraGrid.GridControl()
        Me.gvAdd = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.panelUserSplit = New System.Windows.Forms.Panel()
        Me.panelUserTop = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.radioGroup = New ObdaBex.Workspace.ElreVexRadioGroup()
        Me.txtSearchTerm = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.pb_search = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupCurrent.SuspendLayout()
        CType(Me.gcCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupAdd.SuspendLayout()
        CType(Me.gcAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelUserTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelUserTop.SuspendLayout()
        CType(Me.radioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSearchTerm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(391, 548)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 308
        Me.pb_izlaz.Text = "Izlaz"
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(310, 548)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 307
        Me.pb_spremi.Text = "Spremi"
        '
        'CaptionImage
        '
        Me.CaptionImage.EditValue = My.Resources.Resources.project_32
        Me.CaptionImage.Location = New System.Drawing.Point(12, 12)
        Me.CaptionImage.Name = "CaptionImage"
        Me.CaptionImage.Properties.AllowFocused = False
        Me.CaptionImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CaptionImage.Properties.Appearance.Options.UseBackColor = True
        Me.CaptionImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CaptionImage.Properties.ReadOnly = True
        Me.CaptionImage.Properties.ShowMenu = False
        Me.CaptionImage.Size = New System.Drawing.Size(37, 44)
        Me.CaptionImage.TabIndex = 310
        '
        'lblCaption
        '
        Me.lblCaption.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCaption.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCaption.LineColor = System.Drawing.Color.Silver
        Me.lblCaption.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.lblCaption.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.lblCaption.LineVisible = True
        Me.lblCaption.Location = New System.Drawing.Point(55, 23)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(411, 33)
        Me.lblCaption.TabIndex = 309
        Me.lblCaption.Text = "Određivanje prava pristupa predmetima projekta"
        '
        'groupCurrent
        '
        Me.groupCurrent.Controls.Add(Me.gcCurrent)
        Me.groupCurrent.Controls.Add(Me.pb_remove)
        Me.groupCurrent.Location = New System.Drawing.Point(55, 312)
        Me.groupCurrent.Name = "groupCurrent"
        Me.groupCurrent.Padding = New System.Windows.Forms.Padding(2)
        Me.groupCurrent.Size = New System.Drawing.Size(411, 218)
        Me.groupCurrent.TabIndex = 9
        Me.groupCurrent.Text = "Odobren pristup korisnicima i grupama"
        '
        'gcCurrent
        '
        Me.gcCurrent.Dock = System.Windows.Forms.DockStyle.Top
        Me.gcCurrent.Location = New System.Drawing.Point(4, 22)
        Me.gcCurrent.MainView = Me.gvCurrent
        Me.gcCurrent.Name = "gcCurrent"
        Me.gcCurrent.Size = New System.Drawing.Size(403, 159)
        Me.gcCurrent.TabIndex = 7
        Me.gcCurrent.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCurrent, Me.GridView5})
        '
        'gvCurrent
        '
        Me.gvCurrent.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9})
        Me.gvCurrent.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvCurrent.GridControl = Me.gcCurrent
        Me.gvCurrent.Name = "gvCurrent"
        Me.gvCurrent.OptionsBehavior.Editable = False
        Me.gvCurrent.OptionsBehavior.ReadOnly = True
        Me.gvCurrent.OptionsCustomization.AllowColumnMoving = False
        Me.gvCurrent.OptionsCustomization.AllowFilter = False
        Me.gvCurrent.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvCurrent.OptionsFilter.AllowFilterEditor = False
        Me.gvCurrent.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvCurrent.OptionsFilter.AllowMRUFilterList = False
        Me.gvCurrent.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvCurrent.OptionsSelection.MultiSelect = True
        Me.gvCurrent.OptionsView.EnableAppearanceEvenRow = True
        Me.gvCurrent.OptionsView.EnableAppearanceOddRow = True
        Me.gvCurrent.OptionsView.ShowGroupPanel = False
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "id"
        Me.GridColumn8.FieldName = "id"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Naziv"
        Me.GridColumn9.FieldName = "name"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 149
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.gcCurrent
        Me.GridView5.Name = "GridView5"
        '
        'pb_remove
        '
        Me.pb_remove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_remove.Image = My.Resources.Resources.add_16
        Me.pb_remove.Location = New System.Drawing.Point(4, 187)
        Me.pb_remove.Name = "pb_remove"
        Me.pb_remove.Size = New System.Drawing.Size(168, 23)
        Me.pb_remove.TabIndex = 307
        Me.pb_remove.Text = "Ukloni pristup označenima"
        '
        'groupAdd
        '
        Me.groupAdd.Controls.Add(Me.gcAdd)
        Me.groupAdd.Controls.Add(Me.panelUserSplit)
        Me.groupAdd.Controls.Add(Me.panelUserTop)
        Me.groupAdd.Controls.Add(Me.pb_add)
        Me.groupAdd.Location = New System.Drawing.Point(55, 62)
        Me.groupAdd.Name = "groupAdd"
        Me.groupAdd.Padding = New System.Windows.Forms.Padding(2)
        Me.groupAdd.Size = New System.Drawing.Size(411, 244)
        Me.groupAdd.TabIndex = 0
        Me.groupAdd.Text = "Odaberite korisnika ili grupu"
        '
        'gcAdd
        '
        Me.gcAdd.Dock = System.Windows.Forms.DockStyle.Top
        Me.gcAdd.Location = New System.Drawing.Point(4, 93)
        Me.gcAdd.MainView = Me.gvAdd
        Me.gcAdd.Name = "gcAdd"
        Me.gcAdd.Size = New System.Drawing.Size(403, 114)
        Me.gcAdd.TabIndex = 12
        Me.gcAdd.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAdd, Me.GridView4})
        '
        'gvAdd
        '
        Me.gvAdd.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11})
        Me.gvAdd.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvAdd.GridControl = Me.gcAdd
        Me.gvAdd.Name = "gvAdd"
        Me.gvAdd.OptionsBehavior.Editable = False
        Me.gvAdd.OptionsBehavior.ReadOnly = True
        Me.gvAdd.OptionsCustomization.AllowColumnMoving = False
        Me.gvAdd.OptionsCustomization.AllowFilter = False
        Me.gvAdd.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvAdd.OptionsFilter.AllowFilterEditor = False
        Me.gvAdd.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvAdd.OptionsFilter.AllowMRUFilterList = False
        Me.gvAdd.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvAdd.OptionsSelection.MultiSelect = True
        Me.gvAdd.OptionsView.EnableAppearanceEvenRow = True
        Me.gvAdd.OptionsView.EnableAppearanceOddRow = True
        Me.gvAdd.OptionsView.ShowGroupPanel = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "id"
        Me.GridColumn10.FieldName = "id"
        Me.GridColumn10.Name = "GridColumn10"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Naziv"
        Me.GridColumn11.FieldName = "name"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 149
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.gcAdd
        Me.GridView4.Name = "GridView4"
        '
        'panelUserSplit
        '
        Me.panelUserSplit.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelUserSplit.Location = New System.Drawing.Point(4, 88)
        Me.panelUserSplit.Name = "panelUserSplit"
        Me.panelUserSplit.Size = New System.Drawing.Size(403, 5)
        Me.panelUserSplit.TabIndex = 23
        '
        'panelUserTop
        '
        Me.panelUserTop.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.panelUserTop.Controls.Add(Me.radioGroup)
        Me.panelUserTop.Controls.Add(Me.txtSearchTerm)
        Me.panelUserTop.Controls.Add(Me.pb_search)
        Me.panelUserTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelUserTop.Location = New System.Drawing.Point(4, 22)
        Me.panelUserTop.Name = "panelUserTop"
        Me.panelUserTop.Size = New System.Drawing.Size(403, 66)
        Me.panelUserTop.TabIndex = 22
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(5, 12)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(75, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 0
        Me.ElreVexSpaceLabel4.Text = "Uvjet"
        '
        'radioGroup
        '
        Me.radioGroup.EditValue = 2
        Me.radioGroup.Location = New System.Drawing.Point(2, 35)
        Me.radioGroup.Name = "radioGroup"
        Me.radioGroup.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.radioGroup.Properties.Appearance.Options.UseBackColor = True
        Me.radioGroup.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Korisnici"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Grupe")})
        Me.radioGroup.Size = New System.Drawing.Size(183, 20)
        Me.radioGroup.TabIndex = 21
        '
        'txtSearchTerm
        '
        Me.txtSearchTerm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearchTerm.Location = New System.Drawing.Point(86, 9)
        Me.txtSearchTerm.Name = "txtSearchTerm"
        Me.txtSearchTerm.Size = New System.Drawing.Size(215, 20)
        Me.txtSearchTerm.TabIndex = 0
        '
        'pb_search
        '
        Me.pb_search.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_search.Image = My.Resources.Resources.search_16
        Me.pb_search.Location = New System.Drawing.Point(307, 7)
        Me.pb_search.Name = "pb_search"
        Me.pb_search.Size = New System.Drawing.Size(86, 23)
        Me.pb_search.TabIndex = 1
        Me.pb_search.Text = "Traži"
        '
        'pb_add
        '
        Me.pb_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_add.Image = My.Resources.Resources.add_16
        Me.pb_add.Location = New System.Drawing.Point(4, 213)
        Me.pb_add.Name = "pb_add"
        Me.pb_add.Size = New System.Drawing.Size(168, 23)
        Me.pb_add.TabIndex = 307
        Me.pb_add.Text = "Odobri pristup označenima"
        '
        'frmProjectSecurity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(478, 583)
        Me.Controls.Add(Me.groupAdd)
        Me.Controls.Add(Me.groupCurrent)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.CaptionImage)
        Me.Controls.Add(Me.lblCaption)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProjectSecurity"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Podešavanje pristupa"
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupCurrent.ResumeLayout(False)
        CType(Me.gcCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupAdd.ResumeLayout(False)
        CType(Me.gcAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelUserTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelUserTop.ResumeLayout(False)
        CType(Me.radioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSearchTerm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents groupCurrent As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents gcCurrent As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCurrent As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents groupAdd As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents gcAdd As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAdd As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents panelUserSplit As System.Windows.Forms.Panel
    Friend WithEvents panelUserTop As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents radioGroup As ObdaBex.Workspace.ElreVexRadioGroup
    Friend WithEvents txtSearchTerm As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents pb_search As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_add As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_remove As ObdaBex.Workspace.ElreVexSimpleButton
End Class
