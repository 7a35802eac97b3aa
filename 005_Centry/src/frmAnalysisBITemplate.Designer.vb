<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalysisBITemplate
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
        Me.txt_name = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.lbl_name = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lbl_view_name = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.group_template = New DevExpress.XtraEditors.GroupControl()
        Me.pb_cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_get_fields = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_save_template = New DevExpress.XtraEditors.SimpleButton()
        Me.txt_view_name = New DevExpress.XtraEditors.TextEdit()
        Me.group_template_fields = New DevExpress.XtraEditors.GroupControl()
        Me.grd_template_fields = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.field_name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.caption = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.type = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.ranged_value = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.filter_level = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.filter = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.txt_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.group_template, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_template.SuspendLayout()
        CType(Me.txt_view_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.group_template_fields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_template_fields.SuspendLayout()
        CType(Me.grd_template_fields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TM.TableViewName = "Bi_Template"
        '
        'txt_name
        '
        Me.txt_name.EnterMoveNextControl = True
        Me.txt_name.Location = New System.Drawing.Point(140, 32)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Properties.MaxLength = 100
        Me.txt_name.Size = New System.Drawing.Size(229, 20)
        Me.txt_name.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.txt_name, "EditValue")
        Me.TM.SettmColumnName(Me.txt_name, "name")
        Me.TM.SettmDataFormatString(Me.txt_name, "")
        Me.TM.SettmDefaultValue(Me.txt_name, "")
        Me.TM.SettmGroupBy(Me.txt_name, "")
        Me.TM.SettmHaving(Me.txt_name, "")
        Me.TM.SettmNullValue(Me.txt_name, "")
        Me.TM.SettmSelectExpression(Me.txt_name, "")
        Me.TM.SettmUseInInsert(Me.txt_name, True)
        Me.TM.SettmUseInSelect(Me.txt_name, True)
        Me.TM.SettmUseInUpdate(Me.txt_name, True)
        '
        'lbl_name
        '
        Me.lbl_name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_name.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl_name.FillEmptySpace = True
        Me.lbl_name.Location = New System.Drawing.Point(12, 32)
        Me.lbl_name.Name = "lbl_name"
        Me.lbl_name.Size = New System.Drawing.Size(122, 14)
        Me.lbl_name.TabIndex = 307
        Me.lbl_name.Text = "Naziv"
        Me.TM.SettmBindableProperty(Me.lbl_name, "")
        Me.TM.SettmColumnName(Me.lbl_name, "")
        Me.TM.SettmDataFormatString(Me.lbl_name, "")
        Me.TM.SettmDefaultValue(Me.lbl_name, "")
        Me.TM.SettmGroupBy(Me.lbl_name, "")
        Me.TM.SettmHaving(Me.lbl_name, "")
        Me.TM.SettmNullValue(Me.lbl_name, "")
        Me.TM.SettmSelectExpression(Me.lbl_name, "")
        '
        'lbl_view_name
        '
        Me.lbl_view_name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_view_name.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl_view_name.FillEmptySpace = True
        Me.lbl_view_name.Location = New System.Drawing.Point(12, 64)
        Me.lbl_view_name.Name = "lbl_view_name"
        Me.lbl_view_name.Size = New System.Drawing.Size(122, 14)
        Me.lbl_view_name.TabIndex = 308
        Me.lbl_view_name.Text = "Tablica"
        Me.TM.SettmBindableProperty(Me.lbl_view_name, "")
        Me.TM.SettmColumnName(Me.lbl_view_name, "")
        Me.TM.SettmDataFormatString(Me.lbl_view_name, "")
        Me.TM.SettmDefaultValue(Me.lbl_view_name, "")
        Me.TM.SettmGroupBy(Me.lbl_view_name, "")
        Me.TM.SettmHaving(Me.lbl_view_name, "")
        Me.TM.SettmNullValue(Me.lbl_view_name, "")
        Me.TM.SettmSelectExpression(Me.lbl_view_name, "")
        '
        'group_template
        '
        Me.group_template.Controls.Add(Me.pb_cancel)
        Me.group_template.Controls.Add(Me.pb_get_fields)
        Me.group_template.Controls.Add(Me.pb_save_template)
        Me.group_template.Controls.Add(Me.txt_view_name)
        Me.group_template.Controls.Add(Me.txt_name)
        Me.group_template.Controls.Add(Me.lbl_view_name)
        Me.group_template.Controls.Add(Me.lbl_name)
        Me.group_template.Dock = System.Windows.Forms.DockStyle.Fill
        Me.group_template.Location = New System.Drawing.Point(0, 0)
        Me.group_template.Name = "group_template"
        Me.group_template.Size = New System.Drawing.Size(584, 561)
        Me.group_template.TabIndex = 309
        Me.group_template.Text = "Predložak"
        Me.TM.SettmBindableProperty(Me.group_template, "")
        Me.TM.SettmColumnName(Me.group_template, "")
        Me.TM.SettmDataFormatString(Me.group_template, "")
        Me.TM.SettmDefaultValue(Me.group_template, "")
        Me.TM.SettmGroupBy(Me.group_template, "")
        Me.TM.SettmHaving(Me.group_template, "")
        Me.TM.SettmNullValue(Me.group_template, "")
        Me.TM.SettmSelectExpression(Me.group_template, "")
        '
        'pb_cancel
        '
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.Image = My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(497, 534)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(75, 23)
        Me.pb_cancel.TabIndex = 102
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
        'pb_get_fields
        '
        Me.pb_get_fields.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_get_fields.Location = New System.Drawing.Point(320, 62)
        Me.pb_get_fields.Name = "pb_get_fields"
        Me.pb_get_fields.Size = New System.Drawing.Size(49, 23)
        Me.pb_get_fields.TabIndex = 311
        Me.pb_get_fields.Text = "Prihvati"
        Me.TM.SettmBindableProperty(Me.pb_get_fields, "")
        Me.TM.SettmColumnName(Me.pb_get_fields, "")
        Me.TM.SettmDataFormatString(Me.pb_get_fields, "")
        Me.TM.SettmDefaultValue(Me.pb_get_fields, "")
        Me.TM.SettmGroupBy(Me.pb_get_fields, "")
        Me.TM.SettmHaving(Me.pb_get_fields, "")
        Me.TM.SettmNullValue(Me.pb_get_fields, "")
        Me.TM.SettmSelectExpression(Me.pb_get_fields, "")
        '
        'pb_save_template
        '
        Me.pb_save_template.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save_template.Image = My.Resources.Resources.save_16
        Me.pb_save_template.Location = New System.Drawing.Point(416, 534)
        Me.pb_save_template.Name = "pb_save_template"
        Me.pb_save_template.Size = New System.Drawing.Size(75, 23)
        Me.pb_save_template.TabIndex = 101
        Me.pb_save_template.Text = "Spremi"
        Me.TM.SettmBindableProperty(Me.pb_save_template, "")
        Me.TM.SettmColumnName(Me.pb_save_template, "")
        Me.TM.SettmDataFormatString(Me.pb_save_template, "")
        Me.TM.SettmDefaultValue(Me.pb_save_template, "")
        Me.TM.SettmGroupBy(Me.pb_save_template, "")
        Me.TM.SettmHaving(Me.pb_save_template, "")
        Me.TM.SettmNullValue(Me.pb_save_template, "")
        Me.TM.SettmSelectExpression(Me.pb_save_template, "")
        '
        'txt_view_name
        '
        Me.txt_view_name.EnterMoveNextControl = True
        Me.txt_view_name.Location = New System.Drawing.Point(141, 64)
        Me.txt_view_name.Name = "txt_view_name"
        Me.txt_view_name.Size = New System.Drawing.Size(173, 20)
        Me.txt_view_name.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.txt_view_name, "EditValue")
        Me.TM.SettmColumnName(Me.txt_view_name, "view_name")
        Me.TM.SettmDataFormatString(Me.txt_view_name, "")
        Me.TM.SettmDefaultValue(Me.txt_view_name, "")
        Me.TM.SettmGroupBy(Me.txt_view_name, "")
        Me.TM.SettmHaving(Me.txt_view_name, "")
        Me.TM.SettmNullValue(Me.txt_view_name, "")
        Me.TM.SettmSelectExpression(Me.txt_view_name, "")
        Me.TM.SettmUseInInsert(Me.txt_view_name, True)
        Me.TM.SettmUseInSelect(Me.txt_view_name, True)
        Me.TM.SettmUseInUpdate(Me.txt_view_name, True)
        '
        'group_template_fields
        '
        Me.group_template_fields.Controls.Add(Me.grd_template_fields)
        Me.group_template_fields.Location = New System.Drawing.Point(0, 98)
        Me.group_template_fields.Name = "group_template_fields"
        Me.group_template_fields.Size = New System.Drawing.Size(584, 432)
        Me.group_template_fields.TabIndex = 313
        Me.group_template_fields.Text = "Polja za prikaz"
        Me.TM.SettmBindableProperty(Me.group_template_fields, "")
        Me.TM.SettmColumnName(Me.group_template_fields, "")
        Me.TM.SettmDataFormatString(Me.group_template_fields, "")
        Me.TM.SettmDefaultValue(Me.group_template_fields, "")
        Me.TM.SettmGroupBy(Me.group_template_fields, "")
        Me.TM.SettmHaving(Me.group_template_fields, "")
        Me.TM.SettmNullValue(Me.group_template_fields, "")
        Me.TM.SettmSelectExpression(Me.group_template_fields, "")
        '
        'grd_template_fields
        '
        Me.grd_template_fields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_template_fields.Location = New System.Drawing.Point(2, 20)
        Me.grd_template_fields.MainView = Me.GridView1
        Me.grd_template_fields.Name = "grd_template_fields"
        Me.grd_template_fields.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1})
        Me.grd_template_fields.Size = New System.Drawing.Size(580, 410)
        Me.grd_template_fields.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.grd_template_fields, "")
        Me.TM.SettmColumnName(Me.grd_template_fields, "")
        Me.TM.SettmDataFormatString(Me.grd_template_fields, "")
        Me.TM.SettmDefaultValue(Me.grd_template_fields, "")
        Me.TM.SettmGroupBy(Me.grd_template_fields, "")
        Me.TM.SettmHaving(Me.grd_template_fields, "")
        Me.TM.SettmNullValue(Me.grd_template_fields, "")
        Me.TM.SettmSelectExpression(Me.grd_template_fields, "")
        Me.grd_template_fields.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.field_name, Me.caption, Me.type, Me.ranged_value, Me.filter_level, Me.filter})
        Me.GridView1.GridControl = Me.grd_template_fields
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'field_name
        '
        Me.field_name.Caption = "Naziv"
        Me.field_name.FieldName = "field_name"
        Me.field_name.Name = "field_name"
        Me.field_name.OptionsColumn.AllowEdit = False
        Me.field_name.OptionsColumn.ReadOnly = True
        Me.field_name.Visible = True
        Me.field_name.VisibleIndex = 0
        '
        'caption
        '
        Me.caption.Caption = "Naslov"
        Me.caption.FieldName = "caption"
        Me.caption.Name = "caption"
        Me.caption.Visible = True
        Me.caption.VisibleIndex = 1
        '
        'type
        '
        Me.type.Caption = "Tip podatka"
        Me.type.ColumnEdit = Me.RepositoryItemComboBox1
        Me.type.FieldName = "type"
        Me.type.Name = "type"
        Me.type.Visible = True
        Me.type.VisibleIndex = 2
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'ranged_value
        '
        Me.ranged_value.Caption = "Ranged"
        Me.ranged_value.FieldName = "ranged_value"
        Me.ranged_value.Name = "ranged_value"
        Me.ranged_value.Visible = True
        Me.ranged_value.VisibleIndex = 3
        '
        'filter_level
        '
        Me.filter_level.Caption = "Filter level"
        Me.filter_level.FieldName = "filter_level"
        Me.filter_level.Name = "filter_level"
        Me.filter_level.Visible = True
        Me.filter_level.VisibleIndex = 4
        '
        'filter
        '
        Me.filter.Caption = "U filteru"
        Me.filter.FieldName = "filter"
        Me.filter.Name = "filter"
        Me.filter.Visible = True
        Me.filter.VisibleIndex = 5
        '
        'frmAnalysisBITemplate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 561)
        Me.Controls.Add(Me.group_template_fields)
        Me.Controls.Add(Me.group_template)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAnalysisBITemplate"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Predložak"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.txt_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.group_template, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_template.ResumeLayout(False)
        CType(Me.txt_view_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.group_template_fields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_template_fields.ResumeLayout(False)
        CType(Me.grd_template_fields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents txt_name As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents lbl_name As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lbl_view_name As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents group_template As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_view_name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pb_save_template As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_get_fields As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents group_template_fields As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grd_template_fields As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents caption As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents field_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents type As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ranged_value As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents filter_level As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents filter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
End Class
