' Shows a preview tab for each document in printingSystemCollection, lets the user pick a printer,
' copy count, duplex, collation and orientation, and then prints every document. Callers fill
' printingSystemCollection, and optionally bLayoutPrint, before the form loads, because the tabs
' are built only in the Load handler. The Duplex, Collation, Orientation and SelectedPrinter
' setters store the value and copy the matching menu item's caption and glyph onto the toolbar
' button. Choosing a printer also replaces the duplex and collation choices with that driver's
' defaults. Printing sets the printer name and orientation on each printing system, and a
' StartPrint handler applies copies, collation and duplex to the print document.
Imports ObdaBex.Workspace
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing


Public Class frmPrintPreview
    ''' <summary>
    ''' Holds clsPrinterSystem entries; each entry becomes one preview tab and one print job, in
    ''' collection order.
    ''' </summary>
    Public printingSystemCollection As New Collection
    ''' <summary>
    ''' When True, the orientation button is disabled and printing skips both the orientation
    ''' setting and the StartPrint handler, so the copies, collation and duplex chosen here are not
    ''' applied to the documents.
    ''' </summary>
    Public bLayoutPrint As Boolean = False

    ''' <summary>
    ''' The buttons are told apart by their Tag text and keep the count between 1 and 999, the same
    ''' bounds PrintCopies enforces: at 999 "+" does nothing, and at 1 "-" does nothing.
    ''' </summary>
    Private Sub Copies_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Copies.ButtonClick
        Select Case CStr(e.Button.Tag)

            Case "+"
                If Copies.Value >= 999 Then Exit Sub

                Copies.Value += 1

            Case "-"
                If Copies.Value > 1 Then
                    Copies.Value -= 1
                End If

        End Select
    End Sub

    Private Sub Copies_EditValueChanged(sender As Object, e As EventArgs) Handles Copies.EditValueChanged

    End Sub

    Private Sub frmPrintPreview_Load(sender As Object, e As EventArgs) Handles Me.Load
        '
        ' Pripremanje ispisa za prebaciti i u nasu formu
        '
        xtpPrintControl.TabPages.Clear()
        If printingSystemCollection.Count > 0 Then
            ' The typed loop variable casts each entry, so the collection must hold only
            ' clsPrinterSystem objects.
            For Each clsPS As clsPrinterSystem In printingSystemCollection
                Dim tabPage As New DevExpress.XtraTab.XtraTabPage
                Dim pControl As New DevExpress.XtraPrinting.Control.PrintControl

                pControl.Dock = DockStyle.Fill

                ' The link is added to its printing system before CreateDocument, so the document
                ' is built inside the printing system that the PrintControl then shows.
                clsPS.PrintingSystem.Links.AddRange(New Object() {clsPS.ComponentLink})
                tabPage.Text = clsPS.text

                clsPS.ComponentLink.CreateDocument(False)

                ' The control is given the printing system after the document exists, so the tab
                ' opens with the built pages.
                pControl.PrintingSystem = clsPS.PrintingSystem

                tabPage.Controls.Add(pControl)
                xtpPrintControl.TabPages.Add(tabPage)
            Next
        End If
        '
        ' Dupleksna ponuda
        '
        Me.duplex_one_sided.Caption = "Print one sided" + Chr(13) + Chr(10) + "Only print on one side of the page"
        ' Each caption holds a CR LF pair, so the button shows a title line and a description
        ' line.
        Me.duplex_both_horizontal.Caption = "Print on both sides" + Chr(13) + Chr(10) + "Flip pages on long edge"
        Me.duplex_both_vertical.Caption = "Print on both sides" + Chr(13) + Chr(10) + "Flip pages on short edge"

        '
        ' Kolacioniranje
        '
        Me.collation_collated.Caption = "Collated" + Chr(13) + Chr(10) + "1,2,3  1,2,3  1,2,3"
        Me.collation_uncollated.Caption = "Uncollated" + Chr(13) + Chr(10) + "1,1,1  2,2,2  3,3,3"
        '
        ' Default vrijednosti
        '
        Duplex = PrintDuplexType.OneSided
        ' The properties are set rather than their fields so that the setters run and copy these
        ' new captions onto the buttons, which is why this comes after the captions. Setting
        ' Orientation here also updates the page setting of the selected tab.
        Collation = PrintCollationType.Collated
        Orientation = PrintOrientationType.Portrait

        '
        ' Svi pisaci na sustavu
        '
        Dim printerItem As DevExpress.XtraBars.BarButtonItem = Nothing
        ' Each installed printer gets one popup menu item, whose caption is the printer name.
        For Each printerName As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            printerItem = New DevExpress.XtraBars.BarButtonItem
            printerItem.Caption = printerName
            printerItem.Glyph = My.Resources.printer_32

            Dim settings As New System.Drawing.Printing.PrinterSettings
            settings.PrinterName = printerName
            ' Only the default printer is selected automatically, and its driver defaults then
            ' overwrite the duplex and collation set above. With no default printer,
            ' SelectedPrinter stays empty.
            If settings.IsDefaultPrinter Then
                SelectedPrinter = printerName
            End If

            AddHandler printerItem.ItemClick, AddressOf PrinterMenuClicked

            PrinterPopupMenu.AddItem(printerItem)
        Next
        ' Each popup menu is made at least as wide as the button that opens it.
        PrinterPopupMenu.MinWidth = pb_pisac.Width
        DuplexPopupMenu.MinWidth = pb_Duplex.Width
        CollationPopupMenu.MinWidth = pb_Collation.Width
        OrientationPopupMenu.MinWidth = pb_Orientation.Width

        If bLayoutPrint = True Then
            pb_Orientation.Enabled = False
        End If
    End Sub

    Private Sub PrinterMenuClicked(ByVal sender As Object, _
                           ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' The caption is the printer name, so it can be passed on directly.
        SelectedPrinter = e.Item.Caption
    End Sub

    ''' <summary>
    ''' Stays empty until a default printer is found in Load or the user picks one from the menu.
    ''' </summary>
    Private _SelectedPrinter As String = ""
    Friend Property SelectedPrinter() As String
        Get
            Return _SelectedPrinter
        End Get
        Set(ByVal Value As String)

            _SelectedPrinter = Value
            pb_pisac.Image = My.Resources.printer_32
            pb_pisac.Text = _SelectedPrinter
            ' A new PrinterSettings with only PrinterName set reports that printer's driver
            ' defaults. Whenever the printer changes, these defaults replace the user's duplex and
            ' collation choices.
            Dim settings As New System.Drawing.Printing.PrinterSettings
            settings.PrinterName = _SelectedPrinter
            ' Only these three duplex values are matched. Any other value from the driver leaves
            ' Duplex unchanged. Vertical maps to long edge and Horizontal to short edge, the same
            ' pairing PrintingSystem_StartPrint uses in reverse.
            Select Case settings.Duplex
                Case System.Drawing.Printing.Duplex.Simplex
                    Duplex = PrintDuplexType.OneSided   ' No duplex
                Case System.Drawing.Printing.Duplex.Vertical
                    Duplex = PrintDuplexType.BothSidedLongEdge
                Case System.Drawing.Printing.Duplex.Horizontal
                    Duplex = PrintDuplexType.BothSidedShortEdge
            End Select
            If settings.Collate = True Then
                Collation = PrintCollationType.Collated
            Else
                Collation = PrintCollationType.Uncollated
            End If
        End Set
    End Property

    Private _Duplex As PrintDuplexType = PrintDuplexType.OneSided
    Friend Property Duplex() As PrintDuplexType
        Get
            Return _Duplex
        End Get
        Set(ByVal Value As PrintDuplexType)
            _Duplex = Value
            Select Case _Duplex
                Case PrintDuplexType.OneSided
                    pb_Duplex.Image = duplex_one_sided.Glyph
                    pb_Duplex.Text = duplex_one_sided.Caption
                ' Long edge shows the item named horizontal, whose caption reads flip on long
                ' edge. Short edge shows the item named vertical. The click handlers below use the
                ' same pairing.
                Case PrintDuplexType.BothSidedLongEdge
                    pb_Duplex.Image = duplex_both_horizontal.Glyph
                    pb_Duplex.Text = duplex_both_horizontal.Caption
                Case PrintDuplexType.BothSidedShortEdge
                    pb_Duplex.Image = duplex_both_vertical.Glyph
                    pb_Duplex.Text = duplex_both_vertical.Caption
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Has no initializer. Load sets it to Collated before the form is shown.
    ''' </summary>
    Private _Collation As PrintCollationType
    Friend Property Collation() As PrintCollationType
        Get
            Return _Collation
        End Get
        Set(ByVal Value As PrintCollationType)
            _Collation = Value
            Select Case _Collation
                Case PrintCollationType.Collated
                    pb_Collation.Image = collation_collated.Glyph
                    pb_Collation.Text = collation_collated.Caption
                Case PrintCollationType.Uncollated
                    pb_Collation.Image = collation_uncollated.Glyph
                    pb_Collation.Text = collation_uncollated.Caption
            End Select
        End Set
    End Property

    Private _Orientation As PrintOrientationType = PrintOrientationType.Portrait
    Friend Property Orientation() As PrintOrientationType
        Get
            Return _Orientation
        End Get
        Set(ByVal Value As PrintOrientationType)
            _Orientation = Value
            Select Case _Orientation
                Case PrintOrientationType.Portrait
                    pb_Orientation.Image = Orientation_portrait.Glyph
                    pb_Orientation.Text = Orientation_portrait.Caption
                Case PrintOrientationType.Landscape
                    pb_Orientation.Image = Orientation_landscape.Glyph
                    pb_Orientation.Text = Orientation_landscape.Caption
            End Select
            ' Orientation is applied only to the print controls on the selected tab. Other tabs
            ' keep their current page setting until pb_print_Click applies it to every document,
            ' and with no tabs there is nothing to apply it to.
            If Me.xtpPrintControl.SelectedTabPage Is Nothing Then Exit Property
            ' On a tab built by Load, the only control is the PrintControl. The loop leaves at the
            ' first control that has no printing system.
            For Each PC As DevExpress.XtraPrinting.Control.PrintControl In Me.xtpPrintControl.SelectedTabPage.Controls
                If PC.PrintingSystem Is Nothing Then
                    Exit Property
                End If
                ' The second = is a comparison, so Landscape becomes True only for
                ' PrintOrientationType.Landscape and False for Portrait.
                PC.PrintingSystem.PageSettings.Landscape = Orientation = PrintOrientationType.Landscape
            Next
        End Set
    End Property

    ''' <summary>
    ''' Reads the spin editor directly, so the value is whatever Copies_ButtonClick or this setter
    ''' last left there.
    ''' </summary>
    Friend Property PrintCopies() As Integer
        Get
            Return Copies.Value
        End Get
        Set(ByVal Value As Integer)
            ' Out-of-range values are clamped rather than rejected: 0 becomes 1 and 1500 becomes
            ' 999.
            If Value <= 0 Then Value = 1
            If Value > 999 Then Value = 999
            Copies.Value = Value
        End Set
    End Property

    Private Sub pb_print_Click(sender As Object, e As EventArgs) Handles pb_print.Click
        '
        ' Pripremanje ispisa
        '
        For Each clsPS As clsPrinterSystem In printingSystemCollection
            ' If any entry has no printing system, the method returns before anything is printed,
            ' including entries that were already configured.
            If clsPS.PrintingSystem Is Nothing Then
                Exit Sub
            End If
            ' The printer name, orientation and start-print handler are applied to the printing
            ' system of every document, as every one is printed below, not only the visible tab.
            clsPS.PrintingSystem.PageSettings.PrinterName = SelectedPrinter
            ' Layout printing keeps the orientation each document already has.
            If bLayoutPrint = False Then
                clsPS.PrintingSystem.PageSettings.Landscape = Orientation = PrintOrientationType.Landscape
                '
                ' Ovaj dio pripada Glavnom printing systemu
                '
                AddHandler clsPS.PrintingSystem.StartPrint, AddressOf PrintingSystem_StartPrint
            End If
        Next

        '
        ' Printanje
        '

        If printingSystemCollection.Count > 0 Then
            ' Each document goes out as a separate job to the selected printer, in collection
            ' order.
            For Each clsPS As clsPrinterSystem In printingSystemCollection
                clsPS.PrintingSystem.Print(SelectedPrinter)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Attached to each printing system by pb_print_Click, and runs when that system starts a print
    ''' job.
    ''' </summary>
    Private Sub PrintingSystem_StartPrint(ByVal sender As Object, _
       ByVal e As PrintDocumentEventArgs)


        ' Copies, collation and duplex are applied to the print document when printing starts,
        ' because the printing system creates that document only at that moment.
        e.PrintDocument.PrinterSettings.Copies = Me.PrintCopies
        ' The same comparison pattern as for orientation: Collate is True only for
        ' PrintCollationType.Collated.
        e.PrintDocument.PrinterSettings.Collate = Collation = PrintCollationType.Collated


        ' duplexna ponuda
        Select Case Duplex
            Case PrintDuplexType.OneSided
                e.PrintDocument.PrinterSettings.Duplex = System.Drawing.Printing.Duplex.Simplex
            Case PrintDuplexType.BothSidedShortEdge
                e.PrintDocument.PrinterSettings.Duplex = System.Drawing.Printing.Duplex.Horizontal
            Case PrintDuplexType.BothSidedLongEdge
                e.PrintDocument.PrinterSettings.Duplex = System.Drawing.Printing.Duplex.Vertical
        End Select


    End Sub

    Private Sub duplex_one_sided_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles duplex_one_sided.ItemClick
        Duplex = PrintDuplexType.OneSided
    End Sub

    ''' <summary>
    ''' The item named vertical selects short-edge duplex, matching the glyph the Duplex setter
    ''' shows for that value.
    ''' </summary>
    Private Sub duplex_both_vertical_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles duplex_both_vertical.ItemClick
        Duplex = PrintDuplexType.BothSidedShortEdge
    End Sub

    ''' <summary>
    ''' The item named horizontal selects long-edge duplex.
    ''' </summary>
    Private Sub duplex_both_horizontal_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles duplex_both_horizontal.ItemClick
        Duplex = PrintDuplexType.BothSidedLongEdge
    End Sub

    ''' <summary>
    ''' Each menu click goes through the property setter, so the button's text and image follow the
    ''' choice.
    ''' </summary>
    Private Sub collation_collated_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles collation_collated.ItemClick
        Collation = PrintCollationType.Collated
    End Sub

    Private Sub collation_uncollated_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles collation_uncollated.ItemClick
        Collation = PrintCollationType.Uncollated
    End Sub

    ''' <summary>
    ''' Besides updating the button, this changes the page orientation of the document on the
    ''' selected tab right away.
    ''' </summary>
    Private Sub Orientation_portrait_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Orientation_portrait.ItemClick
        Orientation = PrintOrientationType.Portrait
    End Sub

    Private Sub Orientation_landscape_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Orientation_landscape.ItemClick
        Orientation = PrintOrientationType.Landscape
    End Sub

    Private Sub frmPrintPreview_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Closing with Escape leaves DialogResult unset, unlike the close button below.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        ' Callers that show the form as a dialog get OK only through this button.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub xtpPrintControl_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtpPrintControl.SelectedPageChanged
        ' With no tabs there is no selected page, so the print toolbar keeps its previous control.
        If Not xtpPrintControl.SelectedTabPage Is Nothing Then
            For Each PC As DevExpress.XtraPrinting.Control.PrintControl In Me.xtpPrintControl.SelectedTabPage.Controls
                If PC Is Nothing Then
                    Exit Sub
                End If
                ' Points the print toolbar at the visible tab's PrintControl, so toolbar commands
                ' act on the document the user is viewing.
                PrintBarManager1.PrintControl = PC
            Next
        End If
    End Sub

    ''' <summary>
    ''' Pairs a printing system with the component link that builds its document and with the tab
    ''' caption. Load joins the two by adding the link to the system's Links. The empty constructor
    ''' leaves every property Nothing until the caller sets them.
    ''' </summary>
    Public Class clsPrinterSystem
        '
        'Opis
        '
        Public Property text As String
        '
        'ComponentLink -> Sadrzava sve potrebne podatke za sastavljanje printabilng dokumenta
        '
        Public Property ComponentLink As DevExpress.XtraPrinting.PrintableComponentLink

        '
        ' Printing system
        '
        Public Property PrintingSystem As DevExpress.XtraPrinting.PrintingSystem

        '
        ' Prazan konstruktor
        '
        Public Sub New()

        End Sub

        '
        ' Konstruktor
        '
        Public Sub New(ByVal pprintingSystem As PrintingSystem, ByVal pcomponentLink As PrintableComponentLink, ByVal name As String)
            ' The name parameter becomes the tab caption shown in the preview.
            PrintingSystem = pprintingSystem
            ComponentLink = pcomponentLink
            text = name
        End Sub

    End Class

End Class
