<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMediaSMS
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.Title = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.PhoneList = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.lbl = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_send = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_check_all = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_data_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.SMSMessageText = New DevExpress.XtraEditors.MemoEdit()
        Me.lblSMSLength = New DevExpress.XtraEditors.LabelControl()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.lblSelected = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Template = New ObdaBex.Workspace.ElreVexLookUpEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.PhoneList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSMessageText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Template.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Title
        '
        Me.Title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Title.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Title.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.Title.LineColor = System.Drawing.Color.LightGray
        Me.Title.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.Title.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.Title.LineVisible = True
        Me.Title.Location = New System.Drawing.Point(12, 12)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(671, 28)
        Me.Title.TabIndex = 327
        Me.Title.Text = "Osoba"
        '
        'PhoneList
        '
        Me.PhoneList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PhoneList.CheckOnClick = True
        Me.PhoneList.DisplayMember = "name"
        Me.PhoneList.Location = New System.Drawing.Point(94, 46)
        Me.PhoneList.Name = "PhoneList"
        Me.PhoneList.Size = New System.Drawing.Size(554, 136)
        Me.PhoneList.TabIndex = 1
        Me.PhoneList.ValueMember = "id"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(12, 46)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(76, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 324
        Me.ElreVexSpaceLabel1.Text = "Primatelj"
        '
        'lbl
        '
        Me.lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl.FillEmptySpace = True
        Me.lbl.Location = New System.Drawing.Point(12, 260)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(76, 13)
        Me.lbl.TabIndex = 325
        Me.lbl.Text = "Poruka"
        '
        'pb_send
        '
        Me.pb_send.AllowFocus = False
        Me.pb_send.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_send.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_send.Image = My.Resources.Resources.ios_sms_16
        Me.pb_send.Location = New System.Drawing.Point(527, 407)
        Me.pb_send.Name = "pb_send"
        Me.pb_send.Size = New System.Drawing.Size(75, 23)
        Me.pb_send.TabIndex = 100
        Me.pb_send.Text = "Pošalji"
        '
        'pb_check_all
        '
        Me.pb_check_all.AllowFocus = False
        Me.pb_check_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_check_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_check_all.Image = My.Resources.Resources.check_16
        Me.pb_check_all.Location = New System.Drawing.Point(658, 154)
        Me.pb_check_all.Name = "pb_check_all"
        Me.pb_check_all.Size = New System.Drawing.Size(25, 28)
        Me.pb_check_all.TabIndex = 328
        Me.pb_check_all.ToolTip = "Odaberi sve telefone"
        '
        'pb_data_add
        '
        Me.pb_data_add.AllowFocus = False
        Me.pb_data_add.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_data_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_data_add.Image = My.Resources.Resources.add_16
        Me.pb_data_add.Location = New System.Drawing.Point(658, 46)
        Me.pb_data_add.Name = "pb_data_add"
        Me.pb_data_add.Size = New System.Drawing.Size(25, 102)
        ToolTipTitleItem1.Text = "Dodaj podatak o kontaktu"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Klikom na ovu opciju dodajete novi e-mail."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.pb_data_add.SuperTip = SuperToolTip1
        Me.pb_data_add.TabIndex = 329
        '
        'SMSMessageText
        '
        Me.SMSMessageText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SMSMessageText.Location = New System.Drawing.Point(94, 259)
        Me.SMSMessageText.Name = "SMSMessageText"
        Me.SMSMessageText.Size = New System.Drawing.Size(554, 121)
        Me.SMSMessageText.TabIndex = 0
        '
        'lblSMSLength
        '
        Me.lblSMSLength.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSMSLength.Location = New System.Drawing.Point(94, 385)
        Me.lblSMSLength.Name = "lblSMSLength"
        Me.lblSMSLength.Size = New System.Drawing.Size(6, 13)
        Me.lblSMSLength.TabIndex = 331
        Me.lblSMSLength.Text = "0"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(608, 407)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
        Me.pb_izlaz.Text = "Izlaz"
        '
        'lblSelected
        '
        Me.lblSelected.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelected.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSelected.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSelected.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSelected.AutoEllipsis = True
        Me.lblSelected.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSelected.Location = New System.Drawing.Point(94, 188)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(554, 39)
        Me.lblSelected.TabIndex = 333
        Me.lblSelected.Text = "---"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(12, 188)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(76, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 332
        Me.ElreVexSpaceLabel2.Text = "Odabrani"
        '
        'Template
        '
        Me.Template.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Template.EnterMoveNextControl = True
        Me.Template.Location = New System.Drawing.Point(94, 232)
        Me.Template.Name = "Template"
        Me.Template.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Template.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Naziv")})
        Me.Template.Properties.DisplayMember = "name"
        Me.Template.Properties.NullText = " "
        Me.Template.Properties.ShowFooter = False
        Me.Template.Properties.ShowHeader = False
        Me.Template.Properties.ValueMember = "id"
        Me.Template.Size = New System.Drawing.Size(554, 20)
        Me.Template.TabIndex = 341
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(12, 235)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(76, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 342
        Me.ElreVexSpaceLabel3.Text = "Predložak"
        '
        'frmMediaSMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(695, 442)
        Me.Controls.Add(Me.Template)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.lblSelected)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.lblSMSLength)
        Me.Controls.Add(Me.SMSMessageText)
        Me.Controls.Add(Me.pb_check_all)
        Me.Controls.Add(Me.pb_data_add)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.PhoneList)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.lbl)
        Me.Controls.Add(Me.pb_send)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMediaSMS"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SMS"
        CType(Me.PhoneList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSMessageText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Template.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Title As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents PhoneList As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lbl As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_send As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_check_all As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_data_add As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents SMSMessageText As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblSMSLength As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents lblSelected As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Template As ObdaBex.Workspace.ElreVexLookUpEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
End Class
