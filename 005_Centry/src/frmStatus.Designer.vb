<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmStatus
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Naziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.lookUpStatus = New ObdaBex.Workspace.ElreVexLookUpEdit()
        Me.TimeOption = New ObdaBex.Workspace.ElreVexRadioGroup()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblTimeDelay = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.TimeDelayHour = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.TimeDelayMinutes = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.lblTimeDelayHour = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblTimeDelayMinutes = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookUpStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeOption.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeDelayHour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeDelayMinutes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(511, 358)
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
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(430, 358)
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
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(82, 41)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 260
        Me.ElreVexSpaceLabel6.Text = "Tip statusa"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'Naziv
        '
        Me.Naziv.EnterMoveNextControl = True
        Me.Naziv.Location = New System.Drawing.Point(195, 12)
        Me.Naziv.Name = "Naziv"
        Me.Naziv.Properties.MaxLength = 100
        Me.Naziv.Size = New System.Drawing.Size(391, 20)
        Me.Naziv.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.Naziv, "EditValue")
        Me.TM.SettmColumnName(Me.Naziv, "name")
        Me.TM.SettmDataFormatString(Me.Naziv, "")
        Me.TM.SettmDefaultValue(Me.Naziv, "")
        Me.TM.SettmGroupBy(Me.Naziv, "")
        Me.TM.SettmHaving(Me.Naziv, "")
        Me.TM.SettmNullValue(Me.Naziv, "")
        Me.TM.SettmSelectExpression(Me.Naziv, "")
        Me.TM.SettmUseInInsert(Me.Naziv, CType(True, Object))
        Me.TM.SettmUseInSelect(Me.Naziv, CType(True, Object))
        Me.TM.SettmUseInUpdate(Me.Naziv, CType(True, Object))
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(82, 15)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 259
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
        'ElreVexCheckEdit1
        '
        Me.ElreVexCheckEdit1.EnterMoveNextControl = True
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(80, 318)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Aktivan"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(218, 19)
        Me.ElreVexCheckEdit1.TabIndex = 6
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit1, "active")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit1, "1")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit1, CType(True, Object))
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit1, CType(True, Object))
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit1, CType(True, Object))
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
        Me.TM.TableViewName = "status"
        '
        'lookUpStatus
        '
        Me.lookUpStatus.EnterMoveNextControl = True
        Me.lookUpStatus.Location = New System.Drawing.Point(195, 38)
        Me.lookUpStatus.Name = "lookUpStatus"
        Me.lookUpStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookUpStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("status_type", "Naziv")})
        Me.lookUpStatus.Properties.DisplayMember = "status_type"
        Me.lookUpStatus.Properties.DropDownRows = 2
        Me.lookUpStatus.Properties.NullText = ""
        Me.lookUpStatus.Properties.PopupSizeable = False
        Me.lookUpStatus.Properties.ShowFooter = False
        Me.lookUpStatus.Properties.ShowHeader = False
        Me.lookUpStatus.Properties.ValueMember = "id"
        Me.lookUpStatus.Size = New System.Drawing.Size(203, 20)
        Me.lookUpStatus.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.lookUpStatus, "EditValue")
        Me.TM.SettmColumnName(Me.lookUpStatus, "status_type")
        Me.TM.SettmDataFormatString(Me.lookUpStatus, "")
        Me.TM.SettmDefaultValue(Me.lookUpStatus, "")
        Me.TM.SettmGroupBy(Me.lookUpStatus, "")
        Me.TM.SettmHaving(Me.lookUpStatus, "")
        Me.TM.SettmNullValue(Me.lookUpStatus, "")
        Me.TM.SettmSelectExpression(Me.lookUpStatus, "")
        Me.TM.SettmUseInInsert(Me.lookUpStatus, CType(True, Object))
        Me.TM.SettmUseInSelect(Me.lookUpStatus, CType(True, Object))
        Me.TM.SettmUseInUpdate(Me.lookUpStatus, CType(True, Object))
        '
        'TimeOption
        '
        Me.TimeOption.EditValue = 1
        Me.TimeOption.EnterMoveNextControl = True
        Me.TimeOption.Location = New System.Drawing.Point(195, 64)
        Me.TimeOption.Name = "TimeOption"
        Me.TimeOption.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Bez vremenskog odmaka"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Definirani vremenski odmak"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Korisničko određeni vremenski odmak")})
        Me.TimeOption.Size = New System.Drawing.Size(391, 70)
        Me.TimeOption.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.TimeOption, "EditValue")
        Me.TM.SettmColumnName(Me.TimeOption, "time_option")
        Me.TM.SettmDataFormatString(Me.TimeOption, "")
        Me.TM.SettmDataFormatting(Me.TimeOption, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.TimeOption, "1")
        Me.TM.SettmGroupBy(Me.TimeOption, "")
        Me.TM.SettmHaving(Me.TimeOption, "")
        Me.TM.SettmNullValue(Me.TimeOption, "")
        Me.TM.SettmSelectExpression(Me.TimeOption, "")
        Me.TM.SettmUseInInsert(Me.TimeOption, CType(True, Object))
        Me.TM.SettmUseInSelect(Me.TimeOption, CType(True, Object))
        Me.TM.SettmUseInUpdate(Me.TimeOption, CType(True, Object))
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(82, 67)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 260
        Me.ElreVexSpaceLabel2.Text = "Vremenske opcije"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'lblTimeDelay
        '
        Me.lblTimeDelay.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTimeDelay.FillEmptySpace = True
        Me.lblTimeDelay.Location = New System.Drawing.Point(82, 141)
        Me.lblTimeDelay.Name = "lblTimeDelay"
        Me.lblTimeDelay.Size = New System.Drawing.Size(107, 13)
        Me.lblTimeDelay.TabIndex = 260
        Me.lblTimeDelay.Text = "Vremenski odmak"
        Me.TM.SettmBindableProperty(Me.lblTimeDelay, "")
        Me.TM.SettmColumnName(Me.lblTimeDelay, "")
        Me.TM.SettmDataFormatString(Me.lblTimeDelay, "")
        Me.TM.SettmDefaultValue(Me.lblTimeDelay, "")
        Me.TM.SettmGroupBy(Me.lblTimeDelay, "")
        Me.TM.SettmHaving(Me.lblTimeDelay, "")
        Me.TM.SettmNullValue(Me.lblTimeDelay, "")
        Me.TM.SettmSelectExpression(Me.lblTimeDelay, "")
        '
        'TimeDelayHour
        '
        Me.TimeDelayHour.Enabled = False
        Me.TimeDelayHour.EnterMoveNextControl = True
        Me.TimeDelayHour.Location = New System.Drawing.Point(195, 140)
        Me.TimeDelayHour.Name = "TimeDelayHour"
        Me.TimeDelayHour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TimeDelayHour.Properties.DisplayFormat.FormatString = "d0"
        Me.TimeDelayHour.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TimeDelayHour.Properties.EditFormat.FormatString = "d0"
        Me.TimeDelayHour.Properties.Mask.EditMask = "d0"
        Me.TimeDelayHour.Properties.Precision = 0
        Me.TimeDelayHour.Size = New System.Drawing.Size(75, 20)
        Me.TimeDelayHour.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.TimeDelayHour, "EditValue")
        Me.TM.SettmColumnName(Me.TimeDelayHour, "time_delay_hour")
        Me.TM.SettmDataFormatString(Me.TimeDelayHour, "")
        Me.TM.SettmDataFormatting(Me.TimeDelayHour, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.TimeDelayHour, "")
        Me.TM.SettmGroupBy(Me.TimeDelayHour, "")
        Me.TM.SettmHaving(Me.TimeDelayHour, "")
        Me.TM.SettmNullValue(Me.TimeDelayHour, "")
        Me.TM.SettmSelectExpression(Me.TimeDelayHour, "")
        Me.TM.SettmUseInInsert(Me.TimeDelayHour, CType(True, Object))
        Me.TM.SettmUseInSelect(Me.TimeDelayHour, CType(True, Object))
        Me.TM.SettmUseInUpdate(Me.TimeDelayHour, CType(True, Object))
        '
        'TimeDelayMinutes
        '
        Me.TimeDelayMinutes.Enabled = False
        Me.TimeDelayMinutes.EnterMoveNextControl = True
        Me.TimeDelayMinutes.Location = New System.Drawing.Point(306, 140)
        Me.TimeDelayMinutes.Name = "TimeDelayMinutes"
        Me.TimeDelayMinutes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TimeDelayMinutes.Properties.DisplayFormat.FormatString = "d0"
        Me.TimeDelayMinutes.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TimeDelayMinutes.Properties.EditFormat.FormatString = "d0"
        Me.TimeDelayMinutes.Properties.Mask.EditMask = "d0"
        Me.TimeDelayMinutes.Properties.Precision = 0
        Me.TimeDelayMinutes.Size = New System.Drawing.Size(75, 20)
        Me.TimeDelayMinutes.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.TimeDelayMinutes, "EditValue")
        Me.TM.SettmColumnName(Me.TimeDelayMinutes, "time_delay_minutes")
        Me.TM.SettmDataFormatString(Me.TimeDelayMinutes, "")
        Me.TM.SettmDataFormatting(Me.TimeDelayMinutes, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.TimeDelayMinutes, "")
        Me.TM.SettmGroupBy(Me.TimeDelayMinutes, "")
        Me.TM.SettmHaving(Me.TimeDelayMinutes, "")
        Me.TM.SettmNullValue(Me.TimeDelayMinutes, "")
        Me.TM.SettmSelectExpression(Me.TimeDelayMinutes, "")
        Me.TM.SettmUseInInsert(Me.TimeDelayMinutes, CType(True, Object))
        Me.TM.SettmUseInSelect(Me.TimeDelayMinutes, CType(True, Object))
        Me.TM.SettmUseInUpdate(Me.TimeDelayMinutes, CType(True, Object))
        '
        'lblTimeDelayHour
        '
        Me.lblTimeDelayHour.Enabled = False
        Me.lblTimeDelayHour.Location = New System.Drawing.Point(276, 143)
        Me.lblTimeDelayHour.Name = "lblTimeDelayHour"
        Me.lblTimeDelayHour.Size = New System.Drawing.Size(15, 13)
        Me.lblTimeDelayHour.TabIndex = 263
        Me.lblTimeDelayHour.Text = "sat"
        Me.TM.SettmBindableProperty(Me.lblTimeDelayHour, "")
        Me.TM.SettmColumnName(Me.lblTimeDelayHour, "")
        Me.TM.SettmDataFormatString(Me.lblTimeDelayHour, "")
        Me.TM.SettmDefaultValue(Me.lblTimeDelayHour, "")
        Me.TM.SettmGroupBy(Me.lblTimeDelayHour, "")
        Me.TM.SettmHaving(Me.lblTimeDelayHour, "")
        Me.TM.SettmNullValue(Me.lblTimeDelayHour, "")
        Me.TM.SettmSelectExpression(Me.lblTimeDelayHour, "")
        '
        'lblTimeDelayMinutes
        '
        Me.lblTimeDelayMinutes.Enabled = False
        Me.lblTimeDelayMinutes.Location = New System.Drawing.Point(387, 143)
        Me.lblTimeDelayMinutes.Name = "lblTimeDelayMinutes"
        Me.lblTimeDelayMinutes.Size = New System.Drawing.Size(16, 13)
        Me.lblTimeDelayMinutes.TabIndex = 263
        Me.lblTimeDelayMinutes.Text = "min"
        Me.TM.SettmBindableProperty(Me.lblTimeDelayMinutes, "")
        Me.TM.SettmColumnName(Me.lblTimeDelayMinutes, "")
        Me.TM.SettmDataFormatString(Me.lblTimeDelayMinutes, "")
        Me.TM.SettmDefaultValue(Me.lblTimeDelayMinutes, "")
        Me.TM.SettmGroupBy(Me.lblTimeDelayMinutes, "")
        Me.TM.SettmHaving(Me.lblTimeDelayMinutes, "")
        Me.TM.SettmNullValue(Me.lblTimeDelayMinutes, "")
        Me.TM.SettmSelectExpression(Me.lblTimeDelayMinutes, "")
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.star_yellow_48
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 264
        Me.TM.SettmBindableProperty(Me.PictureEdit1, "")
        Me.TM.SettmColumnName(Me.PictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit1, "")
        Me.TM.SettmGroupBy(Me.PictureEdit1, "")
        Me.TM.SettmHaving(Me.PictureEdit1, "")
        Me.TM.SettmNullValue(Me.PictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit1, "")
        '
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(195, 166)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 4000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(391, 146)
        Me.ElreVexMemoEdit1.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmColumnName(Me.ElreVexMemoEdit1, "description")
        Me.TM.SettmDataFormatString(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexMemoEdit1, CType(True, Object))
        Me.TM.SettmUseInSelect(Me.ElreVexMemoEdit1, CType(True, Object))
        Me.TM.SettmUseInUpdate(Me.ElreVexMemoEdit1, CType(True, Object))
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(82, 169)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 304
        Me.ElreVexSpaceLabel3.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'frmStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(598, 393)
        Me.ControlBox = False
        Me.Controls.Add(Me.ElreVexMemoEdit1)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTimeDelayMinutes)
        Me.Controls.Add(Me.lblTimeDelayHour)
        Me.Controls.Add(Me.TimeDelayMinutes)
        Me.Controls.Add(Me.TimeDelayHour)
        Me.Controls.Add(Me.TimeOption)
        Me.Controls.Add(Me.lookUpStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.lblTimeDelay)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.Controls.Add(Me.Naziv)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexCheckEdit1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStatus"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Status"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookUpStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeOption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeDelayHour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeDelayMinutes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Naziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents lookUpStatus As ObdaBex.Workspace.ElreVexLookUpEdit
    Friend WithEvents TimeOption As ObdaBex.Workspace.ElreVexRadioGroup
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblTimeDelay As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents TimeDelayHour As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents TimeDelayMinutes As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents lblTimeDelayHour As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents lblTimeDelayMinutes As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
