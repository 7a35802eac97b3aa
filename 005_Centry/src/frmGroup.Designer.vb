<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGroup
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
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.txtNaziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ElreVexWindowMenu1 = New ObdaBex.Workspace.ElreVexWindowMenu(Me.components)
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexPictureEdit1 = New ObdaBex.Workspace.ElreVexPictureEdit()
        Me.pb_app_function = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.ElreVexPictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.TM.TableViewName = "groups"
        '
        'txtNaziv
        '
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(123, 27)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.MaxLength = 100
        Me.txtNaziv.Size = New System.Drawing.Size(368, 20)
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
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(10, 30)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 0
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
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(9, 53)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Aktivan"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(108, 19)
        Me.ElreVexCheckEdit1.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit1, "Checked")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit1, "active")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCheckEdit1, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit1, "1")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit1, True)
        '
        'LabelGroupStatus
        '
        Me.LabelGroupStatus.Location = New System.Drawing.Point(587, 36)
        Me.LabelGroupStatus.Name = "LabelGroupStatus"
        Me.LabelGroupStatus.Size = New System.Drawing.Size(0, 13)
        Me.LabelGroupStatus.TabIndex = 105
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
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl1.Controls.Add(Me.txtNaziv)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexCheckEdit1)
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(89, 12)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(506, 84)
        Me.ElreVexGroupControl1.TabIndex = 0
        Me.ElreVexGroupControl1.Text = "Osnovni podaci"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl1, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl1, "")
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(521, 112)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 103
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
        'ElreVexPictureEdit1
        '
        Me.ElreVexPictureEdit1.EditValue = My.Resources.Resources.group_48
        Me.ElreVexPictureEdit1.Location = New System.Drawing.Point(8, 10)
        Me.ElreVexPictureEdit1.Name = "ElreVexPictureEdit1"
        Me.ElreVexPictureEdit1.Properties.AllowFocused = False
        Me.ElreVexPictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ElreVexPictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.ElreVexPictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPictureEdit1.Size = New System.Drawing.Size(73, 70)
        Me.ElreVexPictureEdit1.TabIndex = 203
        Me.TM.SettmBindableProperty(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmColumnName(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexPictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexPictureEdit1, "")
        '
        'pb_app_function
        '
        Me.pb_app_function.AllowFocus = False
        Me.pb_app_function.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_app_function.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_app_function.Image = My.Resources.Resources.branch_element_16
        Me.pb_app_function.Location = New System.Drawing.Point(89, 112)
        Me.pb_app_function.Name = "pb_app_function"
        Me.pb_app_function.Size = New System.Drawing.Size(140, 23)
        Me.pb_app_function.TabIndex = 102
        Me.pb_app_function.Text = "Aplikativne funkcije"
        Me.TM.SettmBindableProperty(Me.pb_app_function, "")
        Me.TM.SettmColumnName(Me.pb_app_function, "")
        Me.TM.SettmDataFormatString(Me.pb_app_function, "")
        Me.TM.SettmDefaultValue(Me.pb_app_function, "")
        Me.TM.SettmGroupBy(Me.pb_app_function, "")
        Me.TM.SettmHaving(Me.pb_app_function, "")
        Me.TM.SettmNullValue(Me.pb_app_function, "")
        Me.TM.SettmSelectExpression(Me.pb_app_function, "")
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(440, 112)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 102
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
        'frmGroup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(608, 147)
        Me.ControlBox = False
        Me.Controls.Add(Me.ElreVexPictureEdit1)
        Me.Controls.Add(Me.ElreVexGroupControl1)
        Me.Controls.Add(Me.LabelGroupStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_app_function)
        Me.Controls.Add(Me.pb_spremi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGroup"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Grupa"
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
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.ElreVexPictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents txtNaziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents LabelGroupStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexPictureEdit1 As ObdaBex.Workspace.ElreVexPictureEdit
    Friend WithEvents ElreVexWindowMenu1 As ObdaBex.Workspace.ElreVexWindowMenu
    Friend WithEvents pb_app_function As ObdaBex.Workspace.ElreVexSimpleButton
End Class
