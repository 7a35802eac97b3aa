<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentPersonAnnuityCalc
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
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelIznos = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Iznos = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.BrojRata = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.lblPaymentDiscount = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.IznosRate = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.pb_calc_amount = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Datum = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel28 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_calc_number = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrojRata.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IznosRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Enabled = False
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(261, 379)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(122, 23)
        Me.pb_spremi.TabIndex = 102
        Me.pb_spremi.Text = "Spremi izračun"
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(389, 379)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 103
        Me.pb_izlaz.Text = "Izlaz"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = My.Resources.Resources.money_48
        Me.PictureEdit2.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.AllowFocused = False
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ReadOnly = True
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit2.TabIndex = 311
        '
        'LabelIznos
        '
        Me.LabelIznos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelIznos.FillEmptySpace = True
        Me.LabelIznos.Location = New System.Drawing.Point(89, 12)
        Me.LabelIznos.Name = "LabelIznos"
        Me.LabelIznos.Size = New System.Drawing.Size(112, 13)
        Me.LabelIznos.TabIndex = 312
        Me.LabelIznos.Text = "Dug"
        '
        'Iznos
        '
        Me.Iznos.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Iznos.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Iznos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Iznos.Location = New System.Drawing.Point(207, 12)
        Me.Iznos.Name = "Iznos"
        Me.Iznos.Size = New System.Drawing.Size(255, 13)
        Me.Iznos.TabIndex = 313
        Me.Iznos.Text = "0.00"
        '
        'BrojRata
        '
        Me.BrojRata.EnterMoveNextControl = True
        Me.BrojRata.Location = New System.Drawing.Point(207, 63)
        Me.BrojRata.Name = "BrojRata"
        Me.BrojRata.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BrojRata.Properties.Appearance.Options.UseFont = True
        Me.BrojRata.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BrojRata.Properties.DisplayFormat.FormatString = "d0"
        Me.BrojRata.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BrojRata.Properties.EditFormat.FormatString = "d0"
        Me.BrojRata.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BrojRata.Properties.Mask.EditMask = "d0"
        Me.BrojRata.Properties.Precision = 0
        Me.BrojRata.Size = New System.Drawing.Size(126, 20)
        Me.BrojRata.TabIndex = 1
        '
        'lblPaymentDiscount
        '
        Me.lblPaymentDiscount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPaymentDiscount.FillEmptySpace = True
        Me.lblPaymentDiscount.Location = New System.Drawing.Point(89, 66)
        Me.lblPaymentDiscount.Name = "lblPaymentDiscount"
        Me.lblPaymentDiscount.Size = New System.Drawing.Size(112, 13)
        Me.lblPaymentDiscount.TabIndex = 314
        Me.lblPaymentDiscount.Text = "Broj rata"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(89, 92)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(112, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 314
        Me.ElreVexSpaceLabel1.Text = "Iznos rate"
        '
        'IznosRate
        '
        Me.IznosRate.EnterMoveNextControl = True
        Me.IznosRate.Location = New System.Drawing.Point(207, 89)
        Me.IznosRate.Name = "IznosRate"
        Me.IznosRate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IznosRate.Properties.Appearance.Options.UseFont = True
        Me.IznosRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IznosRate.Properties.DisplayFormat.FormatString = "d0"
        Me.IznosRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.IznosRate.Properties.EditFormat.FormatString = "d0"
        Me.IznosRate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.IznosRate.Properties.Mask.EditMask = "d0"
        Me.IznosRate.Properties.Precision = 0
        Me.IznosRate.Size = New System.Drawing.Size(126, 20)
        Me.IznosRate.TabIndex = 2
        '
        'pb_calc_amount
        '
        Me.pb_calc_amount.AllowFocus = False
        Me.pb_calc_amount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_calc_amount.Location = New System.Drawing.Point(339, 61)
        Me.pb_calc_amount.Name = "pb_calc_amount"
        Me.pb_calc_amount.Size = New System.Drawing.Size(123, 23)
        Me.pb_calc_amount.TabIndex = 4
        Me.pb_calc_amount.Text = "Izračunaj visinu rata"
        '
        'Grid
        '
        Me.Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Grid.Location = New System.Drawing.Point(89, 125)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(244, 201)
        Me.Grid.TabIndex = 316
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View, Me.GridView6})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn14, Me.GridColumn16})
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsBehavior.Editable = False
        Me.View.OptionsBehavior.ReadOnly = True
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowGroupPanel = False
        Me.View.OptionsView.ShowIndicator = False
        Me.View.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Rb"
        Me.GridColumn1.FieldName = "Position"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 58
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Datum"
        Me.GridColumn14.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn14.FieldName = "Date"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.AllowMove = False
        Me.GridColumn14.OptionsColumn.FixedWidth = True
        Me.GridColumn14.OptionsColumn.ReadOnly = True
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 1
        Me.GridColumn14.Width = 85
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn16.Caption = "Rata"
        Me.GridColumn16.DisplayFormat.FormatString = "n2"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "Amount"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.AllowMove = False
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 2
        Me.GridColumn16.Width = 73
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.Grid
        Me.GridView6.Name = "GridView6"
        '
        'Datum
        '
        Me.Datum.EditValue = Nothing
        Me.Datum.EnterMoveNextControl = True
        Me.Datum.Location = New System.Drawing.Point(207, 37)
        Me.Datum.Name = "Datum"
        Me.Datum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Datum.Properties.Appearance.Options.UseFont = True
        Me.Datum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Datum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Datum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.Datum.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.Datum.Size = New System.Drawing.Size(91, 20)
        Me.Datum.TabIndex = 0
        '
        'ElreVexSpaceLabel28
        '
        Me.ElreVexSpaceLabel28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel28.FillEmptySpace = True
        Me.ElreVexSpaceLabel28.Location = New System.Drawing.Point(89, 40)
        Me.ElreVexSpaceLabel28.Name = "ElreVexSpaceLabel28"
        Me.ElreVexSpaceLabel28.Size = New System.Drawing.Size(112, 13)
        Me.ElreVexSpaceLabel28.TabIndex = 317
        Me.ElreVexSpaceLabel28.Text = "Datum prve rate"
        '
        'pb_calc_number
        '
        Me.pb_calc_number.AllowFocus = False
        Me.pb_calc_number.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_calc_number.Location = New System.Drawing.Point(339, 87)
        Me.pb_calc_number.Name = "pb_calc_number"
        Me.pb_calc_number.Size = New System.Drawing.Size(123, 23)
        Me.pb_calc_number.TabIndex = 4
        Me.pb_calc_number.Text = "Izračunaj broj rata"
        '
        'frmDocumentPersonAnnuityCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(480, 414)
        Me.Controls.Add(Me.Datum)
        Me.Controls.Add(Me.ElreVexSpaceLabel28)
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.IznosRate)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.BrojRata)
        Me.Controls.Add(Me.lblPaymentDiscount)
        Me.Controls.Add(Me.LabelIznos)
        Me.Controls.Add(Me.Iznos)
        Me.Controls.Add(Me.PictureEdit2)
        Me.Controls.Add(Me.pb_calc_number)
        Me.Controls.Add(Me.pb_calc_amount)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.pb_izlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocumentPersonAnnuityCalc"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Izračun rata"
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrojRata.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IznosRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelIznos As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Iznos As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents BrojRata As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents lblPaymentDiscount As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents IznosRate As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents pb_calc_amount As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Datum As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel28 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pb_calc_number As ObdaBex.Workspace.ElreVexSimpleButton
End Class
