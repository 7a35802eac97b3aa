<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentAccount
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
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.Iban = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.TM = New ObdaBex.Database.TransactionManager()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Bank = New ChooserControl()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.Iban.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Iban
        '
        Me.Iban.EnterMoveNextControl = True
        Me.Iban.Location = New System.Drawing.Point(197, 9)
        Me.Iban.Name = "Iban"
        Me.Iban.Properties.MaxLength = 50
        Me.Iban.Size = New System.Drawing.Size(391, 20)
        Me.Iban.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.Iban, "")
        Me.TM.SettmColumnName(Me.Iban, "iban")
        Me.TM.SettmDataFormatString(Me.Iban, "")
        Me.TM.SettmDefaultValue(Me.Iban, "")
        Me.TM.SettmGroupBy(Me.Iban, "")
        Me.TM.SettmHaving(Me.Iban, "")
        Me.TM.SettmNullValue(Me.Iban, "")
        Me.TM.SettmSelectExpression(Me.Iban, "")
        Me.TM.SettmUseInInsert(Me.Iban, True)
        Me.TM.SettmUseInSelect(Me.Iban, True)
        Me.TM.SettmUseInUpdate(Me.Iban, True)
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "person_account"
        '
        'TM
        '
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(84, 12)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 310
        Me.ElreVexSpaceLabel1.Text = "IBAN"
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
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(197, 61)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 4000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(391, 146)
        Me.ElreVexMemoEdit1.TabIndex = 2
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
        'Bank
        '
        Me.Bank.CentryAddNewAllowed = True
        Me.Bank.CentryDataObjectType = mdlEnumerators.DataObjectType.Entity
        Me.Bank.CentryEnabledEntry = True
        Me.Bank.CentryEnabledFinder = True
        Me.Bank.CentryReadOnly = False
        Me.Bank.CentryRemoveAllowed = True
        Me.Bank.CentryShowOnlyButton = False
        Me.Bank.CentryWhere = ""
        Me.Bank.ID = Nothing
        Me.Bank.Location = New System.Drawing.Point(197, 34)
        Me.Bank.Name = "Bank"
        Me.Bank.Size = New System.Drawing.Size(391, 20)
        Me.Bank.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.Bank, "ID")
        Me.TM.SettmColumnName(Me.Bank, "bank_id")
        Me.TM.SettmDataFormatString(Me.Bank, "")
        Me.TM.SettmDataFormatting(Me.Bank, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.Bank, "")
        Me.TM.SettmGroupBy(Me.Bank, "")
        Me.TM.SettmHaving(Me.Bank, "")
        Me.TM.SettmNullValue(Me.Bank, "")
        Me.TM.SettmSelectExpression(Me.Bank, "")
        Me.TM.SettmUseInInsert(Me.Bank, True)
        Me.TM.SettmUseInSelect(Me.Bank, True)
        Me.TM.SettmUseInUpdate(Me.Bank, True)
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(84, 37)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 318
        Me.ElreVexSpaceLabel6.Text = "Banka"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'frmDocumentAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(601, 261)
        Me.ControlBox = False
        Me.Controls.Add(Me.Bank)
        Me.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.Controls.Add(Me.ElreVexMemoEdit1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelGroupStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.Iban)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentAccount"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Račun"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.Iban.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelGroupStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Iban As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Bank As ChooserControl
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
