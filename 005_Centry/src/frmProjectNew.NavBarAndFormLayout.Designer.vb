Partial Class frmProjectNew
    Inherits ObdaBex.Workspace.ElreVexEditForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProjectNew))
        Me.TM.SettmDataFormatString(Me.BarDockControl20, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl20, "")
        Me.TM.SettmGroupBy(Me.BarDockControl20, "")
        Me.TM.SettmHaving(Me.BarDockControl20, "")
        Me.TM.SettmNullValue(Me.BarDockControl20, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl20, "")
        Me.BarDockControl21.CausesValidation = False
        Me.BarDockControl21.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl21.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl21.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl21, "")
        Me.TM.SettmColumnName(Me.BarDockControl21, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl21, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl21, "")
        Me.TM.SettmGroupBy(Me.BarDockControl21, "")
        Me.TM.SettmHaving(Me.BarDockControl21, "")
        Me.TM.SettmNullValue(Me.BarDockControl21, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl21, "")
        Me.BarDockControl8.CausesValidation = False
        Me.BarDockControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl8.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl8.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl8, "")
        Me.TM.SettmColumnName(Me.BarDockControl8, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl8, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl8, "")
        Me.TM.SettmGroupBy(Me.BarDockControl8, "")
        Me.TM.SettmHaving(Me.BarDockControl8, "")
        Me.TM.SettmNullValue(Me.BarDockControl8, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl8, "")
        Me.BarDockControl22.CausesValidation = False
        Me.BarDockControl22.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl22.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl22.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl22, "")
        Me.TM.SettmColumnName(Me.BarDockControl22, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl22, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl22, "")
        Me.TM.SettmGroupBy(Me.BarDockControl22, "")
        Me.TM.SettmHaving(Me.BarDockControl22, "")
        Me.TM.SettmNullValue(Me.BarDockControl22, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl22, "")
        Me.BarDockControl23.CausesValidation = False
        Me.BarDockControl23.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl23.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl23.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl23, "")
        Me.TM.SettmColumnName(Me.BarDockControl23, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl23, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl23, "")
        Me.TM.SettmGroupBy(Me.BarDockControl23, "")
        Me.TM.SettmHaving(Me.BarDockControl23, "")
        Me.TM.SettmNullValue(Me.BarDockControl23, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl23, "")
        Me.BarDockControl24.CausesValidation = False
        Me.BarDockControl24.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl24.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl24.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl24, "")
        Me.TM.SettmColumnName(Me.BarDockControl24, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl24, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl24, "")
        Me.TM.SettmGroupBy(Me.BarDockControl24, "")
        Me.TM.SettmHaving(Me.BarDockControl24, "")
        Me.TM.SettmNullValue(Me.BarDockControl24, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl24, "")
        Me.BarDockControl28.CausesValidation = False
        Me.BarDockControl28.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl28.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl28.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl28, "")
        Me.TM.SettmColumnName(Me.BarDockControl28, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl28, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl28, "")
        Me.TM.SettmGroupBy(Me.BarDockControl28, "")
        Me.TM.SettmHaving(Me.BarDockControl28, "")
        Me.TM.SettmNullValue(Me.BarDockControl28, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl28, "")
        Me.BarDockControl27.CausesValidation = False
        Me.BarDockControl27.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl27.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl27.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl27, "")
        Me.TM.SettmColumnName(Me.BarDockControl27, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl27, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl27, "")
        Me.TM.SettmGroupBy(Me.BarDockControl27, "")
        Me.TM.SettmHaving(Me.BarDockControl27, "")
        Me.TM.SettmNullValue(Me.BarDockControl27, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl27, "")
        Me.BarDockControl29.CausesValidation = False
        Me.BarDockControl29.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl29.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl29.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl29, "")
        Me.TM.SettmColumnName(Me.BarDockControl29, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl29, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl29, "")
        Me.TM.SettmGroupBy(Me.BarDockControl29, "")
        Me.TM.SettmHaving(Me.BarDockControl29, "")
        Me.TM.SettmNullValue(Me.BarDockControl29, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl29, "")
        Me.BarDockControl26.CausesValidation = False
        Me.BarDockControl26.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl26.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl26.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl26, "")
        Me.TM.SettmColumnName(Me.BarDockControl26, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl26, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl26, "")
        Me.TM.SettmGroupBy(Me.BarDockControl26, "")
        Me.TM.SettmHaving(Me.BarDockControl26, "")
        Me.TM.SettmNullValue(Me.BarDockControl26, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl26, "")
        Me.BarDockControl30.CausesValidation = False
        Me.BarDockControl30.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl30.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl30.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl30, "")
        Me.TM.SettmColumnName(Me.BarDockControl30, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl30, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl30, "")
        Me.TM.SettmGroupBy(Me.BarDockControl30, "")
        Me.TM.SettmHaving(Me.BarDockControl30, "")
        Me.TM.SettmNullValue(Me.BarDockControl30, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl30, "")
        Me.BarDockControl31.CausesValidation = False
        Me.BarDockControl31.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl31.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl31.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl31, "")
        Me.TM.SettmColumnName(Me.BarDockControl31, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl31, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl31, "")
        Me.TM.SettmGroupBy(Me.BarDockControl31, "")
        Me.TM.SettmHaving(Me.BarDockControl31, "")
        Me.TM.SettmNullValue(Me.BarDockControl31, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl31, "")
        Me.BarDockControl25.CausesValidation = False
        Me.BarDockControl25.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl25.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl25.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl25, "")
        Me.TM.SettmColumnName(Me.BarDockControl25, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl25, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl25, "")
        Me.TM.SettmGroupBy(Me.BarDockControl25, "")
        Me.TM.SettmHaving(Me.BarDockControl25, "")
        Me.TM.SettmNullValue(Me.BarDockControl25, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl25, "")
        Me.BarDockControl32.CausesValidation = False
        Me.BarDockControl32.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl32.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl32.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl32, "")
        Me.TM.SettmColumnName(Me.BarDockControl32, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl32, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl32, "")
        Me.TM.SettmGroupBy(Me.BarDockControl32, "")
        Me.TM.SettmHaving(Me.BarDockControl32, "")
        Me.TM.SettmNullValue(Me.BarDockControl32, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl32, "")
        Me.BarDockControl33.CausesValidation = False
        Me.BarDockControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl33.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl33.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl33, "")
        Me.TM.SettmColumnName(Me.BarDockControl33, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl33, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl33, "")
        Me.TM.SettmGroupBy(Me.BarDockControl33, "")
        Me.TM.SettmHaving(Me.BarDockControl33, "")
        Me.TM.SettmNullValue(Me.BarDockControl33, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl33, "")
        Me.BarDockControl34.CausesValidation = False
        Me.BarDockControl34.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl34.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl34.Size = New System.Drawing.Size(0, 0)
        Me.TM.SettmBindableProperty(Me.BarDockControl34, "")
        Me.TM.SettmColumnName(Me.BarDockControl34, "")
        Me.TM.SettmDataFormatString(Me.BarDockControl34, "")
        Me.TM.SettmDefaultValue(Me.BarDockControl34, "")
        Me.TM.SettmGroupBy(Me.BarDockControl34, "")
        Me.TM.SettmHaving(Me.BarDockControl34, "")
        Me.TM.SettmNullValue(Me.BarDockControl34, "")

        Me.TM.SettmSelectExpression(Me.BarDockControl34, "")
        '
        'lblCaption
        '
        Me.lblCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCaption.Location = New System.Drawing.Point(160, 53)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(144, 33)
        Me.lblCaption.TabIndex = 313
        Me.lblCaption.Text = "Novi projekt"
        Me.TM.SettmBindableProperty(Me.lblCaption, "")
        Me.TM.SettmColumnName(Me.lblCaption, "")
        Me.TM.SettmDataFormatString(Me.lblCaption, "")
        Me.TM.SettmDefaultValue(Me.lblCaption, "")
        Me.TM.SettmGroupBy(Me.lblCaption, "")
        Me.TM.SettmHaving(Me.lblCaption, "")
        Me.TM.SettmNullValue(Me.lblCaption, "")

        Me.TM.SettmSelectExpression(Me.lblCaption, "")
        '
        'NC
        '
        Me.NC.ActiveGroup = Me.GroupOptions
        Me.NC.Dock = System.Windows.Forms.DockStyle.Left
        Me.NC.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.GroupOptions})
        Me.NC.HideGroupCaptions = True
        Me.NC.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.ItemMain, Me.ItemImportProc, Me.ItemAction, Me.ItemStatus, Me.ItemExtendedFields, Me.ItemSurvey, Me.ItemCommunicationDefinition})
        Me.NC.LinkSelectionMode = DevExpress.XtraNavBar.LinkSelectionModeType.OneInGroup
        Me.NC.Location = New System.Drawing.Point(0, 47)
        Me.NC.MenuManager = Me.BM
        Me.NC.Name = "NC"
        Me.NC.OptionsNavPane.AllowOptionsMenuItem = True
        Me.NC.OptionsNavPane.ExpandedWidth = 149
        Me.NC.OptionsNavPane.ShowExpandButton = False
        Me.NC.OptionsNavPane.ShowOverflowButton = False
        Me.NC.OptionsNavPane.ShowOverflowPanel = False
        Me.NC.OptionsNavPane.ShowSplitter = False
        Me.NC.Size = New System.Drawing.Size(149, 865)
        Me.NC.TabIndex = 324
        Me.NC.Text = "NavBarControl1"

        Me.TM.SettmBindableProperty(Me.NC, "")
        Me.TM.SettmColumnName(Me.NC, "")
        Me.TM.SettmDataFormatString(Me.NC, "")
        Me.TM.SettmDefaultValue(Me.NC, "")
        Me.TM.SettmGroupBy(Me.NC, "")
        Me.TM.SettmHaving(Me.NC, "")
        Me.TM.SettmNullValue(Me.NC, "")

        Me.TM.SettmSelectExpression(Me.NC, "")
        Me.NC.View = New DevExpress.XtraNavBar.ViewInfo.SkinNavigationPaneViewInfoRegistrator()
        '
        'GroupOptions
        '
        Me.GroupOptions.Caption = "Opcije"
        Me.GroupOptions.Expanded = True
        Me.GroupOptions.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemMain), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemImportProc), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemAction), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemStatus), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemExtendedFields), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemSurvey), New DevExpress.XtraNavBar.NavBarItemLink(Me.ItemCommunicationDefinition)})
        Me.GroupOptions.Name = "GroupOptions"
        Me.GroupOptions.SelectedLinkIndex = 6
        '
        'ItemMain
        '
        Me.ItemMain.Caption = "Osnovno"
        Me.ItemMain.Name = "ItemMain"
        '
        'ItemImportProc
        '
        Me.ItemImportProc.Caption = "Importne procedure"
        Me.ItemImportProc.Name = "ItemImportProc"
        '
        'ItemAction
        '
        Me.ItemAction.Caption = "Radnje"
        Me.ItemAction.Name = "ItemAction"
        '
        'ItemStatus
        '
        Me.ItemStatus.Caption = "Statusi"
        Me.ItemStatus.Name = "ItemStatus"
        Me.ItemStatus.Visible = False
        '
        'ItemExtendedFields
        '
        Me.ItemExtendedFields.Caption = "Dodatni podaci"
        Me.ItemExtendedFields.Name = "ItemExtendedFields"
        '
        'ItemSurvey
        '
        Me.ItemSurvey.Caption = "Upitnik"
        Me.ItemSurvey.Name = "ItemSurvey"
        '
        'ItemCommunicationDefinition
        '
        Me.ItemCommunicationDefinition.Caption = "Predlošci komunikacije"
        Me.ItemCommunicationDefinition.Name = "ItemCommunicationDefinition"
        '
        'MainPanel
        '
        Me.MainPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.Controls.Add(Me.xtraTabControl)
        Me.MainPanel.Location = New System.Drawing.Point(160, 128)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1213, 916)
        Me.MainPanel.TabIndex = 331

        Me.TM.SettmBindableProperty(Me.MainPanel, "")
        Me.TM.SettmColumnName(Me.MainPanel, "")
        Me.TM.SettmDataFormatString(Me.MainPanel, "")
        Me.TM.SettmDefaultValue(Me.MainPanel, "")
        Me.TM.SettmGroupBy(Me.MainPanel, "")
        Me.TM.SettmHaving(Me.MainPanel, "")
        Me.TM.SettmNullValue(Me.MainPanel, "")

        Me.TM.SettmSelectExpression(Me.MainPanel, "")
        '
        'LabelItemType
        '
        Me.LabelItemType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelItemType.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelItemType.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelItemType.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelItemType.LineColor = System.Drawing.Color.LightGray
        Me.LabelItemType.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelItemType.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelItemType.LineVisible = True
        Me.LabelItemType.Location = New System.Drawing.Point(160, 92)
        Me.LabelItemType.Name = "LabelItemType"
        Me.LabelItemType.Size = New System.Drawing.Size(1212, 31)
        Me.LabelItemType.TabIndex = 338
        Me.LabelItemType.Text = "--------------------"
        Me.TM.SettmBindableProperty(Me.LabelItemType, "")
        Me.TM.SettmColumnName(Me.LabelItemType, "")
        Me.TM.SettmDataFormatString(Me.LabelItemType, "")
        Me.TM.SettmDefaultValue(Me.LabelItemType, "")
        Me.TM.SettmGroupBy(Me.LabelItemType, "")
        Me.TM.SettmHaving(Me.LabelItemType, "")
        Me.TM.SettmNullValue(Me.LabelItemType, "")

        Me.TM.SettmSelectExpression(Me.LabelItemType, "")
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Nova procedura"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Ažuriraj proceduru"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Obriši proceduru"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Ispis"
        Me.BarButtonItem4.Glyph = CType(resources.GetObject("BarButtonItem4.Glyph"), System.Drawing.Image)
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        Me.BarButtonItem4.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Nova procedura"
        Me.BarButtonItem5.Id = 0
        Me.BarButtonItem5.Name = "BarButtonItem5"
        Me.BarButtonItem5.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Ažuriraj proceduru"
        Me.BarButtonItem6.Id = 1
        Me.BarButtonItem6.Name = "BarButtonItem6"
        Me.BarButtonItem6.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Obriši proceduru"
        Me.BarButtonItem7.Id = 2
        Me.BarButtonItem7.Name = "BarButtonItem7"
        Me.BarButtonItem7.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Ispis"
        Me.BarButtonItem8.Glyph = My.Resources.Resources.printer_32
        Me.BarButtonItem8.Id = 3
        Me.BarButtonItem8.Name = "BarButtonItem8"
        Me.BarButtonItem8.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'popUpContextTreeList
        '
        Me.popUpContextTreeList.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextChild), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextUpdate), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextDelete), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextExpand, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextCollapse), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextExpandAll), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnContextCollapseAll)})
        Me.popUpContextTreeList.Manager = Me.BM
        Me.popUpContextTreeList.Name = "popUpContextTreeList"
        '
        'viewProcPopUpMenu
        '
        Me.viewProcPopUpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuNewProc), New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuUpdateProc), New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuProcImport, True), New DevExpress.XtraBars.LinkPersistInfo(Me.contextMenuProcPrint, True)})
        Me.viewProcPopUpMenu.Manager = Me.BM
        Me.viewProcPopUpMenu.Name = "viewProcPopUpMenu"
        '
        'frmProjectNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ElreVexTransactionManager = Me.TM
        Me.ClientSize = New System.Drawing.Size(1370, 912)
        Me.Controls.Add(Me.LabelItemType)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.NC)
        Me.Controls.Add(Me.lblCaption)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.DataID = Nothing
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProjectNew"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Projekt"

        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.xtraTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtraTabControl.ResumeLayout(False)
        Me.PageMain.ResumeLayout(False)
        Me.PanelMainData.ResumeLayout(False)
        CType(Me.ElreVexGroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl4.ResumeLayout(False)
        CType(Me.PhoneNumberPrefix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhoneCallRecording.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpRoot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurveyPropertiesPopUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SurveyPropertiesPopUp.ResumeLayout(False)
        Me.SurveyPropertiesPopUp.PerformLayout()
        CType(Me.fontEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcEditFontSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpMenuActionAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popUpMenuStatusAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl8.ResumeLayout(False)
        CType(Me.ElreVexCheckEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl5.ResumeLayout(False)
        Me.ElreVexGroupControl5.PerformLayout()
        CType(Me.ElreVexCheckEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCalcEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl6.ResumeLayout(False)
        CType(Me.Priority.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCallCenterResponisbleOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl3.ResumeLayout(False)
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl2.ResumeLayout(False)
        Me.ElreVexGroupControl2.PerformLayout()
        CType(Me.Mark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageImportProc.ResumeLayout(False)
        CType(Me.PanelImportProc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelImportProc.ResumeLayout(False)
        Me.PanelImportProc.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageAction.ResumeLayout(False)
        CType(Me.PanelAction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAction.ResumeLayout(False)
        CType(Me.PanelActionBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelActionBottom.ResumeLayout(False)
        Me.PanelActionBottom.PerformLayout()
        CType(Me.gcActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repActionItemLookUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repPriorityItemLookUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repItemBtnActionDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.cbSystemActions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageStatus.ResumeLayout(False)
        CType(Me.PanelStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelStatus.ResumeLayout(False)
        Me.PanelStatus.PerformLayout()
        CType(Me.gcStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repStatusItemLookUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repTypeItemLookUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repItemBtnStatusDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageExtendedFields.ResumeLayout(False)
        CType(Me.PanelExtendedFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelExtendedFields.ResumeLayout(False)
        CType(Me.xtraTabControlFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtraTabControlFields.ResumeLayout(False)
        Me.PageTextual.ResumeLayout(False)
        CType(Me.gcTextual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTextual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupField, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageNumeric.ResumeLayout(False)
        CType(Me.gcNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageDate.ResumeLayout(False)
        CType(Me.gcDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageBit.ResumeLayout(False)
        CType(Me.gcBit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvBit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSurvey.ResumeLayout(False)
        CType(Me.PanelSurvey2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSurvey2.ResumeLayout(False)
        Me.PanelSurvey2.PerformLayout()
        CType(Me.ElreVexSplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexSplitContainerControl1.ResumeLayout(False)
        CType(Me.treeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlMoveControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMoveControl.ResumeLayout(False)
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.PanelSurvey1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSurvey1.ResumeLayout(False)
        Me.PanelSurvey1.PerformLayout()
        CType(Me.LookUpReport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageControls.ResumeLayout(False)
        Me.PageCommunicationDefinition.ResumeLayout(False)
        Me.PanelCommunicationDefinition.ResumeLayout(False)
        Me.PanelCommunicationDefinition.PerformLayout()
        CType(Me.CommGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.popUpContextTreeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewProcPopUpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
