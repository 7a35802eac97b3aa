Partial Class frmSurvey
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lblTxtDefault
        '
        TM.SettmDefaultValue(lblTxtDefault, "")
        TM.SettmGroupBy(lblTxtDefault, "")
        TM.SettmHaving(lblTxtDefault, "")
        TM.SettmNullValue(lblTxtDefault, "")
        TM.SettmSelectExpression(lblTxtDefault, "")
        '
        'txtDefault
        '
        txtDefault.Location = New System.Drawing.Point(108, 37)
        txtDefault.Name = "txtDefault"
        txtDefault.Properties.MaxLength = 200
        txtDefault.Size = New System.Drawing.Size(122, 20)
        txtDefault.TabIndex = 150
        TM.SettmBindableProperty(txtDefault, "")
        TM.SettmColumnName(txtDefault, "")
        TM.SettmDataFormatString(txtDefault, "")
        TM.SettmDefaultValue(txtDefault, "")
        TM.SettmGroupBy(txtDefault, "")
        TM.SettmHaving(txtDefault, "")
        TM.SettmNullValue(txtDefault, "")
        TM.SettmSelectExpression(txtDefault, "")
        '
        'chkDefault
        '
        chkDefault.Cursor = System.Windows.Forms.Cursors.Hand
        chkDefault.Location = New System.Drawing.Point(121, 12)
        chkDefault.Name = "chkDefault"
        chkDefault.Properties.Caption = "False"
        chkDefault.Size = New System.Drawing.Size(112, 19)
        chkDefault.TabIndex = 170
        TM.SettmBindableProperty(chkDefault, "")
        TM.SettmColumnName(chkDefault, "")
        TM.SettmDataFormatString(chkDefault, "")
        TM.SettmDefaultValue(chkDefault, "")
        TM.SettmGroupBy(chkDefault, "")
        TM.SettmHaving(chkDefault, "")
        TM.SettmNullValue(chkDefault, "")
        TM.SettmSelectExpression(chkDefault, "")
        '
        'ddlDefault
        '
        ddlDefault.Cursor = System.Windows.Forms.Cursors.Hand
        ddlDefault.Location = New System.Drawing.Point(106, 159)
        ddlDefault.Name = "ddlDefault"
        ddlDefault.Properties.AllowFocused = False
        ddlDefault.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        ddlDefault.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        ddlDefault.Size = New System.Drawing.Size(245, 20)
        ddlDefault.TabIndex = 1
        TM.SettmBindableProperty(ddlDefault, "")
        TM.SettmColumnName(ddlDefault, "")
        TM.SettmDataFormatString(ddlDefault, "")
        TM.SettmDefaultValue(ddlDefault, "")
        TM.SettmGroupBy(ddlDefault, "")
        TM.SettmHaving(ddlDefault, "")
        TM.SettmNullValue(ddlDefault, "")
        TM.SettmSelectExpression(ddlDefault, "")
        '
        'lblNumericDecimals
        '
        lblNumericDecimals.AutoEllipsis = True
        lblNumericDecimals.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        lblNumericDecimals.FillEmptySpace = True
        lblNumericDecimals.Location = New System.Drawing.Point(8, 68)
        lblNumericDecimals.Name = "lblNumericDecimals"
        lblNumericDecimals.Size = New System.Drawing.Size(92, 13)
        lblNumericDecimals.TabIndex = 104
        lblNumericDecimals.Text = "Broj decimala"
        TM.SettmBindableProperty(lblNumericDecimals, "")
        TM.SettmColumnName(lblNumericDecimals, "")
        TM.SettmDataFormatString(lblNumericDecimals, "")
        TM.SettmDefaultValue(lblNumericDecimals, "")
        TM.SettmGroupBy(lblNumericDecimals, "")
        TM.SettmHaving(lblNumericDecimals, "")
        TM.SettmNullValue(lblNumericDecimals, "")
        TM.SettmSelectExpression(lblNumericDecimals, "")
        '
        'calcEditNumericDecimals
        '
        calcEditNumericDecimals.Cursor = System.Windows.Forms.Cursors.Hand
        calcEditNumericDecimals.Location = New System.Drawing.Point(111, 65)
        calcEditNumericDecimals.Name = "calcEditNumericDecimals"
        calcEditNumericDecimals.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        calcEditNumericDecimals.Properties.DisplayFormat.FormatString = "d0"
        calcEditNumericDecimals.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calcEditNumericDecimals.Properties.EditFormat.FormatString = "d0"
        calcEditNumericDecimals.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calcEditNumericDecimals.Properties.Mask.EditMask = "d0"
        calcEditNumericDecimals.Properties.Precision = 0
        calcEditNumericDecimals.Size = New System.Drawing.Size(63, 20)
        calcEditNumericDecimals.TabIndex = 191
        TM.SettmBindableProperty(calcEditNumericDecimals, "EditValue")
        TM.SettmColumnName(calcEditNumericDecimals, "numeric_decimals")
        TM.SettmDataFormatString(calcEditNumericDecimals, "")
        TM.SettmDefaultValue(calcEditNumericDecimals, "2")
        TM.SettmGroupBy(calcEditNumericDecimals, "")
        TM.SettmHaving(calcEditNumericDecimals, "")
        TM.SettmNullValue(calcEditNumericDecimals, "")
        TM.SettmSelectExpression(calcEditNumericDecimals, "")
        TM.SettmUseInInsert(calcEditNumericDecimals, True)
        TM.SettmUseInSelect(calcEditNumericDecimals, True)
        TM.SettmUseInUpdate(calcEditNumericDecimals, True)
        '
        'lblDateFormat
        '
        lblDateFormat.AutoEllipsis = True
        lblDateFormat.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        lblDateFormat.FillEmptySpace = True
        lblDateFormat.Location = New System.Drawing.Point(7, 62)
        lblDateFormat.Name = "lblDateFormat"
        lblDateFormat.Size = New System.Drawing.Size(92, 13)
        lblDateFormat.TabIndex = 104
        lblDateFormat.Text = "Format"
        TM.SettmBindableProperty(lblDateFormat, "")
        TM.SettmColumnName(lblDateFormat, "")
        TM.SettmDataFormatString(lblDateFormat, "")
        TM.SettmDefaultValue(lblDateFormat, "")
        TM.SettmGroupBy(lblDateFormat, "")
        TM.SettmHaving(lblDateFormat, "")
        TM.SettmNullValue(lblDateFormat, "")
        TM.SettmSelectExpression(lblDateFormat, "")
        '
        'ddlDateFormat
        '
        ddlDateFormat.Cursor = System.Windows.Forms.Cursors.Hand
        ddlDateFormat.Location = New System.Drawing.Point(106, 59)
        ddlDateFormat.Name = "ddlDateFormat"
        ddlDateFormat.Properties.AllowFocused = False
        ddlDateFormat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        ddlDateFormat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        ddlDateFormat.Size = New System.Drawing.Size(155, 20)
        ddlDateFormat.TabIndex = 1
        TM.SettmBindableProperty(ddlDateFormat, "EditValue")
        TM.SettmColumnName(ddlDateFormat, "date_format")
        TM.SettmDataFormatString(ddlDateFormat, "")
        TM.SettmDefaultValue(ddlDateFormat, "")
        TM.SettmGroupBy(ddlDateFormat, "")
        TM.SettmHaving(ddlDateFormat, "")
        TM.SettmNullValue(ddlDateFormat, "")
        TM.SettmSelectExpression(ddlDateFormat, "")
        TM.SettmUseInInsert(ddlDateFormat, True)
        TM.SettmUseInSelect(ddlDateFormat, True)
        TM.SettmUseInUpdate(ddlDateFormat, True)
        '
        'dateEditDefault
        '
        dateEditDefault.Cursor = System.Windows.Forms.Cursors.Hand
        dateEditDefault.EditValue = Nothing
        dateEditDefault.Location = New System.Drawing.Point(106, 85)
        dateEditDefault.Name = "dateEditDefault"
        dateEditDefault.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        dateEditDefault.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        dateEditDefault.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        dateEditDefault.Properties.Mask.UseMaskAsDisplayFormat = True
        dateEditDefault.Size = New System.Drawing.Size(155, 20)
        dateEditDefault.TabIndex = 186
        TM.SettmBindableProperty(dateEditDefault, "")
        TM.SettmColumnName(dateEditDefault, "")
        TM.SettmDataFormatString(dateEditDefault, "")
        TM.SettmDefaultValue(dateEditDefault, "")
        TM.SettmGroupBy(dateEditDefault, "")
        TM.SettmHaving(dateEditDefault, "")
        TM.SettmNullValue(dateEditDefault, "")
        TM.SettmSelectExpression(dateEditDefault, "")
        '
        'calcEditDefault
        '
        calcEditDefault.Cursor = System.Windows.Forms.Cursors.Hand
        calcEditDefault.Location = New System.Drawing.Point(111, 117)
        calcEditDefault.Name = "calcEditDefault"
        calcEditDefault.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        calcEditDefault.Size = New System.Drawing.Size(100, 20)
        calcEditDefault.TabIndex = 191
        TM.SettmBindableProperty(calcEditDefault, "")
        TM.SettmColumnName(calcEditDefault, "")
        TM.SettmDataFormatString(calcEditDefault, "")
        TM.SettmDefaultValue(calcEditDefault, "")
        TM.SettmGroupBy(calcEditDefault, "")
        TM.SettmHaving(calcEditDefault, "")
        TM.SettmNullValue(calcEditDefault, "")
        TM.SettmSelectExpression(calcEditDefault, "")
        '
        'dateVisibilityCondition
        '
        dateVisibilityCondition.Cursor = System.Windows.Forms.Cursors.Hand
        dateVisibilityCondition.EditValue = Nothing
        dateVisibilityCondition.Location = New System.Drawing.Point(122, 88)
        dateVisibilityCondition.Name = "dateVisibilityCondition"
        dateVisibilityCondition.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        dateVisibilityCondition.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        dateVisibilityCondition.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        dateVisibilityCondition.Properties.Mask.UseMaskAsDisplayFormat = True
        dateVisibilityCondition.Size = New System.Drawing.Size(159, 20)
        dateVisibilityCondition.TabIndex = 186
        TM.SettmBindableProperty(dateVisibilityCondition, "")
        TM.SettmColumnName(dateVisibilityCondition, "")
        TM.SettmDataFormatString(dateVisibilityCondition, "")
        TM.SettmDefaultValue(dateVisibilityCondition, "")
        TM.SettmGroupBy(dateVisibilityCondition, "")
        TM.SettmHaving(dateVisibilityCondition, "")
        TM.SettmNullValue(dateVisibilityCondition, "")
        TM.SettmSelectExpression(dateVisibilityCondition, "")
        dateVisibilityCondition.Visible = False
        '
        'calcVisibilityCondition
        '
        calcVisibilityCondition.Cursor = System.Windows.Forms.Cursors.Hand
        calcVisibilityCondition.Location = New System.Drawing.Point(122, 114)
        calcVisibilityCondition.Name = "calcVisibilityCondition"
        calcVisibilityCondition.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        calcVisibilityCondition.Size = New System.Drawing.Size(159, 20)
        calcVisibilityCondition.TabIndex = 191
        TM.SettmBindableProperty(calcVisibilityCondition, "")
        TM.SettmColumnName(calcVisibilityCondition, "")
        TM.SettmDataFormatString(calcVisibilityCondition, "")
        TM.SettmDefaultValue(calcVisibilityCondition, "")
        TM.SettmGroupBy(calcVisibilityCondition, "")
        TM.SettmHaving(calcVisibilityCondition, "")
        TM.SettmNullValue(calcVisibilityCondition, "")
        TM.SettmSelectExpression(calcVisibilityCondition, "")
        calcVisibilityCondition.Visible = False
        '
        'ddlCalcFormat
        '
        ddlCalcFormat.Cursor = System.Windows.Forms.Cursors.Hand
        ddlCalcFormat.Location = New System.Drawing.Point(111, 91)
        ddlCalcFormat.Name = "ddlCalcFormat"
        ddlCalcFormat.Properties.AllowFocused = False
        ddlCalcFormat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        ddlCalcFormat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        ddlCalcFormat.Size = New System.Drawing.Size(134, 20)
        ddlCalcFormat.TabIndex = 1
        TM.SettmBindableProperty(ddlCalcFormat, "EditValue")
        TM.SettmColumnName(ddlCalcFormat, "numeric_format")
        TM.SettmDataFormatString(ddlCalcFormat, "")
        TM.SettmDefaultValue(ddlCalcFormat, "")
        TM.SettmGroupBy(ddlCalcFormat, "")
        TM.SettmHaving(ddlCalcFormat, "")
        TM.SettmNullValue(ddlCalcFormat, "")
        TM.SettmSelectExpression(ddlCalcFormat, "")
        TM.SettmUseInInsert(ddlCalcFormat, True)
        TM.SettmUseInSelect(ddlCalcFormat, True)
        TM.SettmUseInUpdate(ddlCalcFormat, True)
        '
        'lblCalcFormat
        '
        lblCalcFormat.AutoEllipsis = True
        lblCalcFormat.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        lblCalcFormat.FillEmptySpace = True
        lblCalcFormat.Location = New System.Drawing.Point(8, 94)
        lblCalcFormat.Name = "lblCalcFormat"
        lblCalcFormat.Size = New System.Drawing.Size(92, 13)
        lblCalcFormat.TabIndex = 104
        lblCalcFormat.Text = "Format"
        TM.SettmBindableProperty(lblCalcFormat, "")
        TM.SettmColumnName(lblCalcFormat, "")
        TM.SettmDataFormatString(lblCalcFormat, "")
        TM.SettmDefaultValue(lblCalcFormat, "")
        TM.SettmGroupBy(lblCalcFormat, "")
        TM.SettmHaving(lblCalcFormat, "")
        TM.SettmNullValue(lblCalcFormat, "")
        TM.SettmSelectExpression(lblCalcFormat, "")
        '
        'groupOsnovni
        '
        groupOsnovni.Controls.Add(txtName)
        groupOsnovni.Controls.Add(lblName)
        groupOsnovni.Controls.Add(txtStatistic)
        groupOsnovni.Controls.Add(lblStatistic)
        groupOsnovni.Controls.Add(lblText)
        groupOsnovni.Controls.Add(memoEditText)
        groupOsnovni.Location = New System.Drawing.Point(5, 62)
        groupOsnovni.Name = "groupOsnovni"
        groupOsnovni.Size = New System.Drawing.Size(405, 337)
        groupOsnovni.TabIndex = 196
        groupOsnovni.Text = "Osnovni podaci"
        TM.SettmBindableProperty(groupOsnovni, "")
        TM.SettmColumnName(groupOsnovni, "")
        TM.SettmDataFormatString(groupOsnovni, "")
        TM.SettmDefaultValue(groupOsnovni, "")
        TM.SettmGroupBy(groupOsnovni, "")
        TM.SettmHaving(groupOsnovni, "")
        TM.SettmNullValue(groupOsnovni, "")
        TM.SettmSelectExpression(groupOsnovni, "")
        groupOsnovni.Visible = False
        '
        'groupFont
        '
        groupFont.Controls.Add(chkUseProjectFont)
        groupFont.Controls.Add(panelFont)
        groupFont.Location = New System.Drawing.Point(416, 62)
        groupFont.Name = "groupFont"
        groupFont.Size = New System.Drawing.Size(424, 171)
        groupFont.TabIndex = 201
        groupFont.Text = "Font"
        TM.SettmBindableProperty(groupFont, "")
        TM.SettmColumnName(groupFont, "")
        TM.SettmDataFormatString(groupFont, "")
        TM.SettmDefaultValue(groupFont, "")
        TM.SettmGroupBy(groupFont, "")
        TM.SettmHaving(groupFont, "")
        TM.SettmNullValue(groupFont, "")
        TM.SettmSelectExpression(groupFont, "")
        groupFont.Visible = False
        '
        'chkUseProjectFont
        '
        chkUseProjectFont.Location = New System.Drawing.Point(13, 30)
        chkUseProjectFont.MenuManager = Me.BarManager1
        chkUseProjectFont.Name = "chkUseProjectFont"
        chkUseProjectFont.Properties.Caption = "Koristi zadani font iz projekta"
        chkUseProjectFont.Size = New System.Drawing.Size(186, 19)
        chkUseProjectFont.TabIndex = 193
        TM.SettmBindableProperty(chkUseProjectFont, "EditValue")
        TM.SettmColumnName(chkUseProjectFont, "use_project_font")
        TM.SettmDataFormatString(chkUseProjectFont, "")
        TM.SettmDefaultValue(chkUseProjectFont, "1")
        TM.SettmGroupBy(chkUseProjectFont, "")
        TM.SettmHaving(chkUseProjectFont, "")
        TM.SettmNullValue(chkUseProjectFont, "")
        TM.SettmSelectExpression(chkUseProjectFont, "")
        TM.SettmUseInInsert(chkUseProjectFont, True)
        TM.SettmUseInSelect(chkUseProjectFont, True)
        TM.SettmUseInUpdate(chkUseProjectFont, True)
        '
        'panelFont
        '
        panelFont.Controls.Add(txtFontName)
        panelFont.Controls.Add(chkFontBold)
        panelFont.Controls.Add(lblFontName)
        panelFont.Controls.Add(chkFontItalic)
        panelFont.Controls.Add(calcEditFontSize)
        panelFont.Controls.Add(lblFontSize)
        panelFont.Location = New System.Drawing.Point(13, 55)
        panelFont.Name = "panelFont"
        panelFont.Size = New System.Drawing.Size(393, 105)
        panelFont.TabIndex = 192
        TM.SettmBindableProperty(panelFont, "")
        TM.SettmColumnName(panelFont, "")
        TM.SettmDataFormatString(panelFont, "")
        TM.SettmDefaultValue(panelFont, "")
        TM.SettmGroupBy(panelFont, "")
        TM.SettmHaving(panelFont, "")
        TM.SettmNullValue(panelFont, "")
        TM.SettmSelectExpression(panelFont, "")
        '
        'groupPodaci
        '
        groupPodaci.Controls.Add(panelFieldLength)
        groupPodaci.Location = New System.Drawing.Point(846, 62)
        groupPodaci.Name = "groupPodaci"
        groupPodaci.Size = New System.Drawing.Size(375, 241)
        groupPodaci.TabIndex = 202
        groupPodaci.Text = "Podaci"
        TM.SettmBindableProperty(groupPodaci, "")
        TM.SettmColumnName(groupPodaci, "")
        TM.SettmDataFormatString(groupPodaci, "")
        TM.SettmDefaultValue(groupPodaci, "")
        TM.SettmGroupBy(groupPodaci, "")
        TM.SettmHaving(groupPodaci, "")
        TM.SettmNullValue(groupPodaci, "")
        TM.SettmSelectExpression(groupPodaci, "")
        groupPodaci.Visible = False
        '
        'panelFieldLength
        '
        panelFieldLength.Controls.Add(calcFieldLength)
        panelFieldLength.Controls.Add(lblFieldLength)
        panelFieldLength.Dock = System.Windows.Forms.DockStyle.Bottom
        panelFieldLength.Location = New System.Drawing.Point(2, 209)
        panelFieldLength.Name = "panelFieldLength"
        panelFieldLength.Size = New System.Drawing.Size(371, 30)
        panelFieldLength.TabIndex = 0
        TM.SettmBindableProperty(panelFieldLength, "")
        TM.SettmColumnName(panelFieldLength, "")
        TM.SettmDataFormatString(panelFieldLength, "")
        TM.SettmDefaultValue(panelFieldLength, "")
        TM.SettmGroupBy(panelFieldLength, "")
        TM.SettmHaving(panelFieldLength, "")
        TM.SettmNullValue(panelFieldLength, "")
        TM.SettmSelectExpression(panelFieldLength, "")
        panelFieldLength.Visible = False
        '
        'calcFieldLength
        '
        calcFieldLength.Cursor = System.Windows.Forms.Cursors.Hand
        calcFieldLength.Location = New System.Drawing.Point(116, 1)
        calcFieldLength.Name = "calcFieldLength"
        calcFieldLength.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        calcFieldLength.Properties.DisplayFormat.FormatString = "d0"
        calcFieldLength.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calcFieldLength.Properties.EditFormat.FormatString = "d0"
        calcFieldLength.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calcFieldLength.Properties.Mask.EditMask = "d0"
        calcFieldLength.Properties.Precision = 0
        calcFieldLength.Size = New System.Drawing.Size(70, 20)
        calcFieldLength.TabIndex = 193
        TM.SettmBindableProperty(calcFieldLength, "EditValue")
        TM.SettmColumnName(calcFieldLength, "field_length")
        TM.SettmDataFormatString(calcFieldLength, "")
        TM.SettmDefaultValue(calcFieldLength, "200")
        TM.SettmGroupBy(calcFieldLength, "")
        TM.SettmHaving(calcFieldLength, "")
        TM.SettmNullValue(calcFieldLength, "")
        TM.SettmSelectExpression(calcFieldLength, "")
        TM.SettmUseInInsert(calcFieldLength, True)
        TM.SettmUseInSelect(calcFieldLength, True)
        TM.SettmUseInUpdate(calcFieldLength, True)
        '
        'lblFieldLength
        '
        lblFieldLength.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        lblFieldLength.FillEmptySpace = True
        lblFieldLength.Location = New System.Drawing.Point(8, 4)
        lblFieldLength.Name = "lblFieldLength"
        lblFieldLength.Size = New System.Drawing.Size(102, 13)
        lblFieldLength.TabIndex = 0
        lblFieldLength.Text = "Dužina polja"
        TM.SettmBindableProperty(lblFieldLength, "")
        TM.SettmColumnName(lblFieldLength, "")
        TM.SettmDataFormatString(lblFieldLength, "")
        TM.SettmDefaultValue(lblFieldLength, "")
        TM.SettmGroupBy(lblFieldLength, "")
        TM.SettmHaving(lblFieldLength, "")
        TM.SettmNullValue(lblFieldLength, "")
        TM.SettmSelectExpression(lblFieldLength, "")
        '
        'panelPodaciGroup
        '
        panelPodaciGroup.Controls.Add(lblVisibilityCondition)
        panelPodaciGroup.Controls.Add(txtVisibilityCondition)
        panelPodaciGroup.Controls.Add(chkVisibilityCondition)
        panelPodaciGroup.Controls.Add(ddlVisibilityCondition)
        panelPodaciGroup.Controls.Add(dateVisibilityCondition)
        panelPodaciGroup.Controls.Add(calcVisibilityCondition)
        panelPodaciGroup.Location = New System.Drawing.Point(5, 539)
        panelPodaciGroup.Name = "panelPodaciGroup"
        panelPodaciGroup.Size = New System.Drawing.Size(311, 150)
        panelPodaciGroup.TabIndex = 207
        TM.SettmBindableProperty(panelPodaciGroup, "")
        TM.SettmColumnName(panelPodaciGroup, "")
        TM.SettmDataFormatString(panelPodaciGroup, "")
        TM.SettmDefaultValue(panelPodaciGroup, "")
        TM.SettmGroupBy(panelPodaciGroup, "")
        TM.SettmHaving(panelPodaciGroup, "")
        TM.SettmNullValue(panelPodaciGroup, "")
        TM.SettmSelectExpression(panelPodaciGroup, "")
        panelPodaciGroup.Visible = False
        '
        'panelPodaciTextBox
        '
        panelPodaciTextBox.Controls.Add(txtDefault)
        panelPodaciTextBox.Controls.Add(lblTxtDefault)
        panelPodaciTextBox.Controls.Add(calcTxtLength)
        panelPodaciTextBox.Controls.Add(lblLength)
        panelPodaciTextBox.Location = New System.Drawing.Point(5, 438)
        panelPodaciTextBox.Name = "panelPodaciTextBox"
        panelPodaciTextBox.Size = New System.Drawing.Size(278, 65)
        panelPodaciTextBox.TabIndex = 187
        TM.SettmBindableProperty(panelPodaciTextBox, "")
        TM.SettmColumnName(panelPodaciTextBox, "")
        TM.SettmDataFormatString(panelPodaciTextBox, "")
        TM.SettmDefaultValue(panelPodaciTextBox, "")
        TM.SettmGroupBy(panelPodaciTextBox, "")
        TM.SettmHaving(panelPodaciTextBox, "")
        TM.SettmNullValue(panelPodaciTextBox, "")
        TM.SettmSelectExpression(panelPodaciTextBox, "")
        panelPodaciTextBox.Visible = False
        '
        'calcTxtLength
        '
        calcTxtLength.Cursor = System.Windows.Forms.Cursors.Hand
        calcTxtLength.Location = New System.Drawing.Point(108, 11)
        calcTxtLength.Name = "calcTxtLength"
        calcTxtLength.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        calcTxtLength.Properties.DisplayFormat.FormatString = "d0"
        calcTxtLength.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calcTxtLength.Properties.EditFormat.FormatString = "d0"
        calcTxtLength.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calcTxtLength.Properties.Mask.EditMask = "d0"
        calcTxtLength.Properties.Precision = 0
        calcTxtLength.Size = New System.Drawing.Size(63, 20)
        calcTxtLength.TabIndex = 192
        TM.SettmBindableProperty(calcTxtLength, "EditValue")
        TM.SettmColumnName(calcTxtLength, "text_length")
        TM.SettmDataFormatString(calcTxtLength, "")
        TM.SettmDefaultValue(calcTxtLength, "50")
        TM.SettmGroupBy(calcTxtLength, "")
        TM.SettmHaving(calcTxtLength, "")
        TM.SettmNullValue(calcTxtLength, "")
        TM.SettmSelectExpression(calcTxtLength, "")
        TM.SettmUseInInsert(calcTxtLength, True)
        TM.SettmUseInSelect(calcTxtLength, True)
        TM.SettmUseInUpdate(calcTxtLength, True)
        '
        'panelPodaciNumeric
        '
        panelPodaciNumeric.Controls.Add(calcEditFrom)
        panelPodaciNumeric.Controls.Add(ElreVexSpaceLabel1)
        panelPodaciNumeric.Controls.Add(lblCalcFrom)
        panelPodaciNumeric.Controls.Add(calcEditTo)
        panelPodaciNumeric.Controls.Add(lblCalcTo)
        panelPodaciNumeric.Controls.Add(calcEditNumericDecimals)
        panelPodaciNumeric.Controls.Add(lblNumericDecimals)
        panelPodaciNumeric.Controls.Add(ddlCalcFormat)
        panelPodaciNumeric.Controls.Add(lblCalcFormat)
        panelPodaciNumeric.Controls.Add(calcEditDefault)
        panelPodaciNumeric.Location = New System.Drawing.Point(337, 523)
        panelPodaciNumeric.Name = "panelPodaciNumeric"
        panelPodaciNumeric.Size = New System.Drawing.Size(278, 145)
        panelPodaciNumeric.TabIndex = 204
        TM.SettmBindableProperty(panelPodaciNumeric, "")
        TM.SettmColumnName(panelPodaciNumeric, "")
        TM.SettmDataFormatString(panelPodaciNumeric, "")
        TM.SettmDefaultValue(panelPodaciNumeric, "")
        TM.SettmGroupBy(panelPodaciNumeric, "")
        TM.SettmHaving(panelPodaciNumeric, "")
        TM.SettmNullValue(panelPodaciNumeric, "")
        TM.SettmSelectExpression(panelPodaciNumeric, "")
        panelPodaciNumeric.Visible = False
        '
        'ElreVexSpaceLabel1
        '
        ElreVexSpaceLabel1.AutoEllipsis = True
        ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        ElreVexSpaceLabel1.FillEmptySpace = True
        ElreVexSpaceLabel1.Location = New System.Drawing.Point(7, 120)
        ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        ElreVexSpaceLabel1.Size = New System.Drawing.Size(95, 13)
        ElreVexSpaceLabel1.TabIndex = 104
        ElreVexSpaceLabel1.Text = "Zadana vrijednost"
        TM.SettmBindableProperty(ElreVexSpaceLabel1, "")
        TM.SettmColumnName(ElreVexSpaceLabel1, "")
        TM.SettmDataFormatString(ElreVexSpaceLabel1, "")
        TM.SettmDefaultValue(ElreVexSpaceLabel1, "")
        TM.SettmGroupBy(ElreVexSpaceLabel1, "")
        TM.SettmHaving(ElreVexSpaceLabel1, "")
        TM.SettmNullValue(ElreVexSpaceLabel1, "")
        TM.SettmSelectExpression(ElreVexSpaceLabel1, "")
        '
        'panelPodaciCheck
        '
        panelPodaciCheck.Controls.Add(ElreVexSpaceLabel4)
        panelPodaciCheck.Controls.Add(chkDefault)
        panelPodaciCheck.Location = New System.Drawing.Point(289, 448)
        panelPodaciCheck.Name = "panelPodaciCheck"
        panelPodaciCheck.Size = New System.Drawing.Size(306, 44)
        panelPodaciCheck.TabIndex = 206
        TM.SettmBindableProperty(panelPodaciCheck, "")
        TM.SettmColumnName(panelPodaciCheck, "")
        TM.SettmDataFormatString(panelPodaciCheck, "")
        TM.SettmDefaultValue(panelPodaciCheck, "")
        TM.SettmGroupBy(panelPodaciCheck, "")
        TM.SettmHaving(panelPodaciCheck, "")
        TM.SettmNullValue(panelPodaciCheck, "")
        TM.SettmSelectExpression(panelPodaciCheck, "")
        panelPodaciCheck.Visible = False
        '
        'ElreVexSpaceLabel4
        '
        ElreVexSpaceLabel4.AutoEllipsis = True
        ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        ElreVexSpaceLabel4.FillEmptySpace = True
        ElreVexSpaceLabel4.Location = New System.Drawing.Point(11, 15)
        ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        ElreVexSpaceLabel4.Size = New System.Drawing.Size(95, 13)
        ElreVexSpaceLabel4.TabIndex = 104
        ElreVexSpaceLabel4.Text = "Zadana vrijednost"
        TM.SettmBindableProperty(ElreVexSpaceLabel4, "")
        TM.SettmColumnName(ElreVexSpaceLabel4, "")
        TM.SettmDataFormatString(ElreVexSpaceLabel4, "")
        TM.SettmDefaultValue(ElreVexSpaceLabel4, "")
        TM.SettmGroupBy(ElreVexSpaceLabel4, "")
        TM.SettmHaving(ElreVexSpaceLabel4, "")
        TM.SettmNullValue(ElreVexSpaceLabel4, "")
        TM.SettmSelectExpression(ElreVexSpaceLabel4, "")
        '
        'panelPodaciDate
        '
        panelPodaciDate.Controls.Add(dateEditTo)
        panelPodaciDate.Controls.Add(ElreVexSpaceLabel2)
        panelPodaciDate.Controls.Add(lblDateTo)
        panelPodaciDate.Controls.Add(dateEditFrom)
        panelPodaciDate.Controls.Add(lblDateFrom)
        panelPodaciDate.Controls.Add(ddlDateFormat)
        panelPodaciDate.Controls.Add(lblDateFormat)
        panelPodaciDate.Controls.Add(dateEditDefault)
        panelPodaciDate.Location = New System.Drawing.Point(1227, 563)
        panelPodaciDate.Name = "panelPodaciDate"
        panelPodaciDate.Size = New System.Drawing.Size(278, 113)
        panelPodaciDate.TabIndex = 203
        TM.SettmBindableProperty(panelPodaciDate, "")
        TM.SettmColumnName(panelPodaciDate, "")
        TM.SettmDataFormatString(panelPodaciDate, "")
        TM.SettmDefaultValue(panelPodaciDate, "")
        TM.SettmGroupBy(panelPodaciDate, "")
        TM.SettmHaving(panelPodaciDate, "")
        TM.SettmNullValue(panelPodaciDate, "")
        TM.SettmSelectExpression(panelPodaciDate, "")
        panelPodaciDate.Visible = False
        '
        'ElreVexSpaceLabel2
        '
        ElreVexSpaceLabel2.AutoEllipsis = True
        ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        ElreVexSpaceLabel2.FillEmptySpace = True
        ElreVexSpaceLabel2.Location = New System.Drawing.Point(6, 87)
        ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        ElreVexSpaceLabel2.Size = New System.Drawing.Size(95, 13)
        ElreVexSpaceLabel2.TabIndex = 104
        ElreVexSpaceLabel2.Text = "Zadana vrijednost"
        TM.SettmBindableProperty(ElreVexSpaceLabel2, "")
        TM.SettmColumnName(ElreVexSpaceLabel2, "")
        TM.SettmDataFormatString(ElreVexSpaceLabel2, "")
        TM.SettmDefaultValue(ElreVexSpaceLabel2, "")
        TM.SettmGroupBy(ElreVexSpaceLabel2, "")
        TM.SettmHaving(ElreVexSpaceLabel2, "")
        TM.SettmNullValue(ElreVexSpaceLabel2, "")
        TM.SettmSelectExpression(ElreVexSpaceLabel2, "")
        '
        'panelPodaciDropDown
        '
        panelPodaciDropDown.Controls.Add(scrollChoose)
        panelPodaciDropDown.Controls.Add(chkRadioGroup)
        panelPodaciDropDown.Controls.Add(chkAddEmptyRow)
        panelPodaciDropDown.Controls.Add(ddlDefault)
        panelPodaciDropDown.Controls.Add(ElreVexSpaceLabel3)
        panelPodaciDropDown.Controls.Add(lblChoose)
        panelPodaciDropDown.Location = New System.Drawing.Point(1067, 312)
        panelPodaciDropDown.Name = "panelPodaciDropDown"
        panelPodaciDropDown.Size = New System.Drawing.Size(360, 240)
        panelPodaciDropDown.TabIndex = 205
        TM.SettmBindableProperty(panelPodaciDropDown, "")
        TM.SettmColumnName(panelPodaciDropDown, "")
        TM.SettmDataFormatString(panelPodaciDropDown, "")
        TM.SettmDefaultValue(panelPodaciDropDown, "")
        TM.SettmGroupBy(panelPodaciDropDown, "")
        TM.SettmHaving(panelPodaciDropDown, "")
        TM.SettmNullValue(panelPodaciDropDown, "")
        TM.SettmSelectExpression(panelPodaciDropDown, "")
        panelPodaciDropDown.Visible = False
        '
        'chkRadioGroup
        '
        chkRadioGroup.Cursor = System.Windows.Forms.Cursors.Hand
        chkRadioGroup.Location = New System.Drawing.Point(106, 208)
        chkRadioGroup.Name = "chkRadioGroup"
        chkRadioGroup.Properties.Caption = "Odabir vidljiv kao ""radio group"""
        chkRadioGroup.Size = New System.Drawing.Size(245, 19)
        chkRadioGroup.TabIndex = 170
        TM.SettmBindableProperty(chkRadioGroup, "")
        TM.SettmColumnName(chkRadioGroup, "")
        TM.SettmDataFormatString(chkRadioGroup, "")
        TM.SettmDefaultValue(chkRadioGroup, "")
        TM.SettmGroupBy(chkRadioGroup, "")
        TM.SettmHaving(chkRadioGroup, "")
        TM.SettmNullValue(chkRadioGroup, "")
        TM.SettmSelectExpression(chkRadioGroup, "")
        '
        'chkAddEmptyRow
        '
        chkAddEmptyRow.Cursor = System.Windows.Forms.Cursors.Hand
        chkAddEmptyRow.Location = New System.Drawing.Point(106, 185)
        chkAddEmptyRow.Name = "chkAddEmptyRow"
        chkAddEmptyRow.Properties.Caption = "Dodaj prazan red (prazna vrijednost)"
        chkAddEmptyRow.Size = New System.Drawing.Size(245, 19)
        chkAddEmptyRow.TabIndex = 170
        TM.SettmBindableProperty(chkAddEmptyRow, "")
        TM.SettmColumnName(chkAddEmptyRow, "")
        TM.SettmDataFormatString(chkAddEmptyRow, "")
        TM.SettmDefaultValue(chkAddEmptyRow, "")
        TM.SettmGroupBy(chkAddEmptyRow, "")
        TM.SettmHaving(chkAddEmptyRow, "")
        TM.SettmNullValue(chkAddEmptyRow, "")
        TM.SettmSelectExpression(chkAddEmptyRow, "")
        '
        'ElreVexSpaceLabel3
        '
        ElreVexSpaceLabel3.AutoEllipsis = True
        ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        ElreVexSpaceLabel3.FillEmptySpace = True
        ElreVexSpaceLabel3.Location = New System.Drawing.Point(5, 162)
        ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        ElreVexSpaceLabel3.Size = New System.Drawing.Size(95, 13)
        ElreVexSpaceLabel3.TabIndex = 181
        ElreVexSpaceLabel3.Text = "Zadana vrijednost"
        TM.SettmBindableProperty(ElreVexSpaceLabel3, "")
        TM.SettmColumnName(ElreVexSpaceLabel3, "")
        TM.SettmDataFormatString(ElreVexSpaceLabel3, "")
        TM.SettmDefaultValue(ElreVexSpaceLabel3, "")
        TM.SettmGroupBy(ElreVexSpaceLabel3, "")
        TM.SettmHaving(ElreVexSpaceLabel3, "")
        TM.SettmNullValue(ElreVexSpaceLabel3, "")
        TM.SettmSelectExpression(ElreVexSpaceLabel3, "")
        '
        'lblChoose
        '
        lblChoose.AutoEllipsis = True
        lblChoose.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        lblChoose.FillEmptySpace = True
        lblChoose.Location = New System.Drawing.Point(5, 10)
        lblChoose.Name = "lblChoose"
        lblChoose.Size = New System.Drawing.Size(96, 13)
        lblChoose.TabIndex = 104
        lblChoose.Text = "Text odabira"
        TM.SettmBindableProperty(lblChoose, "")
        TM.SettmColumnName(lblChoose, "")
        TM.SettmDataFormatString(lblChoose, "")
        TM.SettmDefaultValue(lblChoose, "")
        TM.SettmGroupBy(lblChoose, "")
        TM.SettmHaving(lblChoose, "")
        TM.SettmNullValue(lblChoose, "")
        TM.SettmSelectExpression(lblChoose, "")
        '
        'panelTitle
        '
        panelTitle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        panelTitle.Controls.Add(picEdit)
        panelTitle.Controls.Add(lblTitle)
        panelTitle.Dock = System.Windows.Forms.DockStyle.Top
        panelTitle.Location = New System.Drawing.Point(5, 5)
        panelTitle.Name = "panelTitle"
        panelTitle.Size = New System.Drawing.Size(1550, 46)
        panelTitle.TabIndex = 212
        TM.SettmBindableProperty(panelTitle, "")
        TM.SettmColumnName(panelTitle, "")
        TM.SettmDataFormatString(panelTitle, "")
        TM.SettmDefaultValue(panelTitle, "")
        TM.SettmGroupBy(panelTitle, "")
        TM.SettmHaving(panelTitle, "")
        TM.SettmNullValue(panelTitle, "")
        TM.SettmSelectExpression(panelTitle, "")
        '
        'picEdit
        '
        picEdit.Location = New System.Drawing.Point(5, 5)
        picEdit.MenuManager = Me.BarManager1
        picEdit.Name = "picEdit"
        picEdit.Properties.AllowFocused = False
        picEdit.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
