' A print dialog lets the user pick a printer, duplex, collation, orientation, copies, a print
' date and a Word template, then prints a list of documents through Word. The Duplex, Collation,
' Orientation and SelectedPrinter setters both store the value and refresh the matching dropdown
' button. Setting a printer also pulls that printer's own duplex and collate defaults through
' those setters. The preview button, the print button and a double-click in the template browser
' all lead into Ispis. Ispis checks for a template, stamps print dates, adds the date parameter,
' then IspisToWord builds a PrintClass and starts BeginPrint on a new Word instance.
Option Strict Off
Option Explicit On

Imports Centry.FileSystem.mdlFileSystem
Imports Centry.PrintSystem.mdlPrint
Imports ObdaBex.Common
Imports ObdaBex.Database
Imports ObdaBex.Database.Types

Public Class frmPrint

    Inherits DevExpress.XtraEditors.XtraForm

#Region "Polja:Public"
    Public DocumentGroup As DocumentGrupaType
    Public DocumentList() As String  'Lista id-eva dokumenata koje treba ispisati
    ''' <summary>
    ''' Holds default settings when created and is handed unchanged to PrintClass.PrinterSettings in
    ''' IspisToWord.
    ''' </summary>
    Public Printer As System.Drawing.Printing.PrinterSettings = New System.Drawing.Printing.PrinterSettings
    ''' <summary>
    ''' Passed as-is to PrintClass; Nothing is allowed.
    ''' </summary>
    Public DocumentPersonId As Nullable(Of Integer)
#End Region

#Region "Polja:Private"
    Private _PrintWhere As PrintDestinationType = PrintDestinationType.PRINTER
    ''' <summary>
    ''' Copied from cbSave only when Ispis runs, so toggling the checkbox later does not affect a
    ''' print already started.
    ''' </summary>
    Private _SaveDocument As Boolean = False
    Private _Path As String
    Private _IzvjestajGrupa As String
    ''' <summary>
    ''' Starts as REPORT, but Load switches it to TEMPLATE; in REPORT mode IspisToWord returns
    ''' without printing.
    ''' </summary>
    Private mReportSource As ReportSourceType = ReportSourceType.REPORT
    Private _SelectedPrinter As String = ""
    Private _Duplex As PrintDuplexType = PrintDuplexType.OneSided
    ''' <summary>
    ''' Has no initializer, so it keeps the enum's default value until Load assigns Collated.
    ''' </summary>
    Private _Collation As PrintCollationType
    Private _Orientation As PrintOrientationType = PrintOrientationType.Portrait
#End Region

