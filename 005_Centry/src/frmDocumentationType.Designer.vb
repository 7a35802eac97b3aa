Imports Centry
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentationType
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentationType))
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtCode = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.checkActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.pb_cancel = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.UserId = New ChooserControl()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtName
        '
        Me.txtName.EnterMoveNextControl = True
        Me.txtName.Location = New System.Drawing.Point(125, 9)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 100
        Me.txtName.Size = New System.Drawing.Size(197, 20)
        Me.txtName.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.txtName, "EditValue")
        Me.TM.SettmColumnName(Me.txtName, "name")
        Me.TM.SettmDataFormatString(Me.txtName, "")
        Me.TM.SettmDefaultValue(Me.txtName, "")
        Me.TM.SettmGroupBy(Me.txtName, "")
        Me.TM.SettmHaving(Me.txtName, "")
        Me.TM.SettmNullValue(Me.txtName, "")
        Me.TM.SettmSelectExpression(Me.txtName, "")
        Me.TM.SettmUseInInsert(Me.txtName, True)
        Me.TM.SettmUseInSelect(Me.txtName, True)
        Me.TM.SettmUseInUpdate(Me.txtName, True)
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 116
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
        'txtCode
        '
        Me.txtCode.EnterMoveNextControl = True
        Me.txtCode.Location = New System.Drawing.Point(125, 35)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Properties.MaxLength = 100
        Me.txtCode.Size = New System.Drawing.Size(197, 20)
        Me.txtCode.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.txtCode, "EditValue")
        Me.TM.SettmColumnName(Me.txtCode, "code")
        Me.TM.SettmDataFormatString(Me.txtCode, "")
        Me.TM.SettmDefaultValue(Me.txtCode, "")
        Me.TM.SettmGroupBy(Me.txtCode, "")
        Me.TM.SettmHaving(Me.txtCode, "")
        Me.TM.SettmNullValue(Me.txtCode, "")
        Me.TM.SettmSelectExpression(Me.txtCode, "")
        Me.TM.SettmUseInInsert(Me.txtCode, True)
        Me.TM.SettmUseInSelect(Me.txtCode, True)
        Me.TM.SettmUseInUpdate(Me.txtCode, True)
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 38)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 118
        Me.ElreVexSpaceLabel2.Text = "Oznaka"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'checkActive
        '
        Me.checkActive.EnterMoveNextControl = True
        Me.checkActive.Location = New System.Drawing.Point(12, 71)
        Me.checkActive.Name = "checkActive"
        Me.checkActive.Properties.Caption = "Aktivan"
        Me.checkActive.Size = New System.Drawing.Size(218, 19)
        Me.checkActive.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.checkActive, "EditValue")
        Me.TM.SettmColumnName(Me.checkActive, "active")
        Me.TM.SettmDataFormatString(Me.checkActive, "")
        Me.TM.SettmDefaultValue(Me.checkActive, "")
        Me.TM.SettmGroupBy(Me.checkActive, "")
        Me.TM.SettmHaving(Me.checkActive, "")
        Me.TM.SettmNullValue(Me.checkActive, "")
        Me.TM.SettmSelectExpression(Me.checkActive, "")
        Me.TM.SettmUseInInsert(Me.checkActive, True)
        Me.TM.SettmUseInSelect(Me.checkActive, True)
        Me.TM.SettmUseInUpdate(Me.checkActive, True)
        '
        'pb_cancel
        '
        Me.pb_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_cancel.Image = My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(247, 91)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(75, 23)
        Me.pb_cancel.TabIndex = 102
        Me.pb_cancel.Text = "Izlaz"
        Me.TM.SettmBindableProperty(Me.pb_cancel, "")
        Me.TM.SettmColumnName(Me.pb_cancel, "")
        Me.TM.SettmDataFormatString(Me.pb_cancel, "")
        Me.TM.SettmDefaultValue(Me.pb_cancel, "")
        Me.TM.SettmGroupBy(Me.pb_cancel, "")
        Me.TM.SettmHaving(Me.pb_cancel, "")
        Me.TM.SettmNullValue(Me.pb_cancel, "")
        Me.TM.SettmSelectExpression(Me.pb_cancel, "")
        '
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(166, 91)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 101
        Me.pb_save.Text = "Spremi"
        Me.TM.SettmBindableProperty(Me.pb_save, "")
        Me.TM.SettmColumnName(Me.pb_save, "")
        Me.TM.SettmDataFormatString(Me.pb_save, "")
        Me.TM.SettmDefaultValue(Me.pb_save, "")
        Me.TM.SettmGroupBy(Me.pb_save, "")
        Me.TM.SettmHaving(Me.pb_save, "")
        Me.TM.SettmNullValue(Me.pb_save, "")
        Me.TM.SettmSelectExpression(Me.pb_save, "")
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
        Me.TM.TableViewName = "documentation_type"
        '
        'UserId
        '
        Me.UserId.CentryAddNewAllowed = True
        Me.UserId.CentryAutoFetchDataOnPopup = True
        Me.UserId.CentryDataObjectType = mdlEnumerators.DataObjectType.User
        Me.UserId.CentryEnabledEntry = True
        Me.UserId.CentryEnabledFinder = True
        Me.UserId.CentryReadOnly = False
        Me.UserId.CentryReadOnlyShowLabel = False
        Me.UserId.CentryRemoveAllowed = True
        Me.UserId.CentryShowOnlyButton = False
        Me.UserId.CentryWhere = ""
        Me.UserId.ID = Nothing
        Me.UserId.IDArray = CType(resources.GetObject("UserId.IDArray"), System.Collections.Generic.List(Of Long))
        Me.UserId.Location = New System.Drawing.Point(12, 94)
        Me.UserId.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UserId.MultiSelect = False
        Me.UserId.Name = "UserId"
        Me.UserId.Size = New System.Drawing.Size(83, 20)
        Me.UserId.TabIndex = 122
        Me.TM.SettmBindableProperty(Me.UserId, "ID")
        Me.TM.SettmColumnName(Me.UserId, "user_id")
        Me.TM.SettmDataFormatString(Me.UserId, "")
        Me.TM.SettmDataFormatting(Me.UserId, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.UserId, "")
        Me.TM.SettmGroupBy(Me.UserId, "")
        Me.TM.SettmHaving(Me.UserId, "")
        Me.TM.SettmNullValue(Me.UserId, "")
        Me.TM.SettmSelectExpression(Me.UserId, "")
        Me.TM.SettmUseInInsert(Me.UserId, True)
        Me.TM.SettmUseInSelect(Me.UserId, True)
        Me.TM.SettmUseInUpdate(Me.UserId, True)
        Me.UserId.Visible = False
        '
        'frmDocumentationType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 121)
        Me.Controls.Add(Me.UserId)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.checkActive)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentationType"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vrsta dokumentacije"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtCode As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents checkActive As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents pb_cancel As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents UserId As ChooserControl
    Public WithEvents TM As ObdaBex.Database.TransactionManager
End Class
