<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentAssets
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
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.AssetType = New ChooserControl()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCalcEdit1 = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.Iznos = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Currency = New ChooserControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Iznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "person_assets"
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
        Me.pb_izlaz.Location = New System.Drawing.Point(514, 261)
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
        Me.pb_spremi.Location = New System.Drawing.Point(433, 261)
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
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(221, 41)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 4000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(367, 146)
        Me.ElreVexMemoEdit1.TabIndex = 1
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
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(85, 44)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(131, 13)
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
        'AssetType
        '
        Me.AssetType.CentryAddNewAllowed = True
        Me.AssetType.CentryDataObjectType = DataObjectType.AssetsType
        Me.AssetType.CentryEnabledEntry = True
        Me.AssetType.CentryEnabledFinder = True
        Me.AssetType.CentryReadOnly = False
        Me.AssetType.CentryReadOnlyShowLabel = False
        Me.AssetType.CentryRemoveAllowed = True
        Me.AssetType.CentryShowOnlyButton = False
        Me.AssetType.CentryWhere = ""
        Me.AssetType.ID = New Long?()
        Me.AssetType.Location = New System.Drawing.Point(221, 15)
        Me.AssetType.Name = "AssetType"
        Me.AssetType.Size = New System.Drawing.Size(367, 20)
        Me.AssetType.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.AssetType, "ID")
        Me.TM.SettmColumnName(Me.AssetType, "assets_type_id")
        Me.TM.SettmDataFormatString(Me.AssetType, "")
        Me.TM.SettmDataFormatting(Me.AssetType, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.AssetType, "")
        Me.TM.SettmGroupBy(Me.AssetType, "")
        Me.TM.SettmHaving(Me.AssetType, "")
        Me.TM.SettmNullValue(Me.AssetType, "")
        Me.TM.SettmSelectExpression(Me.AssetType, "")
        Me.TM.SettmUseInInsert(Me.AssetType, True)
        Me.TM.SettmUseInSelect(Me.AssetType, True)
        Me.TM.SettmUseInUpdate(Me.AssetType, True)
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(84, 18)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(131, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 318
        Me.ElreVexSpaceLabel6.Text = "Vrsta imovine"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'ElreVexCalcEdit1
        '
        Me.ElreVexCalcEdit1.EnterMoveNextControl = True
        Me.ElreVexCalcEdit1.Location = New System.Drawing.Point(221, 219)
        Me.ElreVexCalcEdit1.Name = "ElreVexCalcEdit1"
        Me.ElreVexCalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatString = "n2"
        Me.ElreVexCalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatString = "n2"
        Me.ElreVexCalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ElreVexCalcEdit1.Properties.Mask.EditMask = "n2"
        Me.ElreVexCalcEdit1.Properties.Precision = 2
        Me.ElreVexCalcEdit1.Size = New System.Drawing.Size(107, 20)
        Me.ElreVexCalcEdit1.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.ElreVexCalcEdit1, "Value")
        Me.TM.SettmColumnName(Me.ElreVexCalcEdit1, "value")
        Me.TM.SettmDataFormatString(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCalcEdit1, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCalcEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCalcEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCalcEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCalcEdit1, True)
        '
        'Iznos
        '
        Me.Iznos.EnterMoveNextControl = True
        Me.Iznos.Location = New System.Drawing.Point(221, 193)
        Me.Iznos.Name = "Iznos"
        Me.Iznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.Iznos.Properties.DisplayFormat.FormatString = "d0"
        Me.Iznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Iznos.Properties.EditFormat.FormatString = "d0"
        Me.Iznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Iznos.Properties.Mask.EditMask = "d0"
        Me.Iznos.Properties.Precision = 2
        Me.Iznos.Size = New System.Drawing.Size(107, 20)
        Me.Iznos.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.Iznos, "EditValue")
        Me.TM.SettmColumnName(Me.Iznos, "production_year")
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
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(85, 222)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 322
        Me.ElreVexSpaceLabel1.Text = "Vrijednost"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(85, 196)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 321
        Me.ElreVexSpaceLabel4.Text = "Godina proizvodnje"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'Currency
        '
        Me.Currency.CentryAddNewAllowed = False
        Me.Currency.CentryDataObjectType = DataObjectType.Currency
        Me.Currency.CentryEnabledEntry = True
        Me.Currency.CentryEnabledFinder = True
        Me.Currency.CentryReadOnly = False
        Me.Currency.CentryReadOnlyShowLabel = False
        Me.Currency.CentryRemoveAllowed = True
        Me.Currency.CentryShowOnlyButton = False
        Me.Currency.CentryWhere = ""
        Me.Currency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Currency.ID = New Long?()
        Me.Currency.Location = New System.Drawing.Point(333, 219)
        Me.Currency.Name = "Currency"
        Me.Currency.Size = New System.Drawing.Size(255, 20)
        Me.Currency.TabIndex = 4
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
        'frmDocumentAssets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(601, 296)
        Me.ControlBox = False
        Me.Controls.Add(Me.Currency)
        Me.Controls.Add(Me.ElreVexCalcEdit1)
        Me.Controls.Add(Me.Iznos)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.AssetType)
        Me.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.Controls.Add(Me.ElreVexMemoEdit1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelGroupStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentAssets"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imovina"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Iznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelGroupStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents AssetType As ChooserControl
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCalcEdit1 As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents Iznos As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Currency As ChooserControl
End Class