#Region "Metode:Forme"

    ''' <summary>
    ''' Pri inicijalnom pokretanju forme
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Captions must be set before the Duplex and Collation assignments below, because those
        ' setters copy the item Caption into the button text.
        duplex_one_sided.Caption = "Print one sided" & vbNewLine & "Only print on one side of the page"
        duplex_both_horizontal.Caption = "Print on both sides" & vbNewLine & "Flip pages on long edge"
        duplex_both_vertical.Caption = "Print on both sides" & vbNewLine & "Flip pages on short edge"
        collation_collated.Caption = "Collated" & vbNewLine & "1,2,3  1,2,3  1,2,3"
        collation_uncollated.Caption = "Uncollated" & vbNewLine & "1,1,1  2,2,2  3,3,3"
        ' Assigning through the properties rather than the fields makes the buttons show the
        ' matching image and caption.
        Duplex = PrintDuplexType.OneSided
        Collation = PrintCollationType.Collated
        Orientation = PrintOrientationType.Portrait


        Dim bb As DevExpress.XtraBars.BarButtonItem = Nothing
        ' Each installed printer gets its own menu item. A separate PrinterSettings is built per
        ' name only to test IsDefaultPrinter. Selecting the default printer runs the
        ' SelectedPrinter setter, which overrides the Duplex and Collation set just above with
        ' that printer's values. If no printer reports default, _SelectedPrinter stays "" and the
        ' button text is not set.
        For Each s As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            bb = New DevExpress.XtraBars.BarButtonItem
            bb.Caption = s
            bb.Glyph = My.Resources.printer_32
            Dim t As System.Drawing.Printing.PrinterSettings = New System.Drawing.Printing.PrinterSettings()
            t.PrinterName = s
            If t.IsDefaultPrinter Then
                SelectedPrinter = s
            End If
            ' All items share one handler, which uses the item Caption as the printer name, so the
            ' caption must remain the exact printer name.
            AddHandler bb.ItemClick, AddressOf PrinterMenuClicked
            PrinterPopupMenu.AddItem(bb)
        Next

        PrinterPopupMenu.MinWidth = pb_pisac.Width
        DuplexPopupMenu.MinWidth = pb_Duplex.Width
        CollationPopupMenu.MinWidth = pb_Collation.Width
        OrientationPopupMenu.MinWidth = pb_Orientation.Width

        ' Date only, with time at midnight; Ispis formats it and ChangePrintDate writes it.
        PrintDate.DateTime = Now.Date

        ReportSource = ReportSourceType.TEMPLATE

        ' Only .dot templates are shown. With ExecuteEventOnDoubleClick on, a double-click raises
        ' OnExecuteDocument, which previews on screen.
        With BC
            .FolderType = FolderType.Template
            .NewDocumentType = BrowserControl.eNewDocumentType.TEMPLATE
            .FileExtension = "*.dot"
            .Inicijaliziraj()
            .ExecuteEventOnDoubleClick = True
            .PreparePrintWindow()
        End With
        Info()

    End Sub

