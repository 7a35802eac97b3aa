<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDocumentAction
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
        Me.components = New System.ComponentModel.Container()
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.Description = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Action = New ChooserControl()
        Me.Datum = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.UserId = New ChooserControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.txtCaseCount = New DevExpress.XtraEditors.LabelControl()
        Me.lblCaseCount = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.Description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TM.TableViewName = "document_action"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(481, 229)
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
        Me.pb_spremi.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(400, 229)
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
        'Description
        '
        Me.Description.Location = New System.Drawing.Point(186, 66)
        Me.Description.Name = "Description"
        Me.Description.Properties.MaxLength = 4000
        Me.Description.Size = New System.Drawing.Size(368, 146)
        Me.Description.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.Description, "")
        Me.TM.SettmColumnName(Me.Description, "description")
        Me.TM.SettmDataFormatString(Me.Description, "")
        Me.TM.SettmDefaultValue(Me.Description, "")
        Me.TM.SettmGroupBy(Me.Description, "")
        Me.TM.SettmHaving(Me.Description, "")
        Me.TM.SettmNullValue(Me.Description, "")
        Me.TM.SettmSelectExpression(Me.Description, "")
        Me.TM.SettmUseInInsert(Me.Description, True)
        Me.TM.SettmUseInSelect(Me.Description, True)
        Me.TM.SettmUseInUpdate(Me.Description, True)
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(85, 70)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 316
        Me.ElreVexSpaceLabel2.Text = "Opis radnje"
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
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(85, 15)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 310
        Me.ElreVexSpaceLabel3.Text = "Datum"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'Action
        '
        Me.Action.CentryAddNewAllowed = True
        Me.Action.CentryDataObjectType = mdlEnumerators.DataObjectType.Action
        Me.Action.CentryEnabledEntry = True
        Me.Action.CentryEnabledFinder = True
        Me.Action.CentryReadOnly = False
        Me.Action.CentryReadOnlyShowLabel = False
        Me.Action.CentryRemoveAllowed = True
        Me.Action.CentryShowOnlyButton = False
        Me.Action.CentryWhere = ""
        Me.Action.ID = Nothing
        Me.Action.Location = New System.Drawing.Point(186, 37)
        Me.Action.Name = "Action"
        Me.Action.Size = New System.Drawing.Size(368, 20)
        Me.Action.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.Action, "ID")
        Me.TM.SettmColumnName(Me.Action, "action_id")
        Me.TM.SettmDataFormatString(Me.Action, "")
        Me.TM.SettmDataFormatting(Me.Action, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.Action, "")
        Me.TM.SettmGroupBy(Me.Action, "")
        Me.TM.SettmHaving(Me.Action, "")
        Me.TM.SettmNullValue(Me.Action, "")
        Me.TM.SettmSelectExpression(Me.Action, "")
        Me.TM.SettmUseInInsert(Me.Action, True)
        Me.TM.SettmUseInSelect(Me.Action, True)
        Me.TM.SettmUseInUpdate(Me.Action, True)
        '
        'Datum
        '
        Me.Datum.EditValue = Nothing
        Me.Datum.EnterMoveNextControl = True
        Me.Datum.Location = New System.Drawing.Point(186, 11)
        Me.Datum.Name = "Datum"
        Me.Datum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Datum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Datum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.Datum.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.Datum.Size = New System.Drawing.Size(100, 20)
        Me.Datum.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.Datum, "EditValue")
        Me.TM.SettmColumnName(Me.Datum, "action_date")
        Me.TM.SettmDataFormatString(Me.Datum, "")
        Me.TM.SettmDataFormatting(Me.Datum, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.Datum, "")
        Me.TM.SettmGroupBy(Me.Datum, "")
        Me.TM.SettmHaving(Me.Datum, "")
        Me.TM.SettmNullValue(Me.Datum, "")
        Me.TM.SettmSelectExpression(Me.Datum, "")
        Me.TM.SettmUseInInsert(Me.Datum, True)
        Me.TM.SettmUseInSelect(Me.Datum, True)
        Me.TM.SettmUseInUpdate(Me.Datum, True)
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(85, 41)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 310
        Me.ElreVexSpaceLabel8.Text = "Radnja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'UserId
        '
        Me.UserId.CentryAddNewAllowed = True
        Me.UserId.CentryDataObjectType = mdlEnumerators.DataObjectType.User
        Me.UserId.CentryEnabledEntry = True
        Me.UserId.CentryEnabledFinder = True
        Me.UserId.CentryReadOnly = False
        Me.UserId.CentryReadOnlyShowLabel = False
        Me.UserId.CentryRemoveAllowed = True
        Me.UserId.CentryShowOnlyButton = False
        Me.UserId.CentryWhere = ""
        Me.UserId.ID = Nothing
        Me.UserId.Location = New System.Drawing.Point(85, 102)
        Me.UserId.Name = "UserId"
        Me.UserId.Size = New System.Drawing.Size(95, 20)
        Me.UserId.TabIndex = 0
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
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.Centry.My.Resources.Resources.transform_48
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 318
        Me.TM.SettmBindableProperty(Me.PictureEdit1, "")
        Me.TM.SettmColumnName(Me.PictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit1, "")
        Me.TM.SettmGroupBy(Me.PictureEdit1, "")
        Me.TM.SettmHaving(Me.PictureEdit1, "")
        Me.TM.SettmNullValue(Me.PictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit1, "")
        '
        'txtCaseCount
        '
        Me.txtCaseCount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCaseCount.Location = New System.Drawing.Point(314, 234)
        Me.txtCaseCount.Name = "txtCaseCount"
        Me.txtCaseCount.Size = New System.Drawing.Size(15, 13)
        Me.txtCaseCount.TabIndex = 327
        Me.txtCaseCount.Text = "---"
        Me.TM.SettmBindableProperty(Me.txtCaseCount, "")
        Me.TM.SettmColumnName(Me.txtCaseCount, "")
        Me.TM.SettmDataFormatString(Me.txtCaseCount, "")
        Me.TM.SettmDefaultValue(Me.txtCaseCount, "")
        Me.TM.SettmGroupBy(Me.txtCaseCount, "")
        Me.TM.SettmHaving(Me.txtCaseCount, "")
        Me.TM.SettmNullValue(Me.txtCaseCount, "")
        Me.TM.SettmSelectExpression(Me.txtCaseCount, "")
        '
        'lblCaseCount
        '
        Me.lblCaseCount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCaseCount.FillEmptySpace = True
        Me.lblCaseCount.Location = New System.Drawing.Point(186, 234)
        Me.lblCaseCount.Name = "lblCaseCount"
        Me.lblCaseCount.Size = New System.Drawing.Size(122, 13)
        Me.lblCaseCount.TabIndex = 326
        Me.lblCaseCount.Text = "Odabranih predmeta"
        Me.TM.SettmBindableProperty(Me.lblCaseCount, "")
        Me.TM.SettmColumnName(Me.lblCaseCount, "")
        Me.TM.SettmDataFormatString(Me.lblCaseCount, "")
        Me.TM.SettmDefaultValue(Me.lblCaseCount, "")
        Me.TM.SettmGroupBy(Me.lblCaseCount, "")
        Me.TM.SettmHaving(Me.lblCaseCount, "")
        Me.TM.SettmNullValue(Me.lblCaseCount, "")
        Me.TM.SettmSelectExpression(Me.lblCaseCount, "")
        '
        'frmDocumentAction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(568, 264)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtCaseCount)
        Me.Controls.Add(Me.lblCaseCount)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.Datum)
        Me.Controls.Add(Me.UserId)
        Me.Controls.Add(Me.Action)
        Me.Controls.Add(Me.Description)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.LabelGroupStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentAction"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Radnja"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.Description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents LabelGroupStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Description As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Action As ChooserControl
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Datum As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents UserId As ChooserControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents txtCaseCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCaseCount As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
