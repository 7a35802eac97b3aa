<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DebtCalculator
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblPaymentList = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.PaymentGrid = New DevExpress.XtraGrid.GridControl()
        Me.PaymentView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.OstatakDuga = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.Uplata = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.Dug = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel33 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Kamata = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel32 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Iznos = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel31 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.LabelKamata = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.pb_refresh = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.LabelIznos = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel28 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.Datum = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.Popust = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.LabelPopust = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.NagodjeniIznos = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.LabelNagodjeniIznos = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.IznosSPopustom = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.LabelIznosSPopustom = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.UplacenaProvizija = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.PreostalaProvizija = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.UplacenaProvizijaKlijent = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.PreostalaProvizijaKlijent = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.pb_print = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.PaymentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPaymentList
        '
        Me.lblPaymentList.Location = New System.Drawing.Point(269, 6)
        Me.lblPaymentList.Name = "lblPaymentList"
        Me.lblPaymentList.Size = New System.Drawing.Size(35, 13)
        Me.lblPaymentList.TabIndex = 15
        Me.lblPaymentList.Text = "Uplate:"
        '
        'PaymentGrid
        '
        Me.PaymentGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PaymentGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PaymentGrid.Location = New System.Drawing.Point(269, 28)
        Me.PaymentGrid.MainView = Me.PaymentView
        Me.PaymentGrid.Name = "PaymentGrid"
        Me.PaymentGrid.Size = New System.Drawing.Size(237, 225)
        Me.PaymentGrid.TabIndex = 14
        Me.PaymentGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.PaymentView, Me.GridView6})
        '
        'PaymentView
        '
        Me.PaymentView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PaymentView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn14, Me.GridColumn16})
        Me.PaymentView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.PaymentView.GridControl = Me.PaymentGrid
        Me.PaymentView.Name = "PaymentView"
        Me.PaymentView.OptionsBehavior.Editable = False
        Me.PaymentView.OptionsBehavior.ReadOnly = True
        Me.PaymentView.OptionsCustomization.AllowFilter = False
        Me.PaymentView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.PaymentView.OptionsFilter.AllowFilterEditor = False
        Me.PaymentView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.PaymentView.OptionsFilter.AllowMRUFilterList = False
        Me.PaymentView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.PaymentView.OptionsView.EnableAppearanceEvenRow = True
        Me.PaymentView.OptionsView.EnableAppearanceOddRow = True
        Me.PaymentView.OptionsView.ShowGroupPanel = False
        Me.PaymentView.OptionsView.ShowIndicator = False
        Me.PaymentView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn14, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Datum"
        Me.GridColumn14.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn14.FieldName = "payment_date"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.AllowMove = False
        Me.GridColumn14.OptionsColumn.FixedWidth = True
        Me.GridColumn14.OptionsColumn.ReadOnly = True
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 0
        Me.GridColumn14.Width = 85
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn16.Caption = "Iznos"
        Me.GridColumn16.DisplayFormat.FormatString = "n2"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "amount"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.AllowMove = False
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        Me.GridColumn16.Width = 73
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.PaymentGrid
        Me.GridView6.Name = "GridView6"
        '
        'OstatakDuga
        '
        Me.OstatakDuga.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OstatakDuga.Appearance.Options.UseFont = True
        Me.OstatakDuga.Appearance.Options.UseTextOptions = True
        Me.OstatakDuga.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.OstatakDuga.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.OstatakDuga.Location = New System.Drawing.Point(139, 145)
        Me.OstatakDuga.Name = "OstatakDuga"
        Me.OstatakDuga.Size = New System.Drawing.Size(114, 18)
        Me.OstatakDuga.TabIndex = 12
        Me.OstatakDuga.Text = "0.00"
        '
        'Uplata
        '
        Me.Uplata.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Uplata.Appearance.Options.UseFont = True
        Me.Uplata.Appearance.Options.UseTextOptions = True
        Me.Uplata.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Uplata.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Uplata.Location = New System.Drawing.Point(139, 128)
        Me.Uplata.Name = "Uplata"
        Me.Uplata.Size = New System.Drawing.Size(114, 13)
        Me.Uplata.TabIndex = 12
        Me.Uplata.Text = "0.00"
        '
        'Dug
        '
        Me.Dug.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dug.Appearance.Options.UseFont = True
        Me.Dug.Appearance.Options.UseTextOptions = True
        Me.Dug.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Dug.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Dug.Location = New System.Drawing.Point(139, 111)
        Me.Dug.Name = "Dug"
        Me.Dug.Size = New System.Drawing.Size(114, 13)
        Me.Dug.TabIndex = 12
        Me.Dug.Text = "0.00"
        '
        'ElreVexSpaceLabel33
        '
        Me.ElreVexSpaceLabel33.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexSpaceLabel33.Appearance.Options.UseFont = True
        Me.ElreVexSpaceLabel33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel33.FillEmptySpace = True
        Me.ElreVexSpaceLabel33.Location = New System.Drawing.Point(3, 145)
        Me.ElreVexSpaceLabel33.Name = "ElreVexSpaceLabel33"
        Me.ElreVexSpaceLabel33.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel33.TabIndex = 9
        Me.ElreVexSpaceLabel33.Text = "OSTATAK DUGA"
        '
        'Kamata
        '
        Me.Kamata.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Kamata.Appearance.Options.UseFont = True
        Me.Kamata.Appearance.Options.UseTextOptions = True
        Me.Kamata.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Kamata.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Kamata.Location = New System.Drawing.Point(139, 94)
        Me.Kamata.Name = "Kamata"
        Me.Kamata.Size = New System.Drawing.Size(114, 13)
        Me.Kamata.TabIndex = 12
        Me.Kamata.Text = "0.00"
        '
        'ElreVexSpaceLabel32
        '
        Me.ElreVexSpaceLabel32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel32.FillEmptySpace = True
        Me.ElreVexSpaceLabel32.Location = New System.Drawing.Point(3, 128)
        Me.ElreVexSpaceLabel32.Name = "ElreVexSpaceLabel32"
        Me.ElreVexSpaceLabel32.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel32.TabIndex = 9
        Me.ElreVexSpaceLabel32.Text = "Uplaćeno"
        '
        'Iznos
        '
        Me.Iznos.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Iznos.Appearance.Options.UseFont = True
        Me.Iznos.Appearance.Options.UseTextOptions = True
        Me.Iznos.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Iznos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Iznos.Location = New System.Drawing.Point(139, 27)
        Me.Iznos.Name = "Iznos"
        Me.Iznos.Size = New System.Drawing.Size(114, 13)
        Me.Iznos.TabIndex = 12
        Me.Iznos.Text = "0.00"
        '
        'ElreVexSpaceLabel31
        '
        Me.ElreVexSpaceLabel31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel31.FillEmptySpace = True
        Me.ElreVexSpaceLabel31.Location = New System.Drawing.Point(3, 111)
        Me.ElreVexSpaceLabel31.Name = "ElreVexSpaceLabel31"
        Me.ElreVexSpaceLabel31.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel31.TabIndex = 9
        Me.ElreVexSpaceLabel31.Text = "UKUPAN DUG"
        '
        'LabelKamata
        '
        Me.LabelKamata.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelKamata.FillEmptySpace = True
        Me.LabelKamata.Location = New System.Drawing.Point(3, 94)
        Me.LabelKamata.Name = "LabelKamata"
        Me.LabelKamata.Size = New System.Drawing.Size(130, 13)
        Me.LabelKamata.TabIndex = 9
        Me.LabelKamata.Text = "Kamata"
        '
        'pb_refresh
        '
        Me.pb_refresh.AllowFocus = False
        Me.pb_refresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_refresh.ImageOptions.Image = My.Resources.Resources.refresh_16
        Me.pb_refresh.Location = New System.Drawing.Point(198, 3)
        Me.pb_refresh.Name = "pb_refresh"
        Me.pb_refresh.Size = New System.Drawing.Size(27, 20)
        Me.pb_refresh.TabIndex = 11
        '
        'LabelIznos
        '
        Me.LabelIznos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelIznos.FillEmptySpace = True
        Me.LabelIznos.Location = New System.Drawing.Point(3, 27)
        Me.LabelIznos.Name = "LabelIznos"
        Me.LabelIznos.Size = New System.Drawing.Size(130, 13)
        Me.LabelIznos.TabIndex = 9
        Me.LabelIznos.Text = "Iznos"
        '
        'ElreVexSpaceLabel28
        '
        Me.ElreVexSpaceLabel28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel28.FillEmptySpace = True
        Me.ElreVexSpaceLabel28.Location = New System.Drawing.Point(3, 6)
        Me.ElreVexSpaceLabel28.Name = "ElreVexSpaceLabel28"
        Me.ElreVexSpaceLabel28.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel28.TabIndex = 9
        Me.ElreVexSpaceLabel28.Text = "Dug na datum"
        '
        'Datum
        '
        Me.Datum.EditValue = Nothing
        Me.Datum.EnterMoveNextControl = True
        Me.Datum.Location = New System.Drawing.Point(106, 3)
        Me.Datum.Name = "Datum"
        Me.Datum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Datum.Properties.Appearance.Options.UseFont = True
        Me.Datum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.Datum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Datum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.Datum.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.Datum.Size = New System.Drawing.Size(91, 20)
        Me.Datum.TabIndex = 10
        '
        'Popust
        '
        Me.Popust.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Popust.Appearance.Options.UseFont = True
        Me.Popust.Appearance.Options.UseTextOptions = True
        Me.Popust.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Popust.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Popust.Location = New System.Drawing.Point(139, 43)
        Me.Popust.Name = "Popust"
        Me.Popust.Size = New System.Drawing.Size(114, 13)
        Me.Popust.TabIndex = 12
        Me.Popust.Text = "0.00"
        '
        'LabelPopust
        '
        Me.LabelPopust.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelPopust.FillEmptySpace = True
        Me.LabelPopust.Location = New System.Drawing.Point(3, 43)
        Me.LabelPopust.Name = "LabelPopust"
        Me.LabelPopust.Size = New System.Drawing.Size(130, 13)
        Me.LabelPopust.TabIndex = 9
        Me.LabelPopust.Text = "Otpust"
        '
        'NagodjeniIznos
        '
        Me.NagodjeniIznos.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NagodjeniIznos.Appearance.Options.UseFont = True
        Me.NagodjeniIznos.Appearance.Options.UseTextOptions = True
        Me.NagodjeniIznos.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NagodjeniIznos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.NagodjeniIznos.Location = New System.Drawing.Point(139, 77)
        Me.NagodjeniIznos.Name = "NagodjeniIznos"
        Me.NagodjeniIznos.Size = New System.Drawing.Size(114, 13)
        Me.NagodjeniIznos.TabIndex = 12
        Me.NagodjeniIznos.Text = "0.00"
        '
        'LabelNagodjeniIznos
        '
        Me.LabelNagodjeniIznos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelNagodjeniIznos.FillEmptySpace = True
        Me.LabelNagodjeniIznos.Location = New System.Drawing.Point(3, 77)
        Me.LabelNagodjeniIznos.Name = "LabelNagodjeniIznos"
        Me.LabelNagodjeniIznos.Size = New System.Drawing.Size(130, 13)
        Me.LabelNagodjeniIznos.TabIndex = 9
        Me.LabelNagodjeniIznos.Text = "Nagodbeni iznos"
        '
        'IznosSPopustom
        '
        Me.IznosSPopustom.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IznosSPopustom.Appearance.Options.UseFont = True
        Me.IznosSPopustom.Appearance.Options.UseTextOptions = True
        Me.IznosSPopustom.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.IznosSPopustom.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.IznosSPopustom.Location = New System.Drawing.Point(139, 60)
        Me.IznosSPopustom.Name = "IznosSPopustom"
        Me.IznosSPopustom.Size = New System.Drawing.Size(114, 13)
        Me.IznosSPopustom.TabIndex = 12
        Me.IznosSPopustom.Text = "0.00"
        '
        'LabelIznosSPopustom
        '
        Me.LabelIznosSPopustom.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelIznosSPopustom.FillEmptySpace = True
        Me.LabelIznosSPopustom.Location = New System.Drawing.Point(3, 60)
        Me.LabelIznosSPopustom.Name = "LabelIznosSPopustom"
        Me.LabelIznosSPopustom.Size = New System.Drawing.Size(130, 13)
        Me.LabelIznosSPopustom.TabIndex = 9
        Me.LabelIznosSPopustom.Text = "Iznos s otpustom"
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(3, 169)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 9
        Me.ElreVexSpaceLabel1.Text = "Naplaćena provizija"
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexSpaceLabel2.Appearance.Options.UseFont = True
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(3, 186)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 9
        Me.ElreVexSpaceLabel2.Text = "Preostala provizija"
        '
        'UplacenaProvizija
        '
        Me.UplacenaProvizija.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UplacenaProvizija.Appearance.Options.UseFont = True
        Me.UplacenaProvizija.Appearance.Options.UseTextOptions = True
        Me.UplacenaProvizija.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.UplacenaProvizija.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.UplacenaProvizija.Location = New System.Drawing.Point(139, 169)
        Me.UplacenaProvizija.Name = "UplacenaProvizija"
        Me.UplacenaProvizija.Size = New System.Drawing.Size(114, 13)
        Me.UplacenaProvizija.TabIndex = 12
        Me.UplacenaProvizija.Text = "0.00"
        '
        'PreostalaProvizija
        '
        Me.PreostalaProvizija.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PreostalaProvizija.Appearance.Options.UseFont = True
        Me.PreostalaProvizija.Appearance.Options.UseTextOptions = True
        Me.PreostalaProvizija.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PreostalaProvizija.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PreostalaProvizija.Location = New System.Drawing.Point(139, 186)
        Me.PreostalaProvizija.Name = "PreostalaProvizija"
        Me.PreostalaProvizija.Size = New System.Drawing.Size(114, 13)
        Me.PreostalaProvizija.TabIndex = 12
        Me.PreostalaProvizija.Text = "0.00"
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(3, 202)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 9
        Me.ElreVexSpaceLabel3.Text = "Napl. provizija klijent"
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ElreVexSpaceLabel4.Appearance.Options.UseFont = True
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(3, 218)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(130, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 9
        Me.ElreVexSpaceLabel4.Text = "Pre. provizija  klijent"
        '
        'UplacenaProvizijaKlijent
        '
        Me.UplacenaProvizijaKlijent.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UplacenaProvizijaKlijent.Appearance.Options.UseFont = True
        Me.UplacenaProvizijaKlijent.Appearance.Options.UseTextOptions = True
        Me.UplacenaProvizijaKlijent.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.UplacenaProvizijaKlijent.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.UplacenaProvizijaKlijent.Location = New System.Drawing.Point(139, 202)
        Me.UplacenaProvizijaKlijent.Name = "UplacenaProvizijaKlijent"
        Me.UplacenaProvizijaKlijent.Size = New System.Drawing.Size(114, 13)
        Me.UplacenaProvizijaKlijent.TabIndex = 12
        Me.UplacenaProvizijaKlijent.Text = "0.00"
        '
        'PreostalaProvizijaKlijent
        '
        Me.PreostalaProvizijaKlijent.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PreostalaProvizijaKlijent.Appearance.Options.UseFont = True
        Me.PreostalaProvizijaKlijent.Appearance.Options.UseTextOptions = True
        Me.PreostalaProvizijaKlijent.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PreostalaProvizijaKlijent.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.PreostalaProvizijaKlijent.Location = New System.Drawing.Point(139, 218)
        Me.PreostalaProvizijaKlijent.Name = "PreostalaProvizijaKlijent"
        Me.PreostalaProvizijaKlijent.Size = New System.Drawing.Size(114, 13)
        Me.PreostalaProvizijaKlijent.TabIndex = 12
        Me.PreostalaProvizijaKlijent.Text = "0.00"
        '
        'pb_print
        '
        Me.pb_print.AllowFocus = False
        Me.pb_print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_print.ImageOptions.Image = My.Resources.Resources.printer_16
        Me.pb_print.Location = New System.Drawing.Point(226, 3)
        Me.pb_print.Name = "pb_print"
        Me.pb_print.Size = New System.Drawing.Size(27, 20)
        Me.pb_print.TabIndex = 11
        Me.pb_print.Visible = False
        '
        'DebtCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblPaymentList)
        Me.Controls.Add(Me.PaymentGrid)
        Me.Controls.Add(Me.LabelNagodjeniIznos)
        Me.Controls.Add(Me.LabelIznosSPopustom)
        Me.Controls.Add(Me.LabelPopust)
        Me.Controls.Add(Me.LabelIznos)
        Me.Controls.Add(Me.PreostalaProvizijaKlijent)
        Me.Controls.Add(Me.PreostalaProvizija)
        Me.Controls.Add(Me.OstatakDuga)
        Me.Controls.Add(Me.UplacenaProvizijaKlijent)
        Me.Controls.Add(Me.UplacenaProvizija)
        Me.Controls.Add(Me.Datum)
        Me.Controls.Add(Me.Uplata)
        Me.Controls.Add(Me.ElreVexSpaceLabel28)
        Me.Controls.Add(Me.Dug)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.pb_print)
        Me.Controls.Add(Me.pb_refresh)
        Me.Controls.Add(Me.ElreVexSpaceLabel33)
        Me.Controls.Add(Me.LabelKamata)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.Kamata)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.ElreVexSpaceLabel32)
        Me.Controls.Add(Me.NagodjeniIznos)
        Me.Controls.Add(Me.IznosSPopustom)
        Me.Controls.Add(Me.Popust)
        Me.Controls.Add(Me.ElreVexSpaceLabel31)
        Me.Controls.Add(Me.Iznos)
        Me.Name = "DebtCalculator"
        Me.Size = New System.Drawing.Size(509, 256)
        CType(Me.PaymentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OstatakDuga As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents Uplata As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents Dug As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexSpaceLabel33 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Kamata As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexSpaceLabel32 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Iznos As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexSpaceLabel31 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents LabelKamata As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_refresh As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents LabelIznos As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel28 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents Datum As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents lblPaymentList As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents PaymentGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents PaymentView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Popust As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents LabelPopust As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents NagodjeniIznos As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents LabelNagodjeniIznos As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents IznosSPopustom As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents LabelIznosSPopustom As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents UplacenaProvizija As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents PreostalaProvizija As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents UplacenaProvizijaKlijent As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents PreostalaProvizijaKlijent As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents pb_print As ObdaBex.Workspace.ElreVexSimpleButton

End Class
