<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalysisFolder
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
        Me.panelTop = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.btnClose = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.lblTitle = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ElreVexPanelControl2 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.btnSave = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.groupProjectBasic = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.chkActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.memoEditDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.lblDescription = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        CType(Me.panelTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelTop.SuspendLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupProjectBasic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupProjectBasic.SuspendLayout()
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoEditDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.btnClose)
        Me.panelTop.Controls.Add(Me.lblTitle)
        Me.panelTop.Controls.Add(Me.ElreVexPanelControl1)
        Me.panelTop.Controls.Add(Me.ElreVexPanelControl2)
        Me.panelTop.Controls.Add(Me.btnSave)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop.Location = New System.Drawing.Point(5, 5)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(571, 89)
        Me.panelTop.TabIndex = 220
        Me.TM.SetTmBindableProperty(Me.panelTop, "")
        Me.TM.SetTmColumnName(Me.panelTop, "")
        Me.TM.SetTmDataFormatString(Me.panelTop, "")
        Me.TM.SetTmDataFormatting(Me.panelTop, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me.panelTop, "")
        Me.TM.SetTmGroupBy(Me.panelTop, "")
        Me.TM.SetTmHaving(Me.panelTop, "")
        Me.TM.SetTmNullValue(Me.panelTop, "")
        Me.TM.SetTmSelectExpression(Me.panelTop, "")
        '
        'btnClose
        '
        Me.btnClose.AllowFocus = False
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources.exit_16
        Me.btnClose.Location = New System.Drawing.Point(14, 49)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 217
        Me.btnClose.Text = "Izlaz"
        Me.TM.SetTmBindableProperty(Me.btnClose, "")
        Me.TM.SetTmColumnName(Me.btnClose, "")
        Me.TM.SetTmDataFormatString(Me.btnClose, "")
        Me.TM.SetTmDataFormatting(Me.btnClose, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me.btnClose, "")
        Me.TM.SetTmGroupBy(Me.btnClose, "")
        Me.TM.SetTmHaving(Me.btnClose, "")
        Me.TM.SetTmNullValue(Me.btnClose, "")
        Me.TM.SetTmSelectExpression(Me.btnClose, "")
        '
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.lblTitle.Location = New System.Drawing.Point(14, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(115, 29)
        Me.lblTitle.TabIndex = 218
        Me.lblTitle.Text = "Novi folder"
        Me.TM.SetTmBindableProperty(Me.lblTitle, "")
        Me.TM.SetTmColumnName(Me.lblTitle, "")
        Me.TM.SetTmDataFormatString(Me.lblTitle, "")
        Me.TM.SetTmDataFormatting(Me.lblTitle, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me.lblTitle, "")
        Me.TM.SetTmGroupBy(Me.lblTitle, "")
        Me.TM.SetTmHaving(Me.lblTitle, "")
        Me.TM.SetTmNullValue(Me.lblTitle, "")
        Me.TM.SetTmSelectExpression(Me.lblTitle, "")
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(14, 45)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(545, 2)
        Me.ElreVexPanelControl1.TabIndex = 215
        Me.TM.SetTmBindableProperty(Me.ElreVexPanelControl1, "")
        Me.TM.SetTmColumnName(Me.ElreVexPanelControl1, "")
        Me.TM.SetTmDataFormatString(Me.ElreVexPanelControl1, "")
        Me.TM.SetTmDataFormatting(Me.ElreVexPanelControl1, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me.ElreVexPanelControl1, "")
        Me.TM.SetTmGroupBy(Me.ElreVexPanelControl1, "")
        Me.TM.SetTmHaving(Me.ElreVexPanelControl1, "")
        Me.TM.SetTmNullValue(Me.ElreVexPanelControl1, "")
        Me.TM.SetTmSelectExpression(Me.ElreVexPanelControl1, "")
        '
        'ElreVexPanelControl2
        '
        Me.ElreVexPanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexPanelControl2.Location = New System.Drawing.Point(14, 75)
        Me.ElreVexPanelControl2.Name = "ElreVexPanelControl2"
        Me.ElreVexPanelControl2.Size = New System.Drawing.Size(545, 2)
        Me.ElreVexPanelControl2.TabIndex = 216
        Me.TM.SetTmBindableProperty(Me.ElreVexPanelControl2, "")
        Me.TM.SetTmColumnName(Me.ElreVexPanelControl2, "")
        Me.TM.SetTmDataFormatString(Me.ElreVexPanelControl2, "")
        Me.TM.SetTmDataFormatting(Me.ElreVexPanelControl2, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me.ElreVexPanelControl2, "")
        Me.TM.SetTmGroupBy(Me.ElreVexPanelControl2, "")
        Me.TM.SetTmHaving(Me.ElreVexPanelControl2, "")
        Me.TM.SetTmNullValue(Me.ElreVexPanelControl2, "")
        Me.TM.SetTmSelectExpression(Me.ElreVexPanelControl2, "")
        '
        'btnSave
        '
        Me.btnSave.AllowFocus = False
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSave.Image = My.Resources.Resources.save_16
        Me.btnSave.Location = New System.Drawing.Point(95, 49)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 216
        Me.btnSave.Text = "Spremi"
        Me.TM.SetTmBindableProperty(Me.btnSave, "")
        Me.TM.SetTmColumnName(Me.btnSave, "")
        Me.TM.SetTmDataFormatString(Me.btnSave, "")
        Me.TM.SetTmDataFormatting(Me.btnSave, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me.btnSave, "")
        Me.TM.SetTmGroupBy(Me.btnSave, "")
        Me.TM.SetTmHaving(Me.btnSave, "")
        Me.TM.SetTmNullValue(Me.btnSave, "")
        Me.TM.SetTmSelectExpression(Me.btnSave, "")
        '
        'groupProjectBasic
        '
        Me.groupProjectBasic.Controls.Add(Me.chkActive)
        Me.groupProjectBasic.Controls.Add(Me.memoEditDescription)
        Me.groupProjectBasic.Controls.Add(Me.txtName)
        Me.groupProjectBasic.Controls.Add(Me.lblDescription)
        Me.groupProjectBasic.Controls.Add(Me.lblName)
        Me.groupProjectBasic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupProjectBasic.Location = New System.Drawing.Point(5, 94)
        Me.groupProjectBasic.Name = "groupProjectBasic"
        Me.groupProjectBasic.Size = New System.Drawing.Size(571, 175)
        Me.groupProjectBasic.TabIndex = 221
        Me.groupProjectBasic.Text = "Osnovni podaci"
        Me.TM.SetTmBindableProperty(Me.groupProjectBasic, "")
        Me.TM.SetTmColumnName(Me.groupProjectBasic, "")
        Me.TM.SetTmDataFormatString(Me.groupProjectBasic, "")
        Me.TM.SetTmDataFormatting(Me.groupProjectBasic, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me.groupProjectBasic, "")
        Me.TM.SetTmGroupBy(Me.groupProjectBasic, "")
        Me.TM.SetTmHaving(Me.groupProjectBasic, "")
        Me.TM.SetTmNullValue(Me.groupProjectBasic, "")
        Me.TM.SetTmSelectExpression(Me.groupProjectBasic, "")
        '
        'chkActive
        '
        Me.chkActive.Location = New System.Drawing.Point(10, 132)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Properties.Caption = "Aktivan"
        Me.chkActive.Size = New System.Drawing.Size(141, 19)
        Me.chkActive.TabIndex = 2
        Me.TM.SetTmBindableProperty(Me.chkActive, "EditValue")
        Me.TM.SetTmColumnName(Me.chkActive, "active")
        Me.TM.SetTmDataFormatString(Me.chkActive, "")
        Me.TM.SetTmDataFormatting(Me.chkActive, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me.chkActive, "1")
        Me.TM.SetTmGroupBy(Me.chkActive, "")
        Me.TM.SetTmHaving(Me.chkActive, "")
        Me.TM.SetTmNullValue(Me.chkActive, "")
        Me.TM.SetTmSelectExpression(Me.chkActive, "")
        Me.TM.SetTmUseInInsert(Me.chkActive, True)
        Me.TM.SetTmUseInSelect(Me.chkActive, True)
        Me.TM.SetTmUseInUpdate(Me.chkActive, True)
        '
        'memoEditDescription
        '
        Me.memoEditDescription.Location = New System.Drawing.Point(147, 53)
        Me.memoEditDescription.Name = "memoEditDescription"
        Me.memoEditDescription.Properties.MaxLength = 1000
        Me.memoEditDescription.Size = New System.Drawing.Size(347, 59)
        Me.memoEditDescription.TabIndex = 1
        Me.TM.SetTmBindableProperty(Me.memoEditDescription, "EditValue")
        Me.TM.SetTmColumnName(Me.memoEditDescription, "description")
        Me.TM.SetTmDataFormatString(Me.memoEditDescription, "")
        Me.TM.SetTmDataFormatting(Me.memoEditDescription, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me.memoEditDescription, "")
        Me.TM.SetTmGroupBy(Me.memoEditDescription, "")
        Me.TM.SetTmHaving(Me.memoEditDescription, "")
        Me.TM.SetTmNullValue(Me.memoEditDescription, "")
        Me.TM.SetTmSelectExpression(Me.memoEditDescription, "")
        Me.TM.SetTmUseInInsert(Me.memoEditDescription, True)
        Me.TM.SetTmUseInSelect(Me.memoEditDescription, True)
        Me.TM.SetTmUseInUpdate(Me.memoEditDescription, True)
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(147, 26)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 200
        Me.txtName.Size = New System.Drawing.Size(347, 20)
        Me.txtName.TabIndex = 0
        Me.TM.SetTmBindableProperty(Me.txtName, "EditValue")
        Me.TM.SetTmColumnName(Me.txtName, "name")
        Me.TM.SetTmDataFormatString(Me.txtName, "")
        Me.TM.SetTmDataFormatting(Me.txtName, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me.txtName, "")
        Me.TM.SetTmGroupBy(Me.txtName, "")
        Me.TM.SetTmHaving(Me.txtName, "")
        Me.TM.SetTmNullValue(Me.txtName, "")
        Me.TM.SetTmSelectExpression(Me.txtName, "")
        Me.TM.SetTmUseInInsert(Me.txtName, True)
        Me.TM.SetTmUseInSelect(Me.txtName, True)
        Me.TM.SetTmUseInUpdate(Me.txtName, True)
        '
        'lblDescription
        '
        Me.lblDescription.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblDescription.FillEmptySpace = True
        Me.lblDescription.Location = New System.Drawing.Point(12, 56)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(129, 13)
        Me.lblDescription.TabIndex = 500
        Me.lblDescription.Text = "Opis"
        Me.TM.SetTmBindableProperty(Me.lblDescription, "")
        Me.TM.SetTmColumnName(Me.lblDescription, "")
        Me.TM.SetTmDataFormatString(Me.lblDescription, "")
        Me.TM.SetTmDataFormatting(Me.lblDescription, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me.lblDescription, "")
        Me.TM.SetTmGroupBy(Me.lblDescription, "")
        Me.TM.SetTmHaving(Me.lblDescription, "")
        Me.TM.SetTmNullValue(Me.lblDescription, "")
        Me.TM.SetTmSelectExpression(Me.lblDescription, "")
        '
        'lblName
        '
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblName.FillEmptySpace = True
        Me.lblName.Location = New System.Drawing.Point(12, 29)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(129, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Naziv"
        Me.TM.SetTmBindableProperty(Me.lblName, "")
        Me.TM.SetTmColumnName(Me.lblName, "")
        Me.TM.SetTmDataFormatString(Me.lblName, "")
        Me.TM.SetTmDataFormatting(Me.lblName, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me.lblName, "")
        Me.TM.SetTmGroupBy(Me.lblName, "")
        Me.TM.SetTmHaving(Me.lblName, "")
        Me.TM.SetTmNullValue(Me.lblName, "")
        Me.TM.SetTmSelectExpression(Me.lblName, "")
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
        Me.TM.TableViewName = "bi_project"
        '
        'frmAnalysisFolder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ElreVexTransactionManager = Me.TM
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(581, 274)
        Me.ControlBox = False
        Me.Controls.Add(Me.groupProjectBasic)
        Me.Controls.Add(Me.panelTop)
        Me.DataID = Nothing
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAnalysisFolder"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "BI folder"
        Me.TM.SetTmBindableProperty(Me, "")
        Me.TM.SetTmColumnName(Me, "")
        Me.TM.SetTmDataFormatString(Me, "")
        Me.TM.SetTmDataFormatting(Me, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SetTmDefaultValue(Me, "")
        Me.TM.SetTmGroupBy(Me, "")
        Me.TM.SetTmHaving(Me, "")
        Me.TM.SetTmNullValue(Me, "")
        Me.TM.SetTmSelectExpression(Me, "")
        CType(Me.panelTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelTop.ResumeLayout(False)
        Me.panelTop.PerformLayout()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupProjectBasic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupProjectBasic.ResumeLayout(False)
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoEditDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents panelTop As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents btnClose As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents lblTitle As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents ElreVexPanelControl2 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents btnSave As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents groupProjectBasic As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents chkActive As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents memoEditDescription As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents txtName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents lblDescription As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblName As ObdaBex.Workspace.ElreVexSpaceLabel
    Public WithEvents TM As ObdaBex.Database.TransactionManager

End Class
