Partial Class PersonControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        TM.setTMSelectExpression(Me.PanelAdditionalDataCompany, "")
        Me.PanelAdditionalDataCompany.Visible = False
        Me.ElreVexSpaceLabel27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel27.FillEmptySpace = True
        Me.ElreVexSpaceLabel27.Location = New System.Drawing.Point(2, 3)
        Me.ElreVexSpaceLabel27.Name = "ElreVexSpaceLabel27"
        Me.ElreVexSpaceLabel27.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel27.TabIndex = 0
        Me.ElreVexSpaceLabel27.Text = "Status firme"
        TM.setTMBindableProperty(Me.ElreVexSpaceLabel27, "")
        TM.setTMColumnName(Me.ElreVexSpaceLabel27, "")
        TM.setTMDataFormatString(Me.ElreVexSpaceLabel27, "")
        TM.setTMDefaultValue(Me.ElreVexSpaceLabel27, "")
        TM.setTMGroupBy(Me.ElreVexSpaceLabel27, "")
        TM.setTMHaving(Me.ElreVexSpaceLabel27, "")
        TM.setTMNullValue(Me.ElreVexSpaceLabel27, "")
        TM.setTMSelectExpression(Me.ElreVexSpaceLabel27, "")
        Me.ChooserControl6.CentryAddNewAllowed = False
        Me.ChooserControl6.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl6.CentryDataObjectType = mdlEnumerators.DataObjectType.CompanyStatus
        Me.ChooserControl6.CentryEnabledEntry = True
        Me.ChooserControl6.CentryEnabledFinder = True
        Me.ChooserControl6.CentryReadOnly = False
        Me.ChooserControl6.CentryReadOnlyShowLabel = False
        Me.ChooserControl6.CentryRemoveAllowed = True
        Me.ChooserControl6.CentryShowOnlyButton = False
        Me.ChooserControl6.CentryWhere = ""
        Me.ChooserControl6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ChooserControl6.ID = Nothing
        Me.ChooserControl6.Location = New System.Drawing.Point(132, 0)
        Me.ChooserControl6.Name = "ChooserControl6"
        Me.ChooserControl6.Size = New System.Drawing.Size(250, 20)
        Me.ChooserControl6.TabIndex = 70
        TM.setTMBindableProperty(Me.ChooserControl6, "ID")
        TM.setTMColumnName(Me.ChooserControl6, "company_status_id")
        TM.setTMDataFormatString(Me.ChooserControl6, "")
        TM.setTMDefaultValue(Me.ChooserControl6, "")
        TM.setTMGroupBy(Me.ChooserControl6, "")
        TM.setTMHaving(Me.ChooserControl6, "")
        TM.setTMNullValue(Me.ChooserControl6, "")
        TM.setTMSelectExpression(Me.ChooserControl6, "")
        TM.setTMUseInInsert(Me.ChooserControl6, True)
        TM.setTMUseInSelect(Me.ChooserControl6, True)
        TM.setTMUseInUpdate(Me.ChooserControl6, True)
        Me.InfoLeadership.EnterMoveNextControl = True
        Me.InfoLeadership.Location = New System.Drawing.Point(132, 26)
        Me.InfoLeadership.Name = "InfoLeadership"
        Me.InfoLeadership.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoLeadership.Properties.Appearance.Options.UseFont = True
        Me.InfoLeadership.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InfoLeadership.Properties.CloseOnLostFocus = False
        Me.InfoLeadership.Properties.ShowPopupCloseButton = False
        Me.InfoLeadership.Size = New System.Drawing.Size(250, 20)
        Me.InfoLeadership.TabIndex = 71
        TM.setTMBindableProperty(Me.InfoLeadership, "")
        TM.setTMColumnName(Me.InfoLeadership, "")
        TM.setTMDataFormatString(Me.InfoLeadership, "")
        TM.setTMDefaultValue(Me.InfoLeadership, "")
        TM.setTMGroupBy(Me.InfoLeadership, "")
        TM.setTMHaving(Me.InfoLeadership, "")
        TM.setTMNullValue(Me.InfoLeadership, "")
        TM.setTMSelectExpression(Me.InfoLeadership, "")
        Me.ElreVexSpaceLabel23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel23.FillEmptySpace = True
        Me.ElreVexSpaceLabel23.Location = New System.Drawing.Point(2, 29)
        Me.ElreVexSpaceLabel23.Name = "ElreVexSpaceLabel23"
        Me.ElreVexSpaceLabel23.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel23.TabIndex = 0
        Me.ElreVexSpaceLabel23.Text = "Vlasnik / direktor"
        TM.setTMBindableProperty(Me.ElreVexSpaceLabel23, "")
        TM.setTMColumnName(Me.ElreVexSpaceLabel23, "")
        TM.setTMDataFormatString(Me.ElreVexSpaceLabel23, "")
        TM.setTMDefaultValue(Me.ElreVexSpaceLabel23, "")
        TM.setTMGroupBy(Me.ElreVexSpaceLabel23, "")
        TM.setTMHaving(Me.ElreVexSpaceLabel23, "")
        TM.setTMNullValue(Me.ElreVexSpaceLabel23, "")
        TM.setTMSelectExpression(Me.ElreVexSpaceLabel23, "")
        Me.pb_info_leadership_add.AllowFocus = False
        Me.pb_info_leadership_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_leadership_add.Image = My.Resources.Resources.add_16
        Me.pb_info_leadership_add.Location = New System.Drawing.Point(388, 23)
        Me.pb_info_leadership_add.Name = "pb_info_leadership_add"
        Me.pb_info_leadership_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem12.Text = "Novi vlasnik/direktor"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Klikom na ovu opciju dodajete novog vlasnika ili direktora."
        SuperToolTip6.Items.Add(ToolTipTitleItem12)
        SuperToolTip6.Items.Add(ToolTipItem12)
        Me.pb_info_leadership_add.SuperTip = SuperToolTip6
        Me.pb_info_leadership_add.TabIndex = 14
        TM.setTMBindableProperty(Me.pb_info_leadership_add, "")
        TM.setTMColumnName(Me.pb_info_leadership_add, "")
        TM.setTMDataFormatString(Me.pb_info_leadership_add, "")
        TM.setTMDefaultValue(Me.pb_info_leadership_add, "")
        TM.setTMGroupBy(Me.pb_info_leadership_add, "")
        TM.setTMHaving(Me.pb_info_leadership_add, "")
        TM.setTMNullValue(Me.pb_info_leadership_add, "")
        TM.setTMSelectExpression(Me.pb_info_leadership_add, "")
        Me.PagePersonAsset.Controls.Add(Me.PanelAssetPerson)
        Me.PagePersonAsset.Controls.Add(Me.PanelAssetCompany)
        Me.PagePersonAsset.Name = "PagePersonAsset"
        Me.PagePersonAsset.PageVisible = False
        Me.PagePersonAsset.Size = New System.Drawing.Size(808, 685)
        Me.PagePersonAsset.Text = "Imovinski podaci"
        TM.setTMBindableProperty(Me.PagePersonAsset, "")
        TM.setTMColumnName(Me.PagePersonAsset, "")
        TM.setTMDataFormatString(Me.PagePersonAsset, "")
        TM.setTMDefaultValue(Me.PagePersonAsset, "")
        TM.setTMGroupBy(Me.PagePersonAsset, "")
        TM.setTMHaving(Me.PagePersonAsset, "")
        TM.setTMNullValue(Me.PagePersonAsset, "")
        TM.setTMSelectExpression(Me.PagePersonAsset, "")
        Me.PanelAssetPerson.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAssetPerson.Controls.Add(Me.InfoEmployer)
        Me.PanelAssetPerson.Controls.Add(Me.ElreVexSpaceLabel37)
        Me.PanelAssetPerson.Controls.Add(Me.ElreVexSpaceLabel34)
        Me.PanelAssetPerson.Controls.Add(Me.pb_info_employer_add)
        Me.PanelAssetPerson.Controls.Add(Me.InfoMovableProperty)
        Me.PanelAssetPerson.Controls.Add(Me.InfoAdEarnings)
        Me.PanelAssetPerson.Controls.Add(Me.ElreVexSpaceLabel35)
        Me.PanelAssetPerson.Controls.Add(Me.pb_info_MovableProperty_add)
        Me.PanelAssetPerson.Controls.Add(Me.pb_info_RealEstate_add)
        Me.PanelAssetPerson.Controls.Add(Me.ElreVexSpaceLabel36)
        Me.PanelAssetPerson.Controls.Add(Me.InfoRealEstate)
        Me.PanelAssetPerson.Controls.Add(Me.pb_info_AdEarnings_add)
        Me.PanelAssetPerson.Location = New System.Drawing.Point(13, 9)
        Me.PanelAssetPerson.Name = "PanelAssetPerson"
        Me.PanelAssetPerson.Size = New System.Drawing.Size(431, 107)
        Me.PanelAssetPerson.TabIndex = 56
        TM.setTMBindableProperty(Me.PanelAssetPerson, "")
        TM.setTMColumnName(Me.PanelAssetPerson, "")
        TM.setTMDataFormatString(Me.PanelAssetPerson, "")
        TM.setTMDefaultValue(Me.PanelAssetPerson, "")
        TM.setTMGroupBy(Me.PanelAssetPerson, "")
        TM.setTMHaving(Me.PanelAssetPerson, "")
        TM.setTMNullValue(Me.PanelAssetPerson, "")
        TM.setTMSelectExpression(Me.PanelAssetPerson, "")
        Me.PanelAssetPerson.Visible = False
        Me.InfoEmployer.EnterMoveNextControl = True
        Me.InfoEmployer.Location = New System.Drawing.Point(130, 1)
        Me.InfoEmployer.MenuManager = Me.BM
        Me.InfoEmployer.Name = "InfoEmployer"
        Me.InfoEmployer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoEmployer.Properties.Appearance.Options.UseFont = True
        Me.InfoEmployer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InfoEmployer.Properties.CloseOnLostFocus = False
        Me.InfoEmployer.Properties.PopupControl = Me.PopUpEmployer
        Me.InfoEmployer.Properties.ShowPopupCloseButton = False
        Me.InfoEmployer.Size = New System.Drawing.Size(252, 20)
        Me.InfoEmployer.TabIndex = 56
        TM.setTMBindableProperty(Me.InfoEmployer, "")
        TM.setTMColumnName(Me.InfoEmployer, "")
        TM.setTMDataFormatString(Me.InfoEmployer, "")
        TM.setTMDefaultValue(Me.InfoEmployer, "")
        TM.setTMGroupBy(Me.InfoEmployer, "")
        TM.setTMHaving(Me.InfoEmployer, "")
        TM.setTMNullValue(Me.InfoEmployer, "")
        TM.setTMSelectExpression(Me.InfoEmployer, "")
        Me.ElreVexSpaceLabel37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel37.FillEmptySpace = True
        Me.ElreVexSpaceLabel37.Location = New System.Drawing.Point(2, 84)
        Me.ElreVexSpaceLabel37.Name = "ElreVexSpaceLabel37"
        Me.ElreVexSpaceLabel37.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel37.TabIndex = 0
        Me.ElreVexSpaceLabel37.Text = "Vozila"
        TM.setTMBindableProperty(Me.ElreVexSpaceLabel37, "")
        TM.setTMColumnName(Me.ElreVexSpaceLabel37, "")
        TM.setTMDataFormatString(Me.ElreVexSpaceLabel37, "")
        TM.setTMDefaultValue(Me.ElreVexSpaceLabel37, "")
        TM.setTMGroupBy(Me.ElreVexSpaceLabel37, "")
        TM.setTMHaving(Me.ElreVexSpaceLabel37, "")
        TM.setTMNullValue(Me.ElreVexSpaceLabel37, "")
        TM.setTMSelectExpression(Me.ElreVexSpaceLabel37, "")
        Me.ElreVexSpaceLabel34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel34.FillEmptySpace = True
        Me.ElreVexSpaceLabel34.Location = New System.Drawing.Point(2, 4)
        Me.ElreVexSpaceLabel34.Name = "ElreVexSpaceLabel34"
        Me.ElreVexSpaceLabel34.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel34.TabIndex = 0
        Me.ElreVexSpaceLabel34.Text = "Poslodavac"
        TM.setTMBindableProperty(Me.ElreVexSpaceLabel34, "")
        TM.setTMColumnName(Me.ElreVexSpaceLabel34, "")
        TM.setTMDataFormatString(Me.ElreVexSpaceLabel34, "")
        TM.setTMDefaultValue(Me.ElreVexSpaceLabel34, "")
        TM.setTMGroupBy(Me.ElreVexSpaceLabel34, "")
        TM.setTMHaving(Me.ElreVexSpaceLabel34, "")
        TM.setTMNullValue(Me.ElreVexSpaceLabel34, "")
        TM.setTMSelectExpression(Me.ElreVexSpaceLabel34, "")
        Me.pb_info_employer_add.AllowFocus = False
        Me.pb_info_employer_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_employer_add.Image = My.Resources.Resources.add_16
        Me.pb_info_employer_add.Location = New System.Drawing.Point(388, 0)
        Me.pb_info_employer_add.Name = "pb_info_employer_add"
        Me.pb_info_employer_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem13.Text = "Dodaj poslodavca"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Klikom na ovu opciju dodajete novog poslodavca."
        SuperToolTip7.Items.Add(ToolTipTitleItem13)
        SuperToolTip7.Items.Add(ToolTipItem13)
        Me.pb_info_employer_add.SuperTip = SuperToolTip7
        Me.pb_info_employer_add.TabIndex = 14
        TM.setTMBindableProperty(Me.pb_info_employer_add, "")
        TM.setTMColumnName(Me.pb_info_employer_add, "")
        TM.setTMDataFormatString(Me.pb_info_employer_add, "")
        TM.setTMDefaultValue(Me.pb_info_employer_add, "")
        TM.setTMGroupBy(Me.pb_info_employer_add, "")
        TM.setTMHaving(Me.pb_info_employer_add, "")
        TM.setTMNullValue(Me.pb_info_employer_add, "")
        TM.setTMSelectExpression(Me.pb_info_employer_add, "")
        Me.InfoMovableProperty.EnterMoveNextControl = True
        Me.InfoMovableProperty.Location = New System.Drawing.Point(130, 80)
        Me.InfoMovableProperty.Name = "InfoMovableProperty"
        Me.InfoMovableProperty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoMovableProperty.Properties.Appearance.Options.UseFont = True
        Me.InfoMovableProperty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InfoMovableProperty.Properties.CloseOnLostFocus = False
        Me.InfoMovableProperty.Properties.PopupControl = Me.PopUpMovableProperty
        Me.InfoMovableProperty.Properties.ShowPopupCloseButton = False
        Me.InfoMovableProperty.Size = New System.Drawing.Size(252, 20)
        Me.InfoMovableProperty.TabIndex = 59
        TM.setTMBindableProperty(Me.InfoMovableProperty, "")
        TM.setTMColumnName(Me.InfoMovableProperty, "")
        TM.setTMDataFormatString(Me.InfoMovableProperty, "")
        TM.setTMDefaultValue(Me.InfoMovableProperty, "")
        TM.setTMGroupBy(Me.InfoMovableProperty, "")
        TM.setTMHaving(Me.InfoMovableProperty, "")
        TM.setTMNullValue(Me.InfoMovableProperty, "")
        TM.setTMSelectExpression(Me.InfoMovableProperty, "")
        Me.InfoAdEarnings.EnterMoveNextControl = True
        Me.InfoAdEarnings.Location = New System.Drawing.Point(130, 29)
        Me.InfoAdEarnings.Name = "InfoAdEarnings"
        Me.InfoAdEarnings.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoAdEarnings.Properties.Appearance.Options.UseFont = True
        Me.InfoAdEarnings.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InfoAdEarnings.Properties.CloseOnLostFocus = False
        Me.InfoAdEarnings.Properties.PopupControl = Me.PopUpAdEarnings
        Me.InfoAdEarnings.Properties.ShowPopupCloseButton = False
        Me.InfoAdEarnings.Size = New System.Drawing.Size(252, 20)
        Me.InfoAdEarnings.TabIndex = 57
        TM.setTMBindableProperty(Me.InfoAdEarnings, "")
        TM.setTMColumnName(Me.InfoAdEarnings, "")
        TM.setTMDataFormatString(Me.InfoAdEarnings, "")
        TM.setTMDefaultValue(Me.InfoAdEarnings, "")
        TM.setTMGroupBy(Me.InfoAdEarnings, "")
        TM.setTMHaving(Me.InfoAdEarnings, "")
        TM.setTMNullValue(Me.InfoAdEarnings, "")
        TM.setTMSelectExpression(Me.InfoAdEarnings, "")
        Me.ElreVexSpaceLabel35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel35.FillEmptySpace = True
        Me.ElreVexSpaceLabel35.Location = New System.Drawing.Point(2, 32)
        Me.ElreVexSpaceLabel35.Name = "ElreVexSpaceLabel35"
        Me.ElreVexSpaceLabel35.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel35.TabIndex = 0
        Me.ElreVexSpaceLabel35.Text = "Dodatna primanja"
        TM.setTMBindableProperty(Me.ElreVexSpaceLabel35, "")
        TM.setTMColumnName(Me.ElreVexSpaceLabel35, "")
        TM.setTMDataFormatString(Me.ElreVexSpaceLabel35, "")
        TM.setTMDefaultValue(Me.ElreVexSpaceLabel35, "")
        TM.setTMGroupBy(Me.ElreVexSpaceLabel35, "")
        TM.setTMHaving(Me.ElreVexSpaceLabel35, "")
        TM.setTMNullValue(Me.ElreVexSpaceLabel35, "")
        TM.setTMSelectExpression(Me.ElreVexSpaceLabel35, "")
        Me.pb_info_MovableProperty_add.AllowFocus = False
        Me.pb_info_MovableProperty_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_MovableProperty_add.Image = My.Resources.Resources.add_16
        Me.pb_info_MovableProperty_add.Location = New System.Drawing.Point(388, 79)
        Me.pb_info_MovableProperty_add.Name = "pb_info_MovableProperty_add"
        Me.pb_info_MovableProperty_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem14.Text = "Novo vozilo"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Klikom na ovu opciju dodajete novo vozilo."
        SuperToolTip8.Items.Add(ToolTipTitleItem14)
        SuperToolTip8.Items.Add(ToolTipItem14)
        Me.pb_info_MovableProperty_add.SuperTip = SuperToolTip8
        Me.pb_info_MovableProperty_add.TabIndex = 14
        TM.setTMBindableProperty(Me.pb_info_MovableProperty_add, "")
        TM.setTMColumnName(Me.pb_info_MovableProperty_add, "")
        TM.setTMDataFormatString(Me.pb_info_MovableProperty_add, "")
        TM.setTMDefaultValue(Me.pb_info_MovableProperty_add, "")
        TM.setTMGroupBy(Me.pb_info_MovableProperty_add, "")
        TM.setTMHaving(Me.pb_info_MovableProperty_add, "")
        TM.setTMNullValue(Me.pb_info_MovableProperty_add, "")
        TM.setTMSelectExpression(Me.pb_info_MovableProperty_add, "")
        Me.pb_info_RealEstate_add.AllowFocus = False
        Me.pb_info_RealEstate_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_RealEstate_add.Image = My.Resources.Resources.add_16
        Me.pb_info_RealEstate_add.Location = New System.Drawing.Point(388, 53)
        Me.pb_info_RealEstate_add.Name = "pb_info_RealEstate_add"
        Me.pb_info_RealEstate_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem15.Text = "Nova nekretnina"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Klikom na ovu opciju dodajete novu nekretninu."
        SuperToolTip9.Items.Add(ToolTipTitleItem15)
        SuperToolTip9.Items.Add(ToolTipItem15)
        Me.pb_info_RealEstate_add.SuperTip = SuperToolTip9
        Me.pb_info_RealEstate_add.TabIndex = 14
        TM.setTMBindableProperty(Me.pb_info_RealEstate_add, "")
        TM.setTMColumnName(Me.pb_info_RealEstate_add, "")
        TM.setTMDataFormatString(Me.pb_info_RealEstate_add, "")
        TM.setTMDefaultValue(Me.pb_info_RealEstate_add, "")
        TM.setTMGroupBy(Me.pb_info_RealEstate_add, "")
        TM.setTMHaving(Me.pb_info_RealEstate_add, "")
        TM.setTMNullValue(Me.pb_info_RealEstate_add, "")
        TM.setTMSelectExpression(Me.pb_info_RealEstate_add, "")
        Me.ElreVexSpaceLabel36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel36.FillEmptySpace = True
        Me.ElreVexSpaceLabel36.Location = New System.Drawing.Point(2, 58)
        Me.ElreVexSpaceLabel36.Name = "ElreVexSpaceLabel36"
        Me.ElreVexSpaceLabel36.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel36.TabIndex = 0
        Me.ElreVexSpaceLabel36.Text = "Nekretnine"
        TM.setTMBindableProperty(Me.ElreVexSpaceLabel36, "")
        TM.setTMColumnName(Me.ElreVexSpaceLabel36, "")
        TM.setTMDataFormatString(Me.ElreVexSpaceLabel36, "")
        TM.setTMDefaultValue(Me.ElreVexSpaceLabel36, "")
        TM.setTMGroupBy(Me.ElreVexSpaceLabel36, "")
        TM.setTMHaving(Me.ElreVexSpaceLabel36, "")
        TM.setTMNullValue(Me.ElreVexSpaceLabel36, "")
        TM.setTMSelectExpression(Me.ElreVexSpaceLabel36, "")
        Me.InfoRealEstate.EnterMoveNextControl = True
        Me.InfoRealEstate.Location = New System.Drawing.Point(130, 55)
        Me.InfoRealEstate.Name = "InfoRealEstate"
        Me.InfoRealEstate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoRealEstate.Properties.Appearance.Options.UseFont = True
        Me.InfoRealEstate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InfoRealEstate.Properties.CloseOnLostFocus = False
        Me.InfoRealEstate.Properties.PopupControl = Me.PopUpRealEstate
        Me.InfoRealEstate.Properties.ShowPopupCloseButton = False
        Me.InfoRealEstate.Size = New System.Drawing.Size(252, 20)
        Me.InfoRealEstate.TabIndex = 58
        TM.setTMBindableProperty(Me.InfoRealEstate, "")
        TM.setTMColumnName(Me.InfoRealEstate, "")
        TM.setTMDataFormatString(Me.InfoRealEstate, "")
        TM.setTMDefaultValue(Me.InfoRealEstate, "")
        TM.setTMGroupBy(Me.InfoRealEstate, "")
        TM.setTMHaving(Me.InfoRealEstate, "")
        TM.setTMNullValue(Me.InfoRealEstate, "")
        TM.setTMSelectExpression(Me.InfoRealEstate, "")
        Me.pb_info_AdEarnings_add.AllowFocus = False
        Me.pb_info_AdEarnings_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_AdEarnings_add.Image = My.Resources.Resources.add_16
        Me.pb_info_AdEarnings_add.Location = New System.Drawing.Point(388, 27)
        Me.pb_info_AdEarnings_add.Name = "pb_info_AdEarnings_add"
        Me.pb_info_AdEarnings_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem16.Text = "Dodatno primanja"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Klikom na ovu opciju dodajete dodatno primanje."
        SuperToolTip10.Items.Add(ToolTipTitleItem16)
        SuperToolTip10.Items.Add(ToolTipItem16)
        Me.pb_info_AdEarnings_add.SuperTip = SuperToolTip10
        Me.pb_info_AdEarnings_add.TabIndex = 14
        TM.setTMBindableProperty(Me.pb_info_AdEarnings_add, "")
        TM.setTMColumnName(Me.pb_info_AdEarnings_add, "")
        TM.setTMDataFormatString(Me.pb_info_AdEarnings_add, "")
        TM.setTMDefaultValue(Me.pb_info_AdEarnings_add, "")
        TM.setTMGroupBy(Me.pb_info_AdEarnings_add, "")
        TM.setTMHaving(Me.pb_info_AdEarnings_add, "")
        TM.setTMNullValue(Me.pb_info_AdEarnings_add, "")
        TM.setTMSelectExpression(Me.pb_info_AdEarnings_add, "")
        Me.PanelAssetCompany.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAssetCompany.Controls.Add(Me.InfoAccount)
        Me.PanelAssetCompany.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.PanelAssetCompany.Controls.Add(Me.InfoAssets)
        Me.PanelAssetCompany.Controls.Add(Me.pb_info_assets_add)
        Me.PanelAssetCompany.Controls.Add(Me.ElreVexSpaceLabel24)
        Me.PanelAssetCompany.Controls.Add(Me.pb_info_account_add)
        Me.PanelAssetCompany.Location = New System.Drawing.Point(13, 130)
        Me.PanelAssetCompany.Name = "PanelAssetCompany"
        Me.PanelAssetCompany.Size = New System.Drawing.Size(431, 55)
        Me.PanelAssetCompany.TabIndex = 56
        TM.setTMBindableProperty(Me.PanelAssetCompany, "")
        TM.setTMColumnName(Me.PanelAssetCompany, "")
        TM.setTMDataFormatString(Me.PanelAssetCompany, "")
        TM.setTMDefaultValue(Me.PanelAssetCompany, "")
        TM.setTMGroupBy(Me.PanelAssetCompany, "")
        TM.setTMHaving(Me.PanelAssetCompany, "")
        TM.setTMNullValue(Me.PanelAssetCompany, "")
        TM.setTMSelectExpression(Me.PanelAssetCompany, "")
        Me.PanelAssetCompany.Visible = False
        Me.InfoAccount.EnterMoveNextControl = True
        Me.InfoAccount.Location = New System.Drawing.Point(132, 2)
        Me.InfoAccount.Name = "InfoAccount"
        Me.InfoAccount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoAccount.Properties.Appearance.Options.UseFont = True
        Me.InfoAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InfoAccount.Properties.CloseOnLostFocus = False
        Me.InfoAccount.Properties.PopupControl = Me.PopUpAccount
        Me.InfoAccount.Properties.ShowPopupCloseButton = False
        Me.InfoAccount.Size = New System.Drawing.Size(250, 20)
        Me.InfoAccount.TabIndex = 71
        TM.setTMBindableProperty(Me.InfoAccount, "")
        TM.setTMColumnName(Me.InfoAccount, "")
        TM.setTMDataFormatString(Me.InfoAccount, "")
        TM.setTMDefaultValue(Me.InfoAccount, "")
        TM.setTMGroupBy(Me.InfoAccount, "")
        TM.setTMHaving(Me.InfoAccount, "")
        TM.setTMNullValue(Me.InfoAccount, "")
        TM.setTMSelectExpression(Me.InfoAccount, "")
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(2, 5)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 0
        Me.ElreVexSpaceLabel4.Text = "Računi"
        TM.setTMBindableProperty(Me.ElreVexSpaceLabel4, "")
        TM.setTMColumnName(Me.ElreVexSpaceLabel4, "")
        TM.setTMDataFormatString(Me.ElreVexSpaceLabel4, "")
        TM.setTMDefaultValue(Me.ElreVexSpaceLabel4, "")
        TM.setTMGroupBy(Me.ElreVexSpaceLabel4, "")
        TM.setTMHaving(Me.ElreVexSpaceLabel4, "")
        TM.setTMNullValue(Me.ElreVexSpaceLabel4, "")
        TM.setTMSelectExpression(Me.ElreVexSpaceLabel4, "")
        Me.InfoAssets.EnterMoveNextControl = True
        Me.InfoAssets.Location = New System.Drawing.Point(132, 28)
        Me.InfoAssets.Name = "InfoAssets"
        Me.InfoAssets.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoAssets.Properties.Appearance.Options.UseFont = True
        Me.InfoAssets.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InfoAssets.Properties.CloseOnLostFocus = False
        Me.InfoAssets.Properties.PopupControl = Me.PopUpAssets
        Me.InfoAssets.Properties.ShowPopupCloseButton = False
        Me.InfoAssets.Size = New System.Drawing.Size(250, 20)
        Me.InfoAssets.TabIndex = 71
        TM.setTMBindableProperty(Me.InfoAssets, "")
        TM.setTMColumnName(Me.InfoAssets, "")
        TM.setTMDataFormatString(Me.InfoAssets, "")
        TM.setTMDefaultValue(Me.InfoAssets, "")
        TM.setTMGroupBy(Me.InfoAssets, "")
        TM.setTMHaving(Me.InfoAssets, "")
        TM.setTMNullValue(Me.InfoAssets, "")
        TM.setTMSelectExpression(Me.InfoAssets, "")
        Me.pb_info_assets_add.AllowFocus = False
        Me.pb_info_assets_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_assets_add.Image = My.Resources.Resources.add_16
        Me.pb_info_assets_add.Location = New System.Drawing.Point(388, 27)
        Me.pb_info_assets_add.Name = "pb_info_assets_add"
        Me.pb_info_assets_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem17.Text = "Nova imovina"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Klikom na ovu opciju dodajete novu imovinu."
        SuperToolTip11.Items.Add(ToolTipTitleItem17)
        SuperToolTip11.Items.Add(ToolTipItem17)
        Me.pb_info_assets_add.SuperTip = SuperToolTip11
        Me.pb_info_assets_add.TabIndex = 14
        TM.setTMBindableProperty(Me.pb_info_assets_add, "")
        TM.setTMColumnName(Me.pb_info_assets_add, "")
        TM.setTMDataFormatString(Me.pb_info_assets_add, "")
        TM.setTMDefaultValue(Me.pb_info_assets_add, "")
        TM.setTMGroupBy(Me.pb_info_assets_add, "")
        TM.setTMHaving(Me.pb_info_assets_add, "")
        TM.setTMNullValue(Me.pb_info_assets_add, "")
        TM.setTMSelectExpression(Me.pb_info_assets_add, "")
        Me.ElreVexSpaceLabel24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel24.FillEmptySpace = True
        Me.ElreVexSpaceLabel24.Location = New System.Drawing.Point(2, 31)
        Me.ElreVexSpaceLabel24.Name = "ElreVexSpaceLabel24"
        Me.ElreVexSpaceLabel24.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel24.TabIndex = 0
        Me.ElreVexSpaceLabel24.Text = "Imovina"
        TM.setTMBindableProperty(Me.ElreVexSpaceLabel24, "")
        TM.setTMColumnName(Me.ElreVexSpaceLabel24, "")
        TM.setTMDataFormatString(Me.ElreVexSpaceLabel24, "")
        TM.setTMDefaultValue(Me.ElreVexSpaceLabel24, "")
        TM.setTMGroupBy(Me.ElreVexSpaceLabel24, "")
        TM.setTMHaving(Me.ElreVexSpaceLabel24, "")
        TM.setTMNullValue(Me.ElreVexSpaceLabel24, "")
        TM.setTMSelectExpression(Me.ElreVexSpaceLabel24, "")
        Me.pb_info_account_add.AllowFocus = False
        Me.pb_info_account_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_account_add.Image = My.Resources.Resources.add_16
        Me.pb_info_account_add.Location = New System.Drawing.Point(388, 1)
        Me.pb_info_account_add.Name = "pb_info_account_add"
        Me.pb_info_account_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem18.Text = "Novi račun"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Klikom na ovu opciju dodajete novi bankovni račun."
        SuperToolTip12.Items.Add(ToolTipTitleItem18)
        SuperToolTip12.Items.Add(ToolTipItem18)
        Me.pb_info_account_add.SuperTip = SuperToolTip12
        Me.pb_info_account_add.TabIndex = 14
        TM.setTMBindableProperty(Me.pb_info_account_add, "")
        TM.setTMColumnName(Me.pb_info_account_add, "")
        TM.setTMDataFormatString(Me.pb_info_account_add, "")
        TM.setTMDefaultValue(Me.pb_info_account_add, "")
        TM.setTMGroupBy(Me.pb_info_account_add, "")
        TM.setTMHaving(Me.pb_info_account_add, "")
        TM.setTMNullValue(Me.pb_info_account_add, "")
        TM.setTMSelectExpression(Me.pb_info_account_add, "")
        Me.PageOstalo.Controls.Add(Me.popupContainerRecordHistory)
        Me.PageOstalo.Name = "PageOstalo"
        Me.PageOstalo.Size = New System.Drawing.Size(808, 685)
        Me.PageOstalo.Text = "Ostalo"
        TM.setTMBindableProperty(Me.PageOstalo, "")
        TM.setTMColumnName(Me.PageOstalo, "")
        TM.setTMDataFormatString(Me.PageOstalo, "")
        TM.setTMDefaultValue(Me.PageOstalo, "")
        TM.setTMGroupBy(Me.PageOstalo, "")
        TM.setTMHaving(Me.PageOstalo, "")
        TM.setTMNullValue(Me.PageOstalo, "")
        TM.setTMSelectExpression(Me.PageOstalo, "")
        Me.popupContainerRecordHistory.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.popupContainerRecordHistory.Controls.Add(Me.PersonHistory)
        Me.popupContainerRecordHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.popupContainerRecordHistory.FormMinimumSize = New System.Drawing.Size(429, 50)
        Me.popupContainerRecordHistory.Location = New System.Drawing.Point(35, 31)
        Me.popupContainerRecordHistory.Manager = Me.BM
        Me.popupContainerRecordHistory.Name = "popupContainerRecordHistory"
        Me.popupContainerRecordHistory.ShowSizeGrip = True
        Me.popupContainerRecordHistory.Size = New System.Drawing.Size(692, 253)
        Me.popupContainerRecordHistory.TabIndex = 125
        TM.setTMBindableProperty(Me.popupContainerRecordHistory, "")
        TM.setTMColumnName(Me.popupContainerRecordHistory, "")
        TM.setTMDataFormatString(Me.popupContainerRecordHistory, "")
        TM.setTMDefaultValue(Me.popupContainerRecordHistory, "")
        TM.setTMGroupBy(Me.popupContainerRecordHistory, "")
        TM.setTMHaving(Me.popupContainerRecordHistory, "")
        TM.setTMNullValue(Me.popupContainerRecordHistory, "")
        TM.setTMSelectExpression(Me.popupContainerRecordHistory, "")
        Me.popupContainerRecordHistory.Visible = False
        Me.PersonHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PersonHistory.Location = New System.Drawing.Point(0, 0)
        Me.PersonHistory.Name = "PersonHistory"
        Me.PersonHistory.PersonId = Nothing
        Me.PersonHistory.Size = New System.Drawing.Size(692, 253)
        Me.PersonHistory.TabIndex = 0
        TM.setTMBindableProperty(Me.PersonHistory, "")
        TM.setTMColumnName(Me.PersonHistory, "")
        TM.setTMDataFormatString(Me.PersonHistory, "")
        TM.setTMDefaultValue(Me.PersonHistory, "")
        TM.setTMGroupBy(Me.PersonHistory, "")
        TM.setTMHaving(Me.PersonHistory, "")
        TM.setTMNullValue(Me.PersonHistory, "")
        TM.setTMSelectExpression(Me.PersonHistory, "")
        Me.PanelMain.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelMain.Appearance.Options.UseBackColor = True
        Me.PanelMain.Controls.Add(Me.PanelAsset)
        Me.PanelMain.Controls.Add(Me.PanelAdditionalData)
        Me.PanelMain.Controls.Add(Me.PanelName)
        Me.PanelMain.Controls.Add(Me.PersonType)
        Me.PanelMain.Controls.Add(Me.ElreVexSpaceLabel21)
        Me.PanelMain.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelMain.Location = New System.Drawing.Point(0, 0)
        Me.PanelMain.Name = "PanelMain"
        Me.PanelMain.Size = New System.Drawing.Size(467, 740)
        Me.PanelMain.TabIndex = 211
        TM.setTMBindableProperty(Me.PanelMain, "")
        TM.setTMColumnName(Me.PanelMain, "")
        TM.setTMDataFormatString(Me.PanelMain, "")
        TM.setTMDefaultValue(Me.PanelMain, "")
        TM.setTMGroupBy(Me.PanelMain, "")
        TM.setTMHaving(Me.PanelMain, "")
        TM.setTMNullValue(Me.PanelMain, "")
        TM.setTMSelectExpression(Me.PanelMain, "")
        Me.PanelAsset.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelAsset.Appearance.Options.UseBackColor = True
        Me.PanelAsset.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAsset.Location = New System.Drawing.Point(3, 511)
        Me.PanelAsset.Name = "PanelAsset"
        Me.PanelAsset.Size = New System.Drawing.Size(431, 114)
        Me.PanelAsset.TabIndex = 16
        TM.setTMBindableProperty(Me.PanelAsset, "")
        TM.setTMColumnName(Me.PanelAsset, "")
        TM.setTMDataFormatString(Me.PanelAsset, "")
        TM.setTMDefaultValue(Me.PanelAsset, "")
        TM.setTMGroupBy(Me.PanelAsset, "")
        TM.setTMHaving(Me.PanelAsset, "")
        TM.setTMNullValue(Me.PanelAsset, "")
        TM.setTMSelectExpression(Me.PanelAsset, "")
        Me.PanelAdditionalData.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelAdditionalData.Appearance.Options.UseBackColor = True
        Me.PanelAdditionalData.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAdditionalData.Location = New System.Drawing.Point(3, 347)
        Me.PanelAdditionalData.Name = "PanelAdditionalData"
        Me.PanelAdditionalData.Size = New System.Drawing.Size(431, 158)
        Me.PanelAdditionalData.TabIndex = 17
        TM.setTMBindableProperty(Me.PanelAdditionalData, "")
        TM.setTMColumnName(Me.PanelAdditionalData, "")
        TM.setTMDataFormatString(Me.PanelAdditionalData, "")
        TM.setTMDefaultValue(Me.PanelAdditionalData, "")
        TM.setTMGroupBy(Me.PanelAdditionalData, "")
        TM.setTMHaving(Me.PanelAdditionalData, "")
        TM.setTMNullValue(Me.PanelAdditionalData, "")
        TM.setTMSelectExpression(Me.PanelAdditionalData, "")
        Me.PanelName.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelName.Controls.Add(Me.IdNumber)
        Me.PanelName.Controls.Add(Me.ResidenceAddress)
        Me.PanelName.Controls.Add(Me.IdNumber2)
        Me.PanelName.Controls.Add(Me.Address)
        Me.PanelName.Controls.Add(Me.PersonName)
        Me.PanelName.Controls.Add(Me.pb_record_history)
        Me.PanelName.Controls.Add(Me.pb_change_name)
        Me.PanelName.Controls.Add(Me.pb_add_record)
        Me.PanelName.Controls.Add(Me.lblName)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.PanelName.Controls.Add(Me.ChooserControl8)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel48)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel38)
        Me.PanelName.Controls.Add(Me.City)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.PanelName.Controls.Add(Me.ChooserControl7)
        Me.PanelName.Controls.Add(Me.ResidenceCity)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel39)
        Me.PanelName.Controls.Add(Me.InfoCellPhone)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.PanelName.Controls.Add(Me.InfoEmail)
        Me.PanelName.Controls.Add(Me.InfoPhone)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.PanelName.Controls.Add(Me.ChooserControl5)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel22)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.PanelName.Controls.Add(Me.pb_info_data_add)
        Me.PanelName.Location = New System.Drawing.Point(3, 30)
        Me.PanelName.Name = "PanelName"
        Me.PanelName.Size = New System.Drawing.Size(431, 315)
        Me.PanelName.TabIndex = 15
        TM.setTMBindableProperty(Me.PanelName, "")
        TM.setTMColumnName(Me.PanelName, "")
        TM.setTMDataFormatString(Me.PanelName, "")
        TM.setTMDefaultValue(Me.PanelName, "")
        TM.setTMGroupBy(Me.PanelName, "")
        TM.setTMHaving(Me.PanelName, "")
        TM.setTMNullValue(Me.PanelName, "")
        TM.setTMSelectExpression(Me.PanelName, "")
        Me.IdNumber.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IdNumber.AutoEllipsis = True
        Me.IdNumber.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.IdNumber.Location = New System.Drawing.Point(132, 51)
        Me.IdNumber.Name = "IdNumber"
    End Sub
End Class
