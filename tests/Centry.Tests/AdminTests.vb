Imports System.Reflection
Imports Centry
Imports Xunit

''' <summary>
''' Statistics, analysis, the database upgrade and printing: the calculations these
''' make on the rows they are given, without a server.
''' </summary>
Public Class AdminCalculationTests

    ''' <summary>
    ''' Builds a test DataTable from column specs and rows. A spec "name" gives a String column, and
    ''' "name:TypeName" gives a column whose type comes from Type.GetType, so the type must be
    ''' written in full, such as System.Int64. With no rows the table keeps its columns and has zero
    ''' rows, which several tests use as the empty case.
    ''' </summary>
    Private Shared Function Table(columns As String(), ParamArray rows As Object()()) As DataTable
        Dim t As New DataTable
        For Each c In columns
            ' "id:System.Int64" splits into two parts and makes an Int64 column named id; "name"
            ' splits into one part and makes a String column.
            Dim parts = c.Split(":"c)
            t.Columns.Add(parts(0), If(parts.Length > 1, Type.GetType(parts(1)), GetType(String)))
        Next
        For Each r In rows
            ' Each row is an object array that fills the columns by position, so its order must
            ' follow the column specs.
            t.Rows.Add(r)
        Next
        Return t
    End Function

    ''' <summary>
    ''' For the first user, counts 2 and 3 sum to 5, and the second user has 4. By action, the first
    ''' action sums 2 and 4 to 6 and the second has 3. Each result keeps the order in which its key
    ''' first appears.
    ''' </summary>
    <Fact> Public Sub ProjectStatistics_ActionsPerUserAndPerAction_AreSummedInTheOrderFirstMet()
        Dim actions = Table({"id:System.Int64", "name", "action_id:System.Int64", "action_name", "series:System.Int32", "count:System.Int32"},
                            {7L, "Ana", 1L, "Poziv", 1, 2}, {7L, "Ana", 2L, "Opomena", 1, 3}, {9L, "Ivo", 1L, "Poziv", 1, 4})

        ' The same recap serves both groupings because it is told which key and name columns to
        ' group on. The result calls them id and name whatever their source names, which is why
        ' the per-action assertion reads r("id").
        Dim perUser = frmStatistics.CountRecap(actions, "id", "name")
        Dim perAction = frmStatistics.CountRecap(actions, "action_id", "action_name")

        Assert.Equal({"id", "name", "series", "count"}, perUser.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal({"Ana:5", "Ivo:4"}, perUser.Rows.Cast(Of DataRow).Select(Function(r) r("name") & ":" & r("count")))
        Assert.Equal({"1 Poziv:6", "2 Opomena:3"}, perAction.Rows.Cast(Of DataRow).Select(Function(r) r("id") & " " & r("name") & ":" & r("count")))
    End Sub

    ''' <summary>
    ''' With a node count of 2, the value rows are read in records of two, so five rows make two
    ''' full records and one left over. Column types come from the first record's object_type:
    ''' TextBox gives String and Numeric gives Decimal.
    ''' </summary>
    <Fact> Public Sub SurveyAnalysis_ValuesBecomeRowsOfTheNodeCount_TypedByTheFirstNodes()
        Using form As New frmAnalysis
            Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
            Dim values = Table({"value", "object_type", "node"},
                               {"Ime", "TextBox", "Ana"}, {"Dob", "Numeric", "30"}, {"Ime", "TextBox", "Ivo"}, {"Dob", "Numeric", "41"}, {"Ime", "TextBox", "Eva"})
            ' The fields and methods are private and reached by name through reflection, so
            ' renaming one in the form breaks this test only when it runs.
            GetType(frmAnalysis).GetField("dtSurveyValues", flags).SetValue(form, values)
            GetType(frmAnalysis).GetField("iNodeCount", flags).SetValue(form, 2)

            ' FormatGridView is called before PopulateData, and the table read back from
            ' dtGridSource carries both the typed columns and the filled rows.
            GetType(frmAnalysis).GetMethod("FormatGridView", flags).Invoke(form, Nothing)
            GetType(frmAnalysis).GetMethod("PopulateData", flags).Invoke(form, Nothing)

            Dim grid = DirectCast(GetType(frmAnalysis).GetField("dtGridSource", flags).GetValue(form), DataTable)
            Assert.Equal({GetType(String), GetType(Decimal)}, grid.Columns.Cast(Of DataColumn).Select(Function(c) c.DataType))
            ' The fifth value starts a record that never fills, so it is left out.
            Assert.Equal({"Ana 30", "Ivo 41"}, grid.Rows.Cast(Of DataRow).Select(Function(r) r("Ime") & " " & CDec(r("Dob")).ToString(Globalization.CultureInfo.InvariantCulture)))
        End Using
    End Sub

    ''' <summary>
    ''' The fixed-layout table has its columns but no rows, which is the no-fixed-layouts case. The
    ''' editable table has one row, so that row is the one the load takes.
    ''' </summary>
    <Fact> Public Sub AnalysisLayouts_SavingBeforeTheNextLoad_WithNoFixedLayouts_GoesOnToTheChosenLayout()
        Using form As New frmAnalysisBI, closer As New ModalGuard(DialogResult.Yes)
            Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
            form.grdEditableLayouts.DataSource = Table({"id:System.Int64", "name", "template_id:System.Int64", "description"}, {8L, "Prodaja", 3L, ""})
            form.grdFixedLayouts.DataSource = Table({"id:System.Int64", "name", "template_id:System.Int64", "description"})
            ' A layout is open with changes not saved, and the user answers Yes to saving them.
            GetType(frmAnalysisBI).GetField("isFormLoaded", flags).SetValue(form, True)

            ' LoadLayout is looked up without binding flags, so it must stay a public instance
            ' method for GetMethod to find it.
            GetType(frmAnalysisBI).GetMethod("LoadLayout").Invoke(form, Nothing)

            ' The save and the load end at the database, which is not here, but the load has taken the chosen row.
            Assert.Equal("Prodaja", GetType(frmAnalysisBI).GetField("LayoutName", flags).GetValue(form))
        End Using
    End Sub

    ''' <summary>
    ''' The server's table names the third group, then the first, in lower case, while the groups
    ''' were built with upper-case ids. The result therefore shows that ids match regardless of case
    ''' and come back in the table's order, not the list's. The second group is not named and is
    ''' left out.
    ''' </summary>
    <Fact> Public Sub DatabaseUpgrade_RunsTheGroupsTheServerNames_InItsOrder_AndNoneWhenItNamesNone()
        Dim first As New UpdateGroup("BD26A279-BCED-4E4D-B800-B073B2C4966F"), second As New UpdateGroup("D23FACC6-9BD3-47AB-A392-32FA5DFF7069"), third As New UpdateGroup("1431AA00-48A2-45D2-85B6-27A2A06699AD")
        Dim all As New List(Of UpdateGroup) From {first, second, third}

        Dim toRun = DatabaseUpdater.GroupsStillToRun(all, Table({"group_id"}, {"1431aa00-48a2-45d2-85b6-27a2a06699ad"}, {"bd26a279-bced-4e4d-b800-b073b2c4966f"}))

        Assert.Equal({third, first}, toRun)
        ' A table with no rows gives Nothing, not an empty list, so a caller has to test for
        ' Nothing.
        Assert.Null(DatabaseUpdater.GroupsStillToRun(all, Table({"group_id"})))
    End Sub

    ''' <summary>
    ''' The two parameters named URED_NAZIV in different case leave only the later value typed.
    ''' URED_NAZIV also fills URED_NAZIV2, and PRELOM fills PRELOM1. NEMA_OZNAKE matches no
    ''' bookmark, so it types nothing and raises nothing.
    ''' </summary>
    <Fact> Public Sub PrintTemplate_ParametersFillEveryBookmarkOfTheirName_NewPageBreaksThePage()
        Dim doc As New PrintTemplateDocument("URED_NAZIV", "DATUM", "URED_NAZIV2", "PRELOM1")
        Dim keptWord = PrintSystem.mdlPrint.Active_Word
        ' Active_Word is shared module state. Pointing it at the template's application makes the
        ' module's selection calls land in the recording selection.
        PrintSystem.mdlPrint.Active_Word = doc.App
        Try
            PrintSystem.mdlPrint.ScanBookmarkName(doc)
            PrintSystem.mdlPrint.ParametersClear()
            PrintSystem.mdlPrint.ParameterAdd("ured_naziv", "Stari naziv")
            PrintSystem.mdlPrint.ParameterAdd("URED_NAZIV", "Centry d.o.o.")
            PrintSystem.mdlPrint.ParameterAdd("PRELOM", "NEWPAGE")
            PrintSystem.mdlPrint.ParameterAdd("NEMA_OZNAKE", "x")

            ' Typing over a bookmark removes it from the live list. Walking each parameter's
            ' bookmarks from the last back therefore leaves the indices still to visit unchanged.
            PrintSystem.mdlPrint.ParameterPrint(doc)

            ' Parameter by parameter, each one's bookmarks from the last back; DATUM has no parameter and stays as it is.
            Assert.Equal({"URED_NAZIV2: Centry d.o.o.", "URED_NAZIV: Centry d.o.o.", "PRELOM1: <page break>"}, doc.App.Selection.Typed)
        Finally
            ' The Finally restores the shared application and empties the parameter list, so
            ' neither carries over into other tests.
            PrintSystem.mdlPrint.Active_Word = keptWord
            PrintSystem.mdlPrint.ParametersClear()
        End Try
    End Sub

    <Fact> Public Sub PrintTemplate_SavingBlanksEveryBookmarkLeft_AndClearingBlanksThemAll()
        Dim keptWord = PrintSystem.mdlPrint.Active_Word
        Try
            Dim saved As New PrintTemplateDocument("KL_IME", "KL_ADRESA", "STARNET_FIELD1", "CAS_NUMBER", "CAS_NAME")
            PrintSystem.mdlPrint.Active_Word = saved.App
            ' Typing over a bookmark removes it, so the names left in the list are exactly those
            ' that EmptyFormFields did not blank.
            PrintSystem.mdlPrint.EmptyFormFields(saved)
            Assert.Equal({"STARNET_FIELD1"}, saved.BookMarks.List.Select(Function(b) b.Name).ToArray)

            Dim cleared As New PrintTemplateDocument("CTR_AMOUNT", "CTR_NAME", "CTR_POS")
            PrintSystem.mdlPrint.Active_Word = cleared.App
            PrintSystem.mdlPrint.ClearBookMark(cleared)
            ' Each cleared bookmark gets two spaces. The entries are sorted because the test does
            ' not depend on the order in which ClearBookMark visits them.
            Assert.Equal({"CTR_AMOUNT:  ", "CTR_NAME:  ", "CTR_POS:  "}, cleared.App.Selection.Typed.OrderBy(Function(t) t).ToArray)
        Finally
            PrintSystem.mdlPrint.Active_Word = keptWord
        End Try
    End Sub

    <Fact> Public Sub PrintPreview_UncollatedAndLongEdgeChoices_ReachThePrintDocument()
        Using preview As New frmPrintPreview With {.PrintCopies = 3}
            ' Opened with no documents, the preview loads to its end, where the menus take their buttons' width.
            preview.Show()
            Assert.Equal(preview.pb_Orientation.Width, preview.OrientationPopupMenu.MinWidth)
            Dim document As New Printing.PrintDocument
            document.PrinterSettings.Collate = True
            ' The PrintDocument starts with Collate set to True. Reading back False after the
            ' start-of-print handler shows that the handler copied the form's uncollated choice
            ' onto it.
            GetType(frmPrintPreview).GetMethod("collation_uncollated_ItemClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(preview, {Nothing, Nothing})
            GetType(frmPrintPreview).GetMethod("duplex_both_horizontal_ItemClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(preview, {Nothing, Nothing})
            GetType(frmPrintPreview).GetMethod("PrintingSystem_StartPrint", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(preview, {Nothing, New DevExpress.XtraPrinting.PrintDocumentEventArgs(document)})
            ' PrinterSettings.Copies is a Short, hence 3S.
            Assert.Equal(3S, document.PrinterSettings.Copies)
            Assert.False(document.PrinterSettings.Collate)
            ' Vertical is the flip on the long edge.
            Assert.Equal(Printing.Duplex.Vertical, document.PrinterSettings.Duplex)
        End Using
    End Sub

    <Fact> Public Sub PrintPreview_SeveralDocuments_EachPrintsWithTheChosenCopiesAndOrientation()
        Using preview As New frmPrintPreview With {.PrintCopies = 2}
            For Each name In {"Tablica", "Graf"}
                ' Two printing systems are added under their tab names before Show, and landscape
                ' is then chosen only once for the whole form.
                preview.printingSystemCollection.Add(New frmPrintPreview.clsPrinterSystem(New DevExpress.XtraPrinting.PrintingSystem, New DevExpress.XtraPrinting.PrintableComponentLink, name))
            Next
            preview.Show()
            GetType(frmPrintPreview).GetMethod("Orientation_landscape_ItemClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(preview, {Nothing, Nothing})
            ' Each document's settings are read when it starts printing; the print stops there, as there is no printer here.
            Dim printed As New List(Of String)
            For Each doc As frmPrintPreview.clsPrinterSystem In preview.printingSystemCollection
                ' The BeginPrint handler is reached through StartPrint's event args. It records
                ' the tab name, copies and landscape flag as they stand at that moment.
                AddHandler doc.PrintingSystem.StartPrint, Sub(s, e) AddHandler e.PrintDocument.BeginPrint, Sub(d, p)
                                                                                                             printed.Add(doc.text & ": " & e.PrintDocument.PrinterSettings.Copies & " " & doc.PrintingSystem.PageSettings.Landscape)
                                                                                                             p.Cancel = True
                                                                                                         End Sub
            Next
            ' Both entries in the recorded list show that this one click prints every document in
            ' printingSystemCollection.
            GetType(frmPrintPreview).GetMethod("pb_print_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(preview, {Nothing, Nothing})
            ' The first tab is the visible one; the other is printed with the same choices.
            Assert.Equal({"Tablica: 2 True", "Graf: 2 True"}, printed)
        End Using
    End Sub

End Class

''' <summary>
''' A print template as the print module reaches it (late bound, as Word's document): numbered
''' bookmarks that select themselves in the application's selection, which records what is typed.
''' As in Word, a bookmark typed over is gone, and the bookmarks are walked by their live index.
''' </summary>
Public Class PrintTemplateDocument
    ''' <summary>
    ''' The document and all its bookmarks share one application, so a bookmark's Select and the
    ''' next TypeText meet in the same selection.
    ''' </summary>
    Public ReadOnly App As New PrintTemplateApp
    Public ReadOnly Property BookMarks As New PrintTemplateBookmarks

    Public Sub New(ParamArray names As String())
        For Each n In names
            ' Each bookmark gets its own list as Owner, which is how typing over it removes it
            ' from this document.
            BookMarks.List.Add(New PrintTemplateBookmark With {.Name = n, .App = App, .Owner = BookMarks.List})
        Next
    End Sub

    Public Sub UndoClear()
    End Sub
