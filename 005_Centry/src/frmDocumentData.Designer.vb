<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentData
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
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.Data_Type = New ObdaBex.Workspace.ElreVexLookUpEdit()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.Naziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.Contact = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCheckEdit2 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.Data_Type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contact.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TM.TableViewName = "person_data"
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(429, 149)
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
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(510, 149)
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
        'Data_Type
        '
        Me.Data_Type.EnterMoveNextControl = True
        Me.Data_Type.Location = New System.Drawing.Point(194, 18)
        Me.Data_Type.Name = "Data_Type"
        Me.Data_Type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Data_Type.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Naziv")})
        Me.Data_Type.Properties.DisplayMember = "name"
        Me.Data_Type.Properties.NullText = " "
        Me.Data_Type.Properties.ShowFooter = False
        Me.Data_Type.Properties.ShowHeader = False
        Me.Data_Type.Properties.ValueMember = "id"
        Me.Data_Type.Size = New System.Drawing.Size(159, 20)
        Me.Data_Type.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.Data_Type, "EditValue")
        Me.TM.SettmColumnName(Me.Data_Type, "data_type")
        Me.TM.SettmDataFormatString(Me.Data_Type, "")
        Me.TM.SettmDefaultValue(Me.Data_Type, "")
        Me.TM.SettmGroupBy(Me.Data_Type, "")
        Me.TM.SettmHaving(Me.Data_Type, "")
        Me.TM.SettmNullValue(Me.Data_Type, "")
        Me.TM.SettmSelectExpression(Me.Data_Type, "")
        Me.TM.SettmUseInInsert(Me.Data_Type, True)
        Me.TM.SettmUseInSelect(Me.Data_Type, True)
        Me.TM.SettmUseInUpdate(Me.Data_Type, True)
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = My.Resources.star_green_48
        Me.PictureEdit2.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.AllowFocused = False
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ReadOnly = True
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit2.TabIndex = 310
        Me.TM.SettmBindableProperty(Me.PictureEdit2, "")
        Me.TM.SettmColumnName(Me.PictureEdit2, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit2, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit2, "")
        Me.TM.SettmGroupBy(Me.PictureEdit2, "")
        Me.TM.SettmHaving(Me.PictureEdit2, "")
        Me.TM.SettmNullValue(Me.PictureEdit2, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit2, "")
        '
        'Naziv
        '
        Me.Naziv.EnterMoveNextControl = True
        Me.Naziv.Location = New System.Drawing.Point(194, 44)
        Me.Naziv.Name = "Naziv"
        Me.Naziv.Properties.Mask.EditMask = "\(\d{3}\)[0-9A-Z]{3}[0-9A-Z]{4}"
        Me.Naziv.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.Naziv.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.Naziv.Properties.MaxLength = 200
        Me.Naziv.Size = New System.Drawing.Size(391, 20)
        Me.Naziv.TabIndex = 1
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
        'Contact
        '
        Me.Contact.EnterMoveNextControl = True
        Me.Contact.Location = New System.Drawing.Point(194, 70)
        Me.Contact.Name = "Contact"
        Me.Contact.Properties.MaxLength = 200
        Me.Contact.Size = New System.Drawing.Size(391, 20)
        Me.Contact.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.Contact, "EditValue")
        Me.TM.SettmColumnName(Me.Contact, "contact")
        Me.TM.SettmDataFormatString(Me.Contact, "")
        Me.TM.SettmDefaultValue(Me.Contact, "")
        Me.TM.SettmGroupBy(Me.Contact, "")
        Me.TM.SettmHaving(Me.Contact, "")
        Me.TM.SettmNullValue(Me.Contact, "")
        Me.TM.SettmSelectExpression(Me.Contact, "")
        Me.TM.SettmUseInInsert(Me.Contact, True)
        Me.TM.SettmUseInSelect(Me.Contact, True)
        Me.TM.SettmUseInUpdate(Me.Contact, True)
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(81, 21)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 309
        Me.ElreVexSpaceLabel9.Text = "Vrsta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(81, 47)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 308
        Me.ElreVexSpaceLabel10.Text = "Podatak"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel10, "")
        '
        'ElreVexCheckEdit2
        '
        Me.ElreVexCheckEdit2.EnterMoveNextControl = True
        Me.ElreVexCheckEdit2.Location = New System.Drawing.Point(194, 121)
        Me.ElreVexCheckEdit2.Name = "ElreVexCheckEdit2"
        Me.ElreVexCheckEdit2.Properties.Caption = "Kontakt je dobar"
        Me.ElreVexCheckEdit2.Size = New System.Drawing.Size(218, 19)
        Me.ElreVexCheckEdit2.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit2, "Checked")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit2, "valid")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCheckEdit2, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit2, "1")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit2, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit2, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit2, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit2, True)
        '
        'ElreVexCheckEdit1
        '
        Me.ElreVexCheckEdit1.EnterMoveNextControl = True
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(194, 96)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Kontakt je provjeren"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(218, 19)
        Me.ElreVexCheckEdit1.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit1, "Checked")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit1, "checked")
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
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(81, 73)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 312
        Me.ElreVexSpaceLabel1.Text = "Kontakt"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'frmDocumentData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(597, 184)
        Me.ControlBox = False
        Me.Controls.Add(Me.Contact)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexCheckEdit2)
        Me.Controls.Add(Me.ElreVexCheckEdit1)
        Me.Controls.Add(Me.Data_Type)
        Me.Controls.Add(Me.PictureEdit2)
        Me.Controls.Add(Me.Naziv)
        Me.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.pb_izlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentData"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Podatak"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.Data_Type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Naziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Data_Type As ObdaBex.Workspace.ElreVexLookUpEdit
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents Naziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel10 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCheckEdit2 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Contact As ObdaBex.Workspace.ElreVexTextEdit
End Class
