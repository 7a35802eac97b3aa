<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMediaSMSMulti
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMediaSMSMulti))
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.lblSMSLength = New DevExpress.XtraEditors.LabelControl()
        Me.SMSMessageText = New DevExpress.XtraEditors.MemoEdit()
        Me.Title = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lbl = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_send = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PhoneNumberCount = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Template = New ObdaBex.Workspace.ElreVexLookUpEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.PB = New DevExpress.XtraEditors.ProgressBarControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridDestination = New DevExpress.XtraGrid.GridControl()
        Me.ViewDestination = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridPersonsWithoutNumber = New DevExpress.XtraGrid.GridControl()
        Me.ViewPersonsWithoutNumber = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Action = New ChooserControl()
        Me.Description = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.radioSendDateTime = New DevExpress.XtraEditors.RadioGroup()
        Me.SendDateTIme = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.lbl_projects = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ToolTipProjects = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.SMSMessageText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Template.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridDestination, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewDestination, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridPersonsWithoutNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPersonsWithoutNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioSendDateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SendDateTIme.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SendDateTIme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = CType(resources.GetObject("pb_izlaz.Image"), System.Drawing.Image)
        Me.pb_izlaz.Location = New System.Drawing.Point(821, 461)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
        Me.pb_izlaz.Text = "Izlaz"
        '
        'lblSMSLength
        '
        Me.lblSMSLength.Location = New System.Drawing.Point(94, 260)
        Me.lblSMSLength.Name = "lblSMSLength"
        Me.lblSMSLength.Size = New System.Drawing.Size(6, 13)
        Me.lblSMSLength.TabIndex = 339
        Me.lblSMSLength.Text = "0"
        '
        'SMSMessageText
        '
        Me.SMSMessageText.Location = New System.Drawing.Point(94, 111)
        Me.SMSMessageText.Name = "SMSMessageText"
        Me.SMSMessageText.Size = New System.Drawing.Size(365, 142)
        Me.SMSMessageText.TabIndex = 1
        '
        'Title
        '
        Me.Title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Title.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Title.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Title.LineColor = System.Drawing.Color.LightGray
        Me.Title.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.Title.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.Title.LineVisible = True
        Me.Title.Location = New System.Drawing.Point(55, 12)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(841, 28)
        Me.Title.TabIndex = 338
        Me.Title.Text = "Višestruko slanje SMS poruka"
        '
        'lbl
        '
        Me.lbl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl.FillEmptySpace = True
        Me.lbl.Location = New System.Drawing.Point(12, 107)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(76, 13)
        Me.lbl.TabIndex = 337
        Me.lbl.Text = "Poruka"
        '
        'pb_send
        '
        Me.pb_send.AllowFocus = False
        Me.pb_send.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_send.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_send.Image = CType(resources.GetObject("pb_send.Image"), System.Drawing.Image)
        Me.pb_send.Location = New System.Drawing.Point(740, 461)
        Me.pb_send.Name = "pb_send"
        Me.pb_send.Size = New System.Drawing.Size(75, 23)
        Me.pb_send.TabIndex = 100
        Me.pb_send.Text = "Pošalji"
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(12, 66)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(76, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 340
        Me.ElreVexSpaceLabel4.Text = "Brojeva"
        '
        'PhoneNumberCount
        '
        Me.PhoneNumberCount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PhoneNumberCount.Location = New System.Drawing.Point(94, 66)
        Me.PhoneNumberCount.Name = "PhoneNumberCount"
        Me.PhoneNumberCount.Size = New System.Drawing.Size(5, 13)
        Me.PhoneNumberCount.TabIndex = 342
        Me.PhoneNumberCount.Text = "-"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 46)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(76, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 340
        Me.ElreVexSpaceLabel2.Text = "Projekt"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(12, 88)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(76, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 340
        Me.ElreVexSpaceLabel1.Text = "Predložak"
        '
        'Template
        '
        Me.Template.EnterMoveNextControl = True
        Me.Template.Location = New System.Drawing.Point(94, 85)
        Me.Template.Name = "Template"
        Me.Template.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Template.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Naziv")})
        Me.Template.Properties.DisplayMember = "name"
        Me.Template.Properties.NullText = " "
        Me.Template.Properties.ShowFooter = False
        Me.Template.Properties.ShowHeader = False
        Me.Template.Properties.ValueMember = "id"
        Me.Template.Size = New System.Drawing.Size(365, 20)
        Me.Template.TabIndex = 0
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 7)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 36)
        Me.PictureEdit1.TabIndex = 344
        '
        'PB
        '
        Me.PB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB.Location = New System.Drawing.Point(94, 437)
        Me.PB.Name = "PB"
        Me.PB.Properties.ShowTitle = True
        Me.PB.Size = New System.Drawing.Size(798, 18)
        Me.PB.TabIndex = 350
        Me.PB.Visible = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GridDestination)
        Me.GroupControl1.Location = New System.Drawing.Point(472, 46)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(422, 207)
        Me.GroupControl1.TabIndex = 346
        Me.GroupControl1.Text = "Primatelji"
        '
        'GridDestination
        '
        Me.GridDestination.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridDestination.Location = New System.Drawing.Point(2, 20)
        Me.GridDestination.MainView = Me.ViewDestination
        Me.GridDestination.Name = "GridDestination"
        Me.GridDestination.Size = New System.Drawing.Size(418, 185)
        Me.GridDestination.TabIndex = 13
        Me.GridDestination.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewDestination, Me.GridView2})
        '
        'ViewDestination
        '
        Me.ViewDestination.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn4, Me.GridColumn1})
        Me.ViewDestination.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.ViewDestination.GridControl = Me.GridDestination
        Me.ViewDestination.Name = "ViewDestination"
        Me.ViewDestination.OptionsBehavior.Editable = False
        Me.ViewDestination.OptionsBehavior.ReadOnly = True
        Me.ViewDestination.OptionsCustomization.AllowFilter = False
        Me.ViewDestination.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ViewDestination.OptionsFilter.AllowFilterEditor = False
        Me.ViewDestination.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ViewDestination.OptionsFilter.AllowMRUFilterList = False
        Me.ViewDestination.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewDestination.OptionsView.EnableAppearanceEvenRow = True
        Me.ViewDestination.OptionsView.EnableAppearanceOddRow = True
        Me.ViewDestination.OptionsView.ShowGroupPanel = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "PersonId"
        Me.GridColumn5.FieldName = "PersonId"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Osoba"
        Me.GridColumn6.FieldName = "PersonName"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Spis"
        Me.GridColumn4.FieldName = "CaseNumber"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Odredište"
        Me.GridColumn1.FieldName = "Destination"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridDestination
        Me.GridView2.Name = "GridView2"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.GridPersonsWithoutNumber)
        Me.GroupControl2.Location = New System.Drawing.Point(472, 259)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(422, 128)
        Me.GroupControl2.TabIndex = 347
        Me.GroupControl2.Text = "Bez odredišta"
        '
        'GridPersonsWithoutNumber
        '
        Me.GridPersonsWithoutNumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridPersonsWithoutNumber.Location = New System.Drawing.Point(2, 20)
        Me.GridPersonsWithoutNumber.MainView = Me.ViewPersonsWithoutNumber
        Me.GridPersonsWithoutNumber.Name = "GridPersonsWithoutNumber"
        Me.GridPersonsWithoutNumber.Size = New System.Drawing.Size(418, 106)
        Me.GridPersonsWithoutNumber.TabIndex = 14
        Me.GridPersonsWithoutNumber.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewPersonsWithoutNumber, Me.GridView3})
        '
        'ViewPersonsWithoutNumber
        '
        Me.ViewPersonsWithoutNumber.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn2, Me.GridColumn3})
        Me.ViewPersonsWithoutNumber.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.ViewPersonsWithoutNumber.GridControl = Me.GridPersonsWithoutNumber
        Me.ViewPersonsWithoutNumber.Name = "ViewPersonsWithoutNumber"
        Me.ViewPersonsWithoutNumber.OptionsBehavior.Editable = False
        Me.ViewPersonsWithoutNumber.OptionsBehavior.ReadOnly = True
        Me.ViewPersonsWithoutNumber.OptionsCustomization.AllowFilter = False
        Me.ViewPersonsWithoutNumber.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ViewPersonsWithoutNumber.OptionsFilter.AllowFilterEditor = False
        Me.ViewPersonsWithoutNumber.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ViewPersonsWithoutNumber.OptionsFilter.AllowMRUFilterList = False
        Me.ViewPersonsWithoutNumber.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewPersonsWithoutNumber.OptionsView.EnableAppearanceEvenRow = True
        Me.ViewPersonsWithoutNumber.OptionsView.EnableAppearanceOddRow = True
        Me.ViewPersonsWithoutNumber.OptionsView.ShowGroupPanel = False
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "PersonId"
        Me.GridColumn7.FieldName = "PersonId"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Osoba"
        Me.GridColumn2.FieldName = "PersonName"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Spis"
        Me.GridColumn3.FieldName = "CaseNumber"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridPersonsWithoutNumber
        Me.GridView3.Name = "GridView3"
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(12, 282)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(76, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 348
        Me.ElreVexSpaceLabel8.Text = "Radnja"
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(12, 306)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(76, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 349
        Me.ElreVexSpaceLabel3.Text = "Opis radnje"
        '
        'Action
        '
        Me.Action.CentryAddNewAllowed = True
        Me.Action.CentryAutoFetchDataOnPopup = True
        Me.Action.CentryDataObjectType = mdlEnumerators.DataObjectType.Action
        Me.Action.CentryEnabledEntry = True
        Me.Action.CentryEnabledFinder = True
        Me.Action.CentryReadOnly = False
        Me.Action.CentryReadOnlyShowLabel = False
        Me.Action.CentryRemoveAllowed = True
        Me.Action.CentryShowOnlyButton = False
        Me.Action.CentryWhere = ""
        Me.Action.ID = Nothing
        Me.Action.IDArray = CType(resources.GetObject("Action.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Action.Location = New System.Drawing.Point(94, 279)
        Me.Action.MultiSelect = False
        Me.Action.Name = "Action"
        Me.Action.Size = New System.Drawing.Size(365, 20)
        Me.Action.TabIndex = 2
        '
        'Description
        '
        Me.Description.Location = New System.Drawing.Point(94, 305)
        Me.Description.Name = "Description"
        Me.Description.Properties.MaxLength = 4000
        Me.Description.Size = New System.Drawing.Size(365, 82)
        Me.Description.TabIndex = 3
        '
        'radioSendDateTime
        '
        Me.radioSendDateTime.Location = New System.Drawing.Point(94, 394)
        Me.radioSendDateTime.Name = "radioSendDateTime"
        Me.radioSendDateTime.Properties.AllowFocused = False
        Me.radioSendDateTime.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radioSendDateTime.Properties.Appearance.Options.UseBackColor = True
        Me.radioSendDateTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radioSendDateTime.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "Pošalji odmah"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "Pošalji u")})
        Me.radioSendDateTime.Size = New System.Drawing.Size(365, 37)
        Me.radioSendDateTime.TabIndex = 351
        '
        'SendDateTIme
        '
        Me.SendDateTIme.EditValue = Nothing
        Me.SendDateTIme.Enabled = False
        Me.SendDateTIme.Location = New System.Drawing.Point(340, 403)
        Me.SendDateTIme.Name = "SendDateTIme"
        Me.SendDateTIme.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SendDateTIme.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SendDateTIme.Properties.Mask.EditMask = "G"
        Me.SendDateTIme.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SendDateTIme.Size = New System.Drawing.Size(119, 20)
        Me.SendDateTIme.TabIndex = 352
        '
        'lbl_projects
        '
        Me.lbl_projects.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_projects.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_projects.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl_projects.Location = New System.Drawing.Point(94, 46)
        Me.lbl_projects.Name = "lbl_projects"
        Me.lbl_projects.Size = New System.Drawing.Size(365, 13)
        Me.lbl_projects.TabIndex = 353
        Me.lbl_projects.Text = "-"
        Me.lbl_projects.ToolTipController = Me.ToolTipProjects
        Me.lbl_projects.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'ToolTipProjects
        '
        '
        'frmMediaSMSMulti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(908, 496)
        Me.Controls.Add(Me.lbl_projects)
        Me.Controls.Add(Me.SendDateTIme)
        Me.Controls.Add(Me.radioSendDateTime)
        Me.Controls.Add(Me.Description)
        Me.Controls.Add(Me.Action)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PB)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.Template)
        Me.Controls.Add(Me.PhoneNumberCount)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.lblSMSLength)
        Me.Controls.Add(Me.SMSMessageText)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.lbl)
        Me.Controls.Add(Me.pb_send)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMediaSMSMulti"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Multi SMS"
        CType(Me.SMSMessageText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Template.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridDestination, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewDestination, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridPersonsWithoutNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPersonsWithoutNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioSendDateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SendDateTIme.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SendDateTIme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents lblSMSLength As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SMSMessageText As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Title As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents lbl As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_send As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PhoneNumberCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Template As ObdaBex.Workspace.ElreVexLookUpEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PB As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridDestination As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewDestination As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridPersonsWithoutNumber As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewPersonsWithoutNumber As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Action As ChooserControl
    Friend WithEvents Description As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents radioSendDateTime As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SendDateTIme As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lbl_projects As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ToolTipProjects As DevExpress.Utils.ToolTipController
End Class
