<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentEmployer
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
        Me.components = New System.ComponentModel.Container()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.Naziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit1 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit4 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexDateEdit1 = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexDateEdit2 = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ChooserControl2 = New Centry.ChooserControl()
        Me.ChooserControl1 = New Centry.ChooserControl()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit5 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit7 = New ObdaBex.Workspace.ElreVexTextEdit()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexDateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexDateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TM.TableViewName = "person_employer"
        '
        'Naziv
        '
        Me.Naziv.EnterMoveNextControl = True
        Me.Naziv.Location = New System.Drawing.Point(195, 12)
        Me.Naziv.Name = "Naziv"
        Me.Naziv.Properties.MaxLength = 200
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
        Me.TM.SettmUseInInsert(Me.Naziv, True)
        Me.TM.SettmUseInSelect(Me.Naziv, True)
        Me.TM.SettmUseInUpdate(Me.Naziv, True)
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(82, 15)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 302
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
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(82, 41)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 302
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
        'ElreVexTextEdit1
        '
        Me.ElreVexTextEdit1.EnterMoveNextControl = True
        Me.ElreVexTextEdit1.Location = New System.Drawing.Point(195, 38)
        Me.ElreVexTextEdit1.Name = "ElreVexTextEdit1"
        Me.ElreVexTextEdit1.Properties.MaxLength = 200
        Me.ElreVexTextEdit1.Size = New System.Drawing.Size(391, 20)
        Me.ElreVexTextEdit1.TabIndex = 1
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
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(81, 67)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 302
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
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(81, 93)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 302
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
        'ElreVexTextEdit4
        '
        Me.ElreVexTextEdit4.EnterMoveNextControl = True
        Me.ElreVexTextEdit4.Location = New System.Drawing.Point(194, 90)
        Me.ElreVexTextEdit4.Name = "ElreVexTextEdit4"
        Me.ElreVexTextEdit4.Properties.MaxLength = 200
        Me.ElreVexTextEdit4.Size = New System.Drawing.Size(122, 20)
        Me.ElreVexTextEdit4.TabIndex = 5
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
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(81, 119)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 302
        Me.ElreVexSpaceLabel8.Text = "Radno mjesto"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'ElreVexDateEdit1
        '
        Me.ElreVexDateEdit1.EditValue = Nothing
        Me.ElreVexDateEdit1.EnterMoveNextControl = True
        Me.ElreVexDateEdit1.Location = New System.Drawing.Point(194, 142)
        Me.ElreVexDateEdit1.Name = "ElreVexDateEdit1"
        Me.ElreVexDateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ElreVexDateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ElreVexDateEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.ElreVexDateEdit1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ElreVexDateEdit1.Size = New System.Drawing.Size(100, 20)
        Me.ElreVexDateEdit1.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.ElreVexDateEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexDateEdit1, "employed_from")
        Me.TM.SettmDataFormatString(Me.ElreVexDateEdit1, "")
        Me.TM.SettmDataFormatting(Me.ElreVexDateEdit1, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.ElreVexDateEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexDateEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexDateEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexDateEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexDateEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexDateEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexDateEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexDateEdit1, True)
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(81, 145)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 302
        Me.ElreVexSpaceLabel9.Text = "Zaposlen od"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(300, 145)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(12, 13)
        Me.ElreVexLabelControl1.TabIndex = 306
        Me.ElreVexLabelControl1.Text = "do"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl1, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl1, "")
        '
        'ElreVexDateEdit2
        '
        Me.ElreVexDateEdit2.EditValue = Nothing
        Me.ElreVexDateEdit2.EnterMoveNextControl = True
        Me.ElreVexDateEdit2.Location = New System.Drawing.Point(318, 142)
        Me.ElreVexDateEdit2.Name = "ElreVexDateEdit2"
        Me.ElreVexDateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ElreVexDateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ElreVexDateEdit2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.ElreVexDateEdit2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ElreVexDateEdit2.Size = New System.Drawing.Size(100, 20)
        Me.ElreVexDateEdit2.TabIndex = 8
        Me.TM.SettmBindableProperty(Me.ElreVexDateEdit2, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexDateEdit2, "employed_to")
        Me.TM.SettmDataFormatString(Me.ElreVexDateEdit2, "")
        Me.TM.SettmDataFormatting(Me.ElreVexDateEdit2, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.ElreVexDateEdit2, "")
        Me.TM.SettmGroupBy(Me.ElreVexDateEdit2, "")
        Me.TM.SettmHaving(Me.ElreVexDateEdit2, "")
        Me.TM.SettmNullValue(Me.ElreVexDateEdit2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexDateEdit2, "")
        Me.TM.SettmUseInInsert(Me.ElreVexDateEdit2, True)
        Me.TM.SettmUseInSelect(Me.ElreVexDateEdit2, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexDateEdit2, True)
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.group_48
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 303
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
        Me.pb_spremi.Location = New System.Drawing.Point(429, 277)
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
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(510, 277)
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
        'ChooserControl2
        '
        Me.ChooserControl2.CentryAddNewAllowed = True
        Me.ChooserControl2.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Work
        Me.ChooserControl2.CentryEnabledEntry = True
        Me.ChooserControl2.CentryEnabledFinder = True
        Me.ChooserControl2.CentryReadOnly = False
        Me.ChooserControl2.CentryReadOnlyShowLabel = False
        Me.ChooserControl2.CentryRemoveAllowed = True
        Me.ChooserControl2.CentryShowOnlyButton = False
        Me.ChooserControl2.CentryWhere = ""
        Me.ChooserControl2.ID = Nothing
        Me.ChooserControl2.Location = New System.Drawing.Point(194, 116)
        Me.ChooserControl2.Name = "ChooserControl2"
        Me.ChooserControl2.Size = New System.Drawing.Size(391, 20)
        Me.ChooserControl2.TabIndex = 6
        Me.TM.SettmBindableProperty(Me.ChooserControl2, "ID")
        Me.TM.SettmColumnName(Me.ChooserControl2, "work_id")
        Me.TM.SettmDataFormatString(Me.ChooserControl2, "")
        Me.TM.SettmDataFormatting(Me.ChooserControl2, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ChooserControl2, "")
        Me.TM.SettmGroupBy(Me.ChooserControl2, "")
        Me.TM.SettmHaving(Me.ChooserControl2, "")
        Me.TM.SettmNullValue(Me.ChooserControl2, "")
        Me.TM.SettmSelectExpression(Me.ChooserControl2, "")
        Me.TM.SettmUseInInsert(Me.ChooserControl2, True)
        Me.TM.SettmUseInSelect(Me.ChooserControl2, True)
        Me.TM.SettmUseInUpdate(Me.ChooserControl2, True)
        '
        'ChooserControl1
        '
        Me.ChooserControl1.CentryAddNewAllowed = True
        Me.ChooserControl1.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.City
        Me.ChooserControl1.CentryEnabledEntry = True
        Me.ChooserControl1.CentryEnabledFinder = True
        Me.ChooserControl1.CentryReadOnly = False
        Me.ChooserControl1.CentryReadOnlyShowLabel = False
        Me.ChooserControl1.CentryRemoveAllowed = True
        Me.ChooserControl1.CentryShowOnlyButton = False
        Me.ChooserControl1.CentryWhere = ""
        Me.ChooserControl1.ID = Nothing
        Me.ChooserControl1.Location = New System.Drawing.Point(194, 64)
        Me.ChooserControl1.Name = "ChooserControl1"
        Me.ChooserControl1.Size = New System.Drawing.Size(391, 20)
        Me.ChooserControl1.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.ChooserControl1, "ID")
        Me.TM.SettmColumnName(Me.ChooserControl1, "city_id")
        Me.TM.SettmDataFormatString(Me.ChooserControl1, "")
        Me.TM.SettmDataFormatting(Me.ChooserControl1, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ChooserControl1, "")
        Me.TM.SettmGroupBy(Me.ChooserControl1, "")
        Me.TM.SettmHaving(Me.ChooserControl1, "")
        Me.TM.SettmNullValue(Me.ChooserControl1, "")
        Me.TM.SettmSelectExpression(Me.ChooserControl1, "")
        Me.TM.SettmUseInInsert(Me.ChooserControl1, True)
        Me.TM.SettmUseInSelect(Me.ChooserControl1, True)
        Me.TM.SettmUseInUpdate(Me.ChooserControl1, True)
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(81, 171)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 302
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
        'ElreVexTextEdit5
        '
        Me.ElreVexTextEdit5.EnterMoveNextControl = True
        Me.ElreVexTextEdit5.Location = New System.Drawing.Point(194, 168)
        Me.ElreVexTextEdit5.Name = "ElreVexTextEdit5"
        Me.ElreVexTextEdit5.Properties.MaxLength = 200
        Me.ElreVexTextEdit5.Size = New System.Drawing.Size(391, 20)
        Me.ElreVexTextEdit5.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit5, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit5, "phone")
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
        'ElreVexSpaceLabel11
        '
        Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel11.FillEmptySpace = True
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(81, 197)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel11.TabIndex = 302
        Me.ElreVexSpaceLabel11.Text = "E-mail"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel11, "")
        '
        'ElreVexTextEdit7
        '
        Me.ElreVexTextEdit7.ElreVexTextType = ObdaBex.Workspace.Enumerators.ElreVexTextFormatType.Email
        Me.ElreVexTextEdit7.EnterMoveNextControl = True
        Me.ElreVexTextEdit7.Location = New System.Drawing.Point(194, 194)
        Me.ElreVexTextEdit7.Name = "ElreVexTextEdit7"
        Me.ElreVexTextEdit7.Properties.Mask.EditMask = "(\w|[\.\-])+@([\w\-]+\.)*(\w|[\-]){2,63}\.[a-zA-Z]{2,4}"
        Me.ElreVexTextEdit7.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ElreVexTextEdit7.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ElreVexTextEdit7.Properties.MaxLength = 200
        Me.ElreVexTextEdit7.Size = New System.Drawing.Size(391, 20)
        Me.ElreVexTextEdit7.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit7, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit7, "email")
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
        'frmDocumentEmployer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(597, 312)
        Me.ControlBox = False
        Me.Controls.Add(Me.ElreVexLabelControl1)
        Me.Controls.Add(Me.ElreVexDateEdit2)
        Me.Controls.Add(Me.ElreVexDateEdit1)
        Me.Controls.Add(Me.ChooserControl2)
        Me.Controls.Add(Me.ChooserControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.ElreVexTextEdit4)
        Me.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.Controls.Add(Me.ElreVexTextEdit7)
        Me.Controls.Add(Me.ElreVexTextEdit5)
        Me.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.Controls.Add(Me.ElreVexTextEdit1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.Naziv)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentEmployer"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Poslodavac"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexDateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexDateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Naziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit1 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ChooserControl1 As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit4 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ChooserControl2 As Centry.ChooserControl
    Friend WithEvents ElreVexDateEdit1 As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexDateEdit2 As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit5 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel11 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit7 As ObdaBex.Workspace.ElreVexTextEdit
End Class
