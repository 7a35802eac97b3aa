<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentDocumentation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentDocumentation))
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.groupDocuments = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.pb_cancel = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.pb_save_continue = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BC = New Centry.BrowserControl()
        Me.DocumentationType = New Centry.ChooserControl()
        Me.UserId = New Centry.ChooserControl()
        CType(Me.groupDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupDocuments.SuspendLayout()
        Me.SuspendLayout()
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(10, 16)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(134, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 312
        Me.ElreVexSpaceLabel8.Text = "Vrsta dokumentacije"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'groupDocuments
        '
        Me.groupDocuments.Controls.Add(Me.BC)
        Me.groupDocuments.Location = New System.Drawing.Point(-2, 43)
        Me.groupDocuments.Name = "groupDocuments"
        Me.groupDocuments.Size = New System.Drawing.Size(788, 379)
        Me.groupDocuments.TabIndex = 313
        Me.groupDocuments.Text = "Dokumenti"
        Me.TM.SettmBindableProperty(Me.groupDocuments, "")
        Me.TM.SettmColumnName(Me.groupDocuments, "")
        Me.TM.SettmDataFormatString(Me.groupDocuments, "")
        Me.TM.SettmDefaultValue(Me.groupDocuments, "")
        Me.TM.SettmGroupBy(Me.groupDocuments, "")
        Me.TM.SettmHaving(Me.groupDocuments, "")
        Me.TM.SettmNullValue(Me.groupDocuments, "")
        Me.TM.SettmSelectExpression(Me.groupDocuments, "")
        '
        'pb_cancel
        '
        Me.pb_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_cancel.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(700, 430)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(75, 23)
        Me.pb_cancel.TabIndex = 315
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
        Me.pb_save.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(619, 430)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 314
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
        Me.TM.TableViewName = "document_documentation"
        '
        'pb_save_continue
        '
        Me.pb_save_continue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save_continue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save_continue.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_save_continue.Location = New System.Drawing.Point(493, 430)
        Me.pb_save_continue.Name = "pb_save_continue"
        Me.pb_save_continue.Size = New System.Drawing.Size(120, 23)
        Me.pb_save_continue.TabIndex = 316
        Me.pb_save_continue.Text = "Spremi i nastavi"
        Me.TM.SettmBindableProperty(Me.pb_save_continue, "")
        Me.TM.SettmColumnName(Me.pb_save_continue, "")
        Me.TM.SettmDataFormatString(Me.pb_save_continue, "")
        Me.TM.SettmDefaultValue(Me.pb_save_continue, "")
        Me.TM.SettmGroupBy(Me.pb_save_continue, "")
        Me.TM.SettmHaving(Me.pb_save_continue, "")
        Me.TM.SettmNullValue(Me.pb_save_continue, "")
        Me.TM.SettmSelectExpression(Me.pb_save_continue, "")
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(784, 0)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl1, "")
        '
        'BC
        '
        Me.BC.AllowAction = True
        Me.BC.CurrentStatus = Nothing
        Me.BC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BC.ExecuteEventOnDoubleClick = False
        Me.BC.Location = New System.Drawing.Point(2, 20)
        Me.BC.Name = "BC"
        Me.BC.NewDocumentType = Centry.BrowserControl.eNewDocumentType.ALL
        Me.BC.ShowOnlyFolders = False
        Me.BC.Size = New System.Drawing.Size(784, 357)
        Me.BC.TabIndex = 19
        Me.TM.SettmBindableProperty(Me.BC, "")
        Me.TM.SettmColumnName(Me.BC, "")
        Me.TM.SettmDataFormatString(Me.BC, "")
        Me.TM.SettmDefaultValue(Me.BC, "")
        Me.TM.SettmGroupBy(Me.BC, "")
        Me.TM.SettmHaving(Me.BC, "")
        Me.TM.SettmNullValue(Me.BC, "")
        Me.TM.SettmSelectExpression(Me.BC, "")
        '
        'DocumentationType
        '
        Me.DocumentationType.CentryAddNewAllowed = True
        Me.DocumentationType.CentryAutoFetchDataOnPopup = True
        Me.DocumentationType.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.DocumentationType
        Me.DocumentationType.CentryEnabledEntry = True
        Me.DocumentationType.CentryEnabledFinder = True
        Me.DocumentationType.CentryReadOnly = False
        Me.DocumentationType.CentryReadOnlyShowLabel = False
        Me.DocumentationType.CentryRemoveAllowed = True
        Me.DocumentationType.CentryShowOnlyButton = False
        Me.DocumentationType.CentryWhere = ""
        Me.DocumentationType.ID = Nothing
        Me.DocumentationType.IDArray = CType(resources.GetObject("DocumentationType.IDArray"), System.Collections.Generic.List(Of Long))
        Me.DocumentationType.Location = New System.Drawing.Point(150, 12)
        Me.DocumentationType.MultiSelect = False
        Me.DocumentationType.Name = "DocumentationType"
        Me.DocumentationType.Size = New System.Drawing.Size(300, 20)
        Me.DocumentationType.TabIndex = 311
        Me.TM.SettmBindableProperty(Me.DocumentationType, "ID")
        Me.TM.SettmColumnName(Me.DocumentationType, "documentation_type_id")
        Me.TM.SettmDataFormatString(Me.DocumentationType, "")
        Me.TM.SettmDataFormatting(Me.DocumentationType, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.DocumentationType, "")
        Me.TM.SettmGroupBy(Me.DocumentationType, "")
        Me.TM.SettmHaving(Me.DocumentationType, "")
        Me.TM.SettmNullValue(Me.DocumentationType, "")
        Me.TM.SettmSelectExpression(Me.DocumentationType, "")
        Me.TM.SettmUseInInsert(Me.DocumentationType, True)
        Me.TM.SettmUseInSelect(Me.DocumentationType, True)
        Me.TM.SettmUseInUpdate(Me.DocumentationType, True)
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
        Me.UserId.Location = New System.Drawing.Point(10, 433)
        Me.UserId.MultiSelect = False
        Me.UserId.Name = "UserId"
        Me.UserId.Size = New System.Drawing.Size(95, 20)
        Me.UserId.TabIndex = 323
        Me.TM.SettmBindableProperty(Me.UserId, "ID")
        Me.TM.SettmColumnName(Me.UserId, "user_id")
        Me.TM.SettmDataFormatString(Me.UserId, "")
        Me.TM.SettmDataFormatting(Me.UserId, ObdaBex.Database.TransactionManager.DataFormatting.None)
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
        'frmDocumentDocumentation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_cancel
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.UserId)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.pb_save_continue)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.groupDocuments)
        Me.Controls.Add(Me.DocumentationType)
        Me.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentDocumentation"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dokumentacija"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.groupDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupDocuments.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DocumentationType As Centry.ChooserControl
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents groupDocuments As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents BC As Centry.BrowserControl
    Friend WithEvents pb_cancel As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save_continue As ObdaBex.Workspace.ElreVexSimpleButton
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents UserId As ChooserControl
End Class
