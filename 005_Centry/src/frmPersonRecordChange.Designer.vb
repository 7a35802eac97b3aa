<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPersonRecordChange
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
        Me.ElreVexSpaceLabel38 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.City = New Centry.ChooserControl()
        Me.ResidenceCity = New Centry.ChooserControl()
        Me.ResidenceAddress = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.Address = New ObdaBex.Workspace.ElreVexTextEdit()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResidenceAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Address.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexSpaceLabel38
        '
        Me.ElreVexSpaceLabel38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel38.FillEmptySpace = True
        Me.ElreVexSpaceLabel38.Location = New System.Drawing.Point(17, 115)
        Me.ElreVexSpaceLabel38.Name = "ElreVexSpaceLabel38"
        Me.ElreVexSpaceLabel38.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel38.TabIndex = 9
        Me.ElreVexSpaceLabel38.Text = "Adresa stanovanja"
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
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(17, 67)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 10
        Me.ElreVexSpaceLabel2.Text = "Adresa prebivališta"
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
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(17, 91)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 11
        Me.ElreVexSpaceLabel7.Text = "Mjesto prebivališta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel7, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(17, 139)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(122, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 12
        Me.ElreVexSpaceLabel3.Text = "Mjesto stanovanja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'CaptionImage
        '
        Me.CaptionImage.EditValue = My.Resources.Resources.ios_group_32
        Me.CaptionImage.Location = New System.Drawing.Point(12, 10)
        Me.CaptionImage.Name = "CaptionImage"
        Me.CaptionImage.Properties.AllowFocused = False
        Me.CaptionImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CaptionImage.Properties.Appearance.Options.UseBackColor = True
        Me.CaptionImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CaptionImage.Properties.ReadOnly = True
        Me.CaptionImage.Properties.ShowMenu = False
        Me.CaptionImage.Size = New System.Drawing.Size(37, 44)
        Me.CaptionImage.TabIndex = 298
        Me.TM.SettmBindableProperty(Me.CaptionImage, "")
        Me.TM.SettmColumnName(Me.CaptionImage, "")
        Me.TM.SettmDataFormatString(Me.CaptionImage, "")
        Me.TM.SettmDefaultValue(Me.CaptionImage, "")
        Me.TM.SettmGroupBy(Me.CaptionImage, "")
        Me.TM.SettmHaving(Me.CaptionImage, "")
        Me.TM.SettmNullValue(Me.CaptionImage, "")
        Me.TM.SettmSelectExpression(Me.CaptionImage, "")
        '
        'lblCaption
        '
        Me.lblCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCaption.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCaption.LineColor = System.Drawing.Color.Silver
        Me.lblCaption.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.lblCaption.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.lblCaption.LineVisible = True
        Me.lblCaption.Location = New System.Drawing.Point(55, 21)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(342, 33)
        Me.lblCaption.TabIndex = 297
        Me.lblCaption.Text = "Promjena adrese i mjesta"
        Me.TM.SettmBindableProperty(Me.lblCaption, "")
        Me.TM.SettmColumnName(Me.lblCaption, "")
        Me.TM.SettmDataFormatString(Me.lblCaption, "")
        Me.TM.SettmDefaultValue(Me.lblCaption, "")
        Me.TM.SettmGroupBy(Me.lblCaption, "")
        Me.TM.SettmHaving(Me.lblCaption, "")
        Me.TM.SettmNullValue(Me.lblCaption, "")
        Me.TM.SettmSelectExpression(Me.lblCaption, "")
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(322, 191)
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
        Me.pb_spremi.Location = New System.Drawing.Point(241, 191)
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
        Me.TM.TableViewName = "person"
        '
        'City
        '
        Me.City.CentryAddNewAllowed = False
        Me.City.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.City
        Me.City.CentryEnabledEntry = True
        Me.City.CentryEnabledFinder = True
        Me.City.CentryReadOnly = False
        Me.City.CentryReadOnlyShowLabel = False
        Me.City.CentryRemoveAllowed = True
        Me.City.CentryShowOnlyButton = False
        Me.City.CentryWhere = ""
        Me.City.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.City.ID = Nothing
        Me.City.Location = New System.Drawing.Point(147, 88)
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(250, 20)
        Me.City.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.City, "ID")
        Me.TM.SettmColumnName(Me.City, "city_id")
        Me.TM.SettmDataFormatString(Me.City, "")
        Me.TM.SettmDataFormatting(Me.City, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.City, "")
        Me.TM.SettmGroupBy(Me.City, "")
        Me.TM.SettmHaving(Me.City, "")
        Me.TM.SettmNullValue(Me.City, "")
        Me.TM.SettmSelectExpression(Me.City, "")
        Me.TM.SettmUseInInsert(Me.City, True)
        Me.TM.SettmUseInSelect(Me.City, True)
        Me.TM.SettmUseInUpdate(Me.City, True)
        '
        'ResidenceCity
        '
        Me.ResidenceCity.CentryAddNewAllowed = False
        Me.ResidenceCity.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.City
        Me.ResidenceCity.CentryEnabledEntry = True
        Me.ResidenceCity.CentryEnabledFinder = True
        Me.ResidenceCity.CentryReadOnly = False
        Me.ResidenceCity.CentryReadOnlyShowLabel = False
        Me.ResidenceCity.CentryRemoveAllowed = True
        Me.ResidenceCity.CentryShowOnlyButton = False
        Me.ResidenceCity.CentryWhere = ""
        Me.ResidenceCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ResidenceCity.ID = Nothing
        Me.ResidenceCity.Location = New System.Drawing.Point(147, 136)
        Me.ResidenceCity.Name = "ResidenceCity"
        Me.ResidenceCity.Size = New System.Drawing.Size(250, 20)
        Me.ResidenceCity.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.ResidenceCity, "ID")
        Me.TM.SettmColumnName(Me.ResidenceCity, "residence_city_id")
        Me.TM.SettmDataFormatString(Me.ResidenceCity, "")
        Me.TM.SettmDataFormatting(Me.ResidenceCity, ObdaBex.Database.TransactionManager.DataFormatting.None)
        Me.TM.SettmDefaultValue(Me.ResidenceCity, "")
        Me.TM.SettmGroupBy(Me.ResidenceCity, "")
        Me.TM.SettmHaving(Me.ResidenceCity, "")
        Me.TM.SettmNullValue(Me.ResidenceCity, "")
        Me.TM.SettmSelectExpression(Me.ResidenceCity, "")
        Me.TM.SettmUseInInsert(Me.ResidenceCity, True)
        Me.TM.SettmUseInSelect(Me.ResidenceCity, True)
        Me.TM.SettmUseInUpdate(Me.ResidenceCity, True)
        '
        'ResidenceAddress
        '
        Me.ResidenceAddress.EnterMoveNextControl = True
        Me.ResidenceAddress.Location = New System.Drawing.Point(147, 112)
        Me.ResidenceAddress.Name = "ResidenceAddress"
        Me.ResidenceAddress.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ResidenceAddress.Properties.Appearance.Options.UseFont = True
        Me.ResidenceAddress.Properties.MaxLength = 150
        Me.ResidenceAddress.Size = New System.Drawing.Size(250, 20)
        Me.ResidenceAddress.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.ResidenceAddress, "EditValue")
        Me.TM.SettmColumnName(Me.ResidenceAddress, "residence_address")
        Me.TM.SettmDataFormatString(Me.ResidenceAddress, "")
        Me.TM.SettmDefaultValue(Me.ResidenceAddress, "")
        Me.TM.SettmGroupBy(Me.ResidenceAddress, "")
        Me.TM.SettmHaving(Me.ResidenceAddress, "")
        Me.TM.SettmNullValue(Me.ResidenceAddress, "")
        Me.TM.SettmSelectExpression(Me.ResidenceAddress, "")
        Me.TM.SettmUseInInsert(Me.ResidenceAddress, True)
        Me.TM.SettmUseInSelect(Me.ResidenceAddress, True)
        Me.TM.SettmUseInUpdate(Me.ResidenceAddress, True)
        '
        'Address
        '
        Me.Address.EnterMoveNextControl = True
        Me.Address.Location = New System.Drawing.Point(147, 64)
        Me.Address.Name = "Address"
        Me.Address.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Address.Properties.Appearance.Options.UseFont = True
        Me.Address.Properties.MaxLength = 150
        Me.Address.Size = New System.Drawing.Size(250, 20)
        Me.Address.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.Address, "EditValue")
        Me.TM.SettmColumnName(Me.Address, "address")
        Me.TM.SettmDataFormatString(Me.Address, "")
        Me.TM.SettmDefaultValue(Me.Address, "")
        Me.TM.SettmGroupBy(Me.Address, "")
        Me.TM.SettmHaving(Me.Address, "")
        Me.TM.SettmNullValue(Me.Address, "")
        Me.TM.SettmSelectExpression(Me.Address, "")
        Me.TM.SettmUseInInsert(Me.Address, True)
        Me.TM.SettmUseInSelect(Me.Address, True)
        Me.TM.SettmUseInUpdate(Me.Address, True)
        '
        'frmPersonRecordChange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(422, 226)
        Me.Controls.Add(Me.City)
        Me.Controls.Add(Me.ResidenceCity)
        Me.Controls.Add(Me.ResidenceAddress)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.CaptionImage)
        Me.Controls.Add(Me.lblCaption)
        Me.Controls.Add(Me.ElreVexSpaceLabel38)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPersonRecordChange"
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
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResidenceAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Address.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ElreVexSpaceLabel38 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel7 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents City As ChooserControl
    Friend WithEvents ResidenceCity As ChooserControl
    Friend WithEvents ResidenceAddress As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents Address As ObdaBex.Workspace.ElreVexTextEdit
End Class
