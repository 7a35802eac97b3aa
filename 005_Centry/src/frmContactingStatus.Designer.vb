<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContactingStatus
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContactingStatus))
        Me.UserId = New Centry.ChooserControl()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.checkActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.txtDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        CType(Me.checkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UserId
        '
        Me.UserId.CentryAddNewAllowed = True
        Me.UserId.CentryAutoFetchDataOnPopup = True
        Me.UserId.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.User
        Me.UserId.CentryEnabledEntry = True
        Me.UserId.CentryEnabledFinder = True
        Me.UserId.CentryReadOnly = False
        Me.UserId.CentryReadOnlyShowLabel = False
        Me.UserId.CentryRemoveAllowed = True
        Me.UserId.CentryShowOnlyButton = False
        Me.UserId.CentryWhere = ""
        Me.UserId.ID = Nothing
        Me.UserId.IDArray = CType(resources.GetObject("UserId.IDArray"), System.Collections.Generic.List(Of Long))
        Me.UserId.Location = New System.Drawing.Point(12, 220)
        Me.UserId.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UserId.MultiSelect = False
        Me.UserId.Name = "UserId"
        Me.UserId.Size = New System.Drawing.Size(83, 20)
        Me.UserId.TabIndex = 319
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
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(438, 217)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 102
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
        Me.pb_spremi.Location = New System.Drawing.Point(357, 217)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 101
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
        'checkActive
        '
        Me.checkActive.EnterMoveNextControl = True
        Me.checkActive.Location = New System.Drawing.Point(12, 187)
        Me.checkActive.Name = "checkActive"
        Me.checkActive.Properties.Caption = "Aktivan"
        Me.checkActive.Size = New System.Drawing.Size(218, 19)
        Me.checkActive.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.checkActive, "EditValue")
        Me.TM.SettmColumnName(Me.checkActive, "active")
        Me.TM.SettmDataFormatString(Me.checkActive, "")
        Me.TM.SettmDefaultValue(Me.checkActive, "1")
        Me.TM.SettmGroupBy(Me.checkActive, "")
        Me.TM.SettmHaving(Me.checkActive, "")
        Me.TM.SettmNullValue(Me.checkActive, "")
        Me.TM.SettmSelectExpression(Me.checkActive, "")
        Me.TM.SettmUseInInsert(Me.checkActive, True)
        Me.TM.SettmUseInSelect(Me.checkActive, True)
        Me.TM.SettmUseInUpdate(Me.checkActive, True)
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(125, 35)
        Me.txtDescription.Name = "txtDescription"
        CType(Me.txtDescription.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).MaxLength = 4000
        Me.txtDescription.Size = New System.Drawing.Size(388, 146)
        Me.txtDescription.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.txtDescription, "")
        Me.TM.SettmColumnName(Me.txtDescription, "description")
        Me.TM.SettmDataFormatString(Me.txtDescription, "")
        Me.TM.SettmDefaultValue(Me.txtDescription, "")
        Me.TM.SettmGroupBy(Me.txtDescription, "")
        Me.TM.SettmHaving(Me.txtDescription, "")
        Me.TM.SettmNullValue(Me.txtDescription, "")
        Me.TM.SettmSelectExpression(Me.txtDescription, "")
        Me.TM.SettmUseInInsert(Me.txtDescription, True)
        Me.TM.SettmUseInSelect(Me.txtDescription, True)
        Me.TM.SettmUseInUpdate(Me.txtDescription, True)
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(12, 37)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 306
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
        'txtName
        '
        Me.txtName.EnterMoveNextControl = True
        Me.txtName.Location = New System.Drawing.Point(125, 9)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 100
        Me.txtName.Size = New System.Drawing.Size(388, 20)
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
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(12, 12)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 261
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
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "contacting_status"
        '
        'frmContactingStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(525, 252)
        Me.Controls.Add(Me.UserId)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.checkActive)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContactingStatus"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Status kontakta"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.checkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtDescription As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents checkActive As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents UserId As ChooserControl
    Public WithEvents TM As ObdaBex.Database.TransactionManager
End Class
