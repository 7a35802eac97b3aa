<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatisticsSurveyPreview
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.panelTop = New DevExpress.XtraEditors.PanelControl()
        Me.lblProject = New DevExpress.XtraEditors.LabelControl()
        Me.lookupProject = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnReport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.SurveyGrid = New DevExpress.XtraGrid.GridControl()
        Me.SurveyView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colQuestionName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuestionText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnswer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercentage = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.panelTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelTop.SuspendLayout()
        CType(Me.lookupProject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurveyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurveyView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.btnClose)
        Me.panelTop.Controls.Add(Me.btnPrint)
        Me.panelTop.Controls.Add(Me.btnReport)
        Me.panelTop.Controls.Add(Me.lookupProject)
        Me.panelTop.Controls.Add(Me.lblProject)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop.Location = New System.Drawing.Point(0, 0)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(884, 44)
        Me.panelTop.TabIndex = 0
        '
        'lblProject
        '
        Me.lblProject.Location = New System.Drawing.Point(12, 15)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(40, 13)
        Me.lblProject.TabIndex = 0
        Me.lblProject.Text = "Projekt:"
        '
        'lookupProject
        '
        Me.lookupProject.Location = New System.Drawing.Point(64, 12)
        Me.lookupProject.Name = "lookupProject"
        Me.lookupProject.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupProject.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Projekt")})
        Me.lookupProject.Properties.DisplayMember = "name"
        Me.lookupProject.Properties.ValueMember = "id"
        Me.lookupProject.Properties.NullText = ""
        Me.lookupProject.Size = New System.Drawing.Size(300, 20)
        Me.lookupProject.TabIndex = 1
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(380, 10)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(98, 23)
        Me.btnReport.TabIndex = 2
        Me.btnReport.Text = "Izvještaj"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(484, 10)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(98, 23)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "Ispis"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(774, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(98, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Zatvori"
        '
        'SurveyGrid
        '
        Me.SurveyGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SurveyGrid.Location = New System.Drawing.Point(0, 44)
        Me.SurveyGrid.MainView = Me.SurveyView
        Me.SurveyGrid.Name = "SurveyGrid"
        Me.SurveyGrid.Size = New System.Drawing.Size(884, 517)
        Me.SurveyGrid.TabIndex = 5
        Me.SurveyGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.SurveyView})
        '
        'SurveyView
        '
        Me.SurveyView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colQuestionName, Me.colQuestionText, Me.colAnswer, Me.colCount, Me.colPercentage})
        Me.SurveyView.GridControl = Me.SurveyGrid
        Me.SurveyView.Name = "SurveyView"
        Me.SurveyView.OptionsBehavior.Editable = False
        Me.SurveyView.OptionsView.ShowGroupPanel = False
        '
        'colQuestionName
        '
        Me.colQuestionName.Caption = "Grupa"
        Me.colQuestionName.FieldName = "Question_name"
        Me.colQuestionName.Name = "colQuestionName"
        Me.colQuestionName.Visible = True
        Me.colQuestionName.VisibleIndex = 0
        '
        'colQuestionText
        '
        Me.colQuestionText.Caption = "Pitanje"
        Me.colQuestionText.FieldName = "Question_text"
        Me.colQuestionText.Name = "colQuestionText"
        Me.colQuestionText.Visible = True
        Me.colQuestionText.VisibleIndex = 1
        '
        'colAnswer
        '
        Me.colAnswer.Caption = "Odgovor"
        Me.colAnswer.FieldName = "Answer"
        Me.colAnswer.Name = "colAnswer"
        Me.colAnswer.Visible = True
        Me.colAnswer.VisibleIndex = 2
        '
        'colCount
        '
        Me.colCount.Caption = "Broj"
        Me.colCount.FieldName = "Count"
        Me.colCount.Name = "colCount"
        Me.colCount.Visible = True
        Me.colCount.VisibleIndex = 3
        '
        'colPercentage
        '
        Me.colPercentage.Caption = "%"
        Me.colPercentage.FieldName = "Percentage"
        Me.colPercentage.Name = "colPercentage"
        Me.colPercentage.Visible = True
        Me.colPercentage.VisibleIndex = 4
        '
        'frmStatisticsSurveyPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 561)
        Me.Controls.Add(Me.SurveyGrid)
        Me.Controls.Add(Me.panelTop)
        Me.Name = "frmStatisticsSurveyPreview"
        Me.Text = "Upitnici"
        CType(Me.panelTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelTop.ResumeLayout(False)
        Me.panelTop.PerformLayout()
        CType(Me.lookupProject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurveyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurveyView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents panelTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblProject As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupProject As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SurveyGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents SurveyView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colQuestionName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQuestionText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnswer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercentage As DevExpress.XtraGrid.Columns.GridColumn
End Class
