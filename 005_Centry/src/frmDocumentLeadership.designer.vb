<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentLeadership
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
        Me.TM = New ObdaBex.Database.TransactionManager()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PersonType = New ObdaBex.Workspace.ElreVexLookUpEdit()
        Me.ChooserControl1 = New Centry.ChooserControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ElreVexTextEdit4 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit5 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexTextEdit3 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit2 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit1 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Naziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.PersonType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TM.TableViewName = "person_leadership"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(510, 239)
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
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(429, 239)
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
        'PersonType
        '
        Me.PersonType.EnterMoveNextControl = True
        Me.PersonType.Location = New System.Drawing.Point(192, 12)
        Me.PersonType.Name = "PersonType"
        Me.PersonType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PersonType.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Naziv")})
        Me.PersonType.Properties.DisplayMember = "name"
        Me.PersonType.Properties.NullText = " "
        Me.PersonType.Properties.ShowFooter = False
        Me.PersonType.Properties.ShowHeader = False
        Me.PersonType.Properties.ValueMember = "id"
        Me.PersonType.Size = New System.Drawing.Size(159, 20)
        Me.PersonType.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.PersonType, "EditValue")
        Me.TM.SettmColumnName(Me.PersonType, "person_type")
        Me.TM.SettmDataFormatString(Me.PersonType, "")
        Me.TM.SettmDefaultValue(Me.PersonType, "")
        Me.TM.SettmGroupBy(Me.PersonType, "")
        Me.TM.SettmHaving(Me.PersonType, "")
        Me.TM.SettmNullValue(Me.PersonType, "")
        Me.TM.SettmSelectExpression(Me.PersonType, "")
        Me.TM.SettmUseInInsert(Me.PersonType, True)
        Me.TM.SettmUseInSelect(Me.PersonType, True)
        Me.TM.SettmUseInUpdate(Me.PersonType, True)
        '
        'ChooserControl1
        '
        Me.ChooserControl1.CentryAddNewAllowed = True
        Me.ChooserControl1.CentryDataObjectType = Centry.DataObjectType.City
        Me.ChooserControl1.CentryEnabledEntry = True
        Me.ChooserControl1.CentryEnabledFinder = True
        Me.ChooserControl1.CentryReadOnly = False
        Me.ChooserControl1.CentryRemoveAllowed = True
        Me.ChooserControl1.CentryShowOnlyButton = False
        Me.ChooserControl1.CentryWhere = ""
        Me.ChooserControl1.ID = Nothing
        Me.ChooserControl1.Location = New System.Drawing.Point(192, 116)
        Me.ChooserControl1.Name = "ChooserControl1"
        Me.ChooserControl1.Size = New System.Drawing.Size(391, 20)
        Me.ChooserControl1.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.ChooserControl1, "ID")
        Me.TM.SettmColumnName(Me.ChooserControl1, "city_id")
        Me.TM.SettmDataFormatString(Me.ChooserControl1, "")
        Me.TM.SettmDataFormatting(Me.ChooserControl1, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ChooserControl1, "")
        Me.TM.SettmGroupBy(Me.ChooserControl1, "")
        Me.TM.SettmHaving(Me.ChooserControl1, "")
        Me.TM.SettmNullValue(Me.ChooserControl1, "")
        Me.TM.SettmSelectExpression(Me.ChooserControl1, "")
        Me.TM.SettmUseInInsert(Me.ChooserControl1, True)
        Me.TM.SettmUseInSelect(Me.ChooserControl1, True)
        Me.TM.SettmUseInUpdate(Me.ChooserControl1, True)
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.Centry.My.Resources.Resources.group_48
        Me.PictureEdit1.Location = New System.Drawing.Point(10, 6)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 320
        Me.TM.SettmBindableProperty(Me.PictureEdit1, "")
        Me.TM.SettmColumnName(Me.PictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit1, "")
        Me.TM.SettmGroupBy(Me.PictureEdit1, "")
        Me.TM.SettmHaving(Me.PictureEdit1, "")
        Me.TM.SettmNullValue(Me.PictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit1, "")
        '
        'ElreVexTextEdit4
        '
        Me.ElreVexTextEdit4.EnterMoveNextControl = True
        Me.ElreVexTextEdit4.Location = New System.Drawing.Point(192, 64)
        Me.ElreVexTextEdit4.Name = "ElreVexTextEdit4"
        Me.ElreVexTextEdit4.Properties.MaxLength = 200
        Me.ElreVexTextEdit4.Size = New System.Drawing.Size(122, 20)
        Me.ElreVexTextEdit4.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit4, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit4, "serial_number")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit4, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit4, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit4, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit4, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit4, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit4, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit4, True)
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(79, 67)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 317
        Me.ElreVexSpaceLabel7.Text = "OIB"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel7, "")
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(79, 119)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 316
        Me.ElreVexSpaceLabel6.Text = "Mjesto"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'ElreVexTextEdit5
        '
        Me.ElreVexTextEdit5.EnterMoveNextControl = True
        Me.ElreVexTextEdit5.Location = New System.Drawing.Point(192, 194)
        Me.ElreVexTextEdit5.Name = "ElreVexTextEdit5"
        Me.ElreVexTextEdit5.Properties.MaxLength = 200
        Me.ElreVexTextEdit5.Size = New System.Drawing.Size(391, 20)
        Me.ElreVexTextEdit5.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit5, "")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit5, "email")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit5, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit5, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit5, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit5, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit5, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit5, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit5, True)
        '
        'ElreVexTextEdit3
        '
        Me.ElreVexTextEdit3.EnterMoveNextControl = True
        Me.ElreVexTextEdit3.Location = New System.Drawing.Point(192, 168)
        Me.ElreVexTextEdit3.Name = "ElreVexTextEdit3"
        Me.ElreVexTextEdit3.Properties.MaxLength = 200
        Me.ElreVexTextEdit3.Size = New System.Drawing.Size(391, 20)
        Me.ElreVexTextEdit3.TabIndex = 67
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit3, "")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit3, "cell_phone")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit3, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit3, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit3, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit3, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit3, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit3, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit3, True)
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(79, 197)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 319
        Me.ElreVexSpaceLabel5.Text = "E-mail"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'ElreVexTextEdit2
        '
        Me.ElreVexTextEdit2.EnterMoveNextControl = True
        Me.ElreVexTextEdit2.Location = New System.Drawing.Point(192, 142)
        Me.ElreVexTextEdit2.Name = "ElreVexTextEdit2"
        Me.ElreVexTextEdit2.Properties.MaxLength = 200
        Me.ElreVexTextEdit2.Size = New System.Drawing.Size(391, 20)
        Me.ElreVexTextEdit2.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit2, "")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit2, "phone")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit2, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit2, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit2, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit2, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit2, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit2, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit2, True)
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(79, 171)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 318
        Me.ElreVexSpaceLabel4.Text = "Mobitel"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'ElreVexTextEdit1
        '
        Me.ElreVexTextEdit1.EnterMoveNextControl = True
        Me.ElreVexTextEdit1.Location = New System.Drawing.Point(192, 90)
        Me.ElreVexTextEdit1.Name = "ElreVexTextEdit1"
        Me.ElreVexTextEdit1.Properties.MaxLength = 200
        Me.ElreVexTextEdit1.Size = New System.Drawing.Size(391, 20)
        Me.ElreVexTextEdit1.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit1, "address")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit1, True)
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(79, 145)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 312
        Me.ElreVexSpaceLabel2.Text = "Telefon"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'Naziv
        '
        Me.Naziv.EnterMoveNextControl = True
        Me.Naziv.Location = New System.Drawing.Point(192, 38)
        Me.Naziv.Name = "Naziv"
        Me.Naziv.Properties.MaxLength = 200
        Me.Naziv.Size = New System.Drawing.Size(391, 20)
        Me.Naziv.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.Naziv, "EditValue")
        Me.TM.SettmColumnName(Me.Naziv, "name")
        Me.TM.SettmDataFormatString(Me.Naziv, "")
        Me.TM.SettmDefaultValue(Me.Naziv, "")
        Me.TM.SettmGroupBy(Me.Naziv, "")
        Me.TM.SettmHaving(Me.Naziv, "")
        Me.TM.SettmNullValue(Me.Naziv, "")
        Me.TM.SettmSelectExpression(Me.Naziv, "")
        Me.TM.SettmUseInInsert(Me.Naziv, True)
        Me.TM.SettmUseInSelect(Me.Naziv, True)
        Me.TM.SettmUseInUpdate(Me.Naziv, True)
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(79, 93)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 313
        Me.ElreVexSpaceLabel3.Text = "Adresa"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(79, 15)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 315
        Me.ElreVexSpaceLabel8.Text = "Osoba"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(79, 41)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 314
        Me.ElreVexSpaceLabel1.Text = "Naziv"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'frmDocumentLeadership
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(597, 274)
        Me.ControlBox = False
        Me.Controls.Add(Me.PersonType)
        Me.Controls.Add(Me.ChooserControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.ElreVexTextEdit4)
        Me.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.Controls.Add(Me.ElreVexTextEdit5)
        Me.Controls.Add(Me.ElreVexTextEdit3)
        Me.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.Controls.Add(Me.ElreVexTextEdit2)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexTextEdit1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.Naziv)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.pb_izlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentLeadership"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vlasnik / direktor"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.PersonType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PersonType As ObdaBex.Workspace.ElreVexLookUpEdit
    Friend WithEvents ChooserControl1 As Centry.ChooserControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ElreVexTextEdit4 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit5 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexTextEdit3 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit2 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit1 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Naziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
