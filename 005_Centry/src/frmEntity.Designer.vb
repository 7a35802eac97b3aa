<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEntity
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
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.txtNaziv = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.LabelEntityStatus = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit1 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit2 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit3 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexTextEdit4 = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(513, 342)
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
        Me.pb_spremi.DialogResult = System.Windows.Forms.DialogResult.None
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(431, 342)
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
        'ElreVexCheckEdit1
        '
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(80, 305)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Aktivan"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(218, 19)
        Me.ElreVexCheckEdit1.TabIndex = 50
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit1, "Checked")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit1, "active")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmDataFormatting(Me.ElreVexCheckEdit1, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit1, "1")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit1, True)
        '
        'txtNaziv
        '
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(195, 12)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.MaxLength = 200
        Me.txtNaziv.Size = New System.Drawing.Size(397, 20)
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
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(82, 15)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 105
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
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "entity"
        '
        'LabelEntityStatus
        '
        Me.LabelEntityStatus.Location = New System.Drawing.Point(495, 15)
        Me.LabelEntityStatus.Name = "LabelEntityStatus"
        Me.LabelEntityStatus.Size = New System.Drawing.Size(0, 13)
        Me.LabelEntityStatus.TabIndex = 110
        Me.TM.SettmBindableProperty(Me.LabelEntityStatus, "")
        Me.TM.SettmColumnName(Me.LabelEntityStatus, "")
        Me.TM.SettmDataFormatString(Me.LabelEntityStatus, "")
        Me.TM.SettmDefaultValue(Me.LabelEntityStatus, "")
        Me.TM.SettmGroupBy(Me.LabelEntityStatus, "")
        Me.TM.SettmHaving(Me.LabelEntityStatus, "")
        Me.TM.SettmNullValue(Me.LabelEntityStatus, "")
        Me.TM.SettmSelectExpression(Me.LabelEntityStatus, "")
        Me.LabelEntityStatus.Visible = False
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(82, 43)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 111
        Me.ElreVexSpaceLabel2.Text = "Adresa"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexTextEdit1
        '
        Me.ElreVexTextEdit1.Location = New System.Drawing.Point(195, 40)
        Me.ElreVexTextEdit1.Name = "ElreVexTextEdit1"
        Me.ElreVexTextEdit1.Properties.MaxLength = 200
        Me.ElreVexTextEdit1.Size = New System.Drawing.Size(397, 20)
        Me.ElreVexTextEdit1.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit1, "address")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit1, True)
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(82, 69)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 111
        Me.ElreVexSpaceLabel3.Text = "Grad"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ElreVexTextEdit2
        '
        Me.ElreVexTextEdit2.Location = New System.Drawing.Point(195, 66)
        Me.ElreVexTextEdit2.Name = "ElreVexTextEdit2"
        Me.ElreVexTextEdit2.Properties.MaxLength = 100
        Me.ElreVexTextEdit2.Size = New System.Drawing.Size(397, 20)
        Me.ElreVexTextEdit2.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit2, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit2, "city")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit2, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit2, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit2, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit2, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit2, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit2, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit2, True)
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(82, 95)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 111
        Me.ElreVexSpaceLabel4.Text = "ZIP"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'ElreVexTextEdit3
        '
        Me.ElreVexTextEdit3.Location = New System.Drawing.Point(195, 92)
        Me.ElreVexTextEdit3.Name = "ElreVexTextEdit3"
        Me.ElreVexTextEdit3.Properties.MaxLength = 10
        Me.ElreVexTextEdit3.Size = New System.Drawing.Size(133, 20)
        Me.ElreVexTextEdit3.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit3, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit3, "zip")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit3, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit3, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit3, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit3, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit3, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit3, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit3, True)
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(82, 121)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 111
        Me.ElreVexSpaceLabel5.Text = "OIB"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'ElreVexTextEdit4
        '
        Me.ElreVexTextEdit4.Location = New System.Drawing.Point(195, 118)
        Me.ElreVexTextEdit4.Name = "ElreVexTextEdit4"
        Me.ElreVexTextEdit4.Properties.MaxLength = 30
        Me.ElreVexTextEdit4.Size = New System.Drawing.Size(197, 20)
        Me.ElreVexTextEdit4.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.ElreVexTextEdit4, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexTextEdit4, "serial_number")
        Me.TM.SettmDataFormatString(Me.ElreVexTextEdit4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexTextEdit4, "")
        Me.TM.SettmGroupBy(Me.ElreVexTextEdit4, "")
        Me.TM.SettmHaving(Me.ElreVexTextEdit4, "")
        Me.TM.SettmNullValue(Me.ElreVexTextEdit4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexTextEdit4, "")
        Me.TM.SettmUseInInsert(Me.ElreVexTextEdit4, True)
        Me.TM.SettmUseInSelect(Me.ElreVexTextEdit4, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexTextEdit4, True)
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.businessmen_48
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 131
        Me.TM.SettmBindableProperty(Me.PictureEdit1, "")
        Me.TM.SettmColumnName(Me.PictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit1, "")
        Me.TM.SettmGroupBy(Me.PictureEdit1, "")
        Me.TM.SettmHaving(Me.PictureEdit1, "")
        Me.TM.SettmNullValue(Me.PictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit1, "")
        '
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(195, 144)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 4000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(391, 146)
        Me.ElreVexMemoEdit1.TabIndex = 6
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
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(82, 147)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 304
        Me.ElreVexSpaceLabel6.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'frmEntity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(600, 377)
        Me.ControlBox = False
        Me.Controls.Add(Me.ElreVexMemoEdit1)
        Me.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.ElreVexTextEdit4)
        Me.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.Controls.Add(Me.ElreVexTextEdit3)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexTextEdit2)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.ElreVexTextEdit1)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.LabelEntityStatus)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.ElreVexCheckEdit1)
        Me.Controls.Add(Me.txtNaziv)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Name = "frmEntity"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Partner"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents txtNaziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents LabelEntityStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit1 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit2 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit3 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexTextEdit4 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
