<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentMovableProperty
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
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.Registration = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.TM = New ObdaBex.Database.TransactionManager()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Iznos = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Chassis = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.VehicleType = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCalcEdit1 = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.Currency = New Centry.ChooserControl()
        CType(Me.Registration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Iznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chassis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelGroupStatus
        '
        Me.LabelGroupStatus.Location = New System.Drawing.Point(540, 15)
        Me.LabelGroupStatus.Name = "LabelGroupStatus"
        Me.LabelGroupStatus.Size = New System.Drawing.Size(0, 13)
        Me.LabelGroupStatus.TabIndex = 312
        Me.TM.SetTMBindableProperty(Me.LabelGroupStatus, "")
        Me.TM.SetTMColumnName(Me.LabelGroupStatus, "")
        Me.TM.SetTMDataFormatString(Me.LabelGroupStatus, "")
        Me.TM.SetTMDefaultValue(Me.LabelGroupStatus, "")
        Me.TM.SetTMGroupBy(Me.LabelGroupStatus, "")
        Me.TM.SetTMHaving(Me.LabelGroupStatus, "")
        Me.TM.SetTMNullValue(Me.LabelGroupStatus, "")
        Me.TM.SetTMSelectExpression(Me.LabelGroupStatus, "")
        Me.LabelGroupStatus.Visible = False
        '
        'Registration
        '
        Me.Registration.EnterMoveNextControl = True
        Me.Registration.Location = New System.Drawing.Point(221, 35)
        Me.Registration.Name = "Registration"
        Me.Registration.Properties.MaxLength = 50
        Me.Registration.Size = New System.Drawing.Size(368, 20)
        Me.Registration.TabIndex = 1
        Me.TM.SetTMBindableProperty(Me.Registration, "")
        Me.TM.SetTMColumnName(Me.Registration, "registration")
        Me.TM.SetTMDataFormatString(Me.Registration, "")
        Me.TM.SetTMDefaultValue(Me.Registration, "")
        Me.TM.SetTMGroupBy(Me.Registration, "")
        Me.TM.SetTMHaving(Me.Registration, "")
        Me.TM.SetTMNullValue(Me.Registration, "")
        Me.TM.SetTMSelectExpression(Me.Registration, "")
        Me.TM.SetTMUseInInsert(Me.Registration, True)
        Me.TM.SetTMUseInSelect(Me.Registration, True)
        Me.TM.SetTMUseInUpdate(Me.Registration, True)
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
        Me.TM.TableViewName = "person_movable_property"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(85, 38)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 310
        Me.ElreVexSpaceLabel1.Text = "Registracija"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.money_48
        Me.PictureEdit1.Location = New System.Drawing.Point(11, 9)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 313
        Me.TM.SetTMBindableProperty(Me.PictureEdit1, "")
        Me.TM.SetTMColumnName(Me.PictureEdit1, "")
        Me.TM.SetTMDataFormatString(Me.PictureEdit1, "")
        Me.TM.SetTMDefaultValue(Me.PictureEdit1, "")
        Me.TM.SetTMGroupBy(Me.PictureEdit1, "")
        Me.TM.SetTMHaving(Me.PictureEdit1, "")
        Me.TM.SetTMNullValue(Me.PictureEdit1, "")
        Me.TM.SetTMSelectExpression(Me.PictureEdit1, "")
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(514, 297)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
        Me.pb_izlaz.Text = "Izlaz"
        Me.TM.SetTMBindableProperty(Me.pb_izlaz, "")
        Me.TM.SetTMColumnName(Me.pb_izlaz, "")
        Me.TM.SetTMDataFormatString(Me.pb_izlaz, "")
        Me.TM.SetTMDefaultValue(Me.pb_izlaz, "")
        Me.TM.SetTMGroupBy(Me.pb_izlaz, "")
        Me.TM.SetTMHaving(Me.pb_izlaz, "")
        Me.TM.SetTMNullValue(Me.pb_izlaz, "")
        Me.TM.SetTMSelectExpression(Me.pb_izlaz, "")
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(433, 297)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Spremi"
        Me.TM.SetTMBindableProperty(Me.pb_spremi, "")
        Me.TM.SetTMColumnName(Me.pb_spremi, "")
        Me.TM.SetTMDataFormatString(Me.pb_spremi, "")
        Me.TM.SetTMDefaultValue(Me.pb_spremi, "")
        Me.TM.SetTMGroupBy(Me.pb_spremi, "")
        Me.TM.SetTMHaving(Me.pb_spremi, "")
        Me.TM.SetTMNullValue(Me.pb_spremi, "")
        Me.TM.SetTMSelectExpression(Me.pb_spremi, "")
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(85, 90)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 314
        Me.ElreVexSpaceLabel4.Text = "Godina proizvodnje"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'Iznos
        '
        Me.Iznos.EnterMoveNextControl = True
        Me.Iznos.Location = New System.Drawing.Point(221, 87)
        Me.Iznos.Name = "Iznos"
        Me.Iznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Iznos.Properties.DisplayFormat.FormatString = "d0"
        Me.Iznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Iznos.Properties.EditFormat.FormatString = "d0"
        Me.Iznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Iznos.Properties.Mask.EditMask = "d0"
        Me.Iznos.Properties.Precision = 2
        Me.Iznos.Size = New System.Drawing.Size(107, 20)
        Me.Iznos.TabIndex = 3
        Me.TM.SetTMBindableProperty(Me.Iznos, "EditValue")
        Me.TM.SetTMColumnName(Me.Iznos, "production_year")
        Me.TM.SetTMDataFormatString(Me.Iznos, "")
        Me.TM.SetTMDataFormatting(Me.Iznos, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SetTMDefaultValue(Me.Iznos, "")
        Me.TM.SetTMGroupBy(Me.Iznos, "")
        Me.TM.SetTMHaving(Me.Iznos, "")
        Me.TM.SetTMNullValue(Me.Iznos, "")
        Me.TM.SetTMSelectExpression(Me.Iznos, "")
        Me.TM.SetTMUseInInsert(Me.Iznos, True)
        Me.TM.SetTMUseInSelect(Me.Iznos, True)
        Me.TM.SetTMUseInUpdate(Me.Iznos, True)
        '
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(221, 139)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        CType(Me.ElreVexMemoEdit1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).MaxLength = 4000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(368, 146)
        Me.ElreVexMemoEdit1.TabIndex = 6
        Me.TM.SetTMBindableProperty(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMColumnName(Me.ElreVexMemoEdit1, "description")
        Me.TM.SetTMDataFormatString(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMGroupBy(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMHaving(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMNullValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMUseInInsert(Me.ElreVexMemoEdit1, True)
        Me.TM.SetTMUseInSelect(Me.ElreVexMemoEdit1, True)
        Me.TM.SetTMUseInUpdate(Me.ElreVexMemoEdit1, True)
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(85, 142)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 316
        Me.ElreVexSpaceLabel2.Text = "Opis"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(85, 12)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 310
        Me.ElreVexSpaceLabel3.Text = "Vrsta vozila"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(85, 64)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 310
        Me.ElreVexSpaceLabel5.Text = "Šasija"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'Chassis
        '
        Me.Chassis.EnterMoveNextControl = True
        Me.Chassis.Location = New System.Drawing.Point(221, 61)
        Me.Chassis.Name = "Chassis"
        Me.Chassis.Properties.MaxLength = 50
        Me.Chassis.Size = New System.Drawing.Size(368, 20)
        Me.Chassis.TabIndex = 2
        Me.TM.SetTMBindableProperty(Me.Chassis, "")
        Me.TM.SetTMColumnName(Me.Chassis, "chassis")
        Me.TM.SetTMDataFormatString(Me.Chassis, "")
        Me.TM.SetTMDefaultValue(Me.Chassis, "")
        Me.TM.SetTMGroupBy(Me.Chassis, "")
        Me.TM.SetTMHaving(Me.Chassis, "")
        Me.TM.SetTMNullValue(Me.Chassis, "")
        Me.TM.SetTMSelectExpression(Me.Chassis, "")
        Me.TM.SetTMUseInInsert(Me.Chassis, True)
        Me.TM.SetTMUseInSelect(Me.Chassis, True)
        Me.TM.SetTMUseInUpdate(Me.Chassis, True)
        '
        'VehicleType
        '
        Me.VehicleType.CentryAddNewAllowed = True
        Me.VehicleType.CentryDataObjectType = mdlEnumerators.DataObjectType.VehicleType
        Me.VehicleType.CentryEnabledEntry = True
        Me.VehicleType.CentryEnabledFinder = True
        Me.VehicleType.CentryReadOnly = False
        Me.VehicleType.CentryRemoveAllowed = True
        Me.VehicleType.CentryShowOnlyButton = False
        Me.VehicleType.CentryWhere = ""
        Me.VehicleType.ID = Nothing
        Me.VehicleType.Location = New System.Drawing.Point(221, 9)
        Me.VehicleType.Name = "VehicleType"
        Me.VehicleType.Size = New System.Drawing.Size(368, 20)
        Me.VehicleType.TabIndex = 0
        Me.TM.SetTMBindableProperty(Me.VehicleType, "ID")
        Me.TM.SetTMColumnName(Me.VehicleType, "vehicle_type_id")
        Me.TM.SetTMDataFormatString(Me.VehicleType, "")
        Me.TM.SetTMDataFormatting(Me.VehicleType, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SetTMDefaultValue(Me.VehicleType, "")
        Me.TM.SetTMGroupBy(Me.VehicleType, "")
        Me.TM.SetTMHaving(Me.VehicleType, "")
        Me.TM.SetTMNullValue(Me.VehicleType, "")
        Me.TM.SetTMSelectExpression(Me.VehicleType, "")
        Me.TM.SetTMUseInInsert(Me.VehicleType, True)
        Me.TM.SetTMUseInSelect(Me.VehicleType, True)
        Me.TM.SetTMUseInUpdate(Me.VehicleType, True)
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(85, 116)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 314
        Me.ElreVexSpaceLabel6.Text = "Vrijednost"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'ElreVexCalcEdit1
        '
        Me.ElreVexCalcEdit1.EnterMoveNextControl = True
        Me.ElreVexCalcEdit1.Location = New System.Drawing.Point(221, 113)
        Me.ElreVexCalcEdit1.Name = "ElreVexCalcEdit1"
        Me.ElreVexCalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatString = "n2"
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatString = "n2"
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.Mask.EditMask = "n2"
        Me.ElreVexCalcEdit1.Properties.Precision = 2
        Me.ElreVexCalcEdit1.Size = New System.Drawing.Size(107, 20)
        Me.ElreVexCalcEdit1.TabIndex = 4
        Me.TM.SetTMBindableProperty(Me.ElreVexCalcEdit1, "Value")
        Me.TM.SetTMColumnName(Me.ElreVexCalcEdit1, "value")
        Me.TM.SetTMDataFormatString(Me.ElreVexCalcEdit1, "")
        Me.TM.SetTMDataFormatting(Me.ElreVexCalcEdit1, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SetTMDefaultValue(Me.ElreVexCalcEdit1, "")
        Me.TM.SetTMGroupBy(Me.ElreVexCalcEdit1, "")
        Me.TM.SetTMHaving(Me.ElreVexCalcEdit1, "")
        Me.TM.SetTMNullValue(Me.ElreVexCalcEdit1, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexCalcEdit1, "")
        Me.TM.SetTMUseInInsert(Me.ElreVexCalcEdit1, True)
        Me.TM.SetTMUseInSelect(Me.ElreVexCalcEdit1, True)
        Me.TM.SetTMUseInUpdate(Me.ElreVexCalcEdit1, True)
        '
        'Currency
        '
        Me.Currency.CentryAddNewAllowed = False
        Me.Currency.CentryDataObjectType = mdlEnumerators.DataObjectType.Currency
        Me.Currency.CentryEnabledEntry = True
        Me.Currency.CentryEnabledFinder = True
        Me.Currency.CentryReadOnly = False
        Me.Currency.CentryRemoveAllowed = True
        Me.Currency.CentryShowOnlyButton = False
        Me.Currency.CentryWhere = ""
        Me.Currency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Currency.ID = Nothing
        Me.Currency.Location = New System.Drawing.Point(334, 113)
        Me.Currency.Name = "Currency"
        Me.Currency.Size = New System.Drawing.Size(255, 20)
        Me.Currency.TabIndex = 5
        Me.TM.SetTMBindableProperty(Me.Currency, "ID")
        Me.TM.SetTMColumnName(Me.Currency, "currency_id")
        Me.TM.SetTMDataFormatString(Me.Currency, "")
        Me.TM.SetTMDataFormatting(Me.Currency, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SetTMDefaultValue(Me.Currency, "")
        Me.TM.SetTMGroupBy(Me.Currency, "")
        Me.TM.SetTMHaving(Me.Currency, "")
        Me.TM.SetTMNullValue(Me.Currency, "")
        Me.TM.SetTMSelectExpression(Me.Currency, "")
        Me.TM.SetTMUseInInsert(Me.Currency, True)
        Me.TM.SetTMUseInSelect(Me.Currency, True)
        Me.TM.SetTMUseInUpdate(Me.Currency, True)
        '
        'frmDocumentMovableProperty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(601, 332)
        Me.ControlBox = False
        Me.Controls.Add(Me.Currency)
        Me.Controls.Add(Me.VehicleType)
        Me.Controls.Add(Me.ElreVexMemoEdit1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ElreVexCalcEdit1)
        Me.Controls.Add(Me.Iznos)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelGroupStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.Chassis)
        Me.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.Controls.Add(Me.Registration)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentMovableProperty"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vozilo"
        Me.TM.SetTMBindableProperty(Me, "")
        Me.TM.SetTMColumnName(Me, "")
        Me.TM.SetTMDataFormatString(Me, "")
        Me.TM.SetTMDefaultValue(Me, "")
        Me.TM.SetTMGroupBy(Me, "")
        Me.TM.SetTMHaving(Me, "")
        Me.TM.SetTMNullValue(Me, "")
        Me.TM.SetTMSelectExpression(Me, "")
        CType(Me.Registration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Iznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chassis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelGroupStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Registration As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Iznos As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents VehicleType As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Chassis As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCalcEdit1 As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents Currency As Centry.ChooserControl
End Class
