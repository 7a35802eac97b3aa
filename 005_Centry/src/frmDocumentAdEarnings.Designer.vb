<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDocumentAdEarnings
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.Naziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.TM = New ObdaBex.Database.TransactionManager()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Iznos = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Currency = New ChooserControl()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Iznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Naziv.Location = New System.Drawing.Point(197, 9)
        Me.Naziv.Name = "Naziv"
        Me.Naziv.Properties.MaxLength = 50
        Me.Naziv.Size = New System.Drawing.Size(391, 20)
        Me.Naziv.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.Naziv, "")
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
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "person_additional_earnings"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(84, 12)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 310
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
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.money_48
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
        Me.pb_izlaz.Location = New System.Drawing.Point(514, 226)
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
        Me.pb_spremi.Location = New System.Drawing.Point(433, 226)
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
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(84, 38)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 314
        Me.ElreVexSpaceLabel4.Text = "Iznos"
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
        Me.Iznos.Location = New System.Drawing.Point(197, 35)
        Me.Iznos.Name = "Iznos"
        Me.Iznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Iznos.Properties.DisplayFormat.FormatString = "n2"
        Me.Iznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Iznos.Properties.EditFormat.FormatString = "n2"
        Me.Iznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Iznos.Properties.Mask.EditMask = "n2"
        Me.Iznos.Properties.Precision = 2
        Me.Iznos.Size = New System.Drawing.Size(130, 20)
        Me.Iznos.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.Iznos, "EditValue")
        Me.TM.SettmColumnName(Me.Iznos, "value")
        Me.TM.SettmDataFormatString(Me.Iznos, "")
        Me.TM.SettmDataFormatting(Me.Iznos, ObdaBex.Database.TransactionManager.DataFormatting.None)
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
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(197, 61)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 4000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(391, 146)
        Me.ElreVexMemoEdit1.TabIndex = 3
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
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(84, 64)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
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
        'Currency
        '
        Me.Currency.CentryAddNewAllowed = False
        Me.Currency.CentryDataObjectType = mdlEnumerators.DataObjectType.Currency
        Me.Currency.CentryEnabledEntry = True
        Me.Currency.CentryEnabledFinder = True
        Me.Currency.CentryReadOnly = False
        Me.Currency.CentryRemoveAllowed = True
        Me.Currency.CentryShowOnlyButton = False
        Me.Currency.CentryWhere = ""
        Me.Currency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Currency.ID = New Long?()
        Me.Currency.Location = New System.Drawing.Point(333, 34)
        Me.Currency.Name = "Currency"
        Me.Currency.Size = New System.Drawing.Size(255, 20)
        Me.Currency.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.Currency, "ID")
        Me.TM.SettmColumnName(Me.Currency, "currency_id")
        Me.TM.SettmDataFormatString(Me.Currency, "")
        Me.TM.SettmDataFormatting(Me.Currency, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.Currency, "")
        Me.TM.SettmGroupBy(Me.Currency, "")
        Me.TM.SettmHaving(Me.Currency, "")
        Me.TM.SettmNullValue(Me.Currency, "")
        Me.TM.SettmSelectExpression(Me.Currency, "")
        Me.TM.SettmUseInInsert(Me.Currency, True)
        Me.TM.SettmUseInSelect(Me.Currency, True)
        Me.TM.SettmUseInUpdate(Me.Currency, True)
        '
        'frmDocumentAdEarnings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(601, 261)
        Me.ControlBox = False
        Me.Controls.Add(Me.Currency)
        Me.Controls.Add(Me.ElreVexMemoEdit1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.Iznos)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelGroupStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.Naziv)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentAdEarnings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dodatno primanje"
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
End Class
