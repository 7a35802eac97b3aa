<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WorkflowItemControl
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
        Me.components = New System.ComponentModel.Container()
        Me.MainPanel = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.ContentPanel = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.TriggersPanel = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.lblDescription = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.pb_definition = New ObdaBex.Workspace.ElreVexDropDownButton()
        Me.MainMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.MenuItemSettings = New DevExpress.XtraBars.BarButtonItem()
        Me.MenuItemStatistics = New DevExpress.XtraBars.BarButtonItem()
        Me.MenuItemDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.ContentPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanel.SuspendLayout()
        CType(Me.TriggersPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.ContentPanel)
        Me.MainPanel.Controls.Add(Me.pb_definition)
        Me.MainPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.MainPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MainPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(466, 307)
        Me.MainPanel.TabIndex = 2
        Me.MainPanel.Text = "Caption"
        '
        'ContentPanel
        '
        Me.ContentPanel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ContentPanel.Appearance.Options.UseBackColor = True
        Me.ContentPanel.Controls.Add(Me.TriggersPanel)
        Me.ContentPanel.Controls.Add(Me.lblDescription)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(2, 21)
        Me.ContentPanel.LookAndFeel.SkinName = "Seven"
        Me.ContentPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(462, 284)
        Me.ContentPanel.TabIndex = 0
        '
        'TriggersPanel
        '
        Me.TriggersPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TriggersPanel.Appearance.Options.UseBackColor = True
        Me.TriggersPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TriggersPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TriggersPanel.Location = New System.Drawing.Point(2, 260)
        Me.TriggersPanel.Name = "TriggersPanel"
        Me.TriggersPanel.Size = New System.Drawing.Size(458, 22)
        Me.TriggersPanel.TabIndex = 1
        '
        'lblDescription
        '
        Me.lblDescription.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDescription.Location = New System.Drawing.Point(2, 2)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(458, 13)
        Me.lblDescription.TabIndex = 0
        Me.lblDescription.Text = "..."
        '
        'pb_definition
        '
        Me.pb_definition.AllowFocus = False
        Me.pb_definition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_definition.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_definition.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.pb_definition.DropDownControl = Me.MainMenu
        Me.pb_definition.Location = New System.Drawing.Point(440, 0)
        Me.pb_definition.Name = "pb_definition"
        Me.pb_definition.Size = New System.Drawing.Size(23, 20)
        Me.pb_definition.TabIndex = 2
        '
        'MainMenu
        '
        Me.MainMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MenuItemSettings), New DevExpress.XtraBars.LinkPersistInfo(Me.MenuItemStatistics), New DevExpress.XtraBars.LinkPersistInfo(Me.MenuItemDelete)})
        Me.MainMenu.Manager = Me.BM
        Me.MainMenu.Name = "MainMenu"
        '
        'MenuItemSettings
        '
        Me.MenuItemSettings.Caption = "Postavke..."
        Me.MenuItemSettings.Glyph = My.Resources.Resources.workflow_16
        Me.MenuItemSettings.Id = 0
        Me.MenuItemSettings.Name = "MenuItemSettings"
        '
        'MenuItemStatistics
        '
        Me.MenuItemStatistics.Caption = "Statistika"
        Me.MenuItemStatistics.Glyph = My.Resources.Resources.star_yellow_16
        Me.MenuItemStatistics.Id = 1
        Me.MenuItemStatistics.Name = "MenuItemStatistics"
        '
        'MenuItemDelete
        '
        Me.MenuItemDelete.Caption = "Obriši"
        Me.MenuItemDelete.Glyph = My.Resources.Resources.document_delete_16
        Me.MenuItemDelete.Id = 2
        Me.MenuItemDelete.Name = "MenuItemDelete"
        '
        'BM
        '
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.MenuItemSettings, Me.MenuItemStatistics, Me.MenuItemDelete})
        Me.BM.MaxItemId = 3
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(466, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 307)
        Me.barDockControlBottom.Size = New System.Drawing.Size(466, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 307)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(466, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 307)
        '
        'WorkflowItemControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "WorkflowItemControl"
        Me.Size = New System.Drawing.Size(466, 307)
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.ContentPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanel.ResumeLayout(False)
        CType(Me.TriggersPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents ContentPanel As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents lblDescription As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents pb_definition As ObdaBex.Workspace.ElreVexDropDownButton
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents TriggersPanel As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents MainMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents MenuItemSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MenuItemStatistics As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MenuItemDelete As DevExpress.XtraBars.BarButtonItem

End Class
