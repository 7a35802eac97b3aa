<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPersonNameChange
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
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel38 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.IdNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.PersonName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit()
        Me.IdNumber2 = New ObdaBex.Workspace.ElreVexTextEdit()
        CType(Me.IdNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdNumber2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCaption
        '
        Me.lblCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCaption.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCaption.LineColor = System.Drawing.Color.Silver
        Me.lblCaption.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.lblCaption.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.lblCaption.LineVisible = True
        Me.lblCaption.Location = New System.Drawing.Point(55, 23)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(386, 33)
        Me.lblCaption.TabIndex = 309
        Me.lblCaption.Text = "Promjena naziva i identifikacije"
        Me.TM.SettmBindableProperty(Me.lblCaption, "")
        Me.TM.SettmColumnName(Me.lblCaption, "")
        Me.TM.SettmDataFormatString(Me.lblCaption, "")
        Me.TM.SettmDefaultValue(Me.lblCaption, "")
        Me.TM.SettmGroupBy(Me.lblCaption, "")
        Me.TM.SettmHaving(Me.lblCaption, "")
        Me.TM.SettmNullValue(Me.lblCaption, "")
        Me.TM.SettmSelectExpression(Me.lblCaption, "")
        '
        'ElreVexSpaceLabel38
        '
        Me.ElreVexSpaceLabel38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel38.FillEmptySpace = True
        Me.ElreVexSpaceLabel38.Location = New System.Drawing.Point(17, 117)
        Me.ElreVexSpaceLabel38.Name = "ElreVexSpaceLabel38"
        Me.ElreVexSpaceLabel38.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel38.TabIndex = 303
        Me.ElreVexSpaceLabel38.Text = "OIB"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel38, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel38, "")
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(17, 69)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 304
        Me.ElreVexSpaceLabel2.Text = "Naziv"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(17, 93)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 305
        Me.ElreVexSpaceLabel7.Text = "MBG"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel7, "")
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
        Me.TM.TableViewName = "person"
        '
        'IdNumber
        '
        Me.IdNumber.EnterMoveNextControl = True
        Me.IdNumber.Location = New System.Drawing.Point(147, 114)
        Me.IdNumber.Name = "IdNumber"
        Me.IdNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IdNumber.Properties.Appearance.Options.UseFont = True
        Me.IdNumber.Properties.MaxLength = 150
        Me.IdNumber.Size = New System.Drawing.Size(128, 20)
        Me.IdNumber.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.IdNumber, "EditValue")
        Me.TM.SettmColumnName(Me.IdNumber, "id_number")
        Me.TM.SettmDataFormatString(Me.IdNumber, "")
        Me.TM.SettmDefaultValue(Me.IdNumber, "")
        Me.TM.SettmGroupBy(Me.IdNumber, "")
        Me.TM.SettmHaving(Me.IdNumber, "")
        Me.TM.SettmNullValue(Me.IdNumber, "")
        Me.TM.SettmSelectExpression(Me.IdNumber, "")
        Me.TM.SettmUseInInsert(Me.IdNumber, True)
        Me.TM.SettmUseInSelect(Me.IdNumber, True)
        Me.TM.SettmUseInUpdate(Me.IdNumber, True)
        '
        'PersonName
        '
        Me.PersonName.EnterMoveNextControl = True
        Me.PersonName.Location = New System.Drawing.Point(147, 66)
        Me.PersonName.Name = "PersonName"
        Me.PersonName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonName.Properties.Appearance.Options.UseFont = True
        Me.PersonName.Properties.MaxLength = 150
        Me.PersonName.Size = New System.Drawing.Size(294, 20)
        Me.PersonName.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.PersonName, "EditValue")
        Me.TM.SettmColumnName(Me.PersonName, "name")
        Me.TM.SettmDataFormatString(Me.PersonName, "")
        Me.TM.SettmDefaultValue(Me.PersonName, "")
        Me.TM.SettmGroupBy(Me.PersonName, "")
        Me.TM.SettmHaving(Me.PersonName, "")
        Me.TM.SettmNullValue(Me.PersonName, "")
        Me.TM.SettmSelectExpression(Me.PersonName, "")
        Me.TM.SettmUseInInsert(Me.PersonName, True)
        Me.TM.SettmUseInSelect(Me.PersonName, True)
        Me.TM.SettmUseInUpdate(Me.PersonName, True)
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(366, 157)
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
        Me.pb_spremi.Enabled = False
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(285, 157)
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
        'CaptionImage
        '
        Me.CaptionImage.EditValue = My.Resources.Resources.ios_group_32
        Me.CaptionImage.Location = New System.Drawing.Point(12, 12)
        Me.CaptionImage.Name = "CaptionImage"
        Me.CaptionImage.Properties.AllowFocused = False
        Me.CaptionImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CaptionImage.Properties.Appearance.Options.UseBackColor = True
        Me.CaptionImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CaptionImage.Properties.ReadOnly = True
        Me.CaptionImage.Properties.ShowMenu = False
        Me.CaptionImage.Size = New System.Drawing.Size(37, 44)
        Me.CaptionImage.TabIndex = 310
        Me.TM.SettmBindableProperty(Me.CaptionImage, "")
        Me.TM.SettmColumnName(Me.CaptionImage, "")
        Me.TM.SettmDataFormatString(Me.CaptionImage, "")
        Me.TM.SettmDefaultValue(Me.CaptionImage, "")
        Me.TM.SettmGroupBy(Me.CaptionImage, "")
        Me.TM.SettmHaving(Me.CaptionImage, "")
        Me.TM.SettmNullValue(Me.CaptionImage, "")
        Me.TM.SettmSelectExpression(Me.CaptionImage, "")
        '
        'IdNumber2
        '
        Me.IdNumber2.EnterMoveNextControl = True
        Me.IdNumber2.Location = New System.Drawing.Point(147, 90)
        Me.IdNumber2.Name = "IdNumber2"
        Me.IdNumber2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IdNumber2.Properties.Appearance.Options.UseFont = True
        Me.IdNumber2.Properties.MaxLength = 150
        Me.IdNumber2.Size = New System.Drawing.Size(128, 20)
        Me.IdNumber2.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.IdNumber2, "EditValue")
        Me.TM.SettmColumnName(Me.IdNumber2, "id_number2")
        Me.TM.SettmDataFormatString(Me.IdNumber2, "")
        Me.TM.SettmDefaultValue(Me.IdNumber2, "")
        Me.TM.SettmGroupBy(Me.IdNumber2, "")
        Me.TM.SettmHaving(Me.IdNumber2, "")
        Me.TM.SettmNullValue(Me.IdNumber2, "")
        Me.TM.SettmSelectExpression(Me.IdNumber2, "")
        Me.TM.SettmUseInInsert(Me.IdNumber2, True)
        Me.TM.SettmUseInSelect(Me.IdNumber2, True)
        Me.TM.SettmUseInUpdate(Me.IdNumber2, True)
        '
        'frmPersonNameChange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(453, 192)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.CaptionImage)
        Me.Controls.Add(Me.lblCaption)
        Me.Controls.Add(Me.ElreVexSpaceLabel38)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.Controls.Add(Me.IdNumber2)
        Me.Controls.Add(Me.IdNumber)
        Me.Controls.Add(Me.PersonName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPersonNameChange"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Promjena podataka"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.IdNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdNumber2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexSpaceLabel38 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents IdNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents PersonName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents IdNumber2 As ObdaBex.Workspace.ElreVexTextEdit
End Class
