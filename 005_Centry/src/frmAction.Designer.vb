<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAction
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtNaziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ComboTip = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNaziv
        '
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(198, 12)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.MaxLength = 100
        Me.txtNaziv.Size = New System.Drawing.Size(391, 20)
        Me.txtNaziv.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.txtNaziv, "EditValue")
        Me.TM.SettmColumnName(Me.txtNaziv, "name")
        Me.TM.SettmDataFormatString(Me.txtNaziv, "")
        Me.TM.SettmDefaultValue(Me.txtNaziv, "")
        Me.TM.SettmGroupBy(Me.txtNaziv, "")
        Me.TM.SettmHaving(Me.txtNaziv, "")
        Me.TM.SettmNullValue(Me.txtNaziv, "")
        Me.TM.SettmSelectExpression(Me.txtNaziv, "")
        Me.TM.SettmUseInInsert(Me.txtNaziv, True)
        Me.TM.SettmUseInSelect(Me.txtNaziv, True)
        Me.TM.SettmUseInUpdate(Me.txtNaziv, True)
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(85, 15)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 114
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
        'ElreVexCheckEdit1
        '
        Me.ElreVexCheckEdit1.EnterMoveNextControl = True
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(83, 216)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Aktivan"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(218, 19)
        Me.ElreVexCheckEdit1.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit1, "active")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit1, "1")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit1, True)
        '
        'ComboTip
        '
        Me.ComboTip.EnterMoveNextControl = True
        Me.ComboTip.Location = New System.Drawing.Point(198, 38)
        Me.ComboTip.Name = "ComboTip"
        Me.ComboTip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboTip.Properties.DropDownRows = 4
        Me.ComboTip.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboTip.Size = New System.Drawing.Size(71, 20)
        Me.ComboTip.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.ComboTip, "EditValue")
        Me.TM.SettmColumnName(Me.ComboTip, "priority")
        Me.TM.SettmDataFormatString(Me.ComboTip, "")
        Me.TM.SettmDataFormatting(Me.ComboTip, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ComboTip, "1")
        Me.TM.SettmGroupBy(Me.ComboTip, "")
        Me.TM.SettmHaving(Me.ComboTip, "")
        Me.TM.SettmNullValue(Me.ComboTip, "")
        Me.TM.SettmSelectExpression(Me.ComboTip, "")
        Me.TM.SettmUseInInsert(Me.ComboTip, True)
        Me.TM.SettmUseInSelect(Me.ComboTip, True)
        Me.TM.SettmUseInUpdate(Me.ComboTip, True)
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(85, 41)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 254
        Me.ElreVexSpaceLabel6.Text = "Prioritet"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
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
        Me.TM.TableViewName = "action"
        '
        'LabelGroupStatus
        '
        Me.LabelGroupStatus.Location = New System.Drawing.Point(404, 15)
        Me.LabelGroupStatus.Name = "LabelGroupStatus"
        Me.LabelGroupStatus.Size = New System.Drawing.Size(0, 13)
        Me.LabelGroupStatus.TabIndex = 259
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
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(198, 64)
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
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(85, 67)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 303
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
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(514, 248)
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
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.transform_48
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 260
        Me.TM.SettmBindableProperty(Me.PictureEdit1, "")
        Me.TM.SettmColumnName(Me.PictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit1, "")
        Me.TM.SettmGroupBy(Me.PictureEdit1, "")
        Me.TM.SettmHaving(Me.PictureEdit1, "")
        Me.TM.SettmNullValue(Me.PictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit1, "")
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(433, 248)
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
        'frmAction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ElreVexTransactionManager = Me.TM
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(601, 283)
        Me.ControlBox = False
        Me.Controls.Add(Me.ElreVexMemoEdit1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelGroupStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.ComboTip)
        Me.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.Controls.Add(Me.txtNaziv)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexCheckEdit1)
        Me.DataID = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAction"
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
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtNaziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ComboTip As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents LabelGroupStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
