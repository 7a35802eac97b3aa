<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAnalysisBILayout
    Inherits ObdaBex.Workspace.ElreVexEditForm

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
        Me.XpCollection1 = New DevExpress.Xpo.XPCollection(Me.components)
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.txtNaziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.Description = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.TemplateID = New ObdaBex.Workspace.ElreVexChooserControl()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_Template = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lbl_naziv = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lbl_description = New DevExpress.XtraEditors.LabelControl()
        CType(Me.XpCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TM.TableViewName = "BI_Layout"
        '
        'txtNaziv
        '
        Me.txtNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(96, 54)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.MaxLength = 100
        Me.txtNaziv.Size = New System.Drawing.Size(306, 20)
        Me.txtNaziv.TabIndex = 1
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
        'Description
        '
        Me.Description.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Description.Location = New System.Drawing.Point(12, 110)
        Me.Description.Name = "Description"
        Me.Description.Properties.MaxLength = 4000
        Me.Description.Size = New System.Drawing.Size(390, 62)
        Me.Description.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.Description, "EditValue")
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
        'TemplateID
        '
        Me.TemplateID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TemplateID.ElreVexCustomDisplayField = "name"
        Me.TemplateID.ElreVexCustomOrderBy = Nothing
        Me.TemplateID.ElreVexCustomPrimaryKey = "id"
        Me.TemplateID.ElreVexCustomQuery = Nothing
        Me.TemplateID.ElreVexCustomTableName = "BI_Template"
        Me.TemplateID.ElreVexDatabaseLayer = Nothing
        Me.TemplateID.ElreVexDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        Me.TemplateID.ElreVexDropDownSize = New System.Drawing.Size(0, 0)
        Me.TemplateID.ElreVexFetchDataOnPopup = True
        Me.TemplateID.ElreVexShowGridHeader = False
        Me.TemplateID.ElreVexWherePart = Nothing
        Me.TemplateID.EditValue = Nothing
        Me.TemplateID.ID = Nothing
        Me.TemplateID.Location = New System.Drawing.Point(96, 29)
        Me.TemplateID.Name = "TemplateID"
        Me.TemplateID.Size = New System.Drawing.Size(306, 20)
        Me.TemplateID.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.TemplateID, "ID")
        Me.TM.SettmColumnName(Me.TemplateID, "template_id")
        Me.TM.SettmDataFormatString(Me.TemplateID, "")
        Me.TM.SettmDataFormatting(Me.TemplateID, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.TemplateID, "")
        Me.TM.SettmGroupBy(Me.TemplateID, "")
        Me.TM.SettmHaving(Me.TemplateID, "")
        Me.TM.SettmNullValue(Me.TemplateID, "")
        Me.TM.SettmSelectExpression(Me.TemplateID, "")
        Me.TM.SettmUseInInsert(Me.TemplateID, True)
        Me.TM.SettmUseInSelect(Me.TemplateID, True)
        Me.TM.SettmUseInUpdate(Me.TemplateID, True)
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(246, 178)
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
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(327, 178)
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
        'LabelGroupStatus
        '
        Me.LabelGroupStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelGroupStatus.Location = New System.Drawing.Point(12, 7)
        Me.LabelGroupStatus.Name = "LabelGroupStatus"
        Me.LabelGroupStatus.Size = New System.Drawing.Size(0, 14)
        Me.LabelGroupStatus.TabIndex = 106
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
        'lbl_Template
        '
        Me.lbl_Template.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_Template.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl_Template.FillEmptySpace = True
        Me.lbl_Template.Location = New System.Drawing.Point(12, 35)
        Me.lbl_Template.Name = "lbl_Template"
        Me.lbl_Template.Size = New System.Drawing.Size(78, 14)
        Me.lbl_Template.TabIndex = 302
        Me.lbl_Template.Text = "Predložak"
        Me.TM.SettmBindableProperty(Me.lbl_Template, "")
        Me.TM.SettmColumnName(Me.lbl_Template, "")
        Me.TM.SettmDataFormatString(Me.lbl_Template, "")
        Me.TM.SettmDefaultValue(Me.lbl_Template, "")
        Me.TM.SettmGroupBy(Me.lbl_Template, "")
        Me.TM.SettmHaving(Me.lbl_Template, "")
        Me.TM.SettmNullValue(Me.lbl_Template, "")
        Me.TM.SettmSelectExpression(Me.lbl_Template, "")
        '
        'lbl_naziv
        '
        Me.lbl_naziv.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_naziv.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl_naziv.FillEmptySpace = True
        Me.lbl_naziv.Location = New System.Drawing.Point(12, 60)
        Me.lbl_naziv.Name = "lbl_naziv"
        Me.lbl_naziv.Size = New System.Drawing.Size(78, 14)
        Me.lbl_naziv.TabIndex = 303
        Me.lbl_naziv.Text = "Naziv"
        Me.TM.SettmBindableProperty(Me.lbl_naziv, "")
        Me.TM.SettmColumnName(Me.lbl_naziv, "")
        Me.TM.SettmDataFormatString(Me.lbl_naziv, "")
        Me.TM.SettmDefaultValue(Me.lbl_naziv, "")
        Me.TM.SettmGroupBy(Me.lbl_naziv, "")
        Me.TM.SettmHaving(Me.lbl_naziv, "")
        Me.TM.SettmNullValue(Me.lbl_naziv, "")
        Me.TM.SettmSelectExpression(Me.lbl_naziv, "")
        '
        'lbl_description
        '
        Me.lbl_description.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_description.Location = New System.Drawing.Point(12, 90)
        Me.lbl_description.Name = "lbl_description"
        Me.lbl_description.Size = New System.Drawing.Size(27, 14)
        Me.lbl_description.TabIndex = 304
        Me.lbl_description.Text = "Opis:"
        Me.TM.SettmBindableProperty(Me.lbl_description, "")
        Me.TM.SettmColumnName(Me.lbl_description, "")
        Me.TM.SettmDataFormatString(Me.lbl_description, "")
        Me.TM.SettmDefaultValue(Me.lbl_description, "")
        Me.TM.SettmGroupBy(Me.lbl_description, "")
        Me.TM.SettmHaving(Me.lbl_description, "")
        Me.TM.SettmNullValue(Me.lbl_description, "")
        Me.TM.SettmSelectExpression(Me.lbl_description, "")
        '
        'frmAnalysisBILayout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(414, 206)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl_description)
        Me.Controls.Add(Me.lbl_naziv)
        Me.Controls.Add(Me.lbl_Template)
        Me.Controls.Add(Me.LabelGroupStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.Description)
        Me.Controls.Add(Me.TemplateID)
        Me.Controls.Add(Me.txtNaziv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAnalysisBILayout"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pregled"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.XpCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents XpCollection1 As DevExpress.Xpo.XPCollection
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents txtNaziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents TemplateID As ObdaBex.Workspace.ElreVexChooserControl
    Friend WithEvents Description As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents LabelGroupStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_Template As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lbl_naziv As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lbl_description As DevExpress.XtraEditors.LabelControl
End Class
