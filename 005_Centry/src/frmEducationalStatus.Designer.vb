<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEducationalStatus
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
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Naziv = New ObdaBex.Workspace.ElreVexTextEdit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(195, 38)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 4000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(391, 146)
        Me.ElreVexMemoEdit1.TabIndex = 1
        Me.TM.SetTMBindableProperty(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMColumnName(Me.ElreVexMemoEdit1, "description")
        Me.TM.SetTMDataFormatString(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMGroupBy(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMHaving(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMNullValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexMemoEdit1, "")
        Me.TM.SetTMUseInInsert(Me.ElreVexMemoEdit1, True)
        Me.TM.SetTMUseInSelect(Me.ElreVexMemoEdit1, True)
        Me.TM.SetTMUseInUpdate(Me.ElreVexMemoEdit1, True)
        '
        'ElreVexCheckEdit1
        '
        Me.ElreVexCheckEdit1.EnterMoveNextControl = True
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(80, 190)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Aktivan"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(118, 19)
        Me.ElreVexCheckEdit1.TabIndex = 2
        Me.TM.SetTMBindableProperty(Me.ElreVexCheckEdit1, "EditValue")
        Me.TM.SetTMColumnName(Me.ElreVexCheckEdit1, "active")
        Me.TM.SetTMDataFormatString(Me.ElreVexCheckEdit1, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexCheckEdit1, "1")
        Me.TM.SetTMGroupBy(Me.ElreVexCheckEdit1, "")
        Me.TM.SetTMHaving(Me.ElreVexCheckEdit1, "")
        Me.TM.SetTMNullValue(Me.ElreVexCheckEdit1, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexCheckEdit1, "")
        Me.TM.SetTMUseInInsert(Me.ElreVexCheckEdit1, True)
        Me.TM.SetTMUseInSelect(Me.ElreVexCheckEdit1, True)
        Me.TM.SetTMUseInUpdate(Me.ElreVexCheckEdit1, True)
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(430, 229)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Spremi"
        Me.TM.SetTMBindableProperty(Me.pb_spremi, "")
        Me.TM.SetTMColumnName(Me.pb_spremi, "")
        Me.TM.SetTMDataFormatString(Me.pb_spremi, "")
        Me.TM.SetTMDefaultValue(Me.pb_spremi, "")
        Me.TM.SetTMGroupBy(Me.pb_spremi, "")
        Me.TM.SetTMHaving(Me.pb_spremi, "")
        Me.TM.SetTMNullValue(Me.pb_spremi, "")
        Me.TM.SetTMSelectExpression(Me.pb_spremi, "")
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.star_yellow_48
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 311
        Me.TM.SetTMBindableProperty(Me.PictureEdit1, "")
        Me.TM.SetTMColumnName(Me.PictureEdit1, "")
        Me.TM.SetTMDataFormatString(Me.PictureEdit1, "")
        Me.TM.SetTMDefaultValue(Me.PictureEdit1, "")
        Me.TM.SetTMGroupBy(Me.PictureEdit1, "")
        Me.TM.SetTMHaving(Me.PictureEdit1, "")
        Me.TM.SetTMNullValue(Me.PictureEdit1, "")
        Me.TM.SetTMSelectExpression(Me.PictureEdit1, "")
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
        Me.TM.TableViewName = "educational_status"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(511, 229)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
        Me.pb_izlaz.Text = "Izlaz"
        Me.TM.SetTMBindableProperty(Me.pb_izlaz, "")
        Me.TM.SetTMColumnName(Me.pb_izlaz, "")
        Me.TM.SetTMDataFormatString(Me.pb_izlaz, "")
        Me.TM.SetTMDefaultValue(Me.pb_izlaz, "")
        Me.TM.SetTMGroupBy(Me.pb_izlaz, "")
        Me.TM.SetTMHaving(Me.pb_izlaz, "")
        Me.TM.SetTMNullValue(Me.pb_izlaz, "")
        Me.TM.SetTMSelectExpression(Me.pb_izlaz, "")
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(82, 15)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 309
        Me.ElreVexSpaceLabel1.Text = "Naziv"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(82, 41)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 310
        Me.ElreVexSpaceLabel2.Text = "Opis"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'Naziv
        '
        Me.Naziv.EnterMoveNextControl = True
        Me.Naziv.Location = New System.Drawing.Point(195, 12)
        Me.Naziv.Name = "Naziv"
        Me.Naziv.Properties.MaxLength = 200
        Me.Naziv.Size = New System.Drawing.Size(391, 20)
        Me.Naziv.TabIndex = 0
        Me.TM.SetTMBindableProperty(Me.Naziv, "EditValue")
        Me.TM.SetTMColumnName(Me.Naziv, "name")
        Me.TM.SetTMDataFormatString(Me.Naziv, "")
        Me.TM.SetTMDefaultValue(Me.Naziv, "")
        Me.TM.SetTMGroupBy(Me.Naziv, "")
        Me.TM.SetTMHaving(Me.Naziv, "")
        Me.TM.SetTMNullValue(Me.Naziv, "")
        Me.TM.SetTMSelectExpression(Me.Naziv, "")
        Me.TM.SetTMUseInInsert(Me.Naziv, True)
        Me.TM.SetTMUseInSelect(Me.Naziv, True)
        Me.TM.SetTMUseInUpdate(Me.Naziv, True)
        '
        'frmEducationalStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(598, 264)
        Me.ControlBox = False
        Me.Controls.Add(Me.ElreVexMemoEdit1)
        Me.Controls.Add(Me.ElreVexCheckEdit1)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.Naziv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEducationalStatus"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Obrazovni status"
        Me.TM.SetTMBindableProperty(Me, "")
        Me.TM.SetTMColumnName(Me, "")
        Me.TM.SetTMDataFormatString(Me, "")
        Me.TM.SetTMDefaultValue(Me, "")
        Me.TM.SetTMGroupBy(Me, "")
        Me.TM.SetTMHaving(Me, "")
        Me.TM.SetTMNullValue(Me, "")
        Me.TM.SetTMSelectExpression(Me, "")
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Naziv As ObdaBex.Workspace.ElreVexTextEdit
End Class
