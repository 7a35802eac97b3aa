<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WorkflowItemTriggerControl
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è prevista da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LinkedItem = New DevExpress.XtraEditors.LookUpEdit()
        Me.pb_LinkedItemClear = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ItemActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.ItemDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ItemName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.LinkedItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Far
        Me.LabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(7, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(328, 18)
        Me.LabelControl1.TabIndex = 325
        Me.LabelControl1.Text = "Okidač"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.Far
        Me.LabelControl2.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelControl2.LineVisible = True
        Me.LabelControl2.Location = New System.Drawing.Point(7, 139)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(328, 18)
        Me.LabelControl2.TabIndex = 325
        Me.LabelControl2.Text = "Veza na stavku"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.LineLocation = DevExpress.XtraEditors.LineLocation.Far
        Me.LabelControl3.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelControl3.LineVisible = True
        Me.LabelControl3.Location = New System.Drawing.Point(7, 194)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(328, 18)
        Me.LabelControl3.TabIndex = 325
        Me.LabelControl3.Text = "Uvjeti"
        '
        'LinkedItem
        '
        Me.LinkedItem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkedItem.Enabled = False
        Me.LinkedItem.Location = New System.Drawing.Point(7, 163)
        Me.LinkedItem.Name = "LinkedItem"
        Me.LinkedItem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LinkedItem.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.LinkedItem.Properties.DisplayMember = "Name"
        Me.LinkedItem.Properties.DropDownRows = 10
        Me.LinkedItem.Properties.NullText = " "
        Me.LinkedItem.Properties.ShowFooter = False
        Me.LinkedItem.Properties.ShowHeader = False
        Me.LinkedItem.Properties.ValueMember = "Guid"
        Me.LinkedItem.Size = New System.Drawing.Size(290, 20)
        Me.LinkedItem.TabIndex = 326
        '
        'pb_LinkedItemClear
        '
        Me.pb_LinkedItemClear.AllowFocus = False
        Me.pb_LinkedItemClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_LinkedItemClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_LinkedItemClear.Location = New System.Drawing.Point(303, 163)
        Me.pb_LinkedItemClear.Name = "pb_LinkedItemClear"
        Me.pb_LinkedItemClear.Size = New System.Drawing.Size(32, 20)
        Me.pb_LinkedItemClear.TabIndex = 327
        Me.pb_LinkedItemClear.Text = "X"
        '
        'ItemActive
        '
        Me.ItemActive.EnterMoveNextControl = True
        Me.ItemActive.Location = New System.Drawing.Point(79, 114)
        Me.ItemActive.Name = "ItemActive"
        Me.ItemActive.Properties.Caption = "Okidač je aktivan"
        Me.ItemActive.Size = New System.Drawing.Size(158, 19)
        Me.ItemActive.TabIndex = 314
        '
        'ItemDescription
        '
        Me.ItemDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ItemDescription.Location = New System.Drawing.Point(81, 53)
        Me.ItemDescription.Name = "ItemDescription"
        Me.ItemDescription.Properties.MaxLength = 4000
        Me.ItemDescription.Size = New System.Drawing.Size(254, 55)
        Me.ItemDescription.TabIndex = 313
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(7, 56)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(68, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 316
        Me.ElreVexSpaceLabel1.Text = "Opis"
        '
        'ItemName
        '
        Me.ItemName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ItemName.EnterMoveNextControl = True
        Me.ItemName.Location = New System.Drawing.Point(81, 27)
        Me.ItemName.Name = "ItemName"
        Me.ItemName.Properties.MaxLength = 1000
        Me.ItemName.Size = New System.Drawing.Size(254, 20)
        Me.ItemName.TabIndex = 312
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(7, 30)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(68, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 315
        Me.ElreVexSpaceLabel3.Text = "Naziv"
        '
        'WorkflowItemTriggerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pb_LinkedItemClear)
        Me.Controls.Add(Me.LinkedItem)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ItemActive)
        Me.Controls.Add(Me.ItemDescription)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ItemName)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Name = "WorkflowItemTriggerControl"
        Me.Size = New System.Drawing.Size(347, 333)
        CType(Me.LinkedItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ItemActive As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents ItemDescription As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ItemName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LinkedItem As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents pb_LinkedItemClear As ObdaBex.Workspace.ElreVexSimpleButton

End Class
