<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentRealEstate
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentRealEstate))
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.Naziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Iznos = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit1 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit2 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit3 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit4 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCalcEdit1 = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit5 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit6 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel12 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCalcEdit2 = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexCalcEdit3 = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ChooserControl2 = New Centry.ChooserControl()
        Me.ChooserControl1 = New Centry.ChooserControl()
        Me.Currency = New Centry.ChooserControl()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Iznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCalcEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCalcEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelGroupStatus
        '
        Me.LabelGroupStatus.Location = New System.Drawing.Point(540, 15)
        Me.LabelGroupStatus.Name = "LabelGroupStatus"
        Me.LabelGroupStatus.Size = New System.Drawing.Size(0, 13)
        Me.LabelGroupStatus.TabIndex = 312
        Me.TM.SettmBindableProperty(Me.LabelGroupStatus, "")
        Me.TM.SettmColumnName(Me.LabelGroupStatus, "")
        Me.TM.SettmDataFormatString(Me.LabelGroupStatus, "")
        Me.TM.SettmDefaultValue(Me.LabelGroupStatus, "")
        Me.TM.SettmGroupBy(Me.LabelGroupStatus, "")
        Me.TM.SettmHaving(Me.LabelGroupStatus, "")
        Me.TM.SettmNullValue(Me.LabelGroupStatus, "")
        Me.TM.SettmSelectExpression(Me.LabelGroupStatus, "")
        Me.LabelGroupStatus.Visible = False
        '
        'Naziv
        '
        Me.Naziv.EnterMoveNextControl = True
        Me.Naziv.Location = New System.Drawing.Point(215, 34)
        Me.Naziv.Name = "Naziv"
        Me.Naziv.Properties.MaxLength = 50
        Me.Naziv.Size = New System.Drawing.Size(374, 20)
        Me.Naziv.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.Naziv, "EditValue")
        Me.TM.SettmColumnName(Me.Naziv, "cadastre")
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
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "person_real_estate"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(85, 37)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(124, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 310
        Me.ElreVexSpaceLabel1.Text = "Katastar"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.assets_type_48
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
        Me.TM.SettmBindableProperty(Me.PictureEdit1, "")
        Me.TM.SettmColumnName(Me.PictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit1, "")
        Me.TM.SettmGroupBy(Me.PictureEdit1, "")
        Me.TM.SettmHaving(Me.PictureEdit1, "")
        Me.TM.SettmNullValue(Me.PictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit1, "")
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(514, 443)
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
        Me.pb_spremi.Location = New System.Drawing.Point(433, 443)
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
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(85, 235)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(124, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 314
        Me.ElreVexSpaceLabel4.Text = "Vrijednost"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'Iznos
        '
        Me.Iznos.EnterMoveNextControl = True
        Me.Iznos.Location = New System.Drawing.Point(215, 232)
        Me.Iznos.Name = "Iznos"
        Me.Iznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.Iznos.Properties.DisplayFormat.FormatString = "n2"
        Me.Iznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Iznos.Properties.EditFormat.FormatString = "n2"
        Me.Iznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Iznos.Properties.Mask.EditMask = "n2"
        Me.Iznos.Properties.Precision = 2
        Me.Iznos.Size = New System.Drawing.Size(130, 20)
        Me.Iznos.TabIndex = 12
        Me.TM.SettmBindableProperty(Me.Iznos, "EditValue")
        Me.TM.SettmColumnName(Me.Iznos, "value")
        Me.TM.SettmDataFormatString(Me.Iznos, "")
        Me.TM.SettmDataFormatting(Me.Iznos, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.Iznos, "")
        Me.TM.SettmGroupBy(Me.Iznos, "")
        Me.TM.SettmHaving(Me.Iznos, "")
        Me.TM.SettmNullValue(Me.Iznos, "")
        Me.TM.SettmSelectExpression(Me.Iznos, "")
        Me.TM.SettmUseInInsert(Me.Iznos, True)
        Me.TM.SettmUseInSelect(Me.Iznos, True)
        Me.TM.SettmUseInUpdate(Me.Iznos, True)
        '
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(215, 255)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 4000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(374, 146)
        Me.ElreVexMemoEdit1.TabIndex = 14
        Me.TM.SettmBindableProperty(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmColumnName(Me.ElreVexMemoEdit1, "description")
        Me.TM.SettmDataFormatString(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexMemoEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexMemoEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexMemoEdit1, True)
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(85, 258)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(124, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 316
        Me.ElreVexSpaceLabel2.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(85, 15)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(124, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 310
        Me.ElreVexSpaceLabel3.Text = "Nekretnina ID"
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
        Me.ElreVexTextEdit1.Location = New System.Drawing.Point(215, 12)
        Me.ElreVexTextEdit1.Name = "ElreVexTextEdit1"
        Me.ElreVexTextEdit1.Properties.MaxLength = 50
        Me.ElreVexTextEdit1.Size = New System.Drawing.Size(374, 20)
        Me.ElreVexTextEdit1.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit1, "")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit1, "collateral_id")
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
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(85, 59)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(124, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 310
        Me.ElreVexSpaceLabel5.Text = "Z.K. Uložak"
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
        Me.ElreVexTextEdit2.Location = New System.Drawing.Point(215, 56)
        Me.ElreVexTextEdit2.Name = "ElreVexTextEdit2"
        Me.ElreVexTextEdit2.Properties.MaxLength = 50
        Me.ElreVexTextEdit2.Size = New System.Drawing.Size(374, 20)
        Me.ElreVexTextEdit2.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit2, "")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit2, "land_registry")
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
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(85, 103)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(124, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 310
        Me.ElreVexSpaceLabel6.Text = "Kčbr"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'ElreVexTextEdit3
        '
        Me.ElreVexTextEdit3.EnterMoveNextControl = True
        Me.ElreVexTextEdit3.Location = New System.Drawing.Point(215, 100)
        Me.ElreVexTextEdit3.Name = "ElreVexTextEdit3"
        Me.ElreVexTextEdit3.Properties.MaxLength = 50
        Me.ElreVexTextEdit3.Size = New System.Drawing.Size(374, 20)
        Me.ElreVexTextEdit3.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit3, "")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit3, "cadastral_plot")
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
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(85, 81)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(124, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 310
        Me.ElreVexSpaceLabel7.Text = "Poduložak"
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
        Me.ElreVexTextEdit4.Location = New System.Drawing.Point(215, 78)
        Me.ElreVexTextEdit4.Name = "ElreVexTextEdit4"
        Me.ElreVexTextEdit4.Properties.MaxLength = 50
        Me.ElreVexTextEdit4.Size = New System.Drawing.Size(374, 20)
        Me.ElreVexTextEdit4.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit4, "")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit4, "land_subregistry")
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
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(85, 125)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(124, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 314
        Me.ElreVexSpaceLabel8.Text = "Površina"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'ElreVexCalcEdit1
        '
        Me.ElreVexCalcEdit1.EnterMoveNextControl = True
        Me.ElreVexCalcEdit1.Location = New System.Drawing.Point(215, 122)
        Me.ElreVexCalcEdit1.Name = "ElreVexCalcEdit1"
        Me.ElreVexCalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatString = "n2"
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatString = "n2"
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.Mask.EditMask = "n2"
        Me.ElreVexCalcEdit1.Properties.Precision = 2
        Me.ElreVexCalcEdit1.Size = New System.Drawing.Size(130, 20)
        Me.ElreVexCalcEdit1.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.ElreVexCalcEdit1, "Value")
        Me.TM.SettmColumnName(Me.ElreVexCalcEdit1, "surface")
        Me.TM.SettmDataFormatString(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCalcEdit1, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ElreVexCalcEdit1, "0")
        Me.TM.SettmGroupBy(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCalcEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCalcEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCalcEdit1, True)
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(85, 147)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(124, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 314
        Me.ElreVexSpaceLabel9.Text = "Vrsta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(85, 169)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(124, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 310
        Me.ElreVexSpaceLabel10.Text = "Vlasnik"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel10, "")
        '
        'ElreVexTextEdit5
        '
        Me.ElreVexTextEdit5.EnterMoveNextControl = True
        Me.ElreVexTextEdit5.Location = New System.Drawing.Point(215, 166)
        Me.ElreVexTextEdit5.Name = "ElreVexTextEdit5"
        Me.ElreVexTextEdit5.Properties.MaxLength = 100
        Me.ElreVexTextEdit5.Size = New System.Drawing.Size(374, 20)
        Me.ElreVexTextEdit5.TabIndex = 8
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit5, "")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit5, "owner")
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
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(85, 191)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(124, 13)
        Me.ElreVexSpaceLabel11.TabIndex = 310
        Me.ElreVexSpaceLabel11.Text = "Vlasnik ID"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel11, "")
        '
        'ElreVexTextEdit6
        '
        Me.ElreVexTextEdit6.EnterMoveNextControl = True
        Me.ElreVexTextEdit6.Location = New System.Drawing.Point(215, 188)
        Me.ElreVexTextEdit6.Name = "ElreVexTextEdit6"
        Me.ElreVexTextEdit6.Properties.MaxLength = 50
        Me.ElreVexTextEdit6.Size = New System.Drawing.Size(374, 20)
        Me.ElreVexTextEdit6.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit6, "")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit6, "owner_id")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit6, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit6, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit6, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit6, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit6, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit6, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit6, True)
        '
        'ElreVexSpaceLabel12
        '
        Me.ElreVexSpaceLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel12.FillEmptySpace = True
        Me.ElreVexSpaceLabel12.Location = New System.Drawing.Point(85, 213)
        Me.ElreVexSpaceLabel12.Name = "ElreVexSpaceLabel12"
        Me.ElreVexSpaceLabel12.Size = New System.Drawing.Size(124, 13)
        Me.ElreVexSpaceLabel12.TabIndex = 314
        Me.ElreVexSpaceLabel12.Text = "Vlasnički udio"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel12, "")
        '
        'ElreVexCalcEdit2
        '
        Me.ElreVexCalcEdit2.EnterMoveNextControl = True
        Me.ElreVexCalcEdit2.Location = New System.Drawing.Point(215, 210)
        Me.ElreVexCalcEdit2.Name = "ElreVexCalcEdit2"
        Me.ElreVexCalcEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.ElreVexCalcEdit2.Properties.DisplayFormat.FormatString = "d0"
        Me.ElreVexCalcEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit2.Properties.EditFormat.FormatString = "d0"
        Me.ElreVexCalcEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit2.Properties.Mask.EditMask = "d0"
        Me.ElreVexCalcEdit2.Properties.Precision = 0
        Me.ElreVexCalcEdit2.Size = New System.Drawing.Size(113, 20)
        Me.ElreVexCalcEdit2.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.ElreVexCalcEdit2, "Value")
        Me.TM.SettmColumnName(Me.ElreVexCalcEdit2, "ownership_nominator")
        Me.TM.SettmDataFormatString(Me.ElreVexCalcEdit2, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCalcEdit2, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ElreVexCalcEdit2, "")
        Me.TM.SettmGroupBy(Me.ElreVexCalcEdit2, "")
        Me.TM.SettmHaving(Me.ElreVexCalcEdit2, "")
        Me.TM.SettmNullValue(Me.ElreVexCalcEdit2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCalcEdit2, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCalcEdit2, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCalcEdit2, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCalcEdit2, True)
        '
        'ElreVexCalcEdit3
        '
        Me.ElreVexCalcEdit3.EnterMoveNextControl = True
        Me.ElreVexCalcEdit3.Location = New System.Drawing.Point(345, 210)
        Me.ElreVexCalcEdit3.Name = "ElreVexCalcEdit3"
        Me.ElreVexCalcEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.ElreVexCalcEdit3.Properties.DisplayFormat.FormatString = "d0"
        Me.ElreVexCalcEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit3.Properties.EditFormat.FormatString = "d0"
        Me.ElreVexCalcEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit3.Properties.Mask.EditMask = "d0"
        Me.ElreVexCalcEdit3.Properties.Precision = 0
        Me.ElreVexCalcEdit3.Size = New System.Drawing.Size(113, 20)
        Me.ElreVexCalcEdit3.TabIndex = 11
        Me.TM.SettmBindableProperty(Me.ElreVexCalcEdit3, "Value")
        Me.TM.SettmColumnName(Me.ElreVexCalcEdit3, "ownership_denominator")
        Me.TM.SettmDataFormatString(Me.ElreVexCalcEdit3, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCalcEdit3, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ElreVexCalcEdit3, "")
        Me.TM.SettmGroupBy(Me.ElreVexCalcEdit3, "")
        Me.TM.SettmHaving(Me.ElreVexCalcEdit3, "")
        Me.TM.SettmNullValue(Me.ElreVexCalcEdit3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCalcEdit3, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCalcEdit3, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCalcEdit3, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCalcEdit3, True)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(333, 212)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl1.TabIndex = 317
        Me.LabelControl1.Text = "/"
        Me.TM.SettmBindableProperty(Me.LabelControl1, "")
        Me.TM.SettmColumnName(Me.LabelControl1, "")
        Me.TM.SettmDataFormatString(Me.LabelControl1, "")
        Me.TM.SettmDefaultValue(Me.LabelControl1, "")
        Me.TM.SettmGroupBy(Me.LabelControl1, "")
        Me.TM.SettmHaving(Me.LabelControl1, "")
        Me.TM.SettmNullValue(Me.LabelControl1, "")
        Me.TM.SettmSelectExpression(Me.LabelControl1, "")
        '
        'ChooserControl2
        '
        Me.ChooserControl2.CentryAddNewAllowed = True
        Me.ChooserControl2.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl2.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.RealEstateType
        Me.ChooserControl2.CentryEnabledEntry = True
        Me.ChooserControl2.CentryEnabledFinder = True
        Me.ChooserControl2.CentryReadOnly = False
        Me.ChooserControl2.CentryReadOnlyShowLabel = False
        Me.ChooserControl2.CentryRemoveAllowed = True
        Me.ChooserControl2.CentryShowOnlyButton = False
        Me.ChooserControl2.CentryWhere = ""
        Me.ChooserControl2.ID = Nothing
        Me.ChooserControl2.IDArray = CType(resources.GetObject("ChooserControl2.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl2.Location = New System.Drawing.Point(215, 144)
        Me.ChooserControl2.MultiSelect = False
        Me.ChooserControl2.Name = "ChooserControl2"
        Me.ChooserControl2.Size = New System.Drawing.Size(374, 20)
        Me.ChooserControl2.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.ChooserControl2, "ID")
        Me.TM.SettmColumnName(Me.ChooserControl2, "real_estate_type_id")
        Me.TM.SettmDataFormatString(Me.ChooserControl2, "")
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
        Me.ChooserControl1.CentryAutoFetchDataOnPopup = True
        Me.ChooserControl1.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.MeasurementUnit
        Me.ChooserControl1.CentryEnabledEntry = True
        Me.ChooserControl1.CentryEnabledFinder = True
        Me.ChooserControl1.CentryReadOnly = False
        Me.ChooserControl1.CentryReadOnlyShowLabel = False
        Me.ChooserControl1.CentryRemoveAllowed = True
        Me.ChooserControl1.CentryShowOnlyButton = False
        Me.ChooserControl1.CentryWhere = ""
        Me.ChooserControl1.ID = Nothing
        Me.ChooserControl1.IDArray = CType(resources.GetObject("ChooserControl1.IDArray"), System.Collections.Generic.List(Of Long))
        Me.ChooserControl1.Location = New System.Drawing.Point(351, 122)
        Me.ChooserControl1.MultiSelect = False
        Me.ChooserControl1.Name = "ChooserControl1"
        Me.ChooserControl1.Size = New System.Drawing.Size(238, 20)
        Me.ChooserControl1.TabIndex = 6
        Me.TM.SettmBindableProperty(Me.ChooserControl1, "ID")
        Me.TM.SettmColumnName(Me.ChooserControl1, "measurement_unit_id")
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
        'Currency
        '
        Me.Currency.CentryAddNewAllowed = False
        Me.Currency.CentryAutoFetchDataOnPopup = True
        Me.Currency.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Currency
        Me.Currency.CentryEnabledEntry = True
        Me.Currency.CentryEnabledFinder = True
        Me.Currency.CentryReadOnly = False
        Me.Currency.CentryReadOnlyShowLabel = False
        Me.Currency.CentryRemoveAllowed = True
        Me.Currency.CentryShowOnlyButton = False
        Me.Currency.CentryWhere = ""
        Me.Currency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Currency.ID = Nothing
        Me.Currency.IDArray = CType(resources.GetObject("Currency.IDArray"), System.Collections.Generic.List(Of Long))
        Me.Currency.Location = New System.Drawing.Point(351, 232)
        Me.Currency.MultiSelect = False
        Me.Currency.Name = "Currency"
        Me.Currency.Size = New System.Drawing.Size(238, 20)
        Me.Currency.TabIndex = 13
        Me.TM.SettmBindableProperty(Me.Currency, "ID")
        Me.TM.SettmColumnName(Me.Currency, "currency_id")
        Me.TM.SettmDataFormatString(Me.Currency, "")
        Me.TM.SettmDataFormatting(Me.Currency, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.Currency, "")
        Me.TM.SettmGroupBy(Me.Currency, "")
        Me.TM.SettmHaving(Me.Currency, "")
        Me.TM.SettmNullValue(Me.Currency, "")
        Me.TM.SettmSelectExpression(Me.Currency, "")
        Me.TM.SettmUseInInsert(Me.Currency, True)
        Me.TM.SettmUseInSelect(Me.Currency, True)
        Me.TM.SettmUseInUpdate(Me.Currency, True)
        '
        'frmDocumentRealEstate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(601, 478)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ChooserControl2)
        Me.Controls.Add(Me.ChooserControl1)
        Me.Controls.Add(Me.Currency)
        Me.Controls.Add(Me.ElreVexMemoEdit1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ElreVexCalcEdit3)
        Me.Controls.Add(Me.ElreVexCalcEdit2)
        Me.Controls.Add(Me.ElreVexCalcEdit1)
        Me.Controls.Add(Me.Iznos)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelGroupStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.ElreVexTextEdit1)
        Me.Controls.Add(Me.ElreVexTextEdit4)
        Me.Controls.Add(Me.ElreVexTextEdit6)
        Me.Controls.Add(Me.ElreVexTextEdit5)
        Me.Controls.Add(Me.ElreVexTextEdit3)
        Me.Controls.Add(Me.ElreVexTextEdit2)
        Me.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.Controls.Add(Me.Naziv)
        Me.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.ElreVexSpaceLabel12)
        Me.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentRealEstate"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nekretnina"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Iznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCalcEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCalcEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelGroupStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Naziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Iznos As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Currency As ChooserControl
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit1 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit2 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit3 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit4 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCalcEdit1 As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ChooserControl1 As ChooserControl
    Friend WithEvents ChooserControl2 As ChooserControl
    Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel10 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit5 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel11 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit6 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel12 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCalcEdit2 As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexCalcEdit3 As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
