<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportLegalProfessionalEdit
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
        Me.components = New System.ComponentModel.Container
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl
        Me.ElreVexSpaceLabel38 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.pb_import = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelImported = New DevExpress.XtraEditors.LabelControl
        Me.LabelImportDate = New DevExpress.XtraEditors.LabelControl
        Me.LabelImportUser = New DevExpress.XtraEditors.LabelControl
        Me.pb_delete = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.LabelActive = New DevExpress.XtraEditors.LabelControl
        Me.ImportProject = New Centry.ChooserControl
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCaption
        '
        Me.lblCaption.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCaption.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCaption.LineColor = System.Drawing.Color.Silver
        Me.lblCaption.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.lblCaption.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.lblCaption.LineVisible = True
        Me.lblCaption.Location = New System.Drawing.Point(52, 22)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(489, 33)
        Me.lblCaption.TabIndex = 319
        Me.lblCaption.Text = "Pregled importnog predloška"
        Me.TM.SetTMBindableProperty(Me.lblCaption, "")
        Me.TM.SetTMColumnName(Me.lblCaption, "")
        Me.TM.SetTMDataFormatString(Me.lblCaption, "")
        Me.TM.SetTMDefaultValue(Me.lblCaption, "")
        Me.TM.SetTMGroupBy(Me.lblCaption, "")
        Me.TM.SetTMHaving(Me.lblCaption, "")
        Me.TM.SetTMNullValue(Me.lblCaption, "")
        Me.TM.SetTMSelectExpression(Me.lblCaption, "")
        '
        'ElreVexSpaceLabel38
        '
        Me.ElreVexSpaceLabel38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel38.FillEmptySpace = True
        Me.ElreVexSpaceLabel38.Location = New System.Drawing.Point(14, 116)
        Me.ElreVexSpaceLabel38.Name = "ElreVexSpaceLabel38"
        Me.ElreVexSpaceLabel38.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel38.TabIndex = 316
        Me.ElreVexSpaceLabel38.Text = "Importiran"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel38, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel38, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel38, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel38, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel38, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel38, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel38, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel38, "")
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(14, 68)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 317
        Me.ElreVexSpaceLabel2.Text = "Naziv"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(14, 92)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 318
        Me.ElreVexSpaceLabel7.Text = "Opis"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel7, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel7, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel7, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel7, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel7, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel7, "")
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
        Me.TM.TableViewName = "external_import_head"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(466, 270)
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
        'pb_import
        '
        Me.pb_import.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_import.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_import.Enabled = False
        Me.pb_import.Image = My.Resources.Resources.import_16
        Me.pb_import.Location = New System.Drawing.Point(371, 270)
        Me.pb_import.Name = "pb_import"
        Me.pb_import.Size = New System.Drawing.Size(89, 23)
        Me.pb_import.TabIndex = 100
        Me.pb_import.Text = "Importiraj"
        Me.TM.SetTMBindableProperty(Me.pb_import, "")
        Me.TM.SetTMColumnName(Me.pb_import, "")
        Me.TM.SetTMDataFormatString(Me.pb_import, "")
        Me.TM.SetTMDefaultValue(Me.pb_import, "")
        Me.TM.SetTMGroupBy(Me.pb_import, "")
        Me.TM.SetTMHaving(Me.pb_import, "")
        Me.TM.SetTMNullValue(Me.pb_import, "")
        Me.TM.SetTMSelectExpression(Me.pb_import, "")
        '
        'CaptionImage
        '
        Me.CaptionImage.EditValue = My.Resources.Resources.import_32
        Me.CaptionImage.Location = New System.Drawing.Point(9, 11)
        Me.CaptionImage.Name = "CaptionImage"
        Me.CaptionImage.Properties.AllowFocused = False
        Me.CaptionImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CaptionImage.Properties.Appearance.Options.UseBackColor = True
        Me.CaptionImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CaptionImage.Properties.ReadOnly = True
        Me.CaptionImage.Properties.ShowMenu = False
        Me.CaptionImage.Size = New System.Drawing.Size(37, 44)
        Me.CaptionImage.TabIndex = 320
        Me.TM.SetTMBindableProperty(Me.CaptionImage, "")
        Me.TM.SetTMColumnName(Me.CaptionImage, "")
        Me.TM.SetTMDataFormatString(Me.CaptionImage, "")
        Me.TM.SetTMDefaultValue(Me.CaptionImage, "")
        Me.TM.SetTMGroupBy(Me.CaptionImage, "")
        Me.TM.SetTMHaving(Me.CaptionImage, "")
        Me.TM.SetTMNullValue(Me.CaptionImage, "")
        Me.TM.SetTMSelectExpression(Me.CaptionImage, "")
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(14, 141)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 316
        Me.ElreVexSpaceLabel1.Text = "Datum importa"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(14, 167)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 316
        Me.ElreVexSpaceLabel3.Text = "Projekt"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(14, 194)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 316
        Me.ElreVexSpaceLabel4.Text = "Importirao"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.AutoEllipsis = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(142, 68)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(399, 13)
        Me.LabelControl1.TabIndex = 322
        Me.LabelControl1.Text = "-"
        Me.TM.SetTMBindableProperty(Me.LabelControl1, "")
        Me.TM.SetTMColumnName(Me.LabelControl1, "name")
        Me.TM.SetTMDataFormatString(Me.LabelControl1, "")
        Me.TM.SetTMDefaultValue(Me.LabelControl1, "")
        Me.TM.SetTMGroupBy(Me.LabelControl1, "")
        Me.TM.SetTMHaving(Me.LabelControl1, "")
        Me.TM.SetTMNullValue(Me.LabelControl1, "")
        Me.TM.SetTMSelectExpression(Me.LabelControl1, "")
        Me.TM.SetTMUseInSelect(Me.LabelControl1, True)
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl2.AutoEllipsis = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(142, 92)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(399, 13)
        Me.LabelControl2.TabIndex = 322
        Me.LabelControl2.Text = "-"
        Me.TM.SetTMBindableProperty(Me.LabelControl2, "")
        Me.TM.SetTMColumnName(Me.LabelControl2, "description")
        Me.TM.SetTMDataFormatString(Me.LabelControl2, "")
        Me.TM.SetTMDefaultValue(Me.LabelControl2, "")
        Me.TM.SetTMGroupBy(Me.LabelControl2, "")
        Me.TM.SetTMHaving(Me.LabelControl2, "")
        Me.TM.SetTMNullValue(Me.LabelControl2, "")
        Me.TM.SetTMSelectExpression(Me.LabelControl2, "")
        Me.TM.SetTMUseInSelect(Me.LabelControl2, True)
        '
        'LabelImported
        '
        Me.LabelImported.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelImported.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelImported.AutoEllipsis = True
        Me.LabelImported.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelImported.Location = New System.Drawing.Point(142, 116)
        Me.LabelImported.Name = "LabelImported"
        Me.LabelImported.Size = New System.Drawing.Size(399, 13)
        Me.LabelImported.TabIndex = 322
        Me.LabelImported.Text = "-"
        Me.TM.SetTMBindableProperty(Me.LabelImported, "")
        Me.TM.SetTMColumnName(Me.LabelImported, "")
        Me.TM.SetTMDataFormatString(Me.LabelImported, "")
        Me.TM.SetTMDefaultValue(Me.LabelImported, "")
        Me.TM.SetTMGroupBy(Me.LabelImported, "")
        Me.TM.SetTMHaving(Me.LabelImported, "")
        Me.TM.SetTMNullValue(Me.LabelImported, "")
        Me.TM.SetTMSelectExpression(Me.LabelImported, "")
        '
        'LabelImportDate
        '
        Me.LabelImportDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelImportDate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelImportDate.AutoEllipsis = True
        Me.LabelImportDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelImportDate.Location = New System.Drawing.Point(142, 141)
        Me.LabelImportDate.Name = "LabelImportDate"
        Me.LabelImportDate.Size = New System.Drawing.Size(399, 13)
        Me.LabelImportDate.TabIndex = 322
        Me.LabelImportDate.Text = "-"
        Me.TM.SetTMBindableProperty(Me.LabelImportDate, "")
        Me.TM.SetTMColumnName(Me.LabelImportDate, "")
        Me.TM.SetTMDataFormatString(Me.LabelImportDate, "")
        Me.TM.SetTMDataFormatting(Me.LabelImportDate, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SetTMDefaultValue(Me.LabelImportDate, "")
        Me.TM.SetTMGroupBy(Me.LabelImportDate, "")
        Me.TM.SetTMHaving(Me.LabelImportDate, "")
        Me.TM.SetTMNullValue(Me.LabelImportDate, "")
        Me.TM.SetTMSelectExpression(Me.LabelImportDate, "")
        '
        'LabelImportUser
        '
        Me.LabelImportUser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelImportUser.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelImportUser.AutoEllipsis = True
        Me.LabelImportUser.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelImportUser.Location = New System.Drawing.Point(142, 194)
        Me.LabelImportUser.Name = "LabelImportUser"
        Me.LabelImportUser.Size = New System.Drawing.Size(399, 13)
        Me.LabelImportUser.TabIndex = 322
        Me.LabelImportUser.Text = "-"
        Me.TM.SetTMBindableProperty(Me.LabelImportUser, "")
        Me.TM.SetTMColumnName(Me.LabelImportUser, "")
        Me.TM.SetTMDataFormatString(Me.LabelImportUser, "")
        Me.TM.SetTMDefaultValue(Me.LabelImportUser, "")
        Me.TM.SetTMGroupBy(Me.LabelImportUser, "")
        Me.TM.SetTMHaving(Me.LabelImportUser, "")
        Me.TM.SetTMNullValue(Me.LabelImportUser, "")
        Me.TM.SetTMSelectExpression(Me.LabelImportUser, "")
        '
        'pb_delete
        '
        Me.pb_delete.AllowFocus = False
        Me.pb_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_delete.Image = My.Resources.Resources.delete_16
        Me.pb_delete.Location = New System.Drawing.Point(14, 270)
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.Size = New System.Drawing.Size(75, 23)
        Me.pb_delete.TabIndex = 100
        Me.pb_delete.Text = "Obriši"
        Me.TM.SetTMBindableProperty(Me.pb_delete, "")
        Me.TM.SetTMColumnName(Me.pb_delete, "")
        Me.TM.SetTMDataFormatString(Me.pb_delete, "")
        Me.TM.SetTMDefaultValue(Me.pb_delete, "")
        Me.TM.SetTMGroupBy(Me.pb_delete, "")
        Me.TM.SetTMHaving(Me.pb_delete, "")
        Me.TM.SetTMNullValue(Me.pb_delete, "")
        Me.TM.SetTMSelectExpression(Me.pb_delete, "")
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(14, 221)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 316
        Me.ElreVexSpaceLabel5.Text = "Aktivan"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'LabelActive
        '
        Me.LabelActive.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelActive.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelActive.AutoEllipsis = True
        Me.LabelActive.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelActive.Location = New System.Drawing.Point(142, 221)
        Me.LabelActive.Name = "LabelActive"
        Me.LabelActive.Size = New System.Drawing.Size(399, 13)
        Me.LabelActive.TabIndex = 322
        Me.LabelActive.Text = "-"
        Me.TM.SetTMBindableProperty(Me.LabelActive, "")
        Me.TM.SetTMColumnName(Me.LabelActive, "")
        Me.TM.SetTMDataFormatString(Me.LabelActive, "")
        Me.TM.SetTMDefaultValue(Me.LabelActive, "")
        Me.TM.SetTMGroupBy(Me.LabelActive, "")
        Me.TM.SetTMHaving(Me.LabelActive, "")
        Me.TM.SetTMNullValue(Me.LabelActive, "")
        Me.TM.SetTMSelectExpression(Me.LabelActive, "")
        '
        'ImportProject
        '
        Me.ImportProject.CentryAddNewAllowed = False
        Me.ImportProject.CentryDataObjectType = mdlEnumerators.DataObjectType.Project
        Me.ImportProject.CentryEnabledEntry = True
        Me.ImportProject.CentryEnabledFinder = True
        Me.ImportProject.CentryReadOnly = False
        Me.ImportProject.CentryReadOnlyShowLabel = False
        Me.ImportProject.CentryRemoveAllowed = False
        Me.ImportProject.CentryShowOnlyButton = False
        Me.ImportProject.CentryWhere = ""
        Me.ImportProject.ID = New Long?
        Me.ImportProject.Location = New System.Drawing.Point(142, 164)
        Me.ImportProject.Name = "ImportProject"
        Me.ImportProject.Size = New System.Drawing.Size(399, 20)
        Me.ImportProject.TabIndex = 0
        Me.TM.SetTMBindableProperty(Me.ImportProject, "ID")
        Me.TM.SetTMColumnName(Me.ImportProject, "import_project_id")
        Me.TM.SetTMDataFormatString(Me.ImportProject, "")
        Me.TM.SetTMDataFormatting(Me.ImportProject, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SetTMDefaultValue(Me.ImportProject, "")
        Me.TM.SetTMGroupBy(Me.ImportProject, "")
        Me.TM.SetTMHaving(Me.ImportProject, "")
        Me.TM.SetTMNullValue(Me.ImportProject, "")
        Me.TM.SetTMSelectExpression(Me.ImportProject, "")
        Me.TM.SetTMUseInSelect(Me.ImportProject, True)
        '
        'frmImportLegalProfessionalEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(553, 305)
        Me.Controls.Add(Me.LabelActive)
        Me.Controls.Add(Me.LabelImportUser)
        Me.Controls.Add(Me.LabelImportDate)
        Me.Controls.Add(Me.LabelImported)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ImportProject)
        Me.Controls.Add(Me.lblCaption)
        Me.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexSpaceLabel38)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_delete)
        Me.Controls.Add(Me.pb_import)
        Me.Controls.Add(Me.CaptionImage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportLegalProfessionalEdit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pregled predloška"
        Me.TM.SetTMBindableProperty(Me, "")
        Me.TM.SetTMColumnName(Me, "")
        Me.TM.SetTMDataFormatString(Me, "")
        Me.TM.SetTMDefaultValue(Me, "")
        Me.TM.SetTMGroupBy(Me, "")
        Me.TM.SetTMHaving(Me, "")
        Me.TM.SetTMNullValue(Me, "")
        Me.TM.SetTMSelectExpression(Me, "")
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexSpaceLabel38 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_import As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ImportProject As Centry.ChooserControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelImported As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelImportDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelImportUser As DevExpress.XtraEditors.LabelControl
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents pb_delete As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents LabelActive As DevExpress.XtraEditors.LabelControl
End Class
