<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGroupAppFunction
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
		Me.T1 = New DevExpress.XtraTreeList.TreeList()
		Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
		Me.lblGroupName = New DevExpress.XtraEditors.LabelControl()
		Me.pb_colapse_all = New DevExpress.XtraEditors.SimpleButton()
		Me.pb_expand_all = New DevExpress.XtraEditors.SimpleButton()
		Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
		Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
		Me.pb_check_all = New DevExpress.XtraEditors.SimpleButton()
		Me.pb_check_none = New DevExpress.XtraEditors.SimpleButton()
		CType(Me.T1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'T1
		'
		Me.T1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.T1.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn1})
		Me.T1.KeyFieldName = "id"
		Me.T1.Location = New System.Drawing.Point(12, 51)
		Me.T1.Name = "T1"
		Me.T1.OptionsBehavior.Editable = False
		Me.T1.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[True]
		Me.T1.OptionsClipboard.CopyNodeHierarchy = DevExpress.Utils.DefaultBoolean.[True]
		Me.T1.OptionsFilter.AllowColumnMRUFilterList = False
		Me.T1.OptionsFilter.AllowFilterEditor = False
		Me.T1.OptionsSelection.EnableAppearanceFocusedCell = False
		Me.T1.OptionsSelection.SelectNodesOnRightClick = True
		Me.T1.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.CellFocus
		Me.T1.OptionsView.ShowCheckBoxes = True
		Me.T1.OptionsView.ShowHorzLines = False
		Me.T1.OptionsView.ShowIndicator = False
		Me.T1.ParentFieldName = "parent_id"
		Me.T1.Size = New System.Drawing.Size(497, 502)
		Me.T1.TabIndex = 6
		'
		'TreeListColumn1
		'
		Me.TreeListColumn1.Caption = "Funkcija"
		Me.TreeListColumn1.FieldName = "name"
		Me.TreeListColumn1.MinWidth = 32
		Me.TreeListColumn1.Name = "TreeListColumn1"
		Me.TreeListColumn1.OptionsColumn.AllowEdit = False
		Me.TreeListColumn1.OptionsColumn.AllowMove = False
		Me.TreeListColumn1.OptionsColumn.ReadOnly = True
		Me.TreeListColumn1.OptionsColumn.ShowInCustomizationForm = False
		Me.TreeListColumn1.OptionsColumn.ShowInExpressionEditor = False
		Me.TreeListColumn1.Visible = True
		Me.TreeListColumn1.VisibleIndex = 0
		'
		'lblGroupName
		'
		Me.lblGroupName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblGroupName.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblGroupName.AutoEllipsis = True
		Me.lblGroupName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
		Me.lblGroupName.Location = New System.Drawing.Point(12, 12)
		Me.lblGroupName.Name = "lblGroupName"
		Me.lblGroupName.Size = New System.Drawing.Size(504, 23)
		Me.lblGroupName.TabIndex = 7
		Me.lblGroupName.Text = "----------------"
		'
		'pb_colapse_all
		'
		Me.pb_colapse_all.AllowFocus = False
		Me.pb_colapse_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.pb_colapse_all.Cursor = System.Windows.Forms.Cursors.Hand
		Me.pb_colapse_all.Location = New System.Drawing.Point(90, 560)
		Me.pb_colapse_all.Name = "pb_colapse_all"
		Me.pb_colapse_all.Size = New System.Drawing.Size(72, 23)
		Me.pb_colapse_all.TabIndex = 102
		Me.pb_colapse_all.Text = "Skupi sve"
		'
		'pb_expand_all
		'
		Me.pb_expand_all.AllowFocus = False
		Me.pb_expand_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.pb_expand_all.Cursor = System.Windows.Forms.Cursors.Hand
		Me.pb_expand_all.Location = New System.Drawing.Point(12, 560)
		Me.pb_expand_all.Name = "pb_expand_all"
		Me.pb_expand_all.Size = New System.Drawing.Size(72, 23)
		Me.pb_expand_all.TabIndex = 103
		Me.pb_expand_all.Text = "Raširi sve"
		'
		'pb_izlaz
		'
		Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
		Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.pb_izlaz.Image = Global.Centry.My.Resources.Resources.exit_16
		Me.pb_izlaz.Location = New System.Drawing.Point(434, 560)
		Me.pb_izlaz.Name = "pb_izlaz"
		Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
		Me.pb_izlaz.TabIndex = 105
		Me.pb_izlaz.Text = "Izlaz"
		'
		'pb_spremi
		'
		Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
		Me.pb_spremi.Image = Global.Centry.My.Resources.Resources.save_16
		Me.pb_spremi.Location = New System.Drawing.Point(353, 560)
		Me.pb_spremi.Name = "pb_spremi"
		Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
		Me.pb_spremi.TabIndex = 104
		Me.pb_spremi.Text = "Spremi"
		'
		'pb_check_all
		'
		Me.pb_check_all.AllowFocus = False
		Me.pb_check_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.pb_check_all.Cursor = System.Windows.Forms.Cursors.Hand
		Me.pb_check_all.Location = New System.Drawing.Point(195, 560)
		Me.pb_check_all.Name = "pb_check_all"
		Me.pb_check_all.Size = New System.Drawing.Size(26, 23)
		Me.pb_check_all.TabIndex = 103
		Me.pb_check_all.Text = "+"
		Me.pb_check_all.ToolTip = "Označi sve funkcije"
		'
		'pb_check_none
		'
		Me.pb_check_none.AllowFocus = False
		Me.pb_check_none.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.pb_check_none.Cursor = System.Windows.Forms.Cursors.Hand
		Me.pb_check_none.Location = New System.Drawing.Point(224, 560)
		Me.pb_check_none.Name = "pb_check_none"
		Me.pb_check_none.Size = New System.Drawing.Size(26, 23)
		Me.pb_check_none.TabIndex = 102
		Me.pb_check_none.Text = "-"
		Me.pb_check_none.ToolTip = "Makni oznake sa svih funkcija"
		'
		'frmGroupAppFunction
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.pb_izlaz
		Me.ClientSize = New System.Drawing.Size(528, 594)
		Me.Controls.Add(Me.pb_check_none)
		Me.Controls.Add(Me.pb_colapse_all)
		Me.Controls.Add(Me.pb_check_all)
		Me.Controls.Add(Me.pb_expand_all)
		Me.Controls.Add(Me.pb_izlaz)
		Me.Controls.Add(Me.pb_spremi)
		Me.Controls.Add(Me.lblGroupName)
		Me.Controls.Add(Me.T1)
		Me.KeyPreview = True
		Me.MinimizeBox = False
		Me.Name = "frmGroupAppFunction"
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Aplikativne funkcije grupe"
		CType(Me.T1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents T1 As DevExpress.XtraTreeList.TreeList
	Friend WithEvents TreeListColumn1 As DevExpress.XtraTreeList.Columns.TreeListColumn
	Friend WithEvents lblGroupName As DevExpress.XtraEditors.LabelControl
	Friend WithEvents pb_colapse_all As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents pb_expand_all As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
	Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
	Friend WithEvents pb_check_all As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents pb_check_none As DevExpress.XtraEditors.SimpleButton
End Class
