<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ElreVexChooserControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.PopUpEdit = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.PopUpContainer = New DevExpress.XtraEditors.PopupContainerControl()
        Me.DataPanel = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SplitPanel = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.FilterPanel = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.BF = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.ActionSplitter = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.ActionPanel = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.chkActive = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.pb_new = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_refresh = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.TypeAndSearchLabel = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.FooterPanel = New ObdaBex.Workspace.ElreVexPanelControl()
        CType(Me.PopUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopUpContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopUpContainer.SuspendLayout()
        CType(Me.DataPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilterPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterPanel.SuspendLayout()
        CType(Me.ActionSplitter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActionPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ActionPanel.SuspendLayout()
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FooterPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FooterPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PopUpEdit
        '
        Me.PopUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PopUpEdit.EnterMoveNextControl = True
        Me.PopUpEdit.Location = New System.Drawing.Point(0, 0)
        Me.PopUpEdit.Name = "PopUpEdit"
        Me.PopUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", "DROPDOWN", Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", "NEW", Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", "DELETE", Nothing, True)})
        Me.PopUpEdit.Properties.PopupControl = Me.PopUpContainer
        Me.PopUpEdit.Properties.ShowPopupCloseButton = False
        Me.PopUpEdit.Size = New System.Drawing.Size(354, 20)
        Me.PopUpEdit.TabIndex = 0
        '
        'PopUpContainer
        '
        Me.PopUpContainer.Controls.Add(Me.DataPanel)
        Me.PopUpContainer.Controls.Add(Me.SplitPanel)
        Me.PopUpContainer.Controls.Add(Me.FilterPanel)
        Me.PopUpContainer.Controls.Add(Me.ActionSplitter)
        Me.PopUpContainer.Controls.Add(Me.ActionPanel)
        Me.PopUpContainer.Location = New System.Drawing.Point(3, 48)
        Me.PopUpContainer.Name = "PopUpContainer"
        Me.PopUpContainer.Size = New System.Drawing.Size(338, 277)
        Me.PopUpContainer.TabIndex = 1
        '
        'DataPanel
        '
        Me.DataPanel.Controls.Add(Me.Grid)
        Me.DataPanel.Controls.Add(Me.FooterPanel)
        Me.DataPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataPanel.Location = New System.Drawing.Point(0, 129)
        Me.DataPanel.Name = "DataPanel"
        Me.DataPanel.ShowCaption = False
        Me.DataPanel.Size = New System.Drawing.Size(338, 148)
        Me.DataPanel.TabIndex = 2
        Me.DataPanel.Text = "Podaci"
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(2, 2)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(334, 122)
        Me.Grid.TabIndex = 0
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsBehavior.Editable = False
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowGroupPanel = False
        Me.View.OptionsView.ShowIndicator = False
        '
        'SplitPanel
        '
        Me.SplitPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SplitPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitPanel.Location = New System.Drawing.Point(0, 126)
        Me.SplitPanel.Name = "SplitPanel"
        Me.SplitPanel.Size = New System.Drawing.Size(338, 3)
        Me.SplitPanel.TabIndex = 3
        '
        'FilterPanel
        '
        Me.FilterPanel.AutoSize = True
        Me.FilterPanel.Controls.Add(Me.BF)
        Me.FilterPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterPanel.Location = New System.Drawing.Point(0, 32)
        Me.FilterPanel.Name = "FilterPanel"
        Me.FilterPanel.Size = New System.Drawing.Size(338, 94)
        Me.FilterPanel.TabIndex = 5
        Me.FilterPanel.Text = "Filter"
        '
        'BF
        '
        Me.BF.ElreVexDatabaseLayer = Nothing
        Me.BF.ElreVexFilterColumns = ObdaBex.Workspace.Enumerators.ElreVexFilterPanelColumnsType.One
        Me.BF.ElreVexSearchPanelBorderVisible = False
        Me.BF.Dock = System.Windows.Forms.DockStyle.Top
        Me.BF.Location = New System.Drawing.Point(2, 21)
        Me.BF.Name = "BF"
        Me.BF.Size = New System.Drawing.Size(334, 71)
        Me.BF.TabIndex = 4
        '
        'ActionSplitter
        '
        Me.ActionSplitter.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ActionSplitter.Dock = System.Windows.Forms.DockStyle.Top
        Me.ActionSplitter.Location = New System.Drawing.Point(0, 29)
        Me.ActionSplitter.Name = "ActionSplitter"
        Me.ActionSplitter.Size = New System.Drawing.Size(338, 3)
        Me.ActionSplitter.TabIndex = 6
        '
        'ActionPanel
        '
        Me.ActionPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ActionPanel.Controls.Add(Me.pb_new)
        Me.ActionPanel.Controls.Add(Me.pb_refresh)
        Me.ActionPanel.Controls.Add(Me.TypeAndSearchLabel)
        Me.ActionPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ActionPanel.Location = New System.Drawing.Point(0, 0)
        Me.ActionPanel.Name = "ActionPanel"
        Me.ActionPanel.Size = New System.Drawing.Size(338, 29)
        Me.ActionPanel.TabIndex = 8
        '
        'chkActive
        '
        Me.chkActive.EditValue = True
        Me.chkActive.Location = New System.Drawing.Point(3, 2)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Properties.AllowGrayed = True
        Me.chkActive.Properties.Caption = "Aktivni"
        Me.chkActive.Size = New System.Drawing.Size(87, 19)
        Me.chkActive.TabIndex = 9
        Me.chkActive.Visible = False
        '
        'pb_new
        '
        Me.pb_new.AllowFocus = False
        Me.pb_new.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_new.Image = My.Resources.Resources.add_16
        Me.pb_new.Location = New System.Drawing.Point(95, 2)
        Me.pb_new.Name = "pb_new"
        Me.pb_new.Size = New System.Drawing.Size(71, 23)
        Me.pb_new.TabIndex = 7
        Me.pb_new.Text = "Dodaj"
        Me.pb_new.Visible = False
        '
        'pb_refresh
        '
        Me.pb_refresh.AllowFocus = False
        Me.pb_refresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_refresh.Image = My.Resources.Resources.refresh_16
        Me.pb_refresh.Location = New System.Drawing.Point(2, 2)
        Me.pb_refresh.Name = "pb_refresh"
        Me.pb_refresh.Size = New System.Drawing.Size(90, 23)
        Me.pb_refresh.TabIndex = 7
        Me.pb_refresh.Text = "Osvježi listu"
        '
        'TypeAndSearchLabel
        '
        Me.TypeAndSearchLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TypeAndSearchLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TypeAndSearchLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.TypeAndSearchLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.TypeAndSearchLabel.Location = New System.Drawing.Point(183, 0)
        Me.TypeAndSearchLabel.Name = "TypeAndSearchLabel"
        Me.TypeAndSearchLabel.Size = New System.Drawing.Size(155, 29)
        Me.TypeAndSearchLabel.TabIndex = 8
        Me.TypeAndSearchLabel.Visible = False
        '
        'FooterPanel
        '
        Me.FooterPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FooterPanel.Controls.Add(Me.chkActive)
        Me.FooterPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FooterPanel.Location = New System.Drawing.Point(2, 124)
        Me.FooterPanel.Name = "FooterPanel"
        Me.FooterPanel.Size = New System.Drawing.Size(334, 22)
        Me.FooterPanel.TabIndex = 1
        '
        'ElreVexChooserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PopUpContainer)
        Me.Controls.Add(Me.PopUpEdit)
        Me.Name = "ElreVexChooserControl"
        Me.Size = New System.Drawing.Size(354, 337)
        CType(Me.PopUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopUpContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpContainer.ResumeLayout(False)
        Me.PopUpContainer.PerformLayout()
        CType(Me.DataPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilterPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterPanel.ResumeLayout(False)
        CType(Me.ActionSplitter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActionPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ActionPanel.ResumeLayout(False)
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FooterPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FooterPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PopUpEdit As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents PopUpContainer As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents DataPanel As Workspace.ElreVexGroupControl
    Friend WithEvents SplitPanel As Workspace.ElreVexPanelControl
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BF As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents FilterPanel As Workspace.ElreVexGroupControl
    Friend WithEvents ActionSplitter As Workspace.ElreVexPanelControl
    Friend WithEvents pb_refresh As Workspace.ElreVexSimpleButton
    Friend WithEvents ActionPanel As Workspace.ElreVexPanelControl
    Friend WithEvents pb_new As Workspace.ElreVexSimpleButton
    Friend WithEvents TypeAndSearchLabel As Workspace.ElreVexLabelControl
    Friend WithEvents chkActive As Workspace.ElreVexCheckEdit
    Friend WithEvents FooterPanel As Workspace.ElreVexPanelControl

End Class
