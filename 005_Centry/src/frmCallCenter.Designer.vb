<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCallCenter
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonPanel = New DevExpress.XtraEditors.PanelControl()
        Me.pb_call = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_open = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_refresh = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCount = New DevExpress.XtraEditors.LabelControl()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colProject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWorkflowItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaseNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerson = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCellPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastAction = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.ButtonPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Controls.Add(Me.lblCount)
        Me.ButtonPanel.Controls.Add(Me.pb_call)
        Me.ButtonPanel.Controls.Add(Me.pb_open)
        Me.ButtonPanel.Controls.Add(Me.pb_refresh)
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 0)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(900, 40)
        Me.ButtonPanel.TabIndex = 0
        '
        'pb_refresh
        '
        Me.pb_refresh.Location = New System.Drawing.Point(8, 8)
        Me.pb_refresh.Name = "pb_refresh"
        Me.pb_refresh.Size = New System.Drawing.Size(110, 24)
        Me.pb_refresh.TabIndex = 0
        Me.pb_refresh.Text = "Osvježi"
        '
        'pb_open
        '
        Me.pb_open.Location = New System.Drawing.Point(124, 8)
        Me.pb_open.Name = "pb_open"
        Me.pb_open.Size = New System.Drawing.Size(110, 24)
        Me.pb_open.TabIndex = 1
        Me.pb_open.Text = "Otvori predmet"
        '
        'pb_call
        '
        Me.pb_call.Location = New System.Drawing.Point(240, 8)
        Me.pb_call.Name = "pb_call"
        Me.pb_call.Size = New System.Drawing.Size(110, 24)
        Me.pb_call.TabIndex = 2
        Me.pb_call.Text = "Nazovi"
        '
        'lblCount
        '
        Me.lblCount.Location = New System.Drawing.Point(370, 13)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(200, 13)
        Me.lblCount.TabIndex = 3
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 40)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(900, 460)
        Me.Grid.TabIndex = 1
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colProject, Me.colWorkflowItem, Me.colCaseNumber, Me.colPerson, Me.colPhone, Me.colCellPhone, Me.colStatus, Me.colLastAction})
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsBehavior.Editable = False
        Me.View.OptionsView.ShowGroupPanel = False
        '
        'colProject
        '
        Me.colProject.Caption = "Projekt"
        Me.colProject.FieldName = "project_name"
        Me.colProject.Name = "colProject"
        Me.colProject.Visible = True
        Me.colProject.VisibleIndex = 0
        '
        'colWorkflowItem
        '
        Me.colWorkflowItem.Caption = "Korak"
        Me.colWorkflowItem.FieldName = "workflow_item_name"
        Me.colWorkflowItem.Name = "colWorkflowItem"
        Me.colWorkflowItem.Visible = True
        Me.colWorkflowItem.VisibleIndex = 1
        '
        'colCaseNumber
        '
        Me.colCaseNumber.Caption = "Broj predmeta"
        Me.colCaseNumber.FieldName = "case_number"
        Me.colCaseNumber.Name = "colCaseNumber"
        Me.colCaseNumber.Visible = True
        Me.colCaseNumber.VisibleIndex = 2
        '
        'colPerson
        '
        Me.colPerson.Caption = "Osoba"
        Me.colPerson.FieldName = "person_name_preview"
        Me.colPerson.Name = "colPerson"
        Me.colPerson.Visible = True
        Me.colPerson.VisibleIndex = 3
        '
        'colPhone
        '
        Me.colPhone.Caption = "Telefon"
        Me.colPhone.FieldName = "phone_preview"
        Me.colPhone.Name = "colPhone"
        Me.colPhone.Visible = True
        Me.colPhone.VisibleIndex = 4
        '
        'colCellPhone
        '
        Me.colCellPhone.Caption = "Mobitel"
        Me.colCellPhone.FieldName = "cell_phone_preview"
        Me.colCellPhone.Name = "colCellPhone"
        Me.colCellPhone.Visible = True
        Me.colCellPhone.VisibleIndex = 5
        '
        'colStatus
        '
        Me.colStatus.Caption = "Status"
        Me.colStatus.FieldName = "status_name"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 6
        '
        'colLastAction
        '
        Me.colLastAction.Caption = "Zadnja akcija"
        Me.colLastAction.FieldName = "last_action_date_preview"
        Me.colLastAction.Name = "colLastAction"
        Me.colLastAction.Visible = True
        Me.colLastAction.VisibleIndex = 7
        '
        'frmCallCenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Name = "frmCallCenter"
        Me.Text = "Pozivni centar"
        CType(Me.ButtonPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pb_refresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_open As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_call As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colProject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWorkflowItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaseNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPerson As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCellPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastAction As DevExpress.XtraGrid.Columns.GridColumn
End Class