End Class

''' <summary>
''' DefaultMember("Item") lets a late-bound call such as BookMarks(1) or BookMarks("DATUM") resolve
''' to Item.
''' </summary>
<DefaultMember("Item")>
Public Class PrintTemplateBookmarks
    Implements IEnumerable
    Friend ReadOnly List As New List(Of PrintTemplateBookmark)
    Default Public ReadOnly Property Item(index As Object) As PrintTemplateBookmark
        Get
            ' Names match regardless of case, and First throws InvalidOperationException when none
            ' matches. Numbers are 1-based, so 0 or a number above Count throws
            ' ArgumentOutOfRangeException.
            If TypeOf index Is String Then Return List.First(Function(b) b.Name.Equals(index, StringComparison.OrdinalIgnoreCase))
            Return List(CInt(index) - 1)
        End Get
    End Property
    Public ReadOnly Property Count As Integer
        Get
            Return List.Count
        End Get
    End Property
    ''' <summary>
    ''' Count and the index are re-read at every step, so removing items during a For Each does not
    ''' throw as List's own enumerator would. Removing the current item, however, shifts the next
    ''' one into its place and skips it. With A, B, C, typing over A at index 0 moves on to index 1
    ''' and yields C, passing over B.
    ''' </summary>
    Public Iterator Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Dim i As Integer = 0
        While i < List.Count
            Yield List(i)
            i += 1
        End While
    End Function
