Partial Class frmPerson
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NAPOMENA: sljedeća procedura je neophodna za Windows Form dizajner
    'Možete ju mijenjati koristeći Windows Form dizajner.  
    'Ne mijenjajte ju koristeći uređivač koda.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPerson))
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        TM.SettmDefaultValue(Me.InfoAdEarnings, "")
        TM.SettmGroupBy(Me.InfoAdEarnings, "")
        TM.SettmHaving(Me.InfoAdEarnings, "")
        TM.SettmNullValue(Me.InfoAdEarnings, "")
        TM.SettmSelectExpression(Me.InfoAdEarnings, "")
        Me.pb_info_AdEarnings_add.AllowFocus = False
        Me.pb_info_AdEarnings_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_AdEarnings_add.ImageOptions.Image = My.Resources.Resources.add_16
        Me.pb_info_AdEarnings_add.Location = New System.Drawing.Point(385, 28)
        Me.pb_info_AdEarnings_add.Name = "pb_info_AdEarnings_add"
        Me.pb_info_AdEarnings_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem19.Text = "Dodatno primanja"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Klikom na ovu opciju dodajete dodatno primanje."
        SuperToolTip18.Items.Add(ToolTipTitleItem19)
        SuperToolTip18.Items.Add(ToolTipItem19)
        Me.pb_info_AdEarnings_add.SuperTip = SuperToolTip18
        Me.pb_info_AdEarnings_add.TabIndex = 14
        TM.SettmBindableProperty(Me.pb_info_AdEarnings_add, "")
        TM.SettmColumnName(Me.pb_info_AdEarnings_add, "")
        TM.SettmDataFormatString(Me.pb_info_AdEarnings_add, "")
        TM.SettmDefaultValue(Me.pb_info_AdEarnings_add, "")
        TM.SettmGroupBy(Me.pb_info_AdEarnings_add, "")
        TM.SettmHaving(Me.pb_info_AdEarnings_add, "")
        TM.SettmNullValue(Me.pb_info_AdEarnings_add, "")
        TM.SettmSelectExpression(Me.pb_info_AdEarnings_add, "")
        Me.pb_info_MovableProperty_add.AllowFocus = False
        Me.pb_info_MovableProperty_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_MovableProperty_add.ImageOptions.Image = My.Resources.Resources.add_16
        Me.pb_info_MovableProperty_add.Location = New System.Drawing.Point(385, 80)
        Me.pb_info_MovableProperty_add.Name = "pb_info_MovableProperty_add"
        Me.pb_info_MovableProperty_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem20.Text = "Novo vozilo"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Klikom na ovu opciju dodajete novo vozilo."
        SuperToolTip19.Items.Add(ToolTipTitleItem20)
        SuperToolTip19.Items.Add(ToolTipItem20)
        Me.pb_info_MovableProperty_add.SuperTip = SuperToolTip19
        Me.pb_info_MovableProperty_add.TabIndex = 14
        TM.SettmBindableProperty(Me.pb_info_MovableProperty_add, "")
        TM.SettmColumnName(Me.pb_info_MovableProperty_add, "")
        TM.SettmDataFormatString(Me.pb_info_MovableProperty_add, "")
        TM.SettmDefaultValue(Me.pb_info_MovableProperty_add, "")
        TM.SettmGroupBy(Me.pb_info_MovableProperty_add, "")
        TM.SettmHaving(Me.pb_info_MovableProperty_add, "")
        TM.SettmNullValue(Me.pb_info_MovableProperty_add, "")
        TM.SettmSelectExpression(Me.pb_info_MovableProperty_add, "")
        Me.ElreVexSpaceLabel36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel36.FillEmptySpace = True
        Me.ElreVexSpaceLabel36.Location = New System.Drawing.Point(0, 59)
        Me.ElreVexSpaceLabel36.Name = "ElreVexSpaceLabel36"
        Me.ElreVexSpaceLabel36.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel36.TabIndex = 0
        Me.ElreVexSpaceLabel36.Text = "Nekretnine"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel36, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel36, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel36, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel36, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel36, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel36, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel36, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel36, "")
        Me.PanelAssetCompany.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAssetCompany.Controls.Add(Me.InfoAccount)
        Me.PanelAssetCompany.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.PanelAssetCompany.Controls.Add(Me.pb_info_account_add)
        Me.PanelAssetCompany.Controls.Add(Me.ElreVexSpaceLabel24)
        Me.PanelAssetCompany.Controls.Add(Me.InfoAssets)
        Me.PanelAssetCompany.Controls.Add(Me.pb_info_assets_add)
        Me.PanelAssetCompany.Location = New System.Drawing.Point(3, 140)
        Me.PanelAssetCompany.Name = "PanelAssetCompany"
        Me.PanelAssetCompany.Size = New System.Drawing.Size(431, 56)
        Me.PanelAssetCompany.TabIndex = 15
        TM.SettmBindableProperty(Me.PanelAssetCompany, "")
        TM.SettmColumnName(Me.PanelAssetCompany, "")
        TM.SettmDataFormatString(Me.PanelAssetCompany, "")
        TM.SettmDefaultValue(Me.PanelAssetCompany, "")
        TM.SettmGroupBy(Me.PanelAssetCompany, "")
        TM.SettmHaving(Me.PanelAssetCompany, "")
        TM.SettmNullValue(Me.PanelAssetCompany, "")
        TM.SettmSelectExpression(Me.PanelAssetCompany, "")
        Me.PanelAssetCompany.Visible = False
        Me.InfoAccount.EnterMoveNextControl = True
        Me.InfoAccount.Location = New System.Drawing.Point(131, 2)
        Me.InfoAccount.Name = "InfoAccount"
        Me.InfoAccount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoAccount.Properties.Appearance.Options.UseFont = True
        Me.InfoAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.InfoAccount.Properties.CloseOnLostFocus = False
        Me.InfoAccount.Properties.PopupControl = Me.PopUpAccount
        Me.InfoAccount.Properties.ShowPopupCloseButton = False
        Me.InfoAccount.Size = New System.Drawing.Size(248, 20)
        Me.InfoAccount.TabIndex = 71
        TM.SettmBindableProperty(Me.InfoAccount, "")
        TM.SettmColumnName(Me.InfoAccount, "")
        TM.SettmDataFormatString(Me.InfoAccount, "")
        TM.SettmDefaultValue(Me.InfoAccount, "")
        TM.SettmGroupBy(Me.InfoAccount, "")
        TM.SettmHaving(Me.InfoAccount, "")
        TM.SettmNullValue(Me.InfoAccount, "")
        TM.SettmSelectExpression(Me.InfoAccount, "")
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(1, 5)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 0
        Me.ElreVexSpaceLabel4.Text = "Računi"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        Me.pb_info_account_add.AllowFocus = False
        Me.pb_info_account_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_account_add.ImageOptions.Image = My.Resources.Resources.add_16
        Me.pb_info_account_add.Location = New System.Drawing.Point(385, 1)
        Me.pb_info_account_add.Name = "pb_info_account_add"
        Me.pb_info_account_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem4.Text = "Novi račun"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Klikom na ovu opciju dodajete novi bankovni račun."
        SuperToolTip9.Items.Add(ToolTipTitleItem4)
        SuperToolTip9.Items.Add(ToolTipItem8)
        Me.pb_info_account_add.SuperTip = SuperToolTip9
        Me.pb_info_account_add.TabIndex = 14
        TM.SettmBindableProperty(Me.pb_info_account_add, "")
        TM.SettmColumnName(Me.pb_info_account_add, "")
        TM.SettmDataFormatString(Me.pb_info_account_add, "")
        TM.SettmDefaultValue(Me.pb_info_account_add, "")
        TM.SettmGroupBy(Me.pb_info_account_add, "")
        TM.SettmHaving(Me.pb_info_account_add, "")
        TM.SettmNullValue(Me.pb_info_account_add, "")
        TM.SettmSelectExpression(Me.pb_info_account_add, "")
        Me.ElreVexSpaceLabel24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel24.FillEmptySpace = True
        Me.ElreVexSpaceLabel24.Location = New System.Drawing.Point(1, 31)
        Me.ElreVexSpaceLabel24.Name = "ElreVexSpaceLabel24"
        Me.ElreVexSpaceLabel24.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel24.TabIndex = 0
        Me.ElreVexSpaceLabel24.Text = "Imovina"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel24, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel24, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel24, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel24, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel24, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel24, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel24, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel24, "")
        Me.InfoAssets.EnterMoveNextControl = True
        Me.InfoAssets.Location = New System.Drawing.Point(131, 28)
        Me.InfoAssets.Name = "InfoAssets"
        Me.InfoAssets.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InfoAssets.Properties.Appearance.Options.UseFont = True
        Me.InfoAssets.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.InfoAssets.Properties.CloseOnLostFocus = False
        Me.InfoAssets.Properties.PopupControl = Me.PopUpAssets
        Me.InfoAssets.Properties.ShowPopupCloseButton = False
        Me.InfoAssets.Size = New System.Drawing.Size(248, 20)
        Me.InfoAssets.TabIndex = 71
        TM.SettmBindableProperty(Me.InfoAssets, "")
        TM.SettmColumnName(Me.InfoAssets, "")
        TM.SettmDataFormatString(Me.InfoAssets, "")
        TM.SettmDefaultValue(Me.InfoAssets, "")
        TM.SettmGroupBy(Me.InfoAssets, "")
        TM.SettmHaving(Me.InfoAssets, "")
        TM.SettmNullValue(Me.InfoAssets, "")
        TM.SettmSelectExpression(Me.InfoAssets, "")
        Me.pb_info_assets_add.AllowFocus = False
        Me.pb_info_assets_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_info_assets_add.ImageOptions.Image = My.Resources.Resources.add_16
        Me.pb_info_assets_add.Location = New System.Drawing.Point(385, 27)
        Me.pb_info_assets_add.Name = "pb_info_assets_add"
        Me.pb_info_assets_add.Size = New System.Drawing.Size(25, 23)
        ToolTipTitleItem13.Text = "Nova imovina"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Klikom na ovu opciju dodajete novu imovinu."
        SuperToolTip20.Items.Add(ToolTipTitleItem13)
        SuperToolTip20.Items.Add(ToolTipItem14)
        Me.pb_info_assets_add.SuperTip = SuperToolTip20
        Me.pb_info_assets_add.TabIndex = 14
        TM.SettmBindableProperty(Me.pb_info_assets_add, "")
        TM.SettmColumnName(Me.pb_info_assets_add, "")
        TM.SettmDataFormatString(Me.pb_info_assets_add, "")
        TM.SettmDefaultValue(Me.pb_info_assets_add, "")
        TM.SettmGroupBy(Me.pb_info_assets_add, "")
        TM.SettmHaving(Me.pb_info_assets_add, "")
        TM.SettmNullValue(Me.pb_info_assets_add, "")
        TM.SettmSelectExpression(Me.pb_info_assets_add, "")
        Me.XtraTabPage2.Controls.Add(Me.popupContainerRecordHistory)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(732, 287)
        Me.XtraTabPage2.Text = "Ostalo"
        TM.SettmBindableProperty(Me.XtraTabPage2, "")
        TM.SettmColumnName(Me.XtraTabPage2, "")
        TM.SettmDataFormatString(Me.XtraTabPage2, "")
        TM.SettmDefaultValue(Me.XtraTabPage2, "")
        TM.SettmGroupBy(Me.XtraTabPage2, "")
        TM.SettmHaving(Me.XtraTabPage2, "")
        TM.SettmNullValue(Me.XtraTabPage2, "")
        TM.SettmSelectExpression(Me.XtraTabPage2, "")
        Me.popupContainerRecordHistory.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.popupContainerRecordHistory.Controls.Add(Me.PersonHistory)
        Me.popupContainerRecordHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.popupContainerRecordHistory.FormMinimumSize = New System.Drawing.Size(429, 50)
        Me.popupContainerRecordHistory.Location = New System.Drawing.Point(16, 11)
        Me.popupContainerRecordHistory.Manager = Me.BM
        Me.popupContainerRecordHistory.Name = "popupContainerRecordHistory"
        Me.popupContainerRecordHistory.ShowSizeGrip = True
        Me.popupContainerRecordHistory.Size = New System.Drawing.Size(692, 253)
        Me.popupContainerRecordHistory.TabIndex = 124
        TM.SettmBindableProperty(Me.popupContainerRecordHistory, "")
        TM.SettmColumnName(Me.popupContainerRecordHistory, "")
        TM.SettmDataFormatString(Me.popupContainerRecordHistory, "")
        TM.SettmDefaultValue(Me.popupContainerRecordHistory, "")
        TM.SettmGroupBy(Me.popupContainerRecordHistory, "")
        TM.SettmHaving(Me.popupContainerRecordHistory, "")
        TM.SettmNullValue(Me.popupContainerRecordHistory, "")
        TM.SettmSelectExpression(Me.popupContainerRecordHistory, "")
        Me.popupContainerRecordHistory.Visible = False
        Me.PersonHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PersonHistory.Location = New System.Drawing.Point(0, 0)
        Me.PersonHistory.Name = "PersonHistory"
        Me.PersonHistory.PersonId = Nothing
        Me.PersonHistory.Size = New System.Drawing.Size(692, 253)
        Me.PersonHistory.TabIndex = 0
        TM.SettmBindableProperty(Me.PersonHistory, "")
        TM.SettmColumnName(Me.PersonHistory, "")
        TM.SettmDataFormatString(Me.PersonHistory, "")
        TM.SettmDefaultValue(Me.PersonHistory, "")
        TM.SettmGroupBy(Me.PersonHistory, "")
        TM.SettmHaving(Me.PersonHistory, "")
        TM.SettmNullValue(Me.PersonHistory, "")
        TM.SettmSelectExpression(Me.PersonHistory, "")
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl1.Size = New System.Drawing.Size(458, 704)
        Me.PanelControl1.TabIndex = 15
        TM.SettmBindableProperty(Me.PanelControl1, "")
        TM.SettmColumnName(Me.PanelControl1, "")
        TM.SettmDataFormatString(Me.PanelControl1, "")
        TM.SettmDefaultValue(Me.PanelControl1, "")
        TM.SettmGroupBy(Me.PanelControl1, "")
        TM.SettmHaving(Me.PanelControl1, "")
        TM.SettmNullValue(Me.PanelControl1, "")
        TM.SettmSelectExpression(Me.PanelControl1, "")
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 5)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.PageMainData
        Me.XtraTabControl1.Size = New System.Drawing.Size(448, 694)
        Me.XtraTabControl1.TabIndex = 356
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PageMainData, Me.PageExtendedFields})
        TM.SettmBindableProperty(Me.XtraTabControl1, "")
        TM.SettmColumnName(Me.XtraTabControl1, "")
        TM.SettmDataFormatString(Me.XtraTabControl1, "")
        TM.SettmDefaultValue(Me.XtraTabControl1, "")
        TM.SettmGroupBy(Me.XtraTabControl1, "")
        TM.SettmHaving(Me.XtraTabControl1, "")
        TM.SettmNullValue(Me.XtraTabControl1, "")
        TM.SettmSelectExpression(Me.XtraTabControl1, "")
        Me.PageMainData.Controls.Add(Me.MainGroup)
        Me.PageMainData.Name = "PageMainData"
        Me.PageMainData.Size = New System.Drawing.Size(446, 669)
        Me.PageMainData.Text = "Osnovni podaci"
        TM.SettmBindableProperty(Me.PageMainData, "")
        TM.SettmColumnName(Me.PageMainData, "")
        TM.SettmDataFormatString(Me.PageMainData, "")
        TM.SettmDefaultValue(Me.PageMainData, "")
        TM.SettmGroupBy(Me.PageMainData, "")
        TM.SettmHaving(Me.PageMainData, "")
        TM.SettmNullValue(Me.PageMainData, "")
        TM.SettmSelectExpression(Me.PageMainData, "")
        Me.MainGroup.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainGroup.Controls.Add(Me.ElreVexSpaceLabel21)
        Me.MainGroup.Controls.Add(Me.PersonType)
        Me.MainGroup.Controls.Add(Me.PanelAsset)
        Me.MainGroup.Controls.Add(Me.PanelName)
        Me.MainGroup.Controls.Add(Me.PanelAdditionalData)
        Me.MainGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainGroup.Location = New System.Drawing.Point(0, 0)
        Me.MainGroup.Name = "MainGroup"
        Me.MainGroup.Size = New System.Drawing.Size(446, 669)
        Me.MainGroup.TabIndex = 355
        Me.MainGroup.Text = "Osnovni podaci"
        TM.SettmBindableProperty(Me.MainGroup, "")
        TM.SettmColumnName(Me.MainGroup, "")
        TM.SettmDataFormatString(Me.MainGroup, "")
        TM.SettmDefaultValue(Me.MainGroup, "")
        TM.SettmGroupBy(Me.MainGroup, "")
        TM.SettmHaving(Me.MainGroup, "")
        TM.SettmNullValue(Me.MainGroup, "")
        TM.SettmSelectExpression(Me.MainGroup, "")
        Me.ElreVexSpaceLabel21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel21.FillEmptySpace = True
        Me.ElreVexSpaceLabel21.Location = New System.Drawing.Point(10, 27)
        Me.ElreVexSpaceLabel21.Name = "ElreVexSpaceLabel21"
        Me.ElreVexSpaceLabel21.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel21.TabIndex = 0
        Me.ElreVexSpaceLabel21.Text = "Vrsta osobe"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel21, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel21, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel21, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel21, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel21, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel21, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel21, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel21, "")
        Me.PersonType.CentryAddNewAllowed = False
        Me.PersonType.CentryAutoFetchDataOnPopup = True
        Me.PersonType.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.PersonType
        Me.PersonType.CentryEnabledEntry = True
        Me.PersonType.CentryEnabledFinder = True
        Me.PersonType.CentryReadOnly = False
        Me.PersonType.CentryReadOnlyShowLabel = False
        Me.PersonType.CentryRemoveAllowed = False
        Me.PersonType.CentryShowOnlyButton = False
        Me.PersonType.CentryWhere = ""
        Me.PersonType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonType.ID = Nothing
        Me.PersonType.IDArray = CType(resources.GetObject("PersonType.IDArray"), System.Collections.Generic.List(Of Long))
        Me.PersonType.Location = New System.Drawing.Point(140, 24)
        Me.PersonType.MultiSelect = False
        Me.PersonType.Name = "PersonType"
        Me.PersonType.Size = New System.Drawing.Size(281, 20)
        Me.PersonType.TabIndex = 1
        TM.SettmBindableProperty(Me.PersonType, "ID")
        TM.SettmColumnName(Me.PersonType, "person_type_id")
        TM.SettmDataFormatString(Me.PersonType, "")
        TM.SettmDataFormatting(Me.PersonType, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.PersonType, "")
        TM.SettmGroupBy(Me.PersonType, "")
        TM.SettmHaving(Me.PersonType, "")
        TM.SettmNullValue(Me.PersonType, "")
        TM.SettmSelectExpression(Me.PersonType, "")
        TM.SettmUseInInsert(Me.PersonType, True)
        TM.SettmUseInSelect(Me.PersonType, True)
        TM.SettmUseInUpdate(Me.PersonType, True)
        Me.PanelAsset.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelAsset.Appearance.Options.UseBackColor = True
        Me.PanelAsset.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelAsset.Location = New System.Drawing.Point(10, 496)
        Me.PanelAsset.Name = "PanelAsset"
        Me.PanelAsset.Size = New System.Drawing.Size(421, 114)
        Me.PanelAsset.TabIndex = 15
        TM.SettmBindableProperty(Me.PanelAsset, "")
        TM.SettmColumnName(Me.PanelAsset, "")
        TM.SettmDataFormatString(Me.PanelAsset, "")
        TM.SettmDefaultValue(Me.PanelAsset, "")
        TM.SettmGroupBy(Me.PanelAsset, "")
        TM.SettmHaving(Me.PanelAsset, "")
        TM.SettmNullValue(Me.PanelAsset, "")
        TM.SettmSelectExpression(Me.PanelAsset, "")
        Me.PanelName.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelName.Appearance.Options.UseBackColor = True
        Me.PanelName.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelName.Controls.Add(Me.pb_record_history)
        Me.PanelName.Controls.Add(Me.lblName)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.PanelName.Controls.Add(Me.DebtorStatus)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel48)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.PanelName.Controls.Add(Me.IdNumber2)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel38)
        Me.PanelName.Controls.Add(Me.City)
        Me.PanelName.Controls.Add(Me.txtName)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.PanelName.Controls.Add(Me.IdNumber)
        Me.PanelName.Controls.Add(Me.ImportanceStatus)
        Me.PanelName.Controls.Add(Me.ResidenceCity)
        Me.PanelName.Controls.Add(Me.ResidenceAddress)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel39)
        Me.PanelName.Controls.Add(Me.InfoCellPhone)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.PanelName.Controls.Add(Me.InfoEmail)
        Me.PanelName.Controls.Add(Me.InfoPhone)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.PanelName.Controls.Add(Me.Address)
        Me.PanelName.Controls.Add(Me.PersonBehavior)
        Me.PanelName.Controls.Add(Me.ElreVexSpaceLabel22)
        Me.PanelName.Controls.Add(Me.pb_add_record)
        Me.PanelName.Controls.Add(Me.pb_info_data_add)
        Me.PanelName.Location = New System.Drawing.Point(10, 50)
        Me.PanelName.Name = "PanelName"
        Me.PanelName.Size = New System.Drawing.Size(420, 320)
        Me.PanelName.TabIndex = 15
        TM.SettmBindableProperty(Me.PanelName, "")
        TM.SettmColumnName(Me.PanelName, "")
        TM.SettmDataFormatString(Me.PanelName, "")
        TM.SettmDefaultValue(Me.PanelName, "")
        TM.SettmGroupBy(Me.PanelName, "")
        TM.SettmHaving(Me.PanelName, "")
        TM.SettmNullValue(Me.PanelName, "")
        TM.SettmSelectExpression(Me.PanelName, "")
        Me.PanelName.Visible = False
        Me.pb_record_history.AllowFocus = False
        Me.pb_record_history.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_record_history.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pb_record_history.Appearance.Options.UseFont = True
        Me.pb_record_history.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_record_history.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Hide
        Me.pb_record_history.DropDownControl = Me.popupContainerRecordHistory
        Me.pb_record_history.Enabled = False
        Me.pb_record_history.Location = New System.Drawing.Point(385, 126)
        Me.pb_record_history.Name = "pb_record_history"
        Me.pb_record_history.Size = New System.Drawing.Size(25, 41)
        Me.pb_record_history.TabIndex = 337
        TM.SettmBindableProperty(Me.pb_record_history, "")
        TM.SettmColumnName(Me.pb_record_history, "")
        TM.SettmDataFormatString(Me.pb_record_history, "")
        TM.SettmDefaultValue(Me.pb_record_history, "")
        TM.SettmGroupBy(Me.pb_record_history, "")
        TM.SettmHaving(Me.pb_record_history, "")
        TM.SettmNullValue(Me.pb_record_history, "")
        TM.SettmSelectExpression(Me.pb_record_history, "")
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblName.FillEmptySpace = True
        Me.lblName.Location = New System.Drawing.Point(-1, 6)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(122, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Naziv"
        TM.SettmBindableProperty(Me.lblName, "")
        TM.SettmColumnName(Me.lblName, "")
        TM.SettmDataFormatString(Me.lblName, "")
        TM.SettmDefaultValue(Me.lblName, "")
        TM.SettmGroupBy(Me.lblName, "")
        TM.SettmHaving(Me.lblName, "")
        TM.SettmNullValue(Me.lblName, "")
        TM.SettmSelectExpression(Me.lblName, "")
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(-1, 174)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 0
        Me.ElreVexSpaceLabel9.Text = "Telefon"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
        Me.DebtorStatus.CentryAddNewAllowed = False
        Me.DebtorStatus.CentryAutoFetchDataOnPopup = True
        Me.DebtorStatus.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.DebtorStatus
        Me.DebtorStatus.CentryEnabledEntry = True
        Me.DebtorStatus.CentryEnabledFinder = True
        Me.DebtorStatus.CentryReadOnly = False
        Me.DebtorStatus.CentryReadOnlyShowLabel = False
        Me.DebtorStatus.CentryRemoveAllowed = True
        Me.DebtorStatus.CentryShowOnlyButton = False
        Me.DebtorStatus.CentryWhere = ""
        Me.DebtorStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DebtorStatus.ID = Nothing
        Me.DebtorStatus.IDArray = CType(resources.GetObject("DebtorStatus.IDArray"), System.Collections.Generic.List(Of Long))
        Me.DebtorStatus.Location = New System.Drawing.Point(129, 244)
        Me.DebtorStatus.MultiSelect = False
        Me.DebtorStatus.Name = "DebtorStatus"
        Me.DebtorStatus.Size = New System.Drawing.Size(281, 20)
        Me.DebtorStatus.TabIndex = 2
        TM.SettmBindableProperty(Me.DebtorStatus, "ID")
        TM.SettmColumnName(Me.DebtorStatus, "debtor_status_id")
        TM.SettmDataFormatString(Me.DebtorStatus, "")
        TM.SettmDataFormatting(Me.DebtorStatus, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.DebtorStatus, "")
        TM.SettmGroupBy(Me.DebtorStatus, "")
        TM.SettmHaving(Me.DebtorStatus, "")
        TM.SettmNullValue(Me.DebtorStatus, "")
        TM.SettmSelectExpression(Me.DebtorStatus, "")
        TM.SettmUseInInsert(Me.DebtorStatus, True)
        TM.SettmUseInSelect(Me.DebtorStatus, True)
        TM.SettmUseInUpdate(Me.DebtorStatus, True)
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(-1, 54)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 0
        Me.ElreVexSpaceLabel5.Text = "OIB"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        Me.ElreVexSpaceLabel48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel48.FillEmptySpace = True
        Me.ElreVexSpaceLabel48.Location = New System.Drawing.Point(-1, 295)
        Me.ElreVexSpaceLabel48.Name = "ElreVexSpaceLabel48"
        Me.ElreVexSpaceLabel48.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel48.TabIndex = 0
        Me.ElreVexSpaceLabel48.Text = "Važnost osobe"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel48, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel48, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel48, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel48, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel48, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel48, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel48, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel48, "")
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(-1, 198)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 0
        Me.ElreVexSpaceLabel10.Text = "Mobitel"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel10, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel10, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel10, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel10, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel10, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel10, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel10, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel10, "")
        Me.IdNumber2.EnterMoveNextControl = True
        Me.IdNumber2.Location = New System.Drawing.Point(129, 27)
        Me.IdNumber2.Name = "IdNumber2"
        Me.IdNumber2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IdNumber2.Properties.Appearance.Options.UseFont = True
        Me.IdNumber2.Properties.MaxLength = 50
        Me.IdNumber2.Size = New System.Drawing.Size(130, 20)
        Me.IdNumber2.TabIndex = 3
        TM.SettmBindableProperty(Me.IdNumber2, "EditValue")
        TM.SettmColumnName(Me.IdNumber2, "id_number2")
        TM.SettmDataFormatString(Me.IdNumber2, "")
        TM.SettmDefaultValue(Me.IdNumber2, "")
        TM.SettmGroupBy(Me.IdNumber2, "")
        TM.SettmHaving(Me.IdNumber2, "")
        TM.SettmNullValue(Me.IdNumber2, "")
        TM.SettmSelectExpression(Me.IdNumber2, "")
        TM.SettmUseInInsert(Me.IdNumber2, True)
        TM.SettmUseInSelect(Me.IdNumber2, True)
        TM.SettmUseInUpdate(Me.IdNumber2, True)
        Me.ElreVexSpaceLabel38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel38.FillEmptySpace = True
        Me.ElreVexSpaceLabel38.Location = New System.Drawing.Point(-1, 126)
        Me.ElreVexSpaceLabel38.Name = "ElreVexSpaceLabel38"
        Me.ElreVexSpaceLabel38.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel38.TabIndex = 0
        Me.ElreVexSpaceLabel38.Text = "Adresa stanovanja"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel38, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel38, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel38, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel38, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel38, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel38, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel38, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel38, "")
        Me.City.CentryAddNewAllowed = False
        Me.City.CentryAutoFetchDataOnPopup = True
        Me.City.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.City
        Me.City.CentryEnabledEntry = True
        Me.City.CentryEnabledFinder = True
        Me.City.CentryReadOnly = False
        Me.City.CentryReadOnlyShowLabel = False
        Me.City.CentryRemoveAllowed = True
        Me.City.CentryShowOnlyButton = False
        Me.City.CentryWhere = ""
        Me.City.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.City.ID = Nothing
        Me.City.IDArray = CType(resources.GetObject("City.IDArray"), System.Collections.Generic.List(Of Long))
        Me.City.Location = New System.Drawing.Point(129, 99)
        Me.City.MultiSelect = False
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(250, 20)
        Me.City.TabIndex = 6
        TM.SettmBindableProperty(Me.City, "ID")
        TM.SettmColumnName(Me.City, "city_id")
        TM.SettmDataFormatString(Me.City, "")
        TM.SettmDataFormatting(Me.City, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        TM.SettmDefaultValue(Me.City, "")
        TM.SettmGroupBy(Me.City, "")
        TM.SettmHaving(Me.City, "")
        TM.SettmNullValue(Me.City, "")
        TM.SettmSelectExpression(Me.City, "")
        TM.SettmUseInInsert(Me.City, True)
        TM.SettmUseInSelect(Me.City, True)
        TM.SettmUseInUpdate(Me.City, True)
        Me.txtName.EnterMoveNextControl = True
        Me.txtName.Location = New System.Drawing.Point(129, 3)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName.Properties.Appearance.Options.UseFont = True
        Me.txtName.Properties.MaxLength = 200
        Me.txtName.Size = New System.Drawing.Size(281, 22)
        Me.txtName.TabIndex = 2
        TM.SettmBindableProperty(Me.txtName, "EditValue")
        TM.SettmColumnName(Me.txtName, "name")
        TM.SettmDataFormatString(Me.txtName, "")
        TM.SettmDefaultValue(Me.txtName, "")
        TM.SettmGroupBy(Me.txtName, "")
        TM.SettmHaving(Me.txtName, "")
        TM.SettmNullValue(Me.txtName, "")
        TM.SettmSelectExpression(Me.txtName, "")
        TM.SettmUseInInsert(Me.txtName, True)
        TM.SettmUseInSelect(Me.txtName, True)
        TM.SettmUseInUpdate(Me.txtName, True)
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(-1, 30)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 0
        Me.ElreVexSpaceLabel1.Text = "MBG"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(-1, 78)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 0
        Me.ElreVexSpaceLabel2.Text = "Adresa prebivališta"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel11.FillEmptySpace = True
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(-1, 222)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel11.TabIndex = 0
        Me.ElreVexSpaceLabel11.Text = "E-mail"
        TM.SettmBindableProperty(Me.ElreVexSpaceLabel11, "")
        TM.SettmColumnName(Me.ElreVexSpaceLabel11, "")
        TM.SettmDataFormatString(Me.ElreVexSpaceLabel11, "")
        TM.SettmDefaultValue(Me.ElreVexSpaceLabel11, "")
        TM.SettmGroupBy(Me.ElreVexSpaceLabel11, "")
        TM.SettmHaving(Me.ElreVexSpaceLabel11, "")
        TM.SettmNullValue(Me.ElreVexSpaceLabel11, "")
        TM.SettmSelectExpression(Me.ElreVexSpaceLabel11, "")
        Me.IdNumber.EnterMoveNextControl = True
        Me.IdNumber.Location = New System.Drawing.Point(129, 51)
        Me.IdNumber.Name = "IdNumber"
        Me.IdNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IdNumber.Properties.Appearance.Options.UseFont = True
        Me.IdNumber.Properties.MaxLength = 50
        Me.IdNumber.Size = New System.Drawing.Size(130, 20)
        Me.IdNumber.TabIndex = 4
        TM.SettmBindableProperty(Me.IdNumber, "EditValue")
        TM.SettmColumnName(Me.IdNumber, "id_number")
        TM.SettmDataFormatString(Me.IdNumber, "")
        TM.SettmDefaultValue(Me.IdNumber, "")
        TM.SettmGroupBy(Me.IdNumber, "")
        TM.SettmHaving(Me.IdNumber, "")
        TM.SettmNullValue(Me.IdNumber, "")
        TM.SettmSelectExpression(Me.IdNumber, "")
        TM.SettmUseInInsert(Me.IdNumber, True)
    End Sub

End Class
