Imports Centry
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProjectCommunicationDefinition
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
        Me.Body = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.Data_Type = New ObdaBex.Workspace.ElreVexLookUpEdit()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.txtName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblName = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lblSubject = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Subject = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.RF = New ReportFieldsControl()
        CType(Me.Body.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Data_Type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Subject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Body
        '
        Me.Body.Location = New System.Drawing.Point(128, 107)
        Me.Body.Name = "Body"
        Me.Body.Properties.MaxLength = 4000
        Me.Body.Size = New System.Drawing.Size(341, 273)
        Me.Body.TabIndex = 3
        Me.TM.SetTMBindableProperty(Me.Body, "")
        Me.TM.SetTMColumnName(Me.Body, "body")
        Me.TM.SetTMDataFormatString(Me.Body, "")
        Me.TM.SetTMDefaultValue(Me.Body, "")
        Me.TM.SetTMGroupBy(Me.Body, "")
        Me.TM.SetTMHaving(Me.Body, "")
        Me.TM.SetTMNullValue(Me.Body, "")
        Me.TM.SetTMSelectExpression(Me.Body, "")
        Me.TM.SetTMUseInInsert(Me.Body, True)
        Me.TM.SetTMUseInSelect(Me.Body, True)
        Me.TM.SetTMUseInUpdate(Me.Body, True)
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
        Me.TM.TableViewName = "project_communication_definition"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(15, 110)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 309
        Me.ElreVexSpaceLabel2.Text = "Tijelo poruke"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexCheckEdit1
        '
        Me.ElreVexCheckEdit1.EnterMoveNextControl = True
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(128, 386)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Aktivan"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(218, 19)
        Me.ElreVexCheckEdit1.TabIndex = 4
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
        Me.pb_spremi.Location = New System.Drawing.Point(662, 435)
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
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(743, 435)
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
        'Data_Type
        '
        Me.Data_Type.EnterMoveNextControl = True
        Me.Data_Type.Location = New System.Drawing.Point(128, 29)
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
        Me.TM.SetTMBindableProperty(Me.Data_Type, "EditValue")
        Me.TM.SetTMColumnName(Me.Data_Type, "data_type")
        Me.TM.SetTMDataFormatString(Me.Data_Type, "")
        Me.TM.SetTMDefaultValue(Me.Data_Type, "")
        Me.TM.SetTMGroupBy(Me.Data_Type, "")
        Me.TM.SetTMHaving(Me.Data_Type, "")
        Me.TM.SetTMNullValue(Me.Data_Type, "")
        Me.TM.SetTMSelectExpression(Me.Data_Type, "")
        Me.TM.SetTMUseInInsert(Me.Data_Type, True)
        Me.TM.SetTMUseInSelect(Me.Data_Type, True)
        Me.TM.SetTMUseInUpdate(Me.Data_Type, True)
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = My.Resources.Resources.star_green_48
        Me.PictureEdit2.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.AllowFocused = False
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ReadOnly = True
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit2.TabIndex = 317
        Me.TM.SetTMBindableProperty(Me.PictureEdit2, "")
        Me.TM.SetTMColumnName(Me.PictureEdit2, "")
        Me.TM.SetTMDataFormatString(Me.PictureEdit2, "")
        Me.TM.SetTMDefaultValue(Me.PictureEdit2, "")
        Me.TM.SetTMGroupBy(Me.PictureEdit2, "")
        Me.TM.SetTMHaving(Me.PictureEdit2, "")
        Me.TM.SetTMNullValue(Me.PictureEdit2, "")
        Me.TM.SetTMSelectExpression(Me.PictureEdit2, "")
        '
        'txtName
        '
        Me.txtName.EnterMoveNextControl = True
        Me.txtName.Location = New System.Drawing.Point(128, 55)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 200
        Me.txtName.Size = New System.Drawing.Size(341, 20)
        Me.txtName.TabIndex = 1
        Me.TM.SetTMBindableProperty(Me.txtName, "EditValue")
        Me.TM.SetTMColumnName(Me.txtName, "name")
        Me.TM.SetTMDataFormatString(Me.txtName, "")
        Me.TM.SetTMDefaultValue(Me.txtName, "")
        Me.TM.SetTMGroupBy(Me.txtName, "")
        Me.TM.SetTMHaving(Me.txtName, "")
        Me.TM.SetTMNullValue(Me.txtName, "")
        Me.TM.SetTMSelectExpression(Me.txtName, "")
        Me.TM.SetTMUseInInsert(Me.txtName, True)
        Me.TM.SetTMUseInSelect(Me.txtName, True)
        Me.TM.SetTMUseInUpdate(Me.txtName, True)
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(15, 32)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 316
        Me.ElreVexSpaceLabel9.Text = "Vrsta"
        Me.TM.SetTMBindableProperty(Me.ElreVexSpaceLabel9, "")
        Me.TM.SetTMColumnName(Me.ElreVexSpaceLabel9, "")
        Me.TM.SetTMDataFormatString(Me.ElreVexSpaceLabel9, "")
        Me.TM.SetTMDefaultValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SetTMGroupBy(Me.ElreVexSpaceLabel9, "")
        Me.TM.SetTMHaving(Me.ElreVexSpaceLabel9, "")
        Me.TM.SetTMNullValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SetTMSelectExpression(Me.ElreVexSpaceLabel9, "")
        '
        'lblName
        '
        Me.lblName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblName.FillEmptySpace = True
        Me.lblName.Location = New System.Drawing.Point(15, 58)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(107, 13)
        Me.lblName.TabIndex = 315
        Me.lblName.Text = "Naziv"
        Me.TM.SetTMBindableProperty(Me.lblName, "")
        Me.TM.SetTMColumnName(Me.lblName, "")
        Me.TM.SetTMDataFormatString(Me.lblName, "")
        Me.TM.SetTMDefaultValue(Me.lblName, "")
        Me.TM.SetTMGroupBy(Me.lblName, "")
        Me.TM.SetTMHaving(Me.lblName, "")
        Me.TM.SetTMNullValue(Me.lblName, "")
        Me.TM.SetTMSelectExpression(Me.lblName, "")
        '
        'lblSubject
        '
        Me.lblSubject.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSubject.Enabled = False
        Me.lblSubject.FillEmptySpace = True
        Me.lblSubject.Location = New System.Drawing.Point(15, 84)
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.Size = New System.Drawing.Size(107, 13)
        Me.lblSubject.TabIndex = 315
        Me.lblSubject.Text = "Naslov poruke"
        Me.TM.SetTMBindableProperty(Me.lblSubject, "")
        Me.TM.SetTMColumnName(Me.lblSubject, "")
        Me.TM.SetTMDataFormatString(Me.lblSubject, "")
        Me.TM.SetTMDefaultValue(Me.lblSubject, "")
        Me.TM.SetTMGroupBy(Me.lblSubject, "")
        Me.TM.SetTMHaving(Me.lblSubject, "")
        Me.TM.SetTMNullValue(Me.lblSubject, "")
        Me.TM.SetTMSelectExpression(Me.lblSubject, "")
        '
        'Subject
        '
        Me.Subject.Enabled = False
        Me.Subject.EnterMoveNextControl = True
        Me.Subject.Location = New System.Drawing.Point(128, 81)
        Me.Subject.Name = "Subject"
        Me.Subject.Properties.MaxLength = 1000
        Me.Subject.Size = New System.Drawing.Size(341, 20)
        Me.Subject.TabIndex = 2
        Me.TM.SetTMBindableProperty(Me.Subject, "")
        Me.TM.SetTMColumnName(Me.Subject, "subject")
        Me.TM.SetTMDataFormatString(Me.Subject, "")
        Me.TM.SetTMDefaultValue(Me.Subject, "")
        Me.TM.SetTMGroupBy(Me.Subject, "")
        Me.TM.SetTMHaving(Me.Subject, "")
        Me.TM.SetTMNullValue(Me.Subject, "")
        Me.TM.SetTMSelectExpression(Me.Subject, "")
        Me.TM.SetTMUseInInsert(Me.Subject, True)
        Me.TM.SetTMUseInSelect(Me.Subject, True)
        Me.TM.SetTMUseInUpdate(Me.Subject, True)
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.GroupControl1.Controls.Add(Me.ElreVexCheckEdit1)
        Me.GroupControl1.Controls.Add(Me.Data_Type)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.GroupControl1.Controls.Add(Me.Body)
        Me.GroupControl1.Controls.Add(Me.Subject)
        Me.GroupControl1.Controls.Add(Me.lblName)
        Me.GroupControl1.Controls.Add(Me.txtName)
        Me.GroupControl1.Controls.Add(Me.lblSubject)
        Me.GroupControl1.Location = New System.Drawing.Point(67, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(481, 415)
        Me.GroupControl1.TabIndex = 319
        Me.GroupControl1.Text = "Osnovni podaci"
        Me.TM.SetTMBindableProperty(Me.GroupControl1, "")
        Me.TM.SetTMColumnName(Me.GroupControl1, "")
        Me.TM.SetTMDataFormatString(Me.GroupControl1, "")
        Me.TM.SetTMDefaultValue(Me.GroupControl1, "")
        Me.TM.SetTMGroupBy(Me.GroupControl1, "")
        Me.TM.SetTMHaving(Me.GroupControl1, "")
        Me.TM.SetTMNullValue(Me.GroupControl1, "")
        Me.TM.SetTMSelectExpression(Me.GroupControl1, "")
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.RF)
        Me.GroupControl2.Location = New System.Drawing.Point(554, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(264, 417)
        Me.GroupControl2.TabIndex = 320
        Me.GroupControl2.Text = "Dinamički podaci za poruku"
        Me.TM.SetTMBindableProperty(Me.GroupControl2, "")
        Me.TM.SetTMColumnName(Me.GroupControl2, "")
        Me.TM.SetTMDataFormatString(Me.GroupControl2, "")
        Me.TM.SetTMDefaultValue(Me.GroupControl2, "")
        Me.TM.SetTMGroupBy(Me.GroupControl2, "")
        Me.TM.SetTMHaving(Me.GroupControl2, "")
        Me.TM.SetTMNullValue(Me.GroupControl2, "")
        Me.TM.SetTMSelectExpression(Me.GroupControl2, "")
        '
        'RF
        '
        Me.RF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RF.Location = New System.Drawing.Point(2, 20)
        Me.RF.Name = "RF"
        Me.RF.Size = New System.Drawing.Size(260, 395)
        Me.RF.TabIndex = 318
        Me.TM.SetTMBindableProperty(Me.RF, "")
        Me.TM.SetTMColumnName(Me.RF, "")
        Me.TM.SetTMDataFormatString(Me.RF, "")
        Me.TM.SetTMDefaultValue(Me.RF, "")
        Me.TM.SetTMGroupBy(Me.RF, "")
        Me.TM.SetTMHaving(Me.RF, "")
        Me.TM.SetTMNullValue(Me.RF, "")
        Me.TM.SetTMSelectExpression(Me.RF, "")
        '
        'frmProjectCommunicationDefinition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(830, 470)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PictureEdit2)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.pb_izlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProjectCommunicationDefinition"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Predložak"
        Me.TM.SetTMBindableProperty(Me, "")
        Me.TM.SetTMColumnName(Me, "")
        Me.TM.SetTMDataFormatString(Me, "")
        Me.TM.SetTMDefaultValue(Me, "")
        Me.TM.SetTMGroupBy(Me, "")
        Me.TM.SetTMHaving(Me, "")
        Me.TM.SetTMNullValue(Me, "")
        Me.TM.SetTMSelectExpression(Me, "")
        CType(Me.Body.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Data_Type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Subject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Body As ObdaBex.Workspace.ElreVexMemoEdit
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents Data_Type As ObdaBex.Workspace.ElreVexLookUpEdit
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents txtName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblName As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lblSubject As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Subject As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents RF As ReportFieldsControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
End Class