End Class

Public Class PrintTemplateBookmark
    Public Property Name As String
    Friend App As PrintTemplateApp
    Friend Owner As List(Of PrintTemplateBookmark)
    Public Sub [Select]()
        ' Stores both the name and the bookmark, so the next TypeText is reported under this name
        ' and removes this bookmark.
        App.Selection.At = Name
        App.Selection.Bookmark = Me
    End Sub
End Class

Public Class PrintTemplateApp
    Public ReadOnly Property Selection As New PrintTemplateSelection
End Class

Public Class PrintTemplateSelection
    ''' <summary>
    ''' Stays empty until a bookmark is selected, so anything typed before then is recorded as ": "
    ''' followed by the text.
    ''' </summary>
    Public At As String = ""
    Friend Bookmark As PrintTemplateBookmark
    Public ReadOnly Typed As New List(Of String)
    Public Sub TypeText(Text As String)
        Typed.Add(At & ": " & Text)
        ' The bookmark is forgotten after removal. A second TypeText without a new Select is still
        ' recorded under the same name but removes nothing.
        If Bookmark IsNot Nothing Then Bookmark.Owner.Remove(Bookmark) : Bookmark = Nothing
    End Sub
    Public Sub InsertBreak(Optional Type As Integer = 7)
        ' Unlike TypeText, a break leaves the selected bookmark in its list.
        Typed.Add(At & ": " & If(Type = 7, "<page break>", "<break " & Type & ">"))
    End Sub
