<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VoIPCaseControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'XtraUserControl overrides dispose to clean up the component list.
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LastCallPanel = New System.Windows.Forms.Panel()
        Me.pb_person_view = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_phone_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PersonCity = New Centry.ChooserControl()
        Me.pb_person_choose = New DevExpress.XtraEditors.DropDownButton()
        Me.PersonList = New DevExpress.XtraEditors.LookUpEdit()
        Me.PersonAddress = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.PersonPhone = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.PersonName = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PCC = New Centry.PersonCaseControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LastCallPanel.SuspendLayout()
        CType(Me.PersonList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LastCallPanel
        '
        Me.LastCallPanel.Controls.Add(Me.pb_person_view)
        Me.LastCallPanel.Controls.Add(Me.pb_phone_add)
        Me.LastCallPanel.Controls.Add(Me.PersonCity)
        Me.LastCallPanel.Controls.Add(Me.pb_person_choose)
        Me.LastCallPanel.Controls.Add(Me.PersonList)
        Me.LastCallPanel.Controls.Add(Me.PersonAddress)
        Me.LastCallPanel.Controls.Add(Me.PersonPhone)
        Me.LastCallPanel.Controls.Add(Me.PersonName)
        Me.LastCallPanel.Controls.Add(Me.LabelControl1)
        Me.LastCallPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.LastCallPanel.Location = New System.Drawing.Point(0, 0)
        Me.LastCallPanel.Name = "LastCallPanel"
        Me.LastCallPanel.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LastCallPanel.Size = New System.Drawing.Size(429, 122)
        Me.LastCallPanel.TabIndex = 9
        '
        'pb_person_view
        '
        Me.pb_person_view.AllowFocus = False
        Me.pb_person_view.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_person_view.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_person_view.Enabled = False
        Me.pb_person_view.Image = My.Resources.Resources.person_behavior_16
        Me.pb_person_view.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_person_view.Location = New System.Drawing.Point(380, 59)
        Me.pb_person_view.Name = "pb_person_view"
        Me.pb_person_view.Size = New System.Drawing.Size(42, 21)
        ToolTipTitleItem1.Text = "Otvori osobu"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Klikom na ovu opciju otvarate podatke o osobi"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.pb_person_view.SuperTip = SuperToolTip1
        Me.pb_person_view.TabIndex = 15
        '
        'pb_phone_add
        '
        Me.pb_phone_add.AllowFocus = False
        Me.pb_phone_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_phone_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_phone_add.Enabled = False
        Me.pb_phone_add.Image = My.Resources.Resources.add_16
        Me.pb_phone_add.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.pb_phone_add.Location = New System.Drawing.Point(380, 13)
        Me.pb_phone_add.Name = "pb_phone_add"
        Me.pb_phone_add.Size = New System.Drawing.Size(42, 21)
        ToolTipTitleItem2.Text = "Dodaj telefon"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Klikom na ovu opciju dodajete novi telefon osobi"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.pb_phone_add.SuperTip = SuperToolTip2
        Me.pb_phone_add.TabIndex = 15
        '
        'PersonCity
        '
        Me.PersonCity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersonCity.CentryAddNewAllowed = False
        Me.PersonCity.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.City
        Me.PersonCity.CentryEnabledEntry = False
        Me.PersonCity.CentryEnabledFinder = False
        Me.PersonCity.CentryReadOnly = True
        Me.PersonCity.CentryReadOnlyShowLabel = True
        Me.PersonCity.CentryRemoveAllowed = False
        Me.PersonCity.CentryShowOnlyButton = False
        Me.PersonCity.CentryWhere = ""
        Me.PersonCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonCity.ID = Nothing
        Me.PersonCity.Location = New System.Drawing.Point(8, 95)
        Me.PersonCity.Name = "PersonCity"
        Me.PersonCity.Size = New System.Drawing.Size(366, 20)
        Me.PersonCity.TabIndex = 9
        '
        'pb_person_choose
        '
        Me.pb_person_choose.AllowFocus = False
        Me.pb_person_choose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_person_choose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_person_choose.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Hide
        Me.pb_person_choose.Image = My.Resources.Resources.user_16
        Me.pb_person_choose.Location = New System.Drawing.Point(380, 36)
        Me.pb_person_choose.Name = "pb_person_choose"
        Me.pb_person_choose.Size = New System.Drawing.Size(42, 21)
        Me.pb_person_choose.TabIndex = 8
        '
        'PersonList
        '
        Me.PersonList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersonList.Location = New System.Drawing.Point(8, 37)
        Me.PersonList.Name = "PersonList"
        Me.PersonList.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PersonList.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", 200, "Osoba"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("address", 150, "Adresa")})
        Me.PersonList.Properties.DisplayMember = "name"
        Me.PersonList.Properties.NullText = " "
        Me.PersonList.Properties.PopupWidth = 350
        Me.PersonList.Properties.ShowFooter = False
        Me.PersonList.Properties.ShowHeader = False
        Me.PersonList.Properties.ValueMember = "id"
        Me.PersonList.Size = New System.Drawing.Size(366, 20)
        Me.PersonList.TabIndex = 7
        '
        'PersonAddress
        '
        Me.PersonAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersonAddress.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonAddress.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.PersonAddress.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        Me.PersonAddress.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.PersonAddress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PersonAddress.LineColor = System.Drawing.Color.Silver
        Me.PersonAddress.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.PersonAddress.Location = New System.Drawing.Point(8, 78)
        Me.PersonAddress.Name = "PersonAddress"
        Me.PersonAddress.Size = New System.Drawing.Size(366, 16)
        Me.PersonAddress.TabIndex = 4
        Me.PersonAddress.Text = "PersonAddress"
        '
        'PersonPhone
        '
        Me.PersonPhone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersonPhone.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonPhone.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        Me.PersonPhone.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.PersonPhone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PersonPhone.ElreVexCopyMenuVisible = True
        Me.PersonPhone.LineColor = System.Drawing.Color.Silver
        Me.PersonPhone.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.PersonPhone.Location = New System.Drawing.Point(8, 18)
        Me.PersonPhone.Name = "PersonPhone"
        Me.PersonPhone.Size = New System.Drawing.Size(366, 16)
        Me.PersonPhone.TabIndex = 5
        Me.PersonPhone.Text = "PersonPhone"
        '
        'PersonName
        '
        Me.PersonName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersonName.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PersonName.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        Me.PersonName.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.PersonName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PersonName.ElreVexCopyMenuVisible = True
        Me.PersonName.LineColor = System.Drawing.Color.Silver
        Me.PersonName.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.PersonName.Location = New System.Drawing.Point(8, 62)
        Me.PersonName.Name = "PersonName"
        Me.PersonName.Size = New System.Drawing.Size(366, 16)
        Me.PersonName.TabIndex = 5
        Me.PersonName.Text = "PersonName"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(5, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(419, 23)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Osoba"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PCC)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 122)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel1.Size = New System.Drawing.Size(429, 265)
        Me.Panel1.TabIndex = 10
        '
        'PCC
        '
        Me.PCC.CanCheckData = True
        Me.PCC.CanRemoveProject = False
        Me.PCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCC.GridType = Centry.PersonCaseControl.PersonCaseGridType.VoIPCase
        Me.PCC.Location = New System.Drawing.Point(5, 23)
        Me.PCC.MustChooseProject = True
        Me.PCC.Name = "PCC"
        Me.PCC.PersonId = Nothing
        Me.PCC.ProjectChooseVisible = True
        Me.PCC.ProjectId = Nothing
        Me.PCC.Size = New System.Drawing.Size(419, 242)
        Me.PCC.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.LineVisible = True
        Me.LabelControl2.Location = New System.Drawing.Point(5, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(419, 23)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Predmeti"
        '
        'VoIPCaseControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LastCallPanel)
        Me.Name = "VoIPCaseControl"
        Me.Size = New System.Drawing.Size(429, 387)
        Me.LastCallPanel.ResumeLayout(False)
        CType(Me.PersonList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LastCallPanel As Panel
    Friend WithEvents PersonAddress As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents PersonName As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PersonList As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents pb_person_choose As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PCC As PersonCaseControl
    Friend WithEvents PersonCity As ChooserControl
    Friend WithEvents pb_phone_add As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_person_view As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PersonPhone As ObdaBex.Workspace.ElreVexLabelControl
End Class
