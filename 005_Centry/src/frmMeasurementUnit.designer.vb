<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMeasurementUnit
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
        components = New System.ComponentModel.Container()
        ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        TM = New ObdaBex.Database.TransactionManager(components)
        Naziv = New ObdaBex.Workspace.ElreVexTextEdit()
        pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        ElreVexTextEdit1 = New ObdaBex.Workspace.ElreVexTextEdit()
        ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Naziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' ElreVexMemoEdit1
        ' 
        ElreVexMemoEdit1.Location = New Point(195, 64)
        ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        ElreVexMemoEdit1.Properties.MaxLength = 4000
        ElreVexMemoEdit1.Size = New Size(391, 146)
        ElreVexMemoEdit1.TabIndex = 2
        TM.SettmBindableProperty(ElreVexMemoEdit1, "")
        TM.SettmColumnName(ElreVexMemoEdit1, "description")
        TM.SettmDataFormatString(ElreVexMemoEdit1, "")
        TM.SettmDefaultValue(ElreVexMemoEdit1, "")
        TM.SettmGroupBy(ElreVexMemoEdit1, "")
        TM.SettmHaving(ElreVexMemoEdit1, "")
        TM.SettmNullValue(ElreVexMemoEdit1, "")
        TM.SettmSelectExpression(ElreVexMemoEdit1, "")
        TM.SettmUseInInsert(ElreVexMemoEdit1, True)
        TM.SettmUseInSelect(ElreVexMemoEdit1, True)
        TM.SettmUseInUpdate(ElreVexMemoEdit1, True)
        ' 
        ' ElreVexSpaceLabel2
        ' 
        ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        ElreVexSpaceLabel2.FillEmptySpace = True
        ElreVexSpaceLabel2.Location = New Point(82, 67)
        ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        ElreVexSpaceLabel2.Size = New Size(107, 13)
        ElreVexSpaceLabel2.TabIndex = 326
        ElreVexSpaceLabel2.Text = "Opis"
        TM.SettmBindableProperty(ElreVexSpaceLabel2, "")
        TM.SettmColumnName(ElreVexSpaceLabel2, "")
        TM.SettmDataFormatString(ElreVexSpaceLabel2, "")
        TM.SettmDefaultValue(ElreVexSpaceLabel2, "")
        TM.SettmGroupBy(ElreVexSpaceLabel2, "")
        TM.SettmHaving(ElreVexSpaceLabel2, "")
        TM.SettmNullValue(ElreVexSpaceLabel2, "")
        TM.SettmSelectExpression(ElreVexSpaceLabel2, "")
        ' 
        ' ElreVexSpaceLabel1
        ' 
        ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        ElreVexSpaceLabel1.FillEmptySpace = True
        ElreVexSpaceLabel1.Location = New Point(82, 15)
        ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        ElreVexSpaceLabel1.Size = New Size(107, 13)
        ElreVexSpaceLabel1.TabIndex = 325
        ElreVexSpaceLabel1.Text = "Naziv"
        TM.SettmBindableProperty(ElreVexSpaceLabel1, "")
        TM.SettmColumnName(ElreVexSpaceLabel1, "")
        TM.SettmDataFormatString(ElreVexSpaceLabel1, "")
        TM.SettmDefaultValue(ElreVexSpaceLabel1, "")
        TM.SettmGroupBy(ElreVexSpaceLabel1, "")
        TM.SettmHaving(ElreVexSpaceLabel1, "")
        TM.SettmNullValue(ElreVexSpaceLabel1, "")
        TM.SettmSelectExpression(ElreVexSpaceLabel1, "")
        ' 
        ' ElreVexCheckEdit1
        ' 
        ElreVexCheckEdit1.EnterMoveNextControl = True
        ElreVexCheckEdit1.Location = New Point(195, 216)
        ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        ElreVexCheckEdit1.Properties.Caption = "Aktivan"
        ElreVexCheckEdit1.Size = New Size(118, 19)
        ElreVexCheckEdit1.TabIndex = 3
        TM.SettmBindableProperty(ElreVexCheckEdit1, "EditValue")
        TM.SettmColumnName(ElreVexCheckEdit1, "active")
        TM.SettmDataFormatString(ElreVexCheckEdit1, "")
        TM.SettmDefaultValue(ElreVexCheckEdit1, "1")
        TM.SettmGroupBy(ElreVexCheckEdit1, "")
        TM.SettmHaving(ElreVexCheckEdit1, "")
        TM.SettmNullValue(ElreVexCheckEdit1, "")
        TM.SettmSelectExpression(ElreVexCheckEdit1, "")
        TM.SettmUseInInsert(ElreVexCheckEdit1, True)
        TM.SettmUseInSelect(ElreVexCheckEdit1, True)
        TM.SettmUseInUpdate(ElreVexCheckEdit1, True)
        ' 
        ' TM
        ' 
        TM.Common = Nothing
        TM.DefaultValues = Nothing
        TM.PrimaryKey = "id"
        TM.PrimaryKeyFunction = Nothing
        TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        TM.PrimaryKeyValue = Nothing
        TM.Query = Nothing
        TM.TableViewName = "measurement_unit"
        ' 
        ' Naziv
        ' 
        Naziv.EnterMoveNextControl = True
        Naziv.Location = New Point(195, 12)
        Naziv.Name = "Naziv"
        Naziv.Properties.MaxLength = 200
        Naziv.Size = New Size(391, 20)
        Naziv.TabIndex = 0
        TM.SettmBindableProperty(Naziv, "EditValue")
        TM.SettmColumnName(Naziv, "name")
        TM.SettmDataFormatString(Naziv, "")
        TM.SettmDefaultValue(Naziv, "")
        TM.SettmGroupBy(Naziv, "")
        TM.SettmHaving(Naziv, "")
        TM.SettmNullValue(Naziv, "")
        TM.SettmSelectExpression(Naziv, "")
        TM.SettmUseInInsert(Naziv, True)
        TM.SettmUseInSelect(Naziv, True)
        TM.SettmUseInUpdate(Naziv, True)
        ' 
        ' pb_izlaz
        ' 
        pb_izlaz.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        pb_izlaz.Cursor = Cursors.Hand
        pb_izlaz.DialogResult = DialogResult.Cancel
        pb_izlaz.Image = My.Resources.Resources.exit_16
        pb_izlaz.Location = New Point(517, 266)
        pb_izlaz.Name = "pb_izlaz"
        pb_izlaz.Size = New Size(75, 23)
        pb_izlaz.TabIndex = 101
        pb_izlaz.Text = "Izlaz"
        TM.SettmBindableProperty(pb_izlaz, "")
        TM.SettmColumnName(pb_izlaz, "")
        TM.SettmDataFormatString(pb_izlaz, "")
        TM.SettmDefaultValue(pb_izlaz, "")
        TM.SettmGroupBy(pb_izlaz, "")
        TM.SettmHaving(pb_izlaz, "")
        TM.SettmNullValue(pb_izlaz, "")
        TM.SettmSelectExpression(pb_izlaz, "")
        ' 
        ' pb_spremi
        ' 
        pb_spremi.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        pb_spremi.Cursor = Cursors.Hand
        pb_spremi.Image = My.Resources.Resources.save_16
        pb_spremi.Location = New Point(436, 266)
        pb_spremi.Name = "pb_spremi"
        pb_spremi.Size = New Size(75, 23)
        pb_spremi.TabIndex = 100
        pb_spremi.Text = "Spremi"
        TM.SettmBindableProperty(pb_spremi, "")
        TM.SettmColumnName(pb_spremi, "")
        TM.SettmDataFormatString(pb_spremi, "")
        TM.SettmDefaultValue(pb_spremi, "")
        TM.SettmGroupBy(pb_spremi, "")
        TM.SettmHaving(pb_spremi, "")
        TM.SettmNullValue(pb_spremi, "")
        TM.SettmSelectExpression(pb_spremi, "")
        ' 
        ' PictureEdit1
        ' 
        PictureEdit1.EditValue = My.Resources.Resources.star_yellow_48
        PictureEdit1.Location = New Point(12, 12)
        PictureEdit1.Name = "PictureEdit1"
        PictureEdit1.Properties.AllowFocused = False
        PictureEdit1.Properties.Appearance.BackColor = Color.Transparent
        PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        PictureEdit1.Properties.ReadOnly = True
        PictureEdit1.Properties.ShowMenu = False
        PictureEdit1.Size = New Size(49, 52)
        PictureEdit1.TabIndex = 327
        TM.SettmBindableProperty(PictureEdit1, "")
        TM.SettmColumnName(PictureEdit1, "")
        TM.SettmDataFormatString(PictureEdit1, "")
        TM.SettmDefaultValue(PictureEdit1, "")
        TM.SettmGroupBy(PictureEdit1, "")
        TM.SettmHaving(PictureEdit1, "")
        TM.SettmNullValue(PictureEdit1, "")
        TM.SettmSelectExpression(PictureEdit1, "")
        ' 
        ' ElreVexTextEdit1
        ' 
        ElreVexTextEdit1.EnterMoveNextControl = True
        ElreVexTextEdit1.Location = New Point(195, 38)
        ElreVexTextEdit1.Name = "ElreVexTextEdit1"
        ElreVexTextEdit1.Properties.MaxLength = 10
        ElreVexTextEdit1.Size = New Size(133, 20)
        ElreVexTextEdit1.TabIndex = 1
        TM.SettmBindableProperty(ElreVexTextEdit1, "")
        TM.SettmColumnName(ElreVexTextEdit1, "code")
        TM.SettmDataFormatString(ElreVexTextEdit1, "")
        TM.SettmDefaultValue(ElreVexTextEdit1, "")
        TM.SettmGroupBy(ElreVexTextEdit1, "")
        TM.SettmHaving(ElreVexTextEdit1, "")
        TM.SettmNullValue(ElreVexTextEdit1, "")
        TM.SettmSelectExpression(ElreVexTextEdit1, "")
        TM.SettmUseInInsert(ElreVexTextEdit1, True)
        TM.SettmUseInSelect(ElreVexTextEdit1, True)
        TM.SettmUseInUpdate(ElreVexTextEdit1, True)
        ' 
        ' ElreVexSpaceLabel3
        ' 
        ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        ElreVexSpaceLabel3.FillEmptySpace = True
        ElreVexSpaceLabel3.Location = New Point(82, 41)
        ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        ElreVexSpaceLabel3.Size = New Size(107, 13)
        ElreVexSpaceLabel3.TabIndex = 325
        ElreVexSpaceLabel3.Text = "Oznaka"
        TM.SettmBindableProperty(ElreVexSpaceLabel3, "")
        TM.SettmColumnName(ElreVexSpaceLabel3, "")
        TM.SettmDataFormatString(ElreVexSpaceLabel3, "")
        TM.SettmDefaultValue(ElreVexSpaceLabel3, "")
        TM.SettmGroupBy(ElreVexSpaceLabel3, "")
        TM.SettmHaving(ElreVexSpaceLabel3, "")
        TM.SettmNullValue(ElreVexSpaceLabel3, "")
        TM.SettmSelectExpression(ElreVexSpaceLabel3, "")
        ' 
        ' frmMeasurementUnit
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        CancelButton = pb_izlaz
        ClientSize = New Size(604, 301)
        Controls.Add(ElreVexMemoEdit1)
        Controls.Add(ElreVexSpaceLabel2)
        Controls.Add(ElreVexSpaceLabel3)
        Controls.Add(ElreVexSpaceLabel1)
        Controls.Add(ElreVexCheckEdit1)
        Controls.Add(pb_izlaz)
        Controls.Add(pb_spremi)
        Controls.Add(PictureEdit1)
        Controls.Add(ElreVexTextEdit1)
        Controls.Add(Naziv)
        FormBorderStyle = FormBorderStyle.FixedDialog
        KeyPreview = True
        MaximizeBox = False
        MinimizeBox = False
        Name = "frmMeasurementUnit"
        ShowIcon = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        Text = "Jedinica mjere"
        TM.SettmBindableProperty(Me, "")
        TM.SettmColumnName(Me, "")
        TM.SettmDataFormatString(Me, "")
        TM.SettmDefaultValue(Me, "")
        TM.SettmGroupBy(Me, "")
        TM.SettmHaving(Me, "")
        TM.SettmNullValue(Me, "")
        TM.SettmSelectExpression(Me, "")
        CType(ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Naziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ElreVexTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents Naziv As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexTextEdit1 As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
