<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentContactResult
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentContactResult))
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.ContactDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Outcome = New DevExpress.XtraEditors.LookUpEdit()
        Me.OutcomeText = New DevExpress.XtraEditors.MemoEdit()
        Me.UserId = New Centry.ChooserControl()
        Me.ContactResult = New Centry.ChooserControl()
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtCaseCount = New DevExpress.XtraEditors.LabelControl()
        Me.lblCaseCount = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.ContactDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Outcome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutcomeText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TM.TableViewName = "document_person_contact_result"
        '
        'ContactDate
        '
        Me.ContactDate.EditValue = Nothing
        Me.ContactDate.EnterMoveNextControl = True
        Me.ContactDate.Location = New System.Drawing.Point(186, 11)
        Me.ContactDate.Name = "ContactDate"
        Me.ContactDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ContactDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ContactDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.ContactDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ContactDate.Size = New System.Drawing.Size(100, 20)
        Me.ContactDate.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.ContactDate, "EditValue")
        Me.TM.SettmColumnName(Me.ContactDate, "contact_date")
        Me.TM.SettmDataFormatString(Me.ContactDate, "")
        Me.TM.SettmDataFormatting(Me.ContactDate, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.ContactDate, "")
        Me.TM.SettmGroupBy(Me.ContactDate, "")
        Me.TM.SettmHaving(Me.ContactDate, "")
        Me.TM.SettmNullValue(Me.ContactDate, "")
        Me.TM.SettmSelectExpression(Me.ContactDate, "")
        Me.TM.SettmUseInInsert(Me.ContactDate, True)
        Me.TM.SettmUseInSelect(Me.ContactDate, True)
        Me.TM.SettmUseInUpdate(Me.ContactDate, True)
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(85, 41)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 325
        Me.ElreVexSpaceLabel8.Text = "Rezultat"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(85, 15)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 326
        Me.ElreVexSpaceLabel3.Text = "Datum"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(85, 66)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 325
        Me.ElreVexSpaceLabel1.Text = "Ishod"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'Outcome
        '
        Me.Outcome.Location = New System.Drawing.Point(186, 60)
        Me.Outcome.Name = "Outcome"
        Me.Outcome.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Outcome.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", 100, "name")})
        Me.Outcome.Properties.DisplayMember = "name"
        Me.Outcome.Properties.DropDownRows = 10
        Me.Outcome.Properties.NullText = ""
        Me.Outcome.Properties.ShowFooter = False
        Me.Outcome.Properties.ShowHeader = False
        Me.Outcome.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Outcome.Properties.ValueMember = "id"
        Me.Outcome.Size = New System.Drawing.Size(367, 20)
        Me.Outcome.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.Outcome, "")
        Me.TM.SettmColumnName(Me.Outcome, "")
        Me.TM.SettmDataFormatString(Me.Outcome, "")
        Me.TM.SettmDefaultValue(Me.Outcome, "")
        Me.TM.SettmGroupBy(Me.Outcome, "")
        Me.TM.SettmHaving(Me.Outcome, "")
        Me.TM.SettmNullValue(Me.Outcome, "")
        Me.TM.SettmSelectExpression(Me.Outcome, "")
        '
        'OutcomeText
        '
        Me.OutcomeText.Location = New System.Drawing.Point(186, 84)
        Me.OutcomeText.Name = "OutcomeText"
        Me.OutcomeText.Properties.ReadOnly = True
        Me.OutcomeText.Size = New System.Drawing.Size(367, 61)
        Me.OutcomeText.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.OutcomeText, "")
        Me.TM.SettmColumnName(Me.OutcomeText, "outcome")
        Me.TM.SettmDataFormatString(Me.OutcomeText, "")
        Me.TM.SettmDefaultValue(Me.OutcomeText, "")
        Me.TM.SettmGroupBy(Me.OutcomeText, "")
        Me.TM.SettmHaving(Me.OutcomeText, "")
        Me.TM.SettmNullValue(Me.OutcomeText, "")
        Me.TM.SettmSelectExpression(Me.OutcomeText, "")
        Me.TM.SettmUseInInsert(Me.OutcomeText, True)
        Me.TM.SettmUseInSelect(Me.OutcomeText, True)
        Me.TM.SettmUseInUpdate(Me.OutcomeText, True)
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
        Me.UserId.Location = New System.Drawing.Point(12, 108)
        Me.UserId.MultiSelect = False
        Me.UserId.Name = "UserId"
        Me.UserId.Size = New System.Drawing.Size(95, 20)
        Me.UserId.TabIndex = 320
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
        'ContactResult
        '
        Me.ContactResult.CentryAddNewAllowed = True
        Me.ContactResult.CentryAutoFetchDataOnPopup = True
        Me.ContactResult.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.ContactResult
        Me.ContactResult.CentryEnabledEntry = True
        Me.ContactResult.CentryEnabledFinder = True
        Me.ContactResult.CentryReadOnly = False
        Me.ContactResult.CentryReadOnlyShowLabel = False
        Me.ContactResult.CentryRemoveAllowed = True
        Me.ContactResult.CentryShowOnlyButton = False
        Me.ContactResult.CentryWhere = ""
        Me.ContactResult.ID = Nothing
        Me.ContactResult.IDArray = CType(resources.GetObject("ContactResult.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ContactResult.Location = New System.Drawing.Point(186, 37)
        Me.ContactResult.MultiSelect = False
        Me.ContactResult.Name = "ContactResult"
        Me.ContactResult.Size = New System.Drawing.Size(367, 20)
        Me.ContactResult.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.ContactResult, "ID")
        Me.TM.SettmColumnName(Me.ContactResult, "contact_result_id")
        Me.TM.SettmDataFormatString(Me.ContactResult, "")
        Me.TM.SettmDataFormatting(Me.ContactResult, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ContactResult, "")
        Me.TM.SettmGroupBy(Me.ContactResult, "")
        Me.TM.SettmHaving(Me.ContactResult, "")
        Me.TM.SettmNullValue(Me.ContactResult, "")
        Me.TM.SettmSelectExpression(Me.ContactResult, "")
        Me.TM.SettmUseInInsert(Me.ContactResult, True)
        Me.TM.SettmUseInSelect(Me.ContactResult, True)
        Me.TM.SettmUseInUpdate(Me.ContactResult, True)
        '
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(186, 151)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 1000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(367, 126)
        Me.ElreVexMemoEdit1.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmColumnName(Me.ElreVexMemoEdit1, "comment")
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
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(85, 154)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 331
        Me.ElreVexSpaceLabel2.Text = "Komentar"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'txtCaseCount
        '
        Me.txtCaseCount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCaseCount.Location = New System.Drawing.Point(314, 295)
        Me.txtCaseCount.Name = "txtCaseCount"
        Me.txtCaseCount.Size = New System.Drawing.Size(15, 13)
        Me.txtCaseCount.TabIndex = 333
        Me.txtCaseCount.Text = "---"
        Me.TM.SettmBindableProperty(Me.txtCaseCount, "")
        Me.TM.SettmColumnName(Me.txtCaseCount, "")
        Me.TM.SettmDataFormatString(Me.txtCaseCount, "")
        Me.TM.SettmDefaultValue(Me.txtCaseCount, "")
        Me.TM.SettmGroupBy(Me.txtCaseCount, "")
        Me.TM.SettmHaving(Me.txtCaseCount, "")
        Me.TM.SettmNullValue(Me.txtCaseCount, "")
        Me.TM.SettmSelectExpression(Me.txtCaseCount, "")
        Me.txtCaseCount.Visible = False
        '
        'lblCaseCount
        '
        Me.lblCaseCount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCaseCount.FillEmptySpace = True
        Me.lblCaseCount.Location = New System.Drawing.Point(186, 295)
        Me.lblCaseCount.Name = "lblCaseCount"
        Me.lblCaseCount.Size = New System.Drawing.Size(122, 13)
        Me.lblCaseCount.TabIndex = 332
        Me.lblCaseCount.Text = "Odabranih predmeta"
        Me.TM.SettmBindableProperty(Me.lblCaseCount, "")
        Me.TM.SettmColumnName(Me.lblCaseCount, "")
        Me.TM.SettmDataFormatString(Me.lblCaseCount, "")
        Me.TM.SettmDefaultValue(Me.lblCaseCount, "")
        Me.TM.SettmGroupBy(Me.lblCaseCount, "")
        Me.TM.SettmHaving(Me.lblCaseCount, "")
        Me.TM.SettmNullValue(Me.lblCaseCount, "")
        Me.TM.SettmSelectExpression(Me.lblCaseCount, "")
        Me.lblCaseCount.Visible = False
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(478, 290)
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
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.transform_48
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 329
        Me.TM.SettmBindableProperty(Me.PictureEdit1, "")
        Me.TM.SettmColumnName(Me.PictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit1, "")
        Me.TM.SettmGroupBy(Me.PictureEdit1, "")
        Me.TM.SettmHaving(Me.PictureEdit1, "")
        Me.TM.SettmNullValue(Me.PictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit1, "")
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(397, 290)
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
        'frmDocumentContactResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(565, 325)
        Me.Controls.Add(Me.txtCaseCount)
        Me.Controls.Add(Me.lblCaseCount)
        Me.Controls.Add(Me.ElreVexMemoEdit1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.OutcomeText)
        Me.Controls.Add(Me.Outcome)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.ContactDate)
        Me.Controls.Add(Me.UserId)
        Me.Controls.Add(Me.ContactResult)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentContactResult"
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
        CType(Me.ContactDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Outcome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutcomeText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ContactDate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents UserId As Centry.ChooserControl
    Friend WithEvents ContactResult As Centry.ChooserControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Outcome As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents OutcomeText As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtCaseCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCaseCount As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
