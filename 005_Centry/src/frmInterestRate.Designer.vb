<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInterestRate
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
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ItemDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.Rate = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexLabelControl5 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexGroupControl2 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.Mark = New DevExpress.XtraEditors.RadioGroup()
        Me.ElreVexGroupControl3 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.InterestType = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.ItemDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl2.SuspendLayout()
        CType(Me.Mark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl3.SuspendLayout()
        CType(Me.InterestType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(424, 207)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
        Me.pb_izlaz.Text = "Izlaz"
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(343, 207)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Spremi"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.Interest_48
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 293
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGroupControl1.Controls.Add(Me.ItemDate)
        Me.ElreVexGroupControl1.Controls.Add(Me.Rate)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexLabelControl5)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(67, 12)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(432, 83)
        Me.ElreVexGroupControl1.TabIndex = 0
        Me.ElreVexGroupControl1.Text = "Datum i stopa"
        '
        'ItemDate
        '
        Me.ItemDate.EditValue = Nothing
        Me.ItemDate.EnterMoveNextControl = True
        Me.ItemDate.Location = New System.Drawing.Point(97, 29)
        Me.ItemDate.Name = "ItemDate"
        Me.ItemDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ItemDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ItemDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.ItemDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ItemDate.Size = New System.Drawing.Size(100, 20)
        Me.ItemDate.TabIndex = 1
        '
        'Rate
        '
        Me.Rate.EnterMoveNextControl = True
        Me.Rate.Location = New System.Drawing.Point(97, 54)
        Me.Rate.Name = "Rate"
        Me.Rate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Rate.Properties.Appearance.Options.UseFont = True
        Me.Rate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rate.Properties.DisplayFormat.FormatString = "n4"
        Me.Rate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Rate.Properties.EditFormat.FormatString = "n4"
        Me.Rate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Rate.Properties.Mask.EditMask = "n4"
        Me.Rate.Size = New System.Drawing.Size(100, 20)
        Me.Rate.TabIndex = 2
        '
        'ElreVexLabelControl5
        '
        Me.ElreVexLabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexLabelControl5.Location = New System.Drawing.Point(203, 57)
        Me.ElreVexLabelControl5.Name = "ElreVexLabelControl5"
        Me.ElreVexLabelControl5.Size = New System.Drawing.Size(11, 13)
        Me.ElreVexLabelControl5.TabIndex = 291
        Me.ElreVexLabelControl5.Text = "%"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(14, 32)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(77, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 288
        Me.ElreVexSpaceLabel1.Text = "Datum"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(14, 57)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(77, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 287
        Me.ElreVexSpaceLabel2.Text = "Stopa"
        '
        'ElreVexGroupControl2
        '
        Me.ElreVexGroupControl2.Controls.Add(Me.Mark)
        Me.ElreVexGroupControl2.Location = New System.Drawing.Point(67, 101)
        Me.ElreVexGroupControl2.Name = "ElreVexGroupControl2"
        Me.ElreVexGroupControl2.Size = New System.Drawing.Size(146, 96)
        Me.ElreVexGroupControl2.TabIndex = 10
        Me.ElreVexGroupControl2.Text = "Oznaka"
        '
        'Mark
        '
        Me.Mark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Mark.EditValue = "G"
        Me.Mark.Location = New System.Drawing.Point(5, 23)
        Me.Mark.Name = "Mark"
        Me.Mark.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Mark.Properties.Appearance.Options.UseBackColor = True
        Me.Mark.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Mark.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "Dnevna"), New DevExpress.XtraEditors.Controls.RadioGroupItem("M", "Mjesečna"), New DevExpress.XtraEditors.Controls.RadioGroupItem("G", "Godišnja")})
        Me.Mark.Size = New System.Drawing.Size(136, 68)
        Me.Mark.TabIndex = 11
        '
        'ElreVexGroupControl3
        '
        Me.ElreVexGroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGroupControl3.Controls.Add(Me.InterestType)
        Me.ElreVexGroupControl3.Location = New System.Drawing.Point(219, 101)
        Me.ElreVexGroupControl3.Name = "ElreVexGroupControl3"
        Me.ElreVexGroupControl3.Size = New System.Drawing.Size(280, 96)
        Me.ElreVexGroupControl3.TabIndex = 20
        Me.ElreVexGroupControl3.Text = "Tip"
        '
        'InterestType
        '
        Me.InterestType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InterestType.EditValue = "J"
        Me.InterestType.Location = New System.Drawing.Point(5, 23)
        Me.InterestType.Name = "InterestType"
        Me.InterestType.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.InterestType.Properties.Appearance.Options.UseBackColor = True
        Me.InterestType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.InterestType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("J", "Jednostavni kamatni račun"), New DevExpress.XtraEditors.Controls.RadioGroupItem("K", "Komformna metoda"), New DevExpress.XtraEditors.Controls.RadioGroupItem("P", "Prosti obračun")})
        Me.InterestType.Size = New System.Drawing.Size(270, 68)
        Me.InterestType.TabIndex = 21
        '
        'frmInterestRate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(511, 242)
        Me.ControlBox = False
        Me.Controls.Add(Me.ElreVexGroupControl3)
        Me.Controls.Add(Me.ElreVexGroupControl2)
        Me.Controls.Add(Me.ElreVexGroupControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInterestRate"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kamata"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        Me.ElreVexGroupControl1.PerformLayout()
        CType(Me.ItemDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl2.ResumeLayout(False)
        CType(Me.Mark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl3.ResumeLayout(False)
        CType(Me.InterestType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexGroupControl2 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexGroupControl3 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Mark As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents InterestType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Rate As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexLabelControl5 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ItemDate As ObdaBex.Workspace.ElreVexDateEdit
End Class
