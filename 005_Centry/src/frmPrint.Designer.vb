<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrint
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
        Me.components = New System.ComponentModel.Container()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_preview = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_print = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PanelPrinter = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.pb_Orientation = New ObdaBex.Workspace.ElreVexDropDownButton()
        Me.OrientationPopupMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.Orientation_portrait = New DevExpress.XtraBars.BarButtonItem()
        Me.Orientation_landscape = New DevExpress.XtraBars.BarButtonItem()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.pb_export_pdf = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_export_xls = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_export_doc = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_export_rtf = New DevExpress.XtraBars.BarButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.duplex_one_sided = New DevExpress.XtraBars.BarButtonItem()
        Me.duplex_both_horizontal = New DevExpress.XtraBars.BarButtonItem()
        Me.duplex_both_vertical = New DevExpress.XtraBars.BarButtonItem()
        Me.collation_collated = New DevExpress.XtraBars.BarButtonItem()
        Me.collation_uncollated = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_export_html = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_export_image = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_export_mht = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_export_text = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_export_xlsx = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_export_csv = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_Collation = New ObdaBex.Workspace.ElreVexDropDownButton()
        Me.CollationPopupMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.pb_Duplex = New ObdaBex.Workspace.ElreVexDropDownButton()
        Me.DuplexPopupMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.pb_pisac = New ObdaBex.Workspace.ElreVexDropDownButton()
        Me.PrinterPopupMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.Copies = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.PanelTemplate = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.BC = New Centry.BrowserControl()
        Me.PanelCaption = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.PanelDate = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.cbSave = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.PrintDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        CType(Me.PanelPrinter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPrinter.SuspendLayout()
        CType(Me.OrientationPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollationPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DuplexPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrinterPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Copies.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTemplate.SuspendLayout()
        CType(Me.PanelCaption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCaption.SuspendLayout()
        CType(Me.PanelDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDate.SuspendLayout()
        CType(Me.cbSave.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(764, 460)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 103
        Me.pb_izlaz.Text = "Izlaz"
        '
        'pb_preview
        '
        Me.pb_preview.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_preview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_preview.Image = My.Resources.Resources.text_16
        Me.pb_preview.Location = New System.Drawing.Point(602, 460)
        Me.pb_preview.Name = "pb_preview"
        Me.pb_preview.Size = New System.Drawing.Size(75, 23)
        Me.pb_preview.TabIndex = 102
        Me.pb_preview.Text = "Pregled"
        '
        'pb_print
        '
        Me.pb_print.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_print.Image = My.Resources.Resources.printer_16
        Me.pb_print.Location = New System.Drawing.Point(683, 460)
        Me.pb_print.Name = "pb_print"
        Me.pb_print.Size = New System.Drawing.Size(75, 23)
        Me.pb_print.TabIndex = 102
        Me.pb_print.Text = "Ispis"
        '
        'PanelPrinter
        '
        Me.PanelPrinter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPrinter.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelPrinter.Controls.Add(Me.pb_Orientation)
        Me.PanelPrinter.Controls.Add(Me.pb_Collation)
        Me.PanelPrinter.Controls.Add(Me.pb_Duplex)
        Me.PanelPrinter.Controls.Add(Me.pb_pisac)
        Me.PanelPrinter.Controls.Add(Me.Copies)
        Me.PanelPrinter.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.PanelPrinter.Location = New System.Drawing.Point(541, 12)
        Me.PanelPrinter.Name = "PanelPrinter"
        Me.PanelPrinter.Size = New System.Drawing.Size(298, 229)
        Me.PanelPrinter.TabIndex = 104
        Me.PanelPrinter.Text = "Pisač i opcije ispisa"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.AutoSize = True
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(294, 0)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'pb_Orientation
        '
        Me.pb_Orientation.AllowFocus = False
        Me.pb_Orientation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_Orientation.Appearance.Options.UseTextOptions = True
        Me.pb_Orientation.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.pb_Orientation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_Orientation.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.pb_Orientation.DropDownControl = Me.OrientationPopupMenu
        Me.pb_Orientation.Location = New System.Drawing.Point(15, 179)
        Me.pb_Orientation.Name = "pb_Orientation"
        Me.pb_Orientation.Size = New System.Drawing.Size(271, 36)
        Me.pb_Orientation.TabIndex = 10
        '
        'OrientationPopupMenu
        '
        Me.OrientationPopupMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.Orientation_portrait), New DevExpress.XtraBars.LinkPersistInfo(Me.Orientation_landscape)})
        Me.OrientationPopupMenu.Manager = Me.BM
        Me.OrientationPopupMenu.Name = "OrientationPopupMenu"
        '
        'Orientation_portrait
        '
        Me.Orientation_portrait.Caption = "Portrait Orientation"
        Me.Orientation_portrait.Id = 11
        Me.Orientation_portrait.Name = "Orientation_portrait"
        '
        'Orientation_landscape
        '
        Me.Orientation_landscape.Caption = "Landscape Orientation"
        Me.Orientation_landscape.Id = 12
        Me.Orientation_landscape.Name = "Orientation_landscape"
        '
        'BM
        '
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_export_pdf, Me.pb_export_xls, Me.pb_export_doc, Me.pb_export_rtf, Me.BarLargeButtonItem1, Me.BarLargeButtonItem2, Me.duplex_one_sided, Me.duplex_both_horizontal, Me.duplex_both_vertical, Me.collation_collated, Me.collation_uncollated, Me.Orientation_portrait, Me.Orientation_landscape, Me.pb_export_html, Me.pb_export_image, Me.pb_export_mht, Me.pb_export_text, Me.pb_export_xlsx, Me.pb_export_csv, Me.barBtnClose})
        Me.BM.MaxItemId = 20
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(851, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 495)
        Me.barDockControlBottom.Size = New System.Drawing.Size(851, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 495)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(851, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 495)
        '
        'pb_export_pdf
        '
        Me.pb_export_pdf.Caption = "Adobe Acrobat (PDF)"
        Me.pb_export_pdf.Id = 0
        Me.pb_export_pdf.Name = "pb_export_pdf"
        '
        'pb_export_xls
        '
        Me.pb_export_xls.Caption = "Microsoft Excel (XLS)"
        Me.pb_export_xls.Id = 1
        Me.pb_export_xls.Name = "pb_export_xls"
        '
        'pb_export_doc
        '
        Me.pb_export_doc.Caption = "Microsoft Word (DOC)"
        Me.pb_export_doc.Id = 2
        Me.pb_export_doc.Name = "pb_export_doc"
        '
        'pb_export_rtf
        '
        Me.pb_export_rtf.Caption = "Rich Text Format (RTF)"
        Me.pb_export_rtf.Id = 3
        Me.pb_export_rtf.Name = "pb_export_rtf"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Print one sided"
        Me.BarLargeButtonItem1.Id = 4
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'BarLargeButtonItem2
        '
        Me.BarLargeButtonItem2.Caption = "Print on both sides"
        Me.BarLargeButtonItem2.Id = 5
        Me.BarLargeButtonItem2.Name = "BarLargeButtonItem2"
        '
        'duplex_one_sided
        '
        Me.duplex_one_sided.Caption = "Print one sided"
        Me.duplex_one_sided.Id = 6
        Me.duplex_one_sided.Name = "duplex_one_sided"
        '
        'duplex_both_horizontal
        '
        Me.duplex_both_horizontal.Caption = "Print on both sides (horizontal)"
        Me.duplex_both_horizontal.Id = 7
        Me.duplex_both_horizontal.Name = "duplex_both_horizontal"
        '
        'duplex_both_vertical
        '
        Me.duplex_both_vertical.Caption = "Print on both sides (vertical)"
        Me.duplex_both_vertical.Id = 8
        Me.duplex_both_vertical.Name = "duplex_both_vertical"
        '
        'collation_collated
        '
        Me.collation_collated.Caption = "Collated (1,2,3    1,2,3    1,2,3)"
        Me.collation_collated.Id = 9
        Me.collation_collated.Name = "collation_collated"
        '
        'collation_uncollated
        '
        Me.collation_uncollated.Caption = "Uncollated (1,1,1    2,2,2    3,3,3)"
        Me.collation_uncollated.Id = 10
        Me.collation_uncollated.Name = "collation_uncollated"
        '
        'pb_export_html
        '
        Me.pb_export_html.Caption = "HTML"
        Me.pb_export_html.Id = 13
        Me.pb_export_html.Name = "pb_export_html"
        '
        'pb_export_image
        '
        Me.pb_export_image.Caption = "Image"
        Me.pb_export_image.Id = 14
        Me.pb_export_image.Name = "pb_export_image"
        '
        'pb_export_mht
        '
        Me.pb_export_mht.Caption = "MHT"
        Me.pb_export_mht.Id = 15
        Me.pb_export_mht.Name = "pb_export_mht"
        '
        'pb_export_text
        '
        Me.pb_export_text.Caption = "Text"
        Me.pb_export_text.Id = 16
        Me.pb_export_text.Name = "pb_export_text"
        '
        'pb_export_xlsx
        '
        Me.pb_export_xlsx.Caption = "Microsoft Excel (XLSX)"
        Me.pb_export_xlsx.Id = 17
        Me.pb_export_xlsx.Name = "pb_export_xlsx"
        '
        'pb_export_csv
        '
        Me.pb_export_csv.Caption = "CSV"
        Me.pb_export_csv.Id = 18
        Me.pb_export_csv.Name = "pb_export_csv"
        '
        'barBtnClose
        '
        Me.barBtnClose.Caption = "Zatvori"
        Me.barBtnClose.Glyph = My.Resources.Resources.exit_32
        Me.barBtnClose.Id = 19
        Me.barBtnClose.Name = "barBtnClose"
        '
        'pb_Collation
        '
        Me.pb_Collation.AllowFocus = False
        Me.pb_Collation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_Collation.Appearance.Options.UseTextOptions = True
        Me.pb_Collation.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.pb_Collation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_Collation.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.pb_Collation.DropDownControl = Me.CollationPopupMenu
        Me.pb_Collation.Location = New System.Drawing.Point(15, 137)
        Me.pb_Collation.Name = "pb_Collation"
        Me.pb_Collation.Size = New System.Drawing.Size(271, 36)
        Me.pb_Collation.TabIndex = 9
        '
        'CollationPopupMenu
        '
        Me.CollationPopupMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.collation_collated), New DevExpress.XtraBars.LinkPersistInfo(Me.collation_uncollated)})
        Me.CollationPopupMenu.Manager = Me.BM
        Me.CollationPopupMenu.Name = "CollationPopupMenu"
        '
        'pb_Duplex
        '
        Me.pb_Duplex.AllowFocus = False
        Me.pb_Duplex.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_Duplex.Appearance.Options.UseTextOptions = True
        Me.pb_Duplex.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.pb_Duplex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_Duplex.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.pb_Duplex.DropDownControl = Me.DuplexPopupMenu
        Me.pb_Duplex.Location = New System.Drawing.Point(15, 95)
        Me.pb_Duplex.Name = "pb_Duplex"
        Me.pb_Duplex.Size = New System.Drawing.Size(271, 36)
        Me.pb_Duplex.TabIndex = 7
        Me.pb_Duplex.Text = "Duplex"
        '
        'DuplexPopupMenu
        '
        Me.DuplexPopupMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.duplex_one_sided), New DevExpress.XtraBars.LinkPersistInfo(Me.duplex_both_horizontal), New DevExpress.XtraBars.LinkPersistInfo(Me.duplex_both_vertical)})
        Me.DuplexPopupMenu.Manager = Me.BM
        Me.DuplexPopupMenu.Name = "DuplexPopupMenu"
        '
        'pb_pisac
        '
        Me.pb_pisac.AllowFocus = False
        Me.pb_pisac.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_pisac.Appearance.Options.UseTextOptions = True
        Me.pb_pisac.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.pb_pisac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_pisac.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.pb_pisac.DropDownControl = Me.PrinterPopupMenu
        Me.pb_pisac.Location = New System.Drawing.Point(15, 27)
        Me.pb_pisac.Name = "pb_pisac"
        Me.pb_pisac.Size = New System.Drawing.Size(271, 36)
        Me.pb_pisac.TabIndex = 8
        '
        'PrinterPopupMenu
        '
        Me.PrinterPopupMenu.Manager = Me.BM
        Me.PrinterPopupMenu.Name = "PrinterPopupMenu"
        '
        'Copies
        '
        Me.Copies.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Copies.EnterMoveNextControl = True
        Me.Copies.Location = New System.Drawing.Point(106, 69)
        Me.Copies.Name = "Copies"
        Me.Copies.Properties.AllowMouseWheel = False
        Me.Copies.Properties.Appearance.Options.UseTextOptions = True
        Me.Copies.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.Copies.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", "-", Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", "+", Nothing, True)})
        Me.Copies.Properties.DisplayFormat.FormatString = "d0"
        Me.Copies.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Copies.Properties.EditFormat.FormatString = "d0"
        Me.Copies.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Copies.Properties.Mask.EditMask = "d0"
        Me.Copies.Properties.Precision = 0
        Me.Copies.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.Copies.Size = New System.Drawing.Size(87, 20)
        Me.Copies.TabIndex = 6
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(16, 72)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(84, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 5
        Me.ElreVexSpaceLabel1.Text = "Broj kopija"
        '
        'PanelTemplate
        '
        Me.PanelTemplate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelTemplate.Controls.Add(Me.BC)
        Me.PanelTemplate.Controls.Add(Me.PanelCaption)
        Me.PanelTemplate.Location = New System.Drawing.Point(12, 12)
        Me.PanelTemplate.Name = "PanelTemplate"
        Me.PanelTemplate.Size = New System.Drawing.Size(523, 422)
        Me.PanelTemplate.TabIndex = 104
        Me.PanelTemplate.Text = "Predlošci ispisa"
        '
        'BC
        '
        Me.BC.AllowAction = True
        Me.BC.CurrentStatus = Nothing
        Me.BC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BC.ExecuteEventOnDoubleClick = False
        Me.BC.Location = New System.Drawing.Point(2, 45)
        Me.BC.Name = "BC"
        Me.BC.NewDocumentType = Centry.BrowserControl.eNewDocumentType.ALL
        Me.BC.ShowOnlyFolders = False
        Me.BC.Size = New System.Drawing.Size(519, 375)
        Me.BC.TabIndex = 0
        '
        'PanelCaption
        '
        Me.PanelCaption.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelCaption.Controls.Add(Me.lblCaption)
        Me.PanelCaption.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelCaption.Location = New System.Drawing.Point(2, 20)
        Me.PanelCaption.Name = "PanelCaption"
        Me.PanelCaption.Size = New System.Drawing.Size(519, 25)
        Me.PanelCaption.TabIndex = 1
        '
        'lblCaption
        '
        Me.lblCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCaption.Location = New System.Drawing.Point(12, 6)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(90, 13)
        Me.lblCaption.TabIndex = 0
        Me.lblCaption.Text = ".............................."
        '
        'PanelDate
        '
        Me.PanelDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelDate.Controls.Add(Me.cbSave)
        Me.PanelDate.Controls.Add(Me.PrintDate)
        Me.PanelDate.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.PanelDate.Location = New System.Drawing.Point(541, 247)
        Me.PanelDate.Name = "PanelDate"
        Me.PanelDate.Size = New System.Drawing.Size(298, 187)
        Me.PanelDate.TabIndex = 104
        Me.PanelDate.Text = "Datum ispisa i spremanje"
        '
        'cbSave
        '
        Me.cbSave.EditValue = True
        Me.cbSave.Location = New System.Drawing.Point(14, 64)
        Me.cbSave.MenuManager = Me.BM
        Me.cbSave.Name = "cbSave"
        Me.cbSave.Properties.Caption = "Spremi dokument pod predmet"
        Me.cbSave.Size = New System.Drawing.Size(216, 19)
        Me.cbSave.TabIndex = 6
        '
        'PrintDate
        '
        Me.PrintDate.EditValue = Nothing
        Me.PrintDate.Location = New System.Drawing.Point(130, 33)
        Me.PrintDate.MenuManager = Me.BM
        Me.PrintDate.Name = "PrintDate"
        Me.PrintDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PrintDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.PrintDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.PrintDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.PrintDate.Size = New System.Drawing.Size(100, 20)
        Me.PrintDate.TabIndex = 0
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(15, 36)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(109, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 5
        Me.ElreVexSpaceLabel2.Text = "Datum ispisa"
        '
        'frmPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(851, 495)
        Me.Controls.Add(Me.PanelDate)
        Me.Controls.Add(Me.PanelTemplate)
        Me.Controls.Add(Me.PanelPrinter)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_preview)
        Me.Controls.Add(Me.pb_print)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrint"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ispis"
        CType(Me.PanelPrinter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPrinter.ResumeLayout(False)
        Me.PanelPrinter.PerformLayout()
        CType(Me.OrientationPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollationPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DuplexPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrinterPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Copies.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTemplate.ResumeLayout(False)
        CType(Me.PanelCaption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCaption.ResumeLayout(False)
        Me.PanelCaption.PerformLayout()
        CType(Me.PanelDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDate.ResumeLayout(False)
        CType(Me.cbSave.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_print As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_preview As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PanelPrinter As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents PanelTemplate As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents pb_Orientation As ObdaBex.Workspace.ElreVexDropDownButton
    Friend WithEvents OrientationPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents Orientation_portrait As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Orientation_landscape As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents pb_export_pdf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_export_xls As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_export_doc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_export_rtf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem2 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents duplex_one_sided As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents duplex_both_horizontal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents duplex_both_vertical As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents collation_collated As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents collation_uncollated As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_export_html As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_export_image As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_export_mht As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_export_text As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_export_xlsx As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_export_csv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_Collation As ObdaBex.Workspace.ElreVexDropDownButton
    Friend WithEvents CollationPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents pb_Duplex As ObdaBex.Workspace.ElreVexDropDownButton
    Friend WithEvents DuplexPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents pb_pisac As ObdaBex.Workspace.ElreVexDropDownButton
    Friend WithEvents PrinterPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents Copies As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents PanelDate As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents PrintDate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents cbSave As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents BC As Centry.BrowserControl
    Friend WithEvents PanelCaption As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
End Class
