<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewProjectFromDocument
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
        Dim ElreVexGridColumn1 As ObdaBex.Workspace.Classes.ElreVexGridColumn = New ObdaBex.Workspace.Classes.ElreVexGridColumn()
        Dim ElreVexGridColumn2 As ObdaBex.Workspace.Classes.ElreVexGridColumn = New ObdaBex.Workspace.Classes.ElreVexGridColumn()
        Dim ElreVexGridColumn3 As ObdaBex.Workspace.Classes.ElreVexGridColumn = New ObdaBex.Workspace.Classes.ElreVexGridColumn()
        Dim ElreVexGridColumn4 As ObdaBex.Workspace.Classes.ElreVexGridColumn = New ObdaBex.Workspace.Classes.ElreVexGridColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewProjectFromDocument))
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ProjectName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.OptionActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.TemplateProjectID = New ObdaBex.Workspace.ElreVexChooserControl()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Description = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.Partner = New ObdaBex.Workspace.ElreVexChooserControl()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel25 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Status = New Centry.ChooserControl()
        Me.Currency = New Centry.ChooserControl()
        Me.Workflow = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Mark = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.OptionCommunicationTemplate = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.OptionFields = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.OptionAction = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.DocumentCount = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexGroupControl9 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.chooserCompanyInterest = New Centry.ChooserControl()
        Me.chooserPersonInterest = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel16 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel14 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.ProjectName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.Mark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.OptionCommunicationTemplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionFields.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionAction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.ElreVexGroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl9.SuspendLayout()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(746, 447)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
        Me.pb_izlaz.Text = "Izlaz"
        '
        'ProjectName
        '
        Me.ProjectName.EnterMoveNextControl = True
        Me.ProjectName.Location = New System.Drawing.Point(174, 31)
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.Properties.MaxLength = 100
        Me.ProjectName.Size = New System.Drawing.Size(368, 20)
        Me.ProjectName.TabIndex = 0
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(15, 34)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(153, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 119
        Me.ElreVexSpaceLabel1.Text = "Naziv novog projekta"
        '
        'OptionActive
        '
        Me.OptionActive.EnterMoveNextControl = True
        Me.OptionActive.Location = New System.Drawing.Point(5, 31)
        Me.OptionActive.Name = "OptionActive"
        Me.OptionActive.Properties.Caption = "Postavi projekt aktivnim"
        Me.OptionActive.Size = New System.Drawing.Size(158, 19)
        Me.OptionActive.TabIndex = 3
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(15, 30)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(153, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 119
        Me.ElreVexSpaceLabel2.Text = "Izradi prema predlošku"
        '
        'TemplateProjectID
        '
        Me.TemplateProjectID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TemplateProjectID.ElreVexCustomDisplayField = "name"
        Me.TemplateProjectID.ElreVexCustomOrderBy = Nothing
        Me.TemplateProjectID.ElreVexCustomPrimaryKey = "id"
        Me.TemplateProjectID.ElreVexCustomQuery = Nothing
        Me.TemplateProjectID.ElreVexCustomTableName = "project"
        Me.TemplateProjectID.ElreVexDatabaseLayer = Nothing
        Me.TemplateProjectID.ElreVexDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        Me.TemplateProjectID.ElreVexDropDownSize = New System.Drawing.Size(0, 0)
        Me.TemplateProjectID.ElreVexFetchDataOnPopup = True
        ElreVexGridColumn1.Align = ObdaBex.Workspace.Enumerators.ElreVexAlignType.Left
        ElreVexGridColumn1.Caption = "Naziv"
        ElreVexGridColumn1.ColumnType = ObdaBex.Workspace.Enumerators.ElreVexDataColumnType.Text
        ElreVexGridColumn1.FieldName = "name"
        ElreVexGridColumn1.Format = Nothing
        ElreVexGridColumn1.SortMode = ObdaBex.Workspace.Enumerators.ElreVexDataSortType.None
        ElreVexGridColumn1.Visible = True
        ElreVexGridColumn1.Width = 80
        ElreVexGridColumn2.Align = ObdaBex.Workspace.Enumerators.ElreVexAlignType.Left
        ElreVexGridColumn2.Caption = "Opis"
        ElreVexGridColumn2.ColumnType = ObdaBex.Workspace.Enumerators.ElreVexDataColumnType.Text
        ElreVexGridColumn2.FieldName = "description"
        ElreVexGridColumn2.Format = Nothing
        ElreVexGridColumn2.SortMode = ObdaBex.Workspace.Enumerators.ElreVexDataSortType.None
        ElreVexGridColumn2.Visible = True
        ElreVexGridColumn2.Width = 50
        Me.TemplateProjectID.ElreVexGridColumns.Add(ElreVexGridColumn1)
        Me.TemplateProjectID.ElreVexGridColumns.Add(ElreVexGridColumn2)
        Me.TemplateProjectID.ElreVexShowGridHeader = False
        Me.TemplateProjectID.ElreVexWherePart = Nothing
        Me.TemplateProjectID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TemplateProjectID.EditValue = Nothing
        Me.TemplateProjectID.ID = Nothing
        Me.TemplateProjectID.Location = New System.Drawing.Point(174, 27)
        Me.TemplateProjectID.Name = "TemplateProjectID"
        Me.TemplateProjectID.Size = New System.Drawing.Size(555, 20)
        Me.TemplateProjectID.TabIndex = 2
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(15, 80)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(153, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 119
        Me.ElreVexSpaceLabel4.Text = "Opis"
        '
        'Description
        '
        Me.Description.Location = New System.Drawing.Point(174, 77)
        Me.Description.Name = "Description"
        Me.Description.Properties.MaxLength = 4000
        Me.Description.Size = New System.Drawing.Size(368, 69)
        Me.Description.TabIndex = 2
        '
        'Partner
        '
        Me.Partner.ElreVexCustomDisplayField = "name"
        Me.Partner.ElreVexCustomOrderBy = Nothing
        Me.Partner.ElreVexCustomPrimaryKey = "id"
        Me.Partner.ElreVexCustomQuery = Nothing
        Me.Partner.ElreVexCustomTableName = "entity"
        Me.Partner.ElreVexDatabaseLayer = Nothing
        Me.Partner.ElreVexDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        Me.Partner.ElreVexDropDownSize = New System.Drawing.Size(0, 0)
        Me.Partner.ElreVexFetchDataOnPopup = True
        ElreVexGridColumn3.Align = ObdaBex.Workspace.Enumerators.ElreVexAlignType.Left
        ElreVexGridColumn3.Caption = "Naziv"
        ElreVexGridColumn3.ColumnType = ObdaBex.Workspace.Enumerators.ElreVexDataColumnType.Text
        ElreVexGridColumn3.FieldName = "name"
        ElreVexGridColumn3.Format = Nothing
        ElreVexGridColumn3.SortMode = ObdaBex.Workspace.Enumerators.ElreVexDataSortType.None
        ElreVexGridColumn3.Visible = True
        ElreVexGridColumn3.Width = 100
        ElreVexGridColumn4.Align = ObdaBex.Workspace.Enumerators.ElreVexAlignType.Left
        ElreVexGridColumn4.Caption = "Adresa"
        ElreVexGridColumn4.ColumnType = ObdaBex.Workspace.Enumerators.ElreVexDataColumnType.Text
        ElreVexGridColumn4.FieldName = "address"
        ElreVexGridColumn4.Format = Nothing
        ElreVexGridColumn4.SortMode = ObdaBex.Workspace.Enumerators.ElreVexDataSortType.None
        ElreVexGridColumn4.Visible = True
        ElreVexGridColumn4.Width = 100
        Me.Partner.ElreVexGridColumns.Add(ElreVexGridColumn3)
        Me.Partner.ElreVexGridColumns.Add(ElreVexGridColumn4)
        Me.Partner.ElreVexShowGridHeader = False
        Me.Partner.ElreVexWherePart = Nothing
        Me.Partner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Partner.EditValue = Nothing
        Me.Partner.ID = Nothing
        Me.Partner.Location = New System.Drawing.Point(174, 149)
        Me.Partner.Name = "Partner"
        Me.Partner.Size = New System.Drawing.Size(368, 20)
        Me.Partner.TabIndex = 3
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(14, 153)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(154, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 128
        Me.ElreVexSpaceLabel5.Text = "Partner"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.project_add_48
        Me.PictureEdit1.Location = New System.Drawing.Point(11, 7)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 130
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(665, 447)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Spremi"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel25)
        Me.GroupControl1.Controls.Add(Me.Status)
        Me.GroupControl1.Controls.Add(Me.Currency)
        Me.GroupControl1.Controls.Add(Me.Workflow)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.GroupControl1.Controls.Add(Me.Partner)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.GroupControl1.Controls.Add(Me.Description)
        Me.GroupControl1.Controls.Add(Me.Mark)
        Me.GroupControl1.Controls.Add(Me.ProjectName)
        Me.GroupControl1.Location = New System.Drawing.Point(75, 74)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(559, 244)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Osnovni podaci"
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(15, 175)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(153, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 320
        Me.ElreVexSpaceLabel7.Text = "Dijagram"
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(15, 219)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(153, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 320
        Me.ElreVexSpaceLabel9.Text = "Početni status"
        '
        'ElreVexSpaceLabel25
        '
        Me.ElreVexSpaceLabel25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel25.FillEmptySpace = True
        Me.ElreVexSpaceLabel25.Location = New System.Drawing.Point(15, 196)
        Me.ElreVexSpaceLabel25.Name = "ElreVexSpaceLabel25"
        Me.ElreVexSpaceLabel25.Size = New System.Drawing.Size(153, 13)
        Me.ElreVexSpaceLabel25.TabIndex = 321
        Me.ElreVexSpaceLabel25.Text = "Valuta"
        '
        'Status
        '
        Me.Status.CentryAddNewAllowed = False
        Me.Status.CentryAutoFetchDataOnPopup = True
        Me.Status.CentryDataObjectType = mdlEnumerators.DataObjectType.Status
        Me.Status.CentryEnabledEntry = True
        Me.Status.CentryEnabledFinder = True
        Me.Status.CentryReadOnly = False
        Me.Status.CentryReadOnlyShowLabel = False
        Me.Status.CentryRemoveAllowed = True
        Me.Status.CentryShowOnlyButton = False
        Me.Status.CentryWhere = ""
        Me.Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Status.ID = CType(Nothing, Long?)
        Me.Status.IDArray = CType(resources.GetObject("Status.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Status.Location = New System.Drawing.Point(174, 215)
        Me.Status.MultiSelect = False
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(368, 20)
        Me.Status.TabIndex = 5
        '
        'Currency
        '
        Me.Currency.CentryAddNewAllowed = False
        Me.Currency.CentryAutoFetchDataOnPopup = True
        Me.Currency.CentryDataObjectType = mdlEnumerators.DataObjectType.Currency
        Me.Currency.CentryEnabledEntry = True
        Me.Currency.CentryEnabledFinder = True
        Me.Currency.CentryReadOnly = False
        Me.Currency.CentryReadOnlyShowLabel = False
        Me.Currency.CentryRemoveAllowed = True
        Me.Currency.CentryShowOnlyButton = False
        Me.Currency.CentryWhere = ""
        Me.Currency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Currency.ID = CType(Nothing, Long?)
        Me.Currency.IDArray = CType(resources.GetObject("Currency.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Currency.Location = New System.Drawing.Point(174, 193)
        Me.Currency.MultiSelect = False
        Me.Currency.Name = "Currency"
        Me.Currency.Size = New System.Drawing.Size(368, 20)
        Me.Currency.TabIndex = 4
        '
        'Workflow
        '
        Me.Workflow.CentryAddNewAllowed = False
        Me.Workflow.CentryAutoFetchDataOnPopup = True
        Me.Workflow.CentryDataObjectType = mdlEnumerators.DataObjectType.Workflow
        Me.Workflow.CentryEnabledEntry = True
        Me.Workflow.CentryEnabledFinder = True
        Me.Workflow.CentryReadOnly = False
        Me.Workflow.CentryReadOnlyShowLabel = False
        Me.Workflow.CentryRemoveAllowed = True
        Me.Workflow.CentryShowOnlyButton = False
        Me.Workflow.CentryWhere = ""
        Me.Workflow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Workflow.ID = CType(Nothing, Long?)
        Me.Workflow.IDArray = CType(resources.GetObject("Workflow.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Workflow.Location = New System.Drawing.Point(174, 171)
        Me.Workflow.MultiSelect = False
        Me.Workflow.Name = "Workflow"
        Me.Workflow.Size = New System.Drawing.Size(368, 20)
        Me.Workflow.TabIndex = 5
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(15, 57)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(153, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 119
        Me.ElreVexSpaceLabel6.Text = "Oznaka"
        '
        'Mark
        '
        Me.Mark.EnterMoveNextControl = True
        Me.Mark.Location = New System.Drawing.Point(174, 54)
        Me.Mark.Name = "Mark"
        Me.Mark.Properties.MaxLength = 10
        Me.Mark.Size = New System.Drawing.Size(121, 20)
        Me.Mark.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.OptionCommunicationTemplate)
        Me.GroupControl2.Controls.Add(Me.OptionFields)
        Me.GroupControl2.Controls.Add(Me.OptionAction)
        Me.GroupControl2.Controls.Add(Me.OptionActive)
        Me.GroupControl2.Location = New System.Drawing.Point(640, 74)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(180, 340)
        Me.GroupControl2.TabIndex = 132
        Me.GroupControl2.Text = "Presnimi opcije"
        '
        'OptionCommunicationTemplate
        '
        Me.OptionCommunicationTemplate.EnterMoveNextControl = True
        Me.OptionCommunicationTemplate.Location = New System.Drawing.Point(5, 97)
        Me.OptionCommunicationTemplate.Name = "OptionCommunicationTemplate"
        Me.OptionCommunicationTemplate.Properties.Caption = "Predlošci komunikacije"
        Me.OptionCommunicationTemplate.Size = New System.Drawing.Size(158, 19)
        Me.OptionCommunicationTemplate.TabIndex = 3
        '
        'OptionFields
        '
        Me.OptionFields.EnterMoveNextControl = True
        Me.OptionFields.Location = New System.Drawing.Point(5, 75)
        Me.OptionFields.Name = "OptionFields"
        Me.OptionFields.Properties.Caption = "Dodatna polja"
        Me.OptionFields.Size = New System.Drawing.Size(158, 19)
        Me.OptionFields.TabIndex = 3
        '
        'OptionAction
        '
        Me.OptionAction.EnterMoveNextControl = True
        Me.OptionAction.Location = New System.Drawing.Point(5, 53)
        Me.OptionAction.Name = "OptionAction"
        Me.OptionAction.Properties.Caption = "Radnje"
        Me.OptionAction.Size = New System.Drawing.Size(158, 19)
        Me.OptionAction.TabIndex = 3
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.TemplateProjectID)
        Me.GroupControl3.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.GroupControl3.Location = New System.Drawing.Point(75, 7)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(745, 61)
        Me.GroupControl3.TabIndex = 133
        Me.GroupControl3.Text = "Predložak projekta"
        '
        'DocumentCount
        '
        Me.DocumentCount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DocumentCount.Location = New System.Drawing.Point(234, 324)
        Me.DocumentCount.Name = "DocumentCount"
        Me.DocumentCount.Size = New System.Drawing.Size(5, 13)
        Me.DocumentCount.TabIndex = 121
        Me.DocumentCount.Text = "-"
        Me.DocumentCount.Visible = False
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(75, 420)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(153, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 119
        Me.ElreVexSpaceLabel3.Text = "Broj predmeta"
        Me.ElreVexSpaceLabel3.Visible = False
        '
        'ElreVexGroupControl9
        '
        Me.ElreVexGroupControl9.Controls.Add(Me.chooserCompanyInterest)
        Me.ElreVexGroupControl9.Controls.Add(Me.chooserPersonInterest)
        Me.ElreVexGroupControl9.Controls.Add(Me.ElreVexSpaceLabel16)
        Me.ElreVexGroupControl9.Controls.Add(Me.ElreVexSpaceLabel14)
        Me.ElreVexGroupControl9.Location = New System.Drawing.Point(75, 324)
        Me.ElreVexGroupControl9.Name = "ElreVexGroupControl9"
        Me.ElreVexGroupControl9.Size = New System.Drawing.Size(559, 90)
        Me.ElreVexGroupControl9.TabIndex = 205
        Me.ElreVexGroupControl9.Text = "Dugovanje"
        '
        'chooserCompanyInterest
        '
        Me.chooserCompanyInterest.CentryAddNewAllowed = False
        Me.chooserCompanyInterest.CentryAutoFetchDataOnPopup = True
        Me.chooserCompanyInterest.CentryDataObjectType = mdlEnumerators.DataObjectType.Interest
        Me.chooserCompanyInterest.CentryEnabledEntry = True
        Me.chooserCompanyInterest.CentryEnabledFinder = True
        Me.chooserCompanyInterest.CentryReadOnly = False
        Me.chooserCompanyInterest.CentryReadOnlyShowLabel = False
        Me.chooserCompanyInterest.CentryRemoveAllowed = True
        Me.chooserCompanyInterest.CentryShowOnlyButton = False
        Me.chooserCompanyInterest.CentryWhere = ""
        Me.chooserCompanyInterest.ID = CType(Nothing, Long?)
        Me.chooserCompanyInterest.IDArray = CType(resources.GetObject("chooserCompanyInterest.IDArray"), System.Collections.Generic.List(Of Long))
        Me.chooserCompanyInterest.Location = New System.Drawing.Point(195, 56)
        Me.chooserCompanyInterest.MultiSelect = False
        Me.chooserCompanyInterest.Name = "chooserCompanyInterest"
        Me.chooserCompanyInterest.Size = New System.Drawing.Size(348, 20)
        Me.chooserCompanyInterest.TabIndex = 209
        '
        'chooserPersonInterest
        '
        Me.chooserPersonInterest.CentryAddNewAllowed = False
        Me.chooserPersonInterest.CentryAutoFetchDataOnPopup = True
        Me.chooserPersonInterest.CentryDataObjectType = mdlEnumerators.DataObjectType.Interest
        Me.chooserPersonInterest.CentryEnabledEntry = True
        Me.chooserPersonInterest.CentryEnabledFinder = True
        Me.chooserPersonInterest.CentryReadOnly = False
        Me.chooserPersonInterest.CentryReadOnlyShowLabel = False
        Me.chooserPersonInterest.CentryRemoveAllowed = True
        Me.chooserPersonInterest.CentryShowOnlyButton = False
        Me.chooserPersonInterest.CentryWhere = ""
        Me.chooserPersonInterest.ID = CType(Nothing, Long?)
        Me.chooserPersonInterest.IDArray = CType(resources.GetObject("chooserPersonInterest.IDArray"), System.Collections.Generic.List(Of Long))
        Me.chooserPersonInterest.Location = New System.Drawing.Point(195, 30)
        Me.chooserPersonInterest.MultiSelect = False
        Me.chooserPersonInterest.Name = "chooserPersonInterest"
        Me.chooserPersonInterest.Size = New System.Drawing.Size(348, 20)
        Me.chooserPersonInterest.TabIndex = 209
        '
        'ElreVexSpaceLabel16
        '
        Me.ElreVexSpaceLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel16.FillEmptySpace = True
        Me.ElreVexSpaceLabel16.Location = New System.Drawing.Point(15, 59)
        Me.ElreVexSpaceLabel16.Name = "ElreVexSpaceLabel16"
        Me.ElreVexSpaceLabel16.Size = New System.Drawing.Size(174, 13)
        Me.ElreVexSpaceLabel16.TabIndex = 0
        Me.ElreVexSpaceLabel16.Text = "Kamate za pravne osobe"
        '
        'ElreVexSpaceLabel14
        '
        Me.ElreVexSpaceLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel14.FillEmptySpace = True
        Me.ElreVexSpaceLabel14.Location = New System.Drawing.Point(15, 33)
        Me.ElreVexSpaceLabel14.Name = "ElreVexSpaceLabel14"
        Me.ElreVexSpaceLabel14.Size = New System.Drawing.Size(174, 13)
        Me.ElreVexSpaceLabel14.TabIndex = 0
        Me.ElreVexSpaceLabel14.Text = "Kamate za fizičke osobe"
        '
        'frmNewProjectFromDocument
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(833, 482)
        Me.Controls.Add(Me.ElreVexGroupControl9)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.DocumentCount)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewProjectFromDocument"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Novi projekt"
        CType(Me.ProjectName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.Mark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.OptionCommunicationTemplate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionFields.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionAction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.ElreVexGroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl9.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ProjectName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents OptionActive As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents TemplateProjectID As ObdaBex.Workspace.ElreVexChooserControl
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Description As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents Partner As ObdaBex.Workspace.ElreVexChooserControl
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents OptionFields As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents OptionAction As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents OptionCommunicationTemplate As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Mark As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel25 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Status As Centry.ChooserControl
    Friend WithEvents Currency As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Workflow As Centry.ChooserControl
    Friend WithEvents DocumentCount As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexGroupControl9 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents chooserCompanyInterest As Centry.ChooserControl
    Friend WithEvents chooserPersonInterest As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel16 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel14 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