End Class

''' <summary>
''' The main window behind the licence, as ICentry.Initialize creates it, with the database layer
''' pointed at SQL Server on this machine (none answers: that is where database jobs end). Its server
''' list (one server, so no server editor opens) and layouts are kept in a data folder of its own.
''' </summary>
Public Class MainWindowFixture
    Implements IDisposable

    ''' <summary>
    ''' This single main window serves every test of MainWindowJobTests. xUnit builds the fixture
    ''' once for the class and disposes it after the last test.
    ''' </summary>
    Public ReadOnly Main As frmMain
    Private ReadOnly _savedCommon As ObdaBex.Database.DatabaseLayer
    ''' <summary>
    ''' Field initializers run before the constructor body, so this holds the path from before the
    ''' change, ready for Dispose to restore.
    ''' </summary>
    Private ReadOnly _savedUserDataPath As String = mdlVariables.AppConfig.UserDataPath
    ''' <summary>
    ''' A fresh folder under the temp path for each fixture; the "N" format writes the GUID as 32
    ''' hex digits without hyphens.
    ''' </summary>
    Private ReadOnly _userDataPath As String = IO.Path.Combine(IO.Path.GetTempPath(), "centry-main-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' The path is switched before the servers are saved and before frmMain is created, so the
        ' list lands in the temporary folder where the new window looks.
        mdlVariables.AppConfig.UserDataPath = _userDataPath
        mdlSecurity.SaveServers("<connections><connection><type>SQL</type><name>Centry</name><server>localhost</server><catalog>centry</catalog>" &
                                "<guid>G1</guid><username>centry</username><password>centry</password><folder></folder></connection></connections>")
        Main = New frmMain()
        mdlFunctions.AppMainForm = Main
        Main.Show()
        ' The database layer in use is kept before it is replaced, so Dispose can put it back.
        _savedCommon = mdlVariables.Common
        mdlVariables.Common = New ObdaBex.Database.DatabaseLayer(ObdaBex.Database.DatabaseLayer.eDatabaseType.SqlServer)
        Try
            ' The one-second connect timeout keeps the refused connection short. Only SqlException
            ' is swallowed, so any other failure of Connect fails the fixture.
            mdlVariables.Common.Connect("localhost", "centry", "centry", "Centry", "Connect Timeout=1")
        Catch ex As SqlClient.SqlException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Undoes the constructor in turn: restores the old layer, drops the main form, restores
        ' the old data path and deletes the temporary folder with its contents.
        mdlVariables.Common = _savedCommon
        Main.Dispose()
        mdlFunctions.AppMainForm = Nothing
        mdlVariables.AppConfig.UserDataPath = _savedUserDataPath
        IO.Directory.Delete(_userDataPath, True)
    End Sub
End Class

''' <summary>
''' Each finance, statistics, analysis, administration and code-list job opened from its menu item
''' of the main window.
''' </summary>
Public Class MainWindowJobTests
    Implements IClassFixture(Of MainWindowFixture)

    Private ReadOnly _main As frmMain

    Public Sub New(fixture As MainWindowFixture)
        _main = fixture.Main
    End Sub

    ''' <summary>Clicks the menu item; returns the window it opened and the modal windows met.</summary>
    Private Function Click(handler As String, ByRef modals As List(Of String)) As Form
        ' The guard is already active while old tabs close, so their questions are answered. Its
        ' record is then cleared, so only the modal windows raised by the clicked handler are
        ' returned.
        Using closer As New ModalGuard
            CloseWindows()
            closer.Closed.Clear()
            GetType(frmMain).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(_main, {Nothing, Nothing})
            modals = closer.Closed
        End Using
        ' Returns Nothing when the handler opened no tab; SingleOrDefault throws if it opened more
        ' than one.
        Return _main.MdiChildren.SingleOrDefault
    End Function

    ''' <summary>Closes the open tabs (an edit window's question whether to save is answered by the closer).</summary>
    Private Sub CloseWindows()
        ' MdiChildren returns an array, so closing forms while looping over it does not disturb
        ' the loop.
        For Each f In _main.MdiChildren
            f.Close()
        Next
        ' Processes the messages queued by the closing before the next handler runs.
        Application.DoEvents()
    End Sub

    <Theory>
    <InlineData("pb_invoices_ItemClick", "frmInvoiceList")>
    <InlineData("pb_input_invoices_ItemClick", "frmInputInvoiceList")>
    <InlineData("pb_menu_statistics_analysis_ItemClick", "frmAnalysis")>
    <InlineData("pb_menu_statistics_analysis_report_ItemClick", "frmAnalysisBI")>
    <InlineData("pb_menu_administration_activity_ItemClick", "frmSystemActivity")>
    <InlineData("pb_menu_help_about_ItemClick", "frmAbout")>
    Public Sub MenuItem_OpensItsWindow(handler As String, window As String)
        Dim modals As List(Of String) = Nothing
        ' The opened tab is matched to the expected window by its form type's name, compared as a
        ' string.
        Assert.Equal(window, Click(handler, modals).GetType.Name)
    End Sub

    <Theory>
    <InlineData("pb_tariff_ItemClick", "Tariff")>
    <InlineData("pb_tariff_calculation_ItemClick", "TariffCalculationHead")>
    <InlineData("pb_tariff_calculation_type_ItemClick", "TariffCalculationType")>
    <InlineData("pb_menu_data_interest_ItemClick", "Interest")>
    <InlineData("pb_menu_data_tax_ItemClick", "Tax")>
    <InlineData("pb_menu_data_currency_ItemClick", "Currency")>
    <InlineData("pb_menu_payment_type_ItemClick", "PaymentType")>
    <InlineData("pb_menu_payment_device_ItemClick", "PaymentDevice")>
    <InlineData("pb_menu_business_space_ItemClick", "BusinessSpace")>
    <InlineData("pb_menu_invoice_type_ItemClick", "InvoiceType")>
    <InlineData("pb_menu_statistics_analysis_template_ItemClick", "StatisticsAnalysisTemplate")>
    <InlineData("pb_menu_administration_user_ItemClick", "User")>
    <InlineData("pb_menu_administration_group_ItemClick", "Group")>
    <InlineData("pb_menu_administration_voip_ItemClick", "SIPAccount")>
    <InlineData("pb_menu_organizations_ItemClick", "Organization")>
    <InlineData("BarButtonItem6_ItemClick", "UserStatus")>
    <InlineData("pb_menu_data_partner_ItemClick", "Entity")>
    <InlineData("pb_menu_data_country_ItemClick", "Country")>
    <InlineData("pb_menu_data_county_ItemClick", "County")>
    <InlineData("pb_menu_data_city_ItemClick", "City")>
    <InlineData("pb_menu_data_person_type_ItemClick", "PersonType")>
    <InlineData("pb_menu_data_vehicle_type_ItemClick", "VehicleType")>
    <InlineData("pb_menu_data_assets_type_ItemClick", "AssetsType")>
    <InlineData("pb_menu_data_person_behavior_ItemClick", "PersonBehavior")>
    <InlineData("pb_menu_data_company_type_ItemClick", "CompanyType")>
    <InlineData("pb_menu_data_company_status_ItemClick", "CompanyStatus")>
    <InlineData("pb_menu_data_educational_status_ItemClick", "EducationalStatus")>
    <InlineData("pb_menu_data_employment_status_ItemClick", "EmploymentStatus")>
    <InlineData("pb_menu_data_marital_status_ItemClick", "MaritalStatus")>
    <InlineData("pb_menu_data_children_status_ItemClick", "ChildrenStatus")>
    <InlineData("pb_menu_data_importance_status_ItemClick", "ImportanceStatus")>
    <InlineData("pb_menu_data_debtor_status_ItemClick", "DebtorStatus")>
    <InlineData("pb_menu_data_debtor_position_ItemClick", "DebtorPosition")>
    <InlineData("pb_menu_inactivity_reason_ItemClick", "InactivityReason")>
    <InlineData("pb_menu_data_settlement_type_ItemClick", "SettlementType")>
    <InlineData("pb_menu_data_bid_rejection_reason_ItemClick", "BidRejectionReason")>
    <InlineData("pb_menu_data_bid_rejection_strategy_ItemClick", "BidRejectionStrategy")>
    <InlineData("pb_menu_data_bid_contact_result_ItemClick", "ContactResult")>
    <InlineData("pb_menu_data_contact_strategy_ItemClick", "ContactStrategy")>
    <InlineData("pb_menu_data_measurement_unit_ItemClick", "MeasurementUnit")>
    <InlineData("pb_menu_data_implementation_activity_ItemClick", "ImplementationActivity")>
    <InlineData("pb_menu_documentation_type_ItemClick", "DocumentationType")>
    Public Sub CodeListMenuItem_OpensItsList_WhichReadsSqlServer(handler As String, kind As String)
        Dim modals As List(Of String) = Nothing
        Dim list = Assert.IsType(Of frmDataList)(Click(handler, modals))
        ' Every code-list item opens the same frmDataList, which is told apart by
        ' CentryDataObjectType; that enum value's name must equal the given kind.
        Assert.Equal(kind, list.CentryDataObjectType.ToString)
        ' Its rows come from SQL Server: the refused connection is reported in the error window.
        Assert.Contains("frmErrorMessage", modals)
    End Sub

    <Fact> Public Sub RealEstateTypes_OpenEmpty_UntilSearched()
        Dim modals As List(Of String) = Nothing
        Dim list = Assert.IsType(Of frmDataList)(Click("pb_menu_data_real_estate_type_ItemClick", modals))
        Assert.Equal(DataObjectType.RealEstateType, list.CentryDataObjectType)
        ' The other lists meet an error window, but this one meets no modal window on opening, so
        ' it makes no failing query then.
        Assert.Empty(modals)
    End Sub

    ''' <summary>
    ''' These windows reach SQL Server as they load (the report setup records the creation of its
    ''' folder there first), outside any error handling of their own: their Load ends there (they are not shown here, as the refused connection would leave them half open).
    ''' </summary>
    <Theory>
    <InlineData(GetType(frmStatisticsCommunication), "frmStatisticsCommunication_Load")>
    <InlineData(GetType(frmReportAdministration), "frmReportAdministration_Load")>
    <InlineData(GetType(frmUserStatusHistory), "frmUserStatusHistory_Load")>
    Public Sub WindowLoad_ReadsSqlServer_AndEndsThere(window As Type, load As String)
        ' The form is created with its parameterless constructor and never shown. Its Load handler
        ' is called directly with the form as sender.
        Using form = DirectCast(Activator.CreateInstance(window), Form)
            ' Reflection wraps whatever the handler throws in a TargetInvocationException, so the
            ' real cause has to be unwrapped.
            Dim e = Assert.Throws(Of TargetInvocationException)(Sub() window.GetMethod(load, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {form, EventArgs.Empty}))
            ' The file system wraps what stopped it: at the bottom stands SQL Server's refusal.
            Dim cause As Exception = e.InnerException
            ' Follows the chain to the innermost exception, which must be the SqlException however
            ' many layers wrap it.
            While cause.InnerException IsNot Nothing
                cause = cause.InnerException
            End While
            Assert.IsType(Of SqlClient.SqlException)(cause)
        End Using
    End Sub

    <Fact> Public Sub SystemAdministration_ReadsItsSettingsFromSqlServer_AndEndsThere()
        Dim modals As List(Of String) = Nothing
        ' No tab opens, and exactly one modal window, the error window, is met.
        Assert.Null(Click("pb_menu_administration_system_ItemClick", modals))
        Assert.Equal({"frmErrorMessage"}, modals)
    End Sub

    <Fact> Public Sub LoginButton_WaitsForBothUserNameAndPassword()
        Dim keptName As String = _main.username.Text
        Try
            _main.username.Text = "ana" : _main.password.Text = ""
            ' The button is enabled only once both boxes hold text; each change of Text is checked
            ' on its own.
            Assert.False(_main.pb_login.Enabled)
            _main.username.Text = "" : _main.password.Text = "tajna"
            Assert.False(_main.pb_login.Enabled)
            _main.username.Text = "ana"
            Assert.True(_main.pb_login.Enabled)
        Finally
            ' Restores the user name and empties the password, leaving the shared window as the
            ' other tests expect.
            _main.username.Text = keptName : _main.password.Text = ""
        End Try
    End Sub

    <Fact> Public Sub DatabaseUpgradeAtLogin_AsksSqlServerForTheGroupsStillToRun()
        ' Call allows invoking a method on a New expression as a statement. The SqlException
        ' reaching the test shows that CheckDatabaseUpgrade lets it through.
        Assert.Throws(Of SqlClient.SqlException)(Sub() Call New DatabaseUpdater().CheckDatabaseUpgrade())
    End Sub

    <Fact> Public Sub Report_OpensInAPreviewTab_WithItsDocument()
        Dim rows As New DataTable("Survey")
        rows.Columns.Add("pitanje") : rows.Rows.Add("Zadovoljni?")
        Dim report As New DevExpress.XtraReports.UI.XtraReport With {.DisplayName = "Ankete", .DataSource = rows}
        ' The open tabs are closed under a guard that answers any question, so the preview is the
        ' only child afterwards.
        Using New ModalGuard
            CloseWindows()
        End Using

        mdlFunctions.PreviewReport(report)

        Dim preview = Assert.IsType(Of frmReportPreview)(_main.MdiChildren.Single)
        ' The tab title is the fixed prefix followed by the report's DisplayName.
        Assert.Equal("Izvještaj - Ankete", preview.Text)
        ' The preview shows the report's own printing system object, and its toolbar is bound to
        ' that same preview control.
        Assert.Same(report.PrintingSystem, preview.PControl.PrintingSystem)
        Assert.Same(preview.PControl, preview.PrintBarManager1.PrintControl)
    End Sub

End Class
