<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataDefinition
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
        Me.DataSQL = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.DataList = New ObdaBex.Workspace.ElreVexListBoxControl()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.pb_delete = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_add = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.DefinitionPanel = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.MainQuery = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.pb_test = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.DataName = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.TC = New ObdaBex.Workspace.ElreVexXtraTabControl()
        Me.DefinitionPage = New DevExpress.XtraTab.XtraTabPage()
        Me.DataPage = New DevExpress.XtraTab.XtraTabPage()
        Me.pb_refresh = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.GridData = New ObdaBex.Workspace.ElreVexGridControl()
        Me.ViewData = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.DataSQL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.DefinitionPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DefinitionPanel.SuspendLayout()
        CType(Me.MainQuery.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC.SuspendLayout()
        Me.DefinitionPage.SuspendLayout()
        Me.DataPage.SuspendLayout()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSQL
        '
        Me.DataSQL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataSQL.Location = New System.Drawing.Point(5, 96)
        Me.DataSQL.Name = "DataSQL"
        Me.DataSQL.Size = New System.Drawing.Size(392, 163)
        Me.DataSQL.TabIndex = 3
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(5, 74)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(56, 13)
        Me.ElreVexLabelControl1.TabIndex = 2
        Me.ElreVexLabelControl1.Text = "SQL Query:"
        '
        'DataList
        '
        Me.DataList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataList.DisplayMember = "Name"
        Me.DataList.Location = New System.Drawing.Point(2, 56)
        Me.DataList.Name = "DataList"
        Me.DataList.Size = New System.Drawing.Size(294, 378)
        Me.DataList.TabIndex = 4
        Me.DataList.ValueMember = "ID"
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_delete)
        Me.ElreVexGroupControl1.Controls.Add(Me.pb_add)
        Me.ElreVexGroupControl1.Controls.Add(Me.DataList)
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(298, 436)
        Me.ElreVexGroupControl1.TabIndex = 5
        Me.ElreVexGroupControl1.Text = "Datasets"
        '
        'pb_delete
        '
        Me.pb_delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_delete.Location = New System.Drawing.Point(42, 27)
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.Size = New System.Drawing.Size(31, 23)
        Me.pb_delete.TabIndex = 4
        Me.pb_delete.Text = "-"
        '
        'pb_add
        '
        Me.pb_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_add.Location = New System.Drawing.Point(5, 27)
        Me.pb_add.Name = "pb_add"
        Me.pb_add.Size = New System.Drawing.Size(31, 23)
        Me.pb_add.TabIndex = 4
        Me.pb_add.Text = "+"
        '
        'DefinitionPanel
        '
        Me.DefinitionPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefinitionPanel.Controls.Add(Me.MainQuery)
        Me.DefinitionPanel.Controls.Add(Me.pb_test)
        Me.DefinitionPanel.Controls.Add(Me.DataName)
        Me.DefinitionPanel.Controls.Add(Me.DataSQL)
        Me.DefinitionPanel.Controls.Add(Me.ElreVexLabelControl2)
        Me.DefinitionPanel.Controls.Add(Me.ElreVexLabelControl1)
        Me.DefinitionPanel.Location = New System.Drawing.Point(307, 3)
        Me.DefinitionPanel.Name = "DefinitionPanel"
        Me.DefinitionPanel.Size = New System.Drawing.Size(402, 436)
        Me.DefinitionPanel.TabIndex = 5
        Me.DefinitionPanel.Text = "Dataset definition"
        Me.DefinitionPanel.Visible = False
        '
        'MainQuery
        '
        Me.MainQuery.Location = New System.Drawing.Point(5, 269)
        Me.MainQuery.Name = "MainQuery"
        Me.MainQuery.Properties.Caption = "Ovo je glavni SQL query"
        Me.MainQuery.Size = New System.Drawing.Size(202, 19)
        Me.MainQuery.TabIndex = 5
        '
        'pb_test
        '
        Me.pb_test.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_test.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_test.Location = New System.Drawing.Point(290, 265)
        Me.pb_test.Name = "pb_test"
        Me.pb_test.Size = New System.Drawing.Size(107, 23)
        Me.pb_test.TabIndex = 4
        Me.pb_test.Text = "Pokaži podatke"
        '
        'DataName
        '
        Me.DataName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataName.Location = New System.Drawing.Point(5, 46)
        Me.DataName.Name = "DataName"
        Me.DataName.Size = New System.Drawing.Size(392, 20)
        Me.DataName.TabIndex = 4
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(5, 27)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(30, 13)
        Me.ElreVexLabelControl2.TabIndex = 2
        Me.ElreVexLabelControl2.Text = "Naziv:"
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Location = New System.Drawing.Point(574, 488)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 6
        Me.pb_spremi.Text = "Spremi"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Location = New System.Drawing.Point(655, 488)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 7
        Me.pb_izlaz.Text = "Povratak"
        '
        'TC
        '
        Me.TC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TC.Location = New System.Drawing.Point(12, 12)
        Me.TC.Name = "TC"
        Me.TC.SelectedTabPage = Me.DefinitionPage
        Me.TC.Size = New System.Drawing.Size(718, 470)
        Me.TC.TabIndex = 8
        Me.TC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.DefinitionPage, Me.DataPage})
        '
        'DefinitionPage
        '
        Me.DefinitionPage.Controls.Add(Me.ElreVexGroupControl1)
        Me.DefinitionPage.Controls.Add(Me.DefinitionPanel)
        Me.DefinitionPage.Name = "DefinitionPage"
        Me.DefinitionPage.Size = New System.Drawing.Size(712, 442)
        Me.DefinitionPage.Text = "Definicija"
        '
        'DataPage
        '
        Me.DataPage.Controls.Add(Me.pb_refresh)
        Me.DataPage.Controls.Add(Me.GridData)
        Me.DataPage.Name = "DataPage"
        Me.DataPage.Size = New System.Drawing.Size(712, 442)
        Me.DataPage.Text = "Podaci"
        '
        'pb_refresh
        '
        Me.pb_refresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_refresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_refresh.Location = New System.Drawing.Point(3, 3)
        Me.pb_refresh.Name = "pb_refresh"
        Me.pb_refresh.Size = New System.Drawing.Size(107, 23)
        Me.pb_refresh.TabIndex = 5
        Me.pb_refresh.Text = "Osvježi"
        '
        'GridData
        '
        Me.GridData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridData.Location = New System.Drawing.Point(3, 32)
        Me.GridData.MainView = Me.ViewData
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(706, 407)
        Me.GridData.TabIndex = 0
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewData})
        '
        'ViewData
        '
        Me.ViewData.GridControl = Me.GridData
        Me.ViewData.Name = "ViewData"
        '
        'frmDataDefinition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(742, 523)
        Me.Controls.Add(Me.TC)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmDataDefinition"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report data definition"
        CType(Me.DataSQL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.DefinitionPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DefinitionPanel.ResumeLayout(False)
        Me.DefinitionPanel.PerformLayout()
        CType(Me.MainQuery.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC.ResumeLayout(False)
        Me.DefinitionPage.ResumeLayout(False)
        Me.DataPage.ResumeLayout(False)
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataSQL As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents DataList As ObdaBex.Workspace.ElreVexListBoxControl
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents DefinitionPanel As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_add As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents DataName As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents pb_delete As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_test As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents TC As ObdaBex.Workspace.ElreVexXtraTabControl
    Friend WithEvents DefinitionPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DataPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridData As ObdaBex.Workspace.ElreVexGridControl
    Friend WithEvents ViewData As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pb_refresh As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents MainQuery As ObdaBex.Workspace.ElreVexCheckEdit
End Class
