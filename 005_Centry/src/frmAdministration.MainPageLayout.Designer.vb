Partial Class frmAdministration
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.LabelItemType.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelItemType.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelItemType.LineColor = System.Drawing.Color.LightGray
        Me.LabelItemType.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelItemType.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelItemType.LineVisible = True
        Me.LabelItemType.Location = New System.Drawing.Point(178, 93)
        Me.LabelItemType.Name = "LabelItemType"
        Me.LabelItemType.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelItemType.Size = New System.Drawing.Size(1057, 31)
        Me.LabelItemType.TabIndex = 340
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
        'MainPanel
        '
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.Controls.Add(Me.TC)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(178, 124)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1057, 775)
        Me.MainPanel.TabIndex = 341
        Me.TM.SettmBindableProperty(Me.MainPanel, "")
        Me.TM.SettmColumnName(Me.MainPanel, "")
        Me.TM.SettmDataFormatString(Me.MainPanel, "")
        Me.TM.SettmDefaultValue(Me.MainPanel, "")
        Me.TM.SettmGroupBy(Me.MainPanel, "")
        Me.TM.SettmHaving(Me.MainPanel, "")
        Me.TM.SettmNullValue(Me.MainPanel, "")
        Me.TM.SettmSelectExpression(Me.MainPanel, "")
        '
        'TC
        '
        Me.TC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TC.Location = New System.Drawing.Point(0, 0)
        Me.TC.Name = "TC"
        Me.TC.SelectedTabPage = Me.PageMain
        Me.TC.Size = New System.Drawing.Size(1057, 775)
        Me.TC.TabIndex = 0
        Me.TC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.PageMain, Me.PageCallingCentar, Me.PageProject, Me.PageFinance, Me.PageCommunication, Me.PageReport, Me.PageUpdate, Me.PageNautilus, Me.XtraTabPage1, Me.PageDocument, Me.PageHistory, Me.PageCalendar})
        Me.TM.SettmBindableProperty(Me.TC, "")
        Me.TM.SettmColumnName(Me.TC, "")
        Me.TM.SettmDataFormatString(Me.TC, "")
        Me.TM.SettmDefaultValue(Me.TC, "")
        Me.TM.SettmGroupBy(Me.TC, "")
        Me.TM.SettmHaving(Me.TC, "")
        Me.TM.SettmNullValue(Me.TC, "")
        Me.TM.SettmSelectExpression(Me.TC, "")
        Me.TC.Visible = False
        '
        'PageMain
        '
        Me.PageMain.Controls.Add(Me.PanelMain)
        Me.PageMain.Name = "PageMain"
        Me.PageMain.Size = New System.Drawing.Size(1051, 747)
        Me.PageMain.Text = "Osnovno"
        Me.TM.SettmBindableProperty(Me.PageMain, "")
        Me.TM.SettmColumnName(Me.PageMain, "")
        Me.TM.SettmDataFormatString(Me.PageMain, "")
        Me.TM.SettmDefaultValue(Me.PageMain, "")
        Me.TM.SettmGroupBy(Me.PageMain, "")
        Me.TM.SettmHaving(Me.PageMain, "")
        Me.TM.SettmNullValue(Me.PageMain, "")
        Me.TM.SettmSelectExpression(Me.PageMain, "")
        '
        'PanelMain
        '
        Me.PanelMain.Controls.Add(Me.ElreVexGroupControl14)
        Me.PanelMain.Controls.Add(Me.ElreVexGroupControl8)
        Me.PanelMain.Controls.Add(Me.ElreVexGroupControl170)
        Me.PanelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMain.Location = New System.Drawing.Point(0, 0)
        Me.PanelMain.Name = "PanelMain"
        Me.PanelMain.Size = New System.Drawing.Size(1051, 747)
        Me.PanelMain.TabIndex = 343
        Me.TM.SettmBindableProperty(Me.PanelMain, "")
        Me.TM.SettmColumnName(Me.PanelMain, "")
        Me.TM.SettmDataFormatString(Me.PanelMain, "")
        Me.TM.SettmDefaultValue(Me.PanelMain, "")
        Me.TM.SettmGroupBy(Me.PanelMain, "")
        Me.TM.SettmHaving(Me.PanelMain, "")
        Me.TM.SettmNullValue(Me.PanelMain, "")
        Me.TM.SettmSelectExpression(Me.PanelMain, "")
        '
        'ElreVexGroupControl14
        '
        Me.ElreVexGroupControl14.Controls.Add(Me.WorkingHourEnd)
        Me.ElreVexGroupControl14.Controls.Add(Me.WorkingHourStart)
        Me.ElreVexGroupControl14.Controls.Add(Me.ElreVexSpaceLabel39)
        Me.ElreVexGroupControl14.Controls.Add(Me.ElreVexSpaceLabel40)
        Me.ElreVexGroupControl14.Location = New System.Drawing.Point(537, 16)
        Me.ElreVexGroupControl14.Name = "ElreVexGroupControl14"
        Me.ElreVexGroupControl14.Size = New System.Drawing.Size(299, 97)
        Me.ElreVexGroupControl14.TabIndex = 20
        Me.ElreVexGroupControl14.Text = "Radno vrijeme"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl14, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl14, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl14, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl14, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl14, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl14, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl14, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl14, "")
        '
        'WorkingHourEnd
        '
        Me.WorkingHourEnd.ElreVexDateType = ObdaBex.Workspace.Enumerators.ElreVexDateFormatType.ShortTime
        Me.WorkingHourEnd.EditValue = Nothing
        Me.WorkingHourEnd.EnterMoveNextControl = True
        Me.WorkingHourEnd.Location = New System.Drawing.Point(161, 55)
        Me.WorkingHourEnd.Name = "WorkingHourEnd"
        Me.WorkingHourEnd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.WorkingHourEnd.Properties.Appearance.Options.UseFont = True
        Me.WorkingHourEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.WorkingHourEnd.Properties.CalendarDateEditing = False
        Me.WorkingHourEnd.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.WorkingHourEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.WorkingHourEnd.Properties.Mask.EditMask = "t"
        Me.WorkingHourEnd.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.WorkingHourEnd.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.WorkingHourEnd.Size = New System.Drawing.Size(88, 20)
        Me.WorkingHourEnd.TabIndex = 21
        Me.TM.SettmBindableProperty(Me.WorkingHourEnd, "EditValue")
        Me.TM.SettmColumnName(Me.WorkingHourEnd, "working_hour_end")
        Me.TM.SettmDataFormatString(Me.WorkingHourEnd, "")
        Me.TM.SettmDataFormatting(Me.WorkingHourEnd, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.WorkingHourEnd, "")
        Me.TM.SettmGroupBy(Me.WorkingHourEnd, "")
        Me.TM.SettmHaving(Me.WorkingHourEnd, "")
        Me.TM.SettmNullValue(Me.WorkingHourEnd, "")
        Me.TM.SettmSelectExpression(Me.WorkingHourEnd, "")
        Me.TM.SettmUseInInsert(Me.WorkingHourEnd, True)
        Me.TM.SettmUseInSelect(Me.WorkingHourEnd, True)
        Me.TM.SettmUseInUpdate(Me.WorkingHourEnd, True)
        '
        'WorkingHourStart
        '
        Me.WorkingHourStart.ElreVexDateType = ObdaBex.Workspace.Enumerators.ElreVexDateFormatType.ShortTime
        Me.WorkingHourStart.EditValue = Nothing
        Me.WorkingHourStart.EnterMoveNextControl = True
        Me.WorkingHourStart.Location = New System.Drawing.Point(161, 29)
        Me.WorkingHourStart.Name = "WorkingHourStart"
        Me.WorkingHourStart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.WorkingHourStart.Properties.Appearance.Options.UseFont = True
        Me.WorkingHourStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.WorkingHourStart.Properties.CalendarDateEditing = False
        Me.WorkingHourStart.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.WorkingHourStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.WorkingHourStart.Properties.Mask.EditMask = "t"
        Me.WorkingHourStart.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.WorkingHourStart.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.WorkingHourStart.Size = New System.Drawing.Size(88, 20)
        Me.WorkingHourStart.TabIndex = 20
        Me.TM.SettmBindableProperty(Me.WorkingHourStart, "EditValue")
        Me.TM.SettmColumnName(Me.WorkingHourStart, "working_hour_start")
        Me.TM.SettmDataFormatString(Me.WorkingHourStart, "")
        Me.TM.SettmDataFormatting(Me.WorkingHourStart, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.WorkingHourStart, "")
        Me.TM.SettmGroupBy(Me.WorkingHourStart, "")
        Me.TM.SettmHaving(Me.WorkingHourStart, "")
        Me.TM.SettmNullValue(Me.WorkingHourStart, "")
        Me.TM.SettmSelectExpression(Me.WorkingHourStart, "")
        Me.TM.SettmUseInInsert(Me.WorkingHourStart, True)
        Me.TM.SettmUseInSelect(Me.WorkingHourStart, True)
        Me.TM.SettmUseInUpdate(Me.WorkingHourStart, True)
        '
        'ElreVexSpaceLabel39
        '
        Me.ElreVexSpaceLabel39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel39.FillEmptySpace = True
        Me.ElreVexSpaceLabel39.Location = New System.Drawing.Point(15, 32)
        Me.ElreVexSpaceLabel39.Name = "ElreVexSpaceLabel39"
        Me.ElreVexSpaceLabel39.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel39.TabIndex = 213
        Me.ElreVexSpaceLabel39.Text = "Početak radnog vremena"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel39, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel39, "")
        '
        'ElreVexSpaceLabel40
        '
        Me.ElreVexSpaceLabel40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel40.FillEmptySpace = True
        Me.ElreVexSpaceLabel40.Location = New System.Drawing.Point(15, 58)
        Me.ElreVexSpaceLabel40.Name = "ElreVexSpaceLabel40"
        Me.ElreVexSpaceLabel40.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel40.TabIndex = 213
        Me.ElreVexSpaceLabel40.Text = "Kraj radnog vremena"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel40, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel40, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel40, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel40, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel40, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel40, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel40, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel40, "")
        '
        'ElreVexGroupControl8
        '
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexSpaceLabel17)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexTextEdit7)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexTextEdit11)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexSpaceLabel18)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexSpaceLabel21)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexTextEdit8)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexTextEdit10)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexSpaceLabel19)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexSpaceLabel20)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexTextEdit9)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexTextEdit17)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexSpaceLabel22)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexSpaceLabel27)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexTextEdit12)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexTextEdit16)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexSpaceLabel23)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexSpaceLabel26)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexTextEdit13)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexTextEdit15)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexSpaceLabel24)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexSpaceLabel25)
        Me.ElreVexGroupControl8.Controls.Add(Me.ElreVexTextEdit14)
        Me.ElreVexGroupControl8.Location = New System.Drawing.Point(12, 16)
        Me.ElreVexGroupControl8.Name = "ElreVexGroupControl8"
        Me.ElreVexGroupControl8.Size = New System.Drawing.Size(519, 325)
        Me.ElreVexGroupControl8.TabIndex = 0
        Me.ElreVexGroupControl8.Text = "Podaci o uredu / agenciji"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl8, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl8, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl8, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl8, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl8, "")
        '
        'ElreVexSpaceLabel17
        '
        Me.ElreVexSpaceLabel17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel17.FillEmptySpace = True
        Me.ElreVexSpaceLabel17.Location = New System.Drawing.Point(15, 32)
        Me.ElreVexSpaceLabel17.Name = "ElreVexSpaceLabel17"
        Me.ElreVexSpaceLabel17.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel17.TabIndex = 213
        Me.ElreVexSpaceLabel17.Text = "Naziv"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel17, "")
        '
        'ElreVexTextEdit7
        '
        Me.ElreVexTextEdit7.Location = New System.Drawing.Point(161, 29)
        Me.ElreVexTextEdit7.Name = "ElreVexTextEdit7"
        Me.ElreVexTextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElreVexTextEdit7.Properties.Appearance.Options.UseFont = True
        Me.ElreVexTextEdit7.Properties.MaxLength = 200
        Me.ElreVexTextEdit7.Size = New System.Drawing.Size(344, 20)
        Me.ElreVexTextEdit7.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit7, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit7, "office_name")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit7, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit7, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit7, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit7, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit7, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit7, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit7, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit7, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit7, True)
        '
        'ElreVexTextEdit11
        '
        Me.ElreVexTextEdit11.Location = New System.Drawing.Point(161, 133)
        Me.ElreVexTextEdit11.Name = "ElreVexTextEdit11"
        Me.ElreVexTextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElreVexTextEdit11.Properties.Appearance.Options.UseFont = True
        Me.ElreVexTextEdit11.Properties.MaxLength = 50
        Me.ElreVexTextEdit11.Size = New System.Drawing.Size(202, 20)
        Me.ElreVexTextEdit11.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit11, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit11, "office_serial_number")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit11, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit11, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit11, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit11, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit11, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit11, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit11, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit11, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit11, True)
        '
        'ElreVexSpaceLabel18
        '
        Me.ElreVexSpaceLabel18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel18.FillEmptySpace = True
        Me.ElreVexSpaceLabel18.Location = New System.Drawing.Point(15, 58)
        Me.ElreVexSpaceLabel18.Name = "ElreVexSpaceLabel18"
        Me.ElreVexSpaceLabel18.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel18.TabIndex = 213
        Me.ElreVexSpaceLabel18.Text = "Adresa"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel18, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel18, "")
        '
        'ElreVexSpaceLabel21
        '
        Me.ElreVexSpaceLabel21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel21.FillEmptySpace = True
        Me.ElreVexSpaceLabel21.Location = New System.Drawing.Point(15, 136)
        Me.ElreVexSpaceLabel21.Name = "ElreVexSpaceLabel21"
        Me.ElreVexSpaceLabel21.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel21.TabIndex = 213
        Me.ElreVexSpaceLabel21.Text = "OIB"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel21, "")
        '
        'ElreVexTextEdit8
        '
        Me.ElreVexTextEdit8.Location = New System.Drawing.Point(161, 55)
        Me.ElreVexTextEdit8.Name = "ElreVexTextEdit8"
        Me.ElreVexTextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElreVexTextEdit8.Properties.Appearance.Options.UseFont = True
        Me.ElreVexTextEdit8.Properties.MaxLength = 200
        Me.ElreVexTextEdit8.Size = New System.Drawing.Size(344, 20)
        Me.ElreVexTextEdit8.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit8, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit8, "office_address")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit8, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit8, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit8, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit8, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit8, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit8, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit8, True)
        '
        'ElreVexTextEdit10
        '
        Me.ElreVexTextEdit10.Location = New System.Drawing.Point(161, 107)
        Me.ElreVexTextEdit10.Name = "ElreVexTextEdit10"
        Me.ElreVexTextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexTextEdit10.Properties.Appearance.Options.UseFont = True
        Me.ElreVexTextEdit10.Properties.MaxLength = 10
        Me.ElreVexTextEdit10.Size = New System.Drawing.Size(121, 20)
        Me.ElreVexTextEdit10.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit10, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit10, "office_zip")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit10, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit10, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit10, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit10, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit10, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit10, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit10, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit10, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit10, True)
        '
        'ElreVexSpaceLabel19
        '
        Me.ElreVexSpaceLabel19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel19.FillEmptySpace = True
        Me.ElreVexSpaceLabel19.Location = New System.Drawing.Point(15, 84)
        Me.ElreVexSpaceLabel19.Name = "ElreVexSpaceLabel19"
        Me.ElreVexSpaceLabel19.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel19.TabIndex = 213
        Me.ElreVexSpaceLabel19.Text = "Mjesto"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel19, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel19, "")
        '
        'ElreVexSpaceLabel20
        '
        Me.ElreVexSpaceLabel20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel20.FillEmptySpace = True
        Me.ElreVexSpaceLabel20.Location = New System.Drawing.Point(15, 110)
        Me.ElreVexSpaceLabel20.Name = "ElreVexSpaceLabel20"
        Me.ElreVexSpaceLabel20.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel20.TabIndex = 213
        Me.ElreVexSpaceLabel20.Text = "Poštanski broj"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel20, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel20, "")
        '
        'ElreVexTextEdit9
        '
        Me.ElreVexTextEdit9.Location = New System.Drawing.Point(161, 81)
        Me.ElreVexTextEdit9.Name = "ElreVexTextEdit9"
        Me.ElreVexTextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElreVexTextEdit9.Properties.Appearance.Options.UseFont = True
        Me.ElreVexTextEdit9.Properties.MaxLength = 200
        Me.ElreVexTextEdit9.Size = New System.Drawing.Size(344, 20)
        Me.ElreVexTextEdit9.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit9, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit9, "office_city")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit9, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit9, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit9, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit9, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit9, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit9, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit9, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit9, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit9, True)
        '
        'ElreVexTextEdit17
        '
        Me.ElreVexTextEdit17.Location = New System.Drawing.Point(161, 289)
        Me.ElreVexTextEdit17.Name = "ElreVexTextEdit17"
        Me.ElreVexTextEdit17.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElreVexTextEdit17.Properties.Appearance.Options.UseFont = True
        Me.ElreVexTextEdit17.Properties.MaxLength = 200
        Me.ElreVexTextEdit17.Size = New System.Drawing.Size(344, 20)
        Me.ElreVexTextEdit17.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit17, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit17, "office_swift")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit17, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit17, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit17, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit17, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit17, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit17, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit17, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit17, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit17, True)
        '
        'ElreVexSpaceLabel22
        '
        Me.ElreVexSpaceLabel22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel22.FillEmptySpace = True
        Me.ElreVexSpaceLabel22.Location = New System.Drawing.Point(15, 162)
        Me.ElreVexSpaceLabel22.Name = "ElreVexSpaceLabel22"
        Me.ElreVexSpaceLabel22.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel22.TabIndex = 213
        Me.ElreVexSpaceLabel22.Text = "E-mail"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel22, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel22, "")
        '
        'ElreVexSpaceLabel27
        '
        Me.ElreVexSpaceLabel27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel27.FillEmptySpace = True
        Me.ElreVexSpaceLabel27.Location = New System.Drawing.Point(15, 292)
        Me.ElreVexSpaceLabel27.Name = "ElreVexSpaceLabel27"
        Me.ElreVexSpaceLabel27.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel27.TabIndex = 213
        Me.ElreVexSpaceLabel27.Text = "Swift"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel27, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel27, "")
        '
        'ElreVexTextEdit12
        '
        Me.ElreVexTextEdit12.Location = New System.Drawing.Point(161, 159)
        Me.ElreVexTextEdit12.Name = "ElreVexTextEdit12"
        Me.ElreVexTextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElreVexTextEdit12.Properties.Appearance.Options.UseFont = True
        Me.ElreVexTextEdit12.Properties.MaxLength = 200
        Me.ElreVexTextEdit12.Size = New System.Drawing.Size(344, 20)
        Me.ElreVexTextEdit12.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit12, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit12, "office_email")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit12, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit12, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit12, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit12, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit12, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit12, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit12, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit12, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit12, True)
        '
        'ElreVexTextEdit16
        '
        Me.ElreVexTextEdit16.Location = New System.Drawing.Point(161, 263)
        Me.ElreVexTextEdit16.Name = "ElreVexTextEdit16"
        Me.ElreVexTextEdit16.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElreVexTextEdit16.Properties.Appearance.Options.UseFont = True
        Me.ElreVexTextEdit16.Properties.MaxLength = 200
        Me.ElreVexTextEdit16.Size = New System.Drawing.Size(344, 20)
        Me.ElreVexTextEdit16.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit16, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit16, "office_iban")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit16, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit16, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit16, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit16, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit16, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit16, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit16, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit16, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit16, True)
        '
        'ElreVexSpaceLabel23
        '
        Me.ElreVexSpaceLabel23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel23.FillEmptySpace = True
        Me.ElreVexSpaceLabel23.Location = New System.Drawing.Point(15, 188)
        Me.ElreVexSpaceLabel23.Name = "ElreVexSpaceLabel23"
        Me.ElreVexSpaceLabel23.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel23.TabIndex = 213
        Me.ElreVexSpaceLabel23.Text = "Telefon"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel23, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel23, "")
        '
        'ElreVexSpaceLabel26
        '
        Me.ElreVexSpaceLabel26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel26.FillEmptySpace = True
        Me.ElreVexSpaceLabel26.Location = New System.Drawing.Point(15, 266)
        Me.ElreVexSpaceLabel26.Name = "ElreVexSpaceLabel26"
        Me.ElreVexSpaceLabel26.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel26.TabIndex = 213
        Me.ElreVexSpaceLabel26.Text = "IBAN"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel26, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel26, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel26, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel26, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel26, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel26, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel26, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel26, "")
        '
        'ElreVexTextEdit13
        '
        Me.ElreVexTextEdit13.Location = New System.Drawing.Point(161, 185)
        Me.ElreVexTextEdit13.Name = "ElreVexTextEdit13"
        Me.ElreVexTextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElreVexTextEdit13.Properties.Appearance.Options.UseFont = True
        Me.ElreVexTextEdit13.Properties.MaxLength = 200
        Me.ElreVexTextEdit13.Size = New System.Drawing.Size(344, 20)
        Me.ElreVexTextEdit13.TabIndex = 6
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit13, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit13, "office_phone")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit13, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit13, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit13, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit13, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit13, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit13, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit13, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit13, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit13, True)
        '
        'ElreVexTextEdit15
        '
        Me.ElreVexTextEdit15.Location = New System.Drawing.Point(161, 237)
        Me.ElreVexTextEdit15.Name = "ElreVexTextEdit15"
        Me.ElreVexTextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElreVexTextEdit15.Properties.Appearance.Options.UseFont = True
        Me.ElreVexTextEdit15.Properties.MaxLength = 200
        Me.ElreVexTextEdit15.Size = New System.Drawing.Size(344, 20)
        Me.ElreVexTextEdit15.TabIndex = 8
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit15, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit15, "office_fax")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit15, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit15, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit15, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit15, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit15, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit15, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit15, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit15, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit15, True)
        '
        'ElreVexSpaceLabel24
        '
        Me.ElreVexSpaceLabel24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel24.FillEmptySpace = True
        Me.ElreVexSpaceLabel24.Location = New System.Drawing.Point(15, 214)
        Me.ElreVexSpaceLabel24.Name = "ElreVexSpaceLabel24"
        Me.ElreVexSpaceLabel24.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel24.TabIndex = 213
        Me.ElreVexSpaceLabel24.Text = "Mobitel"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel24, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel24, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel24, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel24, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel24, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel24, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel24, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel24, "")
        '
        'ElreVexSpaceLabel25
        '
        Me.ElreVexSpaceLabel25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel25.FillEmptySpace = True
        Me.ElreVexSpaceLabel25.Location = New System.Drawing.Point(15, 240)
        Me.ElreVexSpaceLabel25.Name = "ElreVexSpaceLabel25"
        Me.ElreVexSpaceLabel25.Size = New System.Drawing.Size(140, 13)
        Me.ElreVexSpaceLabel25.TabIndex = 213
        Me.ElreVexSpaceLabel25.Text = "Fax"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel25, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel25, "")
        '
        'ElreVexTextEdit14
        '
        Me.ElreVexTextEdit14.Location = New System.Drawing.Point(161, 211)
        Me.ElreVexTextEdit14.Name = "ElreVexTextEdit14"
        Me.ElreVexTextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ElreVexTextEdit14.Properties.Appearance.Options.UseFont = True
        Me.ElreVexTextEdit14.Properties.MaxLength = 200
        Me.ElreVexTextEdit14.Size = New System.Drawing.Size(344, 20)
        Me.ElreVexTextEdit14.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit14, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit14, "office_cell_phone")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit14, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit14, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit14, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit14, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit14, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit14, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit14, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit14, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit14, True)
        '
        'ElreVexGroupControl170
        '
        Me.ElreVexGroupControl170.Controls.Add(Me.pb_organization)
        Me.ElreVexGroupControl170.Controls.Add(Me.chk_organization)
        Me.ElreVexGroupControl170.Location = New System.Drawing.Point(537, 119)
        Me.ElreVexGroupControl170.Name = "ElreVexGroupControl170"
        Me.ElreVexGroupControl170.Size = New System.Drawing.Size(299, 97)
        Me.ElreVexGroupControl170.TabIndex = 20
        Me.ElreVexGroupControl170.Text = "Organizacije"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl170, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl170, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl170, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl170, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl170, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl170, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl170, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl170, "")
        '
        'pb_organization
        '
        Me.pb_organization.AllowFocus = False
        Me.pb_organization.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_organization.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_organization.Enabled = False
        Me.pb_organization.Location = New System.Drawing.Point(11, 59)
        Me.pb_organization.Name = "pb_organization"
        Me.pb_organization.Size = New System.Drawing.Size(109, 23)
        Me.pb_organization.TabIndex = 201
        Me.pb_organization.Text = "Organizacije..."
        Me.TM.SettmBindableProperty(Me.pb_organization, "")
        Me.TM.SettmColumnName(Me.pb_organization, "")
        Me.TM.SettmDataFormatString(Me.pb_organization, "")
        Me.TM.SettmDefaultValue(Me.pb_organization, "")
        Me.TM.SettmGroupBy(Me.pb_organization, "")
        Me.TM.SettmHaving(Me.pb_organization, "")
        Me.TM.SettmNullValue(Me.pb_organization, "")
        Me.TM.SettmSelectExpression(Me.pb_organization, "")
        '
        'chk_organization
        '
        Me.chk_organization.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_organization.Location = New System.Drawing.Point(11, 31)
        Me.chk_organization.Name = "chk_organization"
        Me.chk_organization.Properties.Caption = "Uključi organizacije"
        Me.chk_organization.Size = New System.Drawing.Size(259, 19)
        Me.chk_organization.TabIndex = 6
        Me.TM.SettmBindableProperty(Me.chk_organization, "Checked")
        Me.TM.SettmColumnName(Me.chk_organization, "use_organization")
        Me.TM.SettmDataFormatString(Me.chk_organization, "")
        Me.TM.SettmDataFormatting(Me.chk_organization, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        Me.TM.SettmDefaultValue(Me.chk_organization, "0")
        Me.TM.SettmGroupBy(Me.chk_organization, "")
        Me.TM.SettmHaving(Me.chk_organization, "")
    End Sub

End Class
