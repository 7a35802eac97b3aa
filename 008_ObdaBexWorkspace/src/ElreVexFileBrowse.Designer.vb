<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ElreVexFileBrowse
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
        Me.FolderTreeList = New ObdaBex.Workspace.ElreVexTreeList()
        Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.lblFolder = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.FileGrid = New ObdaBex.Workspace.ElreVexGridControl()
        Me.FileView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblFiles = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblRootFolderCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.lblFileName = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.FileName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_exit = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.FolderTreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FolderTreeList
        '
        Me.FolderTreeList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FolderTreeList.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn1})
        Me.FolderTreeList.KeyFieldName = "id"
        Me.FolderTreeList.Location = New System.Drawing.Point(12, 31)
        Me.FolderTreeList.Name = "FolderTreeList"
        Me.FolderTreeList.OptionsFilter.AllowColumnMRUFilterList = False
        Me.FolderTreeList.OptionsFilter.AllowFilterEditor = False
        Me.FolderTreeList.OptionsFilter.AllowMRUFilterList = False
        Me.FolderTreeList.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.FolderTreeList.OptionsSelection.UseIndicatorForSelection = True
        Me.FolderTreeList.OptionsView.ShowFilterPanelMode = DevExpress.XtraTreeList.ShowFilterPanelMode.Never
        Me.FolderTreeList.OptionsView.ShowHorzLines = False
        Me.FolderTreeList.OptionsView.ShowIndicator = False
        Me.FolderTreeList.OptionsView.ShowVertLines = False
        Me.FolderTreeList.ParentFieldName = "parent_id"
        Me.FolderTreeList.Size = New System.Drawing.Size(278, 320)
        Me.FolderTreeList.TabIndex = 0
        '
        'TreeListColumn1
        '
        Me.TreeListColumn1.Caption = "Folder"
        Me.TreeListColumn1.FieldName = "name"
        Me.TreeListColumn1.Name = "TreeListColumn1"
        Me.TreeListColumn1.OptionsColumn.AllowEdit = False
        Me.TreeListColumn1.OptionsColumn.AllowMove = False
        Me.TreeListColumn1.OptionsColumn.ReadOnly = True
        Me.TreeListColumn1.OptionsColumn.ShowInCustomizationForm = False
        Me.TreeListColumn1.Visible = True
        Me.TreeListColumn1.VisibleIndex = 0
        '
        'lblFolder
        '
        Me.lblFolder.Location = New System.Drawing.Point(12, 12)
        Me.lblFolder.Name = "lblFolder"
        Me.lblFolder.Size = New System.Drawing.Size(35, 13)
        Me.lblFolder.TabIndex = 1
        Me.lblFolder.Text = "Folders"
        '
        'FileGrid
        '
        Me.FileGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FileGrid.Location = New System.Drawing.Point(296, 31)
        Me.FileGrid.MainView = Me.FileView
        Me.FileGrid.Name = "FileGrid"
        Me.FileGrid.Size = New System.Drawing.Size(352, 275)
        Me.FileGrid.TabIndex = 4
        Me.FileGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.FileView})
        '
        'FileView
        '
        Me.FileView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.FileView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.FileView.GridControl = Me.FileGrid
        Me.FileView.Name = "FileView"
        Me.FileView.OptionsBehavior.Editable = False
        Me.FileView.OptionsCustomization.AllowFilter = False
        Me.FileView.OptionsCustomization.AllowQuickHideColumns = False
        Me.FileView.OptionsMenu.EnableColumnMenu = False
        Me.FileView.OptionsMenu.EnableFooterMenu = False
        Me.FileView.OptionsMenu.EnableGroupPanelMenu = False
        Me.FileView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.FileView.OptionsView.ShowGroupPanel = False
        Me.FileView.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Name"
        Me.GridColumn1.FieldName = "name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 175
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn2.Caption = "Size"
        Me.GridColumn2.FieldName = "size"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 110
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Created"
        Me.GridColumn3.FieldName = "created"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 113
        '
        'lblFiles
        '
        Me.lblFiles.Location = New System.Drawing.Point(296, 12)
        Me.lblFiles.Name = "lblFiles"
        Me.lblFiles.Size = New System.Drawing.Size(21, 13)
        Me.lblFiles.TabIndex = 1
        Me.lblFiles.Text = "Files"
        '
        'lblRootFolderCaption
        '
        Me.lblRootFolderCaption.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRootFolderCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRootFolderCaption.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblRootFolderCaption.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblRootFolderCaption.Location = New System.Drawing.Point(12, 208)
        Me.lblRootFolderCaption.Name = "lblRootFolderCaption"
        Me.lblRootFolderCaption.Size = New System.Drawing.Size(636, 23)
        Me.lblRootFolderCaption.TabIndex = 3
        Me.lblRootFolderCaption.Text = "Root folder is not defined"
        '
        'lblFileName
        '
        Me.lblFileName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblFileName.Location = New System.Drawing.Point(296, 312)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(45, 13)
        Me.lblFileName.TabIndex = 1
        Me.lblFileName.Text = "File name"
        '
        'FileName
        '
        Me.FileName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FileName.Location = New System.Drawing.Point(296, 331)
        Me.FileName.Name = "FileName"
        Me.FileName.Size = New System.Drawing.Size(352, 20)
        Me.FileName.TabIndex = 5
        '
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Location = New System.Drawing.Point(492, 365)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 6
        Me.pb_save.Text = "Spremi"
        '
        'pb_exit
        '
        Me.pb_exit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_exit.Location = New System.Drawing.Point(573, 365)
        Me.pb_exit.Name = "pb_exit"
        Me.pb_exit.Size = New System.Drawing.Size(75, 23)
        Me.pb_exit.TabIndex = 6
        Me.pb_exit.Text = "Povratak"
        '
        'frmFileBrowse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_exit
        Me.ClientSize = New System.Drawing.Size(660, 400)
        Me.Controls.Add(Me.pb_exit)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.FileName)
        Me.Controls.Add(Me.lblRootFolderCaption)
        Me.Controls.Add(Me.FileGrid)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.lblFiles)
        Me.Controls.Add(Me.lblFolder)
        Me.Controls.Add(Me.FolderTreeList)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFileBrowse"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "File Browse"
        CType(Me.FolderTreeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FolderTreeList As ObdaBex.Workspace.ElreVexTreeList
    Friend WithEvents lblFolder As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents FileGrid As ObdaBex.Workspace.ElreVexGridControl
    Friend WithEvents lblFiles As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents lblRootFolderCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents FileView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblFileName As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents FileName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_exit As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents TreeListColumn1 As DevExpress.XtraTreeList.Columns.TreeListColumn
End Class