#End Region
    Friend Property ReportSource() As ReportSourceType
        Get
            Return mReportSource
        End Get
        Set(ByVal Value As ReportSourceType)
            mReportSource = Value
        End Set
    End Property

    Private Sub PrinterMenuClicked(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        SelectedPrinter = e.Item.Caption
    End Sub

    ''' <summary>
    ''' Builds the waiting-count label. For example, 1 CASE document gives "1 predmet čeka na ispis"
    ''' and 3 give "3 predmeta čekaju na ispis". Other groups get no noun, as in "3 čekaju na
    ''' ispis". A Nothing or empty list gives "Nema predmeta za ispis".
    ''' </summary>
    Private Sub Info()
        Try

            If Not (DocumentList Is Nothing) AndAlso DocumentList.Length > 0 Then

                Dim s As String = DocumentList.Length & " "

                Select Case DocumentGroup
                    Case DocumentGrupaType.CASE
                        s = s & IIf(DocumentList.Length <= 1, "predmet", "predmeta")

                End Select
                lblCaption.Text = s & " " & IIf(DocumentList.Length <= 1, "čeka", "čekaju") & " na ispis"
            Else
                lblCaption.Text = "Nema predmeta za ispis"
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub


#Region "Copies"

    Private Sub Copies_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Copies.ButtonClick

        ' Buttons are told apart by their Tag text. The value stays within 1 to 999, the same
        ' range PrintCopies enforces.
        Select Case CStr(e.Button.Tag)
            Case "+"
                If Copies.Value < 999 Then Copies.Value += 1
            Case "-"
                If Copies.Value > 1 Then Copies.Value -= 1
        End Select
    End Sub
#End Region

#Region "Pisaci"

    Friend Property SelectedPrinter() As String
        Get
            Return _SelectedPrinter
        End Get
        Set(ByVal Value As String)

            _SelectedPrinter = Value
            pb_pisac.Image = My.Resources.printer_32
            pb_pisac.Text = _SelectedPrinter

            ' A fresh PrinterSettings with the chosen name reads that printer's own defaults.
            Dim t As System.Drawing.Printing.PrinterSettings = New System.Drawing.Printing.PrinterSettings()
            t.PrinterName = _SelectedPrinter

            ' Printing.Duplex.Default matches no case here, so the previous Duplex choice is kept.
            Select Case t.Duplex
                Case Printing.Duplex.Simplex
                    Duplex = PrintDuplexType.OneSided
                ' Vertical is the flip on the long edge and Horizontal the one on the short edge.
                Case Printing.Duplex.Vertical
                    Duplex = PrintDuplexType.BothSidedLongEdge
                Case Printing.Duplex.Horizontal
                    Duplex = PrintDuplexType.BothSidedShortEdge
            End Select

            Select Case t.Collate
                Case True
                    Collation = PrintCollationType.Collated
                Case False
                    Collation = PrintCollationType.Uncollated
            End Select

        End Set
    End Property
#End Region

#Region "Duplex"
    Friend Property Duplex() As PrintDuplexType
        Get
            Return _Duplex
        End Get
        Set(ByVal Value As PrintDuplexType)
            _Duplex = Value

            ' Each button shows the glyph and caption of the menu item for that mode. An enum
            ' value with no case leaves the button unchanged.
            Select Case _Duplex
                Case PrintDuplexType.OneSided
                    pb_Duplex.Image = duplex_one_sided.Glyph
                    pb_Duplex.Text = duplex_one_sided.Caption
                Case PrintDuplexType.BothSidedLongEdge
                    pb_Duplex.Image = duplex_both_horizontal.Glyph
                    pb_Duplex.Text = duplex_both_horizontal.Caption
                Case PrintDuplexType.BothSidedShortEdge
                    pb_Duplex.Image = duplex_both_vertical.Glyph
                    pb_Duplex.Text = duplex_both_vertical.Caption
            End Select
        End Set
    End Property
#End Region

#Region "Collation"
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
#End Region

#Region "Orientation"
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

        End Set
    End Property
#End Region

#Region "Broj kopija"
    Friend Property PrintCopies() As Integer
        Get
            Return Copies.Value
        End Get
        Set(ByVal Value As Integer)
            ' Clamps to 1..999. For example, 0 becomes 1 and 1500 becomes 999.
            If Value <= 0 Then Value = 1
            If Value > 999 Then Value = 999

            Copies.Value = Value
        End Set
    End Property
#End Region

#Region "Duplex"

    Private Sub duplex_one_sided_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles duplex_one_sided.ItemClick
        Duplex = PrintDuplexType.OneSided
    End Sub

    Private Sub duplex_both_vertical_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles duplex_both_vertical.ItemClick
        Duplex = PrintDuplexType.BothSidedShortEdge
    End Sub

    Private Sub duplex_both_horizontal_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles duplex_both_horizontal.ItemClick
        Duplex = PrintDuplexType.BothSidedLongEdge
    End Sub
#End Region

#Region "Collation"
    Private Sub collation_collated_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles collation_collated.ItemClick
        Collation = PrintCollationType.Collated
    End Sub

    Private Sub collation_uncollated_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles collation_uncollated.ItemClick
        Collation = PrintCollationType.Uncollated
    End Sub

#End Region

#Region "Orientation"

    Private Sub Orientation_portrait_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Orientation_portrait.ItemClick
        Orientation = PrintOrientationType.Portrait
    End Sub

    Private Sub Orientation_landscape_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Orientation_landscape.ItemClick
        Orientation = PrintOrientationType.Landscape
    End Sub

#End Region

#Region "Control events"

    Private Sub BC_OnExecuteDocument(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BC.OnExecuteDocument
        Ispis(PrintDestinationType.SCREEN)
    End Sub

    ''' <summary>
    ''' Returns Nothing when no file is selected. Otherwise the file is used as both Name and Path.
    ''' Ispis only uses the result as a null check.
    ''' </summary>
    Private Function SelectedDocument() As TemplatePrintClass
        If BC.SelectedFile = "" Then Return Nothing
        Return New TemplatePrintClass() With {.Name = BC.SelectedFile, .Path = BC.SelectedFile}
    End Function

    Private Sub Ispis(ByVal PrintTo As PrintDestinationType)

        Try
            ' In template mode with nothing selected, the method returns silently. Finally still
            ' resets the cursor.
            If ReportSource = ReportSourceType.TEMPLATE AndAlso SelectedDocument() Is Nothing Then Exit Sub


            ' Repaints before the wait cursor and the long Word work, so the form does not look
            ' frozen.
            Me.Refresh()
            Me.Cursor = Cursors.WaitCursor
            _SaveDocument = cbSave.Checked

            ' Only CASE documents get their print_date updated in the database, and this happens
            ' before printing starts.
            If Me.DocumentGroup = DocumentGrupaType.CASE Then ChangePrintDate()

            ' The date goes to the template as two-digit day and month and a four-digit year,
            ' separated by dots.
            PrintSystem.mdlPrint.ParameterAdd("param_dat_isp", Format(PrintDate.DateTime, "dd.MM.yyyy"))

            ' Lets the print module reach this form while BeginPrint runs.
            Centry.PrintSystem.mdlPrint.IspisForm = Me

            IspisToWord(PrintTo)


        Catch ex As Exception
            Errors.Message(ex, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub ChangePrintDate()

        Try
            Const Sql As String = "UPDATE document SET print_date = @date WHERE id=@id"

            ' Runs one UPDATE per id. A non-numeric id makes CInt throw. The error is reported,
            ' and the remaining ids are skipped while the earlier updates stay in place. A Nothing
            ' list also ends in the Catch.
            For Each d As String In DocumentList
                ' Params(1) allocates two slots, one for @id and one for @date.
                Dim Params(1) As ObdaBex.Database.DatabaseLayerParameter
                Params(0) = New ObdaBex.Database.DatabaseLayerParameter("@id", DatabaseLayerDBType.Number)
                Params(0).Value = CInt(d)

                Params(1) = New ObdaBex.Database.DatabaseLayerParameter("@date", DatabaseLayerDBType.DateTime)
                Params(1).Value = PrintDate.DateTime

                Common.ExecuteSQL(Sql, Params)
            Next
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

#End Region

#Region "Admin"

    ''' <summary>
    ''' Ispis podataka preko template-a iz word-a
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub IspisToWord(ByVal PrintTo As PrintDestinationType)
        Try
            ' REPORT mode has no printing path here and returns at once.
            Select Case ReportSource
                Case ReportSourceType.REPORT
                    Return
                Case Else

                    ' The string returned for the selected file becomes PrintClass.TemplateName.
                    Dim Template As String = Open_Document("", BC.SelectedFile, False, False, False, Nothing)

                    ' Only the printer settings object, the destination and the save flag reach
                    ' PrintClass. Duplex, Collation, Orientation, SelectedPrinter and PrintCopies
                    ' are not assigned to it here.
                    Dim oPrint As New PrintClass
                    With oPrint
                        .DocumentGroup = Me.DocumentGroup
                        .DocumentList = Me.DocumentList
                        .DocumentPersonId = Me.DocumentPersonId
                        .PrintWhere = PrintTo
                        .PrinterSettings = Me.Printer
                        .TemplateName = Template
                        .SaveFile = _SaveDocument
                    End With
                    ' Starts a new late-bound Word instance on the local machine, stored in
                    ' Active_Word before BeginPrint runs.
                    Active_Word = CreateObject("Word.Application", "")

                    BeginPrint(oPrint, PrintDate.DateTime)
            End Select

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

#End Region


#Region "Buttons:Etc"

    ''' <summary>
    ''' Preview and double-click both print to SCREEN; only the print button sends to PRINTER.
    ''' </summary>
    Private Sub pb_preview_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles pb_preview.Click
        Ispis(PrintDestinationType.SCREEN)
    End Sub

    Private Sub pb_print_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles pb_print.Click
        Ispis(PrintDestinationType.PRINTER)
    End Sub

#End Region

End Class
