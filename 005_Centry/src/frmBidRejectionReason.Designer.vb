Imports Centry
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBidRejectionReason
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
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.TM = New ObdaBex.Database.TransactionManager()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.Naziv = New ObdaBex.Workspace.ElreVexTextEdit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(197, 39)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 4000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(391, 146)
        Me.ElreVexMemoEdit1.TabIndex = 1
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
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(518, 222)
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
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(84, 42)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 302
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
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(84, 16)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 301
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
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(82, 191)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Aktivan"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(118, 19)
        Me.ElreVexCheckEdit1.TabIndex = 2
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
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = Global.Centry.My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(437, 222)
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
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "BidRejectionReason"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.Centry.My.Resources.Resources.assets_type_48
        Me.PictureEdit1.Location = New System.Drawing.Point(14, 13)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 303
        Me.TM.SettmBindableProperty(Me.PictureEdit1, "")
        Me.TM.SettmColumnName(Me.PictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit1, "")
        Me.TM.SettmGroupBy(Me.PictureEdit1, "")
        Me.TM.SettmHaving(Me.PictureEdit1, "")
        Me.TM.SettmNullValue(Me.PictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit1, "")
        '
        'Naziv
        '
        Me.Naziv.EnterMoveNextControl = True
        Me.Naziv.Location = New System.Drawing.Point(197, 13)
        Me.Naziv.Name = "Naziv"
        Me.Naziv.Properties.MaxLength = 200
        Me.Naziv.Size = New System.Drawing.Size(391, 20)
        Me.Naziv.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.Naziv, "EditValue")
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
        'frmBidRejectionReason
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(605, 257)
        Me.Controls.Add(Me.ElreVexMemoEdit1)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexCheckEdit1)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.Naziv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBidRejectionReason"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Razlog odbijanja ponude"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents Naziv As ObdaBex.Workspace.ElreVexTextEdit
End Class
