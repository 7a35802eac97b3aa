<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PersonInformationControl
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
        Me.ElreVexSpaceLabel21 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.IdNumber = New DevExpress.XtraEditors.LabelControl()
        Me.ResidenceAddress = New DevExpress.XtraEditors.LabelControl()
        Me.IdNumber2 = New DevExpress.XtraEditors.LabelControl()
        Me.Address = New DevExpress.XtraEditors.LabelControl()
        Me.PersonName = New DevExpress.XtraEditors.LabelControl()
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel38 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PersonType = New Centry.ChooserControl()
        Me.City = New Centry.ChooserControl()
        Me.ResidenceCity = New Centry.ChooserControl()
        Me.SuspendLayout()
        '
        'ElreVexSpaceLabel21
        '
        Me.ElreVexSpaceLabel21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel21.FillEmptySpace = True
        Me.ElreVexSpaceLabel21.Location = New System.Drawing.Point(5, 6)
        Me.ElreVexSpaceLabel21.Name = "ElreVexSpaceLabel21"
        Me.ElreVexSpaceLabel21.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel21.TabIndex = 20
        Me.ElreVexSpaceLabel21.Text = "Vrsta osobe"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel21, "")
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
        Me.TM.TableViewName = "person"
        '
        'IdNumber
        '
        Me.IdNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IdNumber.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IdNumber.AutoEllipsis = True
        Me.IdNumber.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.IdNumber.Location = New System.Drawing.Point(135, 74)
        Me.IdNumber.Name = "IdNumber"
        Me.IdNumber.Size = New System.Drawing.Size(319, 13)
        Me.IdNumber.TabIndex = 19
        Me.IdNumber.Text = "---"
        Me.TM.SettmBindableProperty(Me.IdNumber, "")
        Me.TM.SettmColumnName(Me.IdNumber, "id_number")
        Me.TM.SettmDataFormatString(Me.IdNumber, "")
        Me.TM.SettmDefaultValue(Me.IdNumber, "")
        Me.TM.SettmGroupBy(Me.IdNumber, "")
        Me.TM.SettmHaving(Me.IdNumber, "")
        Me.TM.SettmNullValue(Me.IdNumber, "")
        Me.TM.SettmSelectExpression(Me.IdNumber, "")
        Me.TM.SettmUseInSelect(Me.IdNumber, True)
        '
        'ResidenceAddress
        '
        Me.ResidenceAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResidenceAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ResidenceAddress.AutoEllipsis = True
        Me.ResidenceAddress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ResidenceAddress.Location = New System.Drawing.Point(135, 146)
        Me.ResidenceAddress.Name = "ResidenceAddress"
        Me.ResidenceAddress.Size = New System.Drawing.Size(319, 13)
        Me.ResidenceAddress.TabIndex = 18
        Me.ResidenceAddress.Text = "---"
        Me.TM.SettmBindableProperty(Me.ResidenceAddress, "")
        Me.TM.SettmColumnName(Me.ResidenceAddress, "residence_address")
        Me.TM.SettmDataFormatString(Me.ResidenceAddress, "")
        Me.TM.SettmDefaultValue(Me.ResidenceAddress, "")
        Me.TM.SettmGroupBy(Me.ResidenceAddress, "")
        Me.TM.SettmHaving(Me.ResidenceAddress, "")
        Me.TM.SettmNullValue(Me.ResidenceAddress, "")
        Me.TM.SettmSelectExpression(Me.ResidenceAddress, "")
        Me.TM.SettmUseInSelect(Me.ResidenceAddress, True)
        '
        'IdNumber2
        '
        Me.IdNumber2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IdNumber2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IdNumber2.AutoEllipsis = True
        Me.IdNumber2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.IdNumber2.Location = New System.Drawing.Point(135, 52)
        Me.IdNumber2.Name = "IdNumber2"
        Me.IdNumber2.Size = New System.Drawing.Size(319, 13)
        Me.IdNumber2.TabIndex = 17
        Me.IdNumber2.Text = "---"
        Me.TM.SettmBindableProperty(Me.IdNumber2, "")
        Me.TM.SettmColumnName(Me.IdNumber2, "id_number2")
        Me.TM.SettmDataFormatString(Me.IdNumber2, "")
        Me.TM.SettmDefaultValue(Me.IdNumber2, "")
        Me.TM.SettmGroupBy(Me.IdNumber2, "")
        Me.TM.SettmHaving(Me.IdNumber2, "")
        Me.TM.SettmNullValue(Me.IdNumber2, "")
        Me.TM.SettmSelectExpression(Me.IdNumber2, "")
        Me.TM.SettmUseInSelect(Me.IdNumber2, True)
        '
        'Address
        '
        Me.Address.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Address.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Address.AutoEllipsis = True
        Me.Address.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.Address.Location = New System.Drawing.Point(135, 98)
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(319, 13)
        Me.Address.TabIndex = 21
        Me.Address.Text = "---"
        Me.TM.SettmBindableProperty(Me.Address, "")
        Me.TM.SettmColumnName(Me.Address, "address")
        Me.TM.SettmDataFormatString(Me.Address, "")
        Me.TM.SettmDefaultValue(Me.Address, "")
        Me.TM.SettmGroupBy(Me.Address, "")
        Me.TM.SettmHaving(Me.Address, "")
        Me.TM.SettmNullValue(Me.Address, "")
        Me.TM.SettmSelectExpression(Me.Address, "")
        Me.TM.SettmUseInSelect(Me.Address, True)
        '
        'PersonName
        '
        Me.PersonName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersonName.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonName.AutoEllipsis = True
        Me.PersonName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.PersonName.Location = New System.Drawing.Point(135, 28)
        Me.PersonName.Name = "PersonName"
        Me.PersonName.Size = New System.Drawing.Size(319, 13)
        Me.PersonName.TabIndex = 15
        Me.PersonName.Text = "---"
        Me.TM.SettmBindableProperty(Me.PersonName, "")
        Me.TM.SettmColumnName(Me.PersonName, "name")
        Me.TM.SettmDataFormatString(Me.PersonName, "")
        Me.TM.SettmDefaultValue(Me.PersonName, "")
        Me.TM.SettmGroupBy(Me.PersonName, "")
        Me.TM.SettmHaving(Me.PersonName, "")
        Me.TM.SettmNullValue(Me.PersonName, "")
        Me.TM.SettmSelectExpression(Me.PersonName, "")
        Me.TM.SettmUseInSelect(Me.PersonName, True)
        '
        'lblName
        '
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblName.FillEmptySpace = True
        Me.lblName.Location = New System.Drawing.Point(5, 26)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(122, 13)
        Me.lblName.TabIndex = 9
        Me.lblName.Text = "Naziv"
        Me.TM.SettmBindableProperty(Me.lblName, "")
        Me.TM.SettmColumnName(Me.lblName, "")
        Me.TM.SettmDataFormatString(Me.lblName, "")
        Me.TM.SettmDefaultValue(Me.lblName, "")
        Me.TM.SettmGroupBy(Me.lblName, "")
        Me.TM.SettmHaving(Me.lblName, "")
        Me.TM.SettmNullValue(Me.lblName, "")
        Me.TM.SettmSelectExpression(Me.lblName, "")
        '
        'ElreVexSpaceLabel38
        '
        Me.ElreVexSpaceLabel38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel38.FillEmptySpace = True
        Me.ElreVexSpaceLabel38.Location = New System.Drawing.Point(5, 146)
        Me.ElreVexSpaceLabel38.Name = "ElreVexSpaceLabel38"
        Me.ElreVexSpaceLabel38.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel38.TabIndex = 13
        Me.ElreVexSpaceLabel38.Text = "Adresa stanovanja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel38, "")
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(5, 98)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 12
        Me.ElreVexSpaceLabel2.Text = "Adresa prebivališta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(5, 122)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 11
        Me.ElreVexSpaceLabel7.Text = "Mjesto prebivališta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel7, "")
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(5, 50)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 10
        Me.ElreVexSpaceLabel1.Text = "MBG"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(5, 170)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 14
        Me.ElreVexSpaceLabel3.Text = "Mjesto stanovanja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(5, 74)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 16
        Me.ElreVexSpaceLabel5.Text = "OIB"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'PersonType
        '
        Me.PersonType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersonType.CentryAddNewAllowed = False
        Me.PersonType.CentryAutoFetchDataOnPopup = True
        Me.PersonType.CentryDataObjectType = DataObjectType.PersonType
        Me.PersonType.CentryEnabledEntry = False
        Me.PersonType.CentryEnabledFinder = True
        Me.PersonType.CentryReadOnly = True
        Me.PersonType.CentryReadOnlyShowLabel = True
        Me.PersonType.CentryRemoveAllowed = False
        Me.PersonType.CentryShowOnlyButton = False
        Me.PersonType.CentryWhere = ""
        Me.PersonType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonType.ID = Nothing
        Me.PersonType.Location = New System.Drawing.Point(135, 3)
        Me.PersonType.Name = "PersonType"
        Me.PersonType.Size = New System.Drawing.Size(319, 20)
        Me.PersonType.TabIndex = 22
        Me.TM.SettmBindableProperty(Me.PersonType, "ID")
        Me.TM.SettmColumnName(Me.PersonType, "person_type_id")
        Me.TM.SettmDataFormatString(Me.PersonType, "")
        Me.TM.SettmDataFormatting(Me.PersonType, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.PersonType, "")
        Me.TM.SettmGroupBy(Me.PersonType, "")
        Me.TM.SettmHaving(Me.PersonType, "")
        Me.TM.SettmNullValue(Me.PersonType, "")
        Me.TM.SettmSelectExpression(Me.PersonType, "")
        Me.TM.SettmUseInInsert(Me.PersonType, True)
        Me.TM.SettmUseInSelect(Me.PersonType, True)
        Me.TM.SettmUseInUpdate(Me.PersonType, True)
        '
        'City
        '
        Me.City.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.City.CentryAddNewAllowed = False
        Me.City.CentryAutoFetchDataOnPopup = True
        Me.City.CentryDataObjectType = DataObjectType.City
        Me.City.CentryEnabledEntry = False
        Me.City.CentryEnabledFinder = False
        Me.City.CentryReadOnly = True
        Me.City.CentryReadOnlyShowLabel = True
        Me.City.CentryRemoveAllowed = False
        Me.City.CentryShowOnlyButton = False
        Me.City.CentryWhere = ""
        Me.City.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.City.ID = Nothing
        Me.City.Location = New System.Drawing.Point(135, 119)
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(319, 20)
        Me.City.TabIndex = 23
        Me.TM.SettmBindableProperty(Me.City, "ID")
        Me.TM.SettmColumnName(Me.City, "city_id")
        Me.TM.SettmDataFormatString(Me.City, "")
        Me.TM.SettmDataFormatting(Me.City, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.City, "")
        Me.TM.SettmGroupBy(Me.City, "")
        Me.TM.SettmHaving(Me.City, "")
        Me.TM.SettmNullValue(Me.City, "")
        Me.TM.SettmSelectExpression(Me.City, "")
        Me.TM.SettmUseInInsert(Me.City, True)
        Me.TM.SettmUseInSelect(Me.City, True)
        Me.TM.SettmUseInUpdate(Me.City, True)
        '
        'ResidenceCity
        '
        Me.ResidenceCity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResidenceCity.CentryAddNewAllowed = False
        Me.ResidenceCity.CentryAutoFetchDataOnPopup = True
        Me.ResidenceCity.CentryDataObjectType = DataObjectType.City
        Me.ResidenceCity.CentryEnabledEntry = False
        Me.ResidenceCity.CentryEnabledFinder = False
        Me.ResidenceCity.CentryReadOnly = True
        Me.ResidenceCity.CentryReadOnlyShowLabel = True
        Me.ResidenceCity.CentryRemoveAllowed = False
        Me.ResidenceCity.CentryShowOnlyButton = False
        Me.ResidenceCity.CentryWhere = ""
        Me.ResidenceCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ResidenceCity.ID = Nothing
        Me.ResidenceCity.Location = New System.Drawing.Point(135, 167)
        Me.ResidenceCity.Name = "ResidenceCity"
        Me.ResidenceCity.Size = New System.Drawing.Size(319, 20)
        Me.ResidenceCity.TabIndex = 24
        Me.TM.SettmBindableProperty(Me.ResidenceCity, "ID")
        Me.TM.SettmColumnName(Me.ResidenceCity, "residence_city_id")
        Me.TM.SettmDataFormatString(Me.ResidenceCity, "")
        Me.TM.SettmDataFormatting(Me.ResidenceCity, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ResidenceCity, "")
        Me.TM.SettmGroupBy(Me.ResidenceCity, "")
        Me.TM.SettmHaving(Me.ResidenceCity, "")
        Me.TM.SettmNullValue(Me.ResidenceCity, "")
        Me.TM.SettmSelectExpression(Me.ResidenceCity, "")
        Me.TM.SettmUseInInsert(Me.ResidenceCity, True)
        Me.TM.SettmUseInSelect(Me.ResidenceCity, True)
        Me.TM.SettmUseInUpdate(Me.ResidenceCity, True)
        '
        'PersonInformationControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PersonType)
        Me.Controls.Add(Me.ElreVexSpaceLabel21)
        Me.Controls.Add(Me.IdNumber)
        Me.Controls.Add(Me.ResidenceAddress)
        Me.Controls.Add(Me.IdNumber2)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.PersonName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.ElreVexSpaceLabel38)
        Me.Controls.Add(Me.City)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ResidenceCity)
        Me.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.Name = "PersonInformationControl"
        Me.Size = New System.Drawing.Size(457, 196)
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PersonType As ChooserControl
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents ElreVexSpaceLabel21 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents IdNumber As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ResidenceAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents IdNumber2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Address As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PersonName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblName As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel38 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents City As ChooserControl
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ResidenceCity As ChooserControl
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
