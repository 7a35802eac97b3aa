''' <summary>
''' A list window that shows, searches, adds, edits, deletes and prints the records of one data
''' object type, chosen through CentryDataObjectType. Setting that property fills the state the rest
''' of the form reads: the source table, the base SELECT, an optional ORDER BY, the window and
''' button titles, the glyphs and the grid columns. The Load handler then copies those values onto
''' the controls, builds a chooser-based search filter and, unless auto search is off, runs Trazi.
''' Trazi joins the base query, the filter's WHERE part and the ordering, and binds the result to
''' the grid. Novi, Otvori and Obrisi are reached from toolbar buttons, the popup menu, keys and
''' double-clicks, and each updates the grid in place instead of reloading it, so the property must
''' be set before the form loads.
''' </summary>
Public Class frmTestList
#Region "Local Variables"
    ''' <summary>
    ''' Nothing in this class assigns it, so it stays empty and is passed unchanged as the last
    ''' argument of every CreateGridRow call.
    ''' </summary>
    Private CurrentAlias As String = ""     'Trenutni prefix podatkovnih stupaca
    Private CurrentTable As String = ""     'Trenutna izvorna tabela
    ''' <summary>
    ''' Set only by the CentryDataObjectType setter. Trazi puts it first in the SQL it builds, and
    ''' Novi, Otvori and the item-changed handler hand it to CreateGridRow so that single rows can
    ''' be fetched again.
    ''' </summary>
    Private CurrentQuery As String = ""     'Trenutni query podataka u mreži
    Private CurrentWhere As String = ""     'Trenutni filter podataka
    ''' <summary>
    ''' Empty unless the type is Entity, Group, User or UserStatus, which set "ORDER by name". Trazi
    ''' appends it after the filter's WHERE part.
    ''' </summary>
    Private CurrentOrderBy As String = ""   'Polje sortiranja
    ''' <summary>
    ''' Rebuilt from WindowTitle on every print click, so it never keeps a stale title.
    ''' </summary>
    Private PrintName As String = ""        'Naslov na ispisu
    ''' <summary>
    ''' The Load handler copies this to both the form text and lblCaption, and the print handler
    ''' builds PrintName from it.
    ''' </summary>
    Private WindowTitle As String = ""      'Naslov forme
    Private TitleNew As String = ""         'Naslov gumba novog
    Private TitleEdit As String = ""        'Naslov gumba editiranja
    Private TitleDelete As String = ""      'Naslov gumba brisanja
    ''' <summary>
    ''' The three button glyphs start as the star images and are replaced only by types that pick
    ''' their own set, such as Action, Entity, Group, SIPAccount and User.
    ''' </summary>
    Private GlyphNew As Bitmap = My.Resources.star_yellow_add_32            'Slika novog
    Private GlyphEdit As Bitmap = My.Resources.star_yellow_edit_32          'Slika editiranja
    Private GlyphDelete As Bitmap = My.Resources.star_yellow_delete_32      'Slika brisanja
    ''' <summary>
    ''' Both stay Nothing until the type is set. The setter then fills them with the 32 and 16 pixel
    ''' images for that type.
    ''' </summary>
    Private GlyphCaption As Bitmap = Nothing                                'Slika naslova forme
    Private GlyphFormIcon As Bitmap = Nothing                               'Slika naslova forme
    ''' <summary>
    ''' Only PhoneBook and RealEstateType turn it off. The grid then starts empty and is first
    ''' filled when the search filter raises OnFilter.
    ''' </summary>
    Private bAutoSearch As Boolean = True                                   'Automatska pretraga podataka
#End Region

    ''' <summary>
    ''' Backing field that starts as None. The Set block is the only code shown that changes it, and
    ''' Novi, Otvori, Obrisi and the Load handler read it through the property.
    ''' </summary>
    Private mCentryDataObjectType As mdlEnumerators.DataObjectType = mdlEnumerators.DataObjectType.None
    ''' <summary>
    ''' The property setter does the configuration for the whole form. It clears the old columns,
    ''' looks up the table and images through mdlFunctions, and sets the query, titles, glyphs and
    ''' columns for each type in one Select Case. A type that adds no columns gets the default
    ''' columns after the Select. It finally sets the caption image and the form icon, so View and
    ''' CaptionImage must already exist when it is called.
    ''' </summary>
    Friend Property CentryDataObjectType() As mdlEnumerators.DataObjectType
        Get
            Return mCentryDataObjectType
        End Get
        Set(value As mdlEnumerators.DataObjectType)
            'Tip liste podataka
            mCentryDataObjectType = value
            ' Clearing first keeps columns from piling up if the type is set more than once, and
            ' it makes the default-column check after the Select mean "this case added none".
            View.Columns.Clear()
            'Podesi tabelu i ikonu
            CurrentTable = mdlFunctions.GetDataObjectTypeTable(mCentryDataObjectType)
            GlyphCaption = mdlFunctions.GetDataObjectTypeImage(mCentryDataObjectType, mdlEnumerators.ImageSizeType.Image32)
            GlyphFormIcon = mdlFunctions.GetDataObjectTypeImage(mCentryDataObjectType, mdlEnumerators.ImageSizeType.Image16)
            ' Only Country and County clear this flag. Because they add no columns, they end up
            ' with just the name column. For example, AssetsType gets Naziv at width 400 and Opis
            ' at width 500, while Country gets only Naziv at width 400.
            Dim bDescriptionView As Boolean = True                              'Vidjeti opis
            ' Each case sets at least the query, window title and button titles. Cases with no
            ' AddViewColumn calls fall back to the default columns added after the Select.
            Select Case mCentryDataObjectType
                Case mdlEnumerators.DataObjectType.Action
                    CurrentQuery = "SELECT * FROM action"
                    WindowTitle = "Radnje"
                    TitleNew = "Nova radnja"
                    TitleEdit = "Ažuriraj radnju"
                    TitleDelete = "Obriši radnju"
                    GlyphNew = My.Resources.transform_add_32
                    GlyphEdit = My.Resources.transform_edit_32
                    GlyphDelete = My.Resources.transform_remove_32
                    'Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Prioritet", "priority", 80)
                    AddViewColumn(View, "Opis", "description", 300)
                Case mdlEnumerators.DataObjectType.AssetsType
                    CurrentQuery = "SELECT * FROM assets_type"
                    WindowTitle = "Vrste imovine"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"
                Case mdlEnumerators.DataObjectType.BidRejectionReason
                    CurrentQuery = "SELECT * FROM BidRejectionReason"
                    WindowTitle = "Razlozi odbijanja ponuda"
                    TitleNew = "Novi razlog"
                    TitleEdit = "Ažuriraj razlog"
                    TitleDelete = "Obriši razlog"
                Case mdlEnumerators.DataObjectType.BidRejectionStrategy
                    CurrentQuery = "SELECT * FROM BidRejectionStrategy"
                    WindowTitle = "Strategije odbijanja ponuda"
                    TitleNew = "Nova strategija"
                    TitleEdit = "Ažuriraj strategiju"
                    TitleDelete = "Obriši strategiju"
                Case mdlEnumerators.DataObjectType.CalendarAction
                    CurrentQuery = "SELECT * FROM calendar_action"
                    WindowTitle = "Radnje kalendara"
                    TitleNew = "Nova radnja"
                    TitleEdit = "Ažuriraj radnju"
                    TitleDelete = "Obriši radnju"
                    GlyphNew = My.Resources.transform_add_32
                    GlyphEdit = My.Resources.transform_edit_32
                    GlyphDelete = My.Resources.transform_remove_32
                    'Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Opis", "description", 300)
                Case mdlEnumerators.DataObjectType.ChildrenStatus
                    CurrentQuery = "SELECT * FROM children_status"
                    WindowTitle = "Statusi djece"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"
                Case mdlEnumerators.DataObjectType.CompanyStatus
                    CurrentQuery = "SELECT * FROM company_status"
                    WindowTitle = "Statusi tvrtki"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"
                Case mdlEnumerators.DataObjectType.CompanyType
                    CurrentQuery = "SELECT * FROM company_type"
                    WindowTitle = "Vrste tvrtki"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"
                Case mdlEnumerators.DataObjectType.ContactResult
                    CurrentQuery = "SELECT * FROM contact_result"
                    WindowTitle = "Rezultati kontakata"
                    TitleNew = "Novi rezultat"
                    TitleEdit = "Ažuriraj rezultat"
                    TitleDelete = "Obriši rezultat"
                Case mdlEnumerators.DataObjectType.ContactStrategy
                    CurrentQuery = "SELECT * FROM contact_strategy"
                    WindowTitle = "Strategije kontaktiranja"
                    TitleNew = "Nova strategija"
                    TitleEdit = "Ažuriraj strategiju"
                    TitleDelete = "Obriši strategiju"
                Case mdlEnumerators.DataObjectType.City
                    CurrentQuery = "SELECT * FROM vwCity"
                    WindowTitle = "Mjesta"
                    TitleNew = "Novo mjesto"
                    TitleEdit = "Ažuriraj mjesto"
                    TitleDelete = "Obriši mjesto"
                    'Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 300)
                    AddViewColumn(View, "Pošta", "zip", 100)
                    AddViewColumn(View, "Regija", "county_name", 200)
                    AddViewColumn(View, "Država", "country_name", 200)
                Case mdlEnumerators.DataObjectType.Country
                    CurrentQuery = "SELECT * FROM country"
                    WindowTitle = "Države"
                    TitleNew = "Nova država"
                    TitleEdit = "Ažuriraj državu"
                    TitleDelete = "Obriši državu"
                    bDescriptionView = False
                Case mdlEnumerators.DataObjectType.County
                    CurrentQuery = "SELECT * FROM county"
                    WindowTitle = "Regije"
                    TitleNew = "Nova regija"
                    TitleEdit = "Ažuriraj regiju"
                    TitleDelete = "Obriši regiju"
                    bDescriptionView = False
                Case mdlEnumerators.DataObjectType.Currency
                    CurrentQuery = "SELECT * FROM vwCurrency"
                    WindowTitle = "Valute"
                    TitleNew = "Nova valuta"
                    TitleEdit = "Ažuriraj valutu"
                    TitleDelete = "Obriši valutu"
                    'Stvori stupce poglede
                    AddViewColumn(View, "Šifra", "code", 100)
                    AddViewColumn(View, "Naziv", "name", 300)
                    AddViewColumn(View, "Država", "country_name", 200)
                Case mdlEnumerators.DataObjectType.DebtorPosition
                    CurrentQuery = "SELECT * FROM debtor_position"
                    WindowTitle = "Pozicije dužnika"
                    TitleNew = "Nova pozicija"
                    TitleEdit = "Ažuriraj poziciju"
                    TitleDelete = "Obriši poziciju"
                Case mdlEnumerators.DataObjectType.DebtorStatus
                    CurrentQuery = "SELECT * FROM debtor_status"
                    WindowTitle = "Statusi dužnika"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"
                Case mdlEnumerators.DataObjectType.EducationalStatus
                    CurrentQuery = "SELECT * FROM educational_status"
                    WindowTitle = "Obrazovni statusi"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"
                Case mdlEnumerators.DataObjectType.EmploymentStatus
                    CurrentQuery = "SELECT * FROM employment_status"
                    WindowTitle = "Statusi zaposlenja"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"
                Case mdlEnumerators.DataObjectType.Entity
                    CurrentQuery = "SELECT * FROM vwEntity"
                    CurrentOrderBy = "ORDER by name"
                    WindowTitle = "Partneri"
                    TitleNew = "Novi partner"
                    TitleEdit = "Ažuriraj partnera"
                    TitleDelete = "Obriši partnera"
                    ' Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Adresa", "address", 200)
                    AddViewColumn(View, "Mjesto", "city", 200)
                    AddViewColumn(View, "Pošta", "zip", 100)
                    AddViewColumn(View, "OIB", "serial_number", 150)
                    'Nova Slika
                    GlyphNew = My.Resources.businessmen_add_32
                    GlyphEdit = My.Resources.businessmen_edit_32
                    GlyphDelete = My.Resources.businessmen_remove_32
                Case mdlEnumerators.DataObjectType.Group
                    CurrentQuery = "SELECT * FROM groups"
                    CurrentOrderBy = "ORDER by name"
                    WindowTitle = "Grupe"
                    TitleNew = "Nova grupa"
                    TitleEdit = "Ažuriraj grupu"
                    TitleDelete = "Obriši grupu"
                    'Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 400)
                    'Nova Slika
                    GlyphNew = My.Resources.group_add_32
                    GlyphEdit = My.Resources.group_edit_32
                    GlyphDelete = My.Resources.group_remove_32
                Case mdlEnumerators.DataObjectType.ImportanceStatus
                    CurrentQuery = "SELECT * FROM importance_status"
                    WindowTitle = "Statusi važnosti"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"
                Case mdlEnumerators.DataObjectType.ImplementationActivity
                    CurrentQuery = "SELECT * FROM implementation_activity"
                    WindowTitle = "Realizacije aktivnosti"
                    TitleNew = "Nova realizacija"
                    TitleEdit = "Ažuriraj realizaciju"
                    TitleDelete = "Obriši realizaciju"
                Case mdlEnumerators.DataObjectType.InactivityReason
                    CurrentQuery = "SELECT * FROM inactivity_reason"
                    WindowTitle = "Razlozi neaktivnosti"
                    TitleNew = "Novi razlog"
                    TitleEdit = "Ažuriraj razlog"
                    TitleDelete = "Obriši razlog"
                Case mdlEnumerators.DataObjectType.MaritalStatus
                    CurrentQuery = "SELECT * FROM marital_status"
                    WindowTitle = "Vjenčani statusi"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"
                Case mdlEnumerators.DataObjectType.MeasurementUnit
                    CurrentQuery = "SELECT * FROM measurement_unit"
                    WindowTitle = "Jedinice mjere"
                    TitleNew = "Nova mjera"
                    TitleEdit = "Ažuriraj mjeru"
                    TitleDelete = "Obriši mjeru"
                    'Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Oznaka", "code", 100)
                Case mdlEnumerators.DataObjectType.Organization
                    ' This is the only query that lists its columns. It reads id, name,
                    ' description and leader, which covers the three grid columns plus the id that
                    ' row lookups and deletes depend on.
                    CurrentQuery = "SELECT id, name, description, leader FROM vwOrganization"
                    WindowTitle = "Organizacijske jedinice"
                    TitleNew = "Nova organizacijska jedinica"
                    TitleEdit = "Ažuriraj organizacijsku jedinicu"
                    TitleDelete = "Obriši organizacijsku jedinicu"
                    'Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Opis", "description", 1000)
                    AddViewColumn(View, "Voditelj", "leader", 200)
                Case mdlEnumerators.DataObjectType.PaymentType
                    CurrentQuery = "SELECT * FROM payment_type"
                    WindowTitle = "Načini otplata"
                    TitleNew = "Novi način otplate"
                    TitleEdit = "Ažuriraj način otplate"
                    TitleDelete = "Obriši način otplate"
                Case mdlEnumerators.DataObjectType.PersonBehavior
                    CurrentQuery = "SELECT * FROM person_behavior"
                    WindowTitle = "Ponašanja osoba"
                    TitleNew = "Novo ponašanje"
                    TitleEdit = "Ažuriraj ponašanje"
                    TitleDelete = "Obriši ponašanje"
                Case mdlEnumerators.DataObjectType.PersonType
                    CurrentQuery = "SELECT * FROM person_type"
                    WindowTitle = "Vrste osoba"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"
                Case mdlEnumerators.DataObjectType.PhoneBook
                    CurrentQuery = "SELECT * FROM phone_book"
                    WindowTitle = "Telefonski imenik"
                    TitleNew = "Nova osoba"
                    TitleEdit = "Ažuriraj osobu"
                    TitleDelete = "Obriši osobu"
                    ' Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Adresa", "address", 200)
                    ' This column binds to the field "mjesto" of phone_book, not to "city" as in
                    ' the Entity and User lists.
                    AddViewColumn(View, "Mjesto", "mjesto", 200)
                    AddViewColumn(View, "Telefon", "phone", 200)
                    'Deaktiviraj automatsku pretragu
                    bAutoSearch = False
                Case mdlEnumerators.DataObjectType.RealEstateType
                    CurrentQuery = "SELECT * FROM real_estate_type"
                    WindowTitle = "Vrste nekretnina"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"
                    ' Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Opis", "description", 500)
                    'Deaktiviraj automatsku pretragu
                    bAutoSearch = False
                Case mdlEnumerators.DataObjectType.SettlementType
                    CurrentQuery = "SELECT * FROM SettlementType"
                    WindowTitle = "Vrste nagodbi"
                    TitleNew = "Nova nagodba"
                    TitleEdit = "Ažuriraj nagodbu"
                    TitleDelete = "Obriši nagodbu"
                Case mdlEnumerators.DataObjectType.SIPAccount
                    CurrentQuery = "SELECT * FROM vwSIPAccount"
                    WindowTitle = "VoIP SIP računi"
                    TitleNew = "Novi račun"
                    TitleEdit = "Ažuriraj račun"
                    TitleDelete = "Obriši račun"
                    'Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "display_name", 400)
                    AddViewColumn(View, "Domena", "domain", 200)
                    AddViewColumn(View, "Aktivacija", "connected_to_type", 100)
                    AddViewColumn(View, "Povezan na", "connected_to_name", 100)
                    AddViewColumn(View, "Aktivan", "active", 100)
                    'Nova Slika
                    GlyphNew = My.Resources.phone_add_32
                    GlyphEdit = My.Resources.phone_edit_32
                    GlyphDelete = My.Resources.phone_remove_32
                Case mdlEnumerators.DataObjectType.StatisticsAnalysisTemplate
                    CurrentQuery = "SELECT * FROM BI_Template"
                    WindowTitle = "Predlošci za analizu podataka"
                    TitleNew = "Novi predložak"
                    TitleEdit = "Ažuriraj predložak"
                    TitleDelete = "Obriši predložak"
                    'Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 300)
                    AddViewColumn(View, "View", "view_name", 200)
                Case mdlEnumerators.DataObjectType.Status
                    CurrentQuery = "SELECT * FROM status"
                    WindowTitle = "Statusi predmeta"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"
                    'Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Opis", "description", 300)
                Case mdlEnumerators.DataObjectType.SurveyContactResult
                    CurrentQuery = "SELECT * FROM survey_contact_result"
                    WindowTitle = "Rezultati kontakata anketa"
                    TitleNew = "Novi rezultat"
                    TitleEdit = "Ažuriraj rezultat"
                    TitleDelete = "Obriši rezultat"
                Case mdlEnumerators.DataObjectType.Tax
                    CurrentQuery = "SELECT * FROM vwTax"
                    WindowTitle = "Porezi"
                    TitleNew = "Novi porez"
                    TitleEdit = "Ažuriraj porez"
                    TitleDelete = "Obriši porez"
                    'Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Oznaka", "code", 100)
                    AddViewColumn(View, "Stopa", "tax_rate", 100)
                    AddViewColumn(View, "Opis", "description", 300)
                Case mdlEnumerators.DataObjectType.User
                    CurrentQuery = "SELECT * FROM vwUsers"
                    CurrentOrderBy = "ORDER by name"
                    WindowTitle = "Korisnici"
                    TitleNew = "Novi korisnik"
                    TitleEdit = "Ažuriraj korisnika"
                    TitleDelete = "Obriši korisnika"
                    'Stvori stupce poglede
                    AddViewColumn(View, "Ime", "name", 200)
                    AddViewColumn(View, "Prezime", "surname", 200)
                    AddViewColumn(View, "Adresa", "address", 200)
                    AddViewColumn(View, "City", "city", 200)
                    AddViewColumn(View, "Telefon", "phone", 200)
                    AddViewColumn(View, "Fax", "fax", 200)
                    AddViewColumn(View, "Mobitel", "mobile", 200)
                    AddViewColumn(View, "E-mail", "email", 200)
                    AddViewColumn(View, "Opis", "description", 200)
                    AddViewColumn(View, "Organizacija", "organization", 200)
                    'Nova Slika
                    GlyphNew = My.Resources.user_add_32
                    GlyphEdit = My.Resources.user_into_32
                    GlyphDelete = My.Resources.user_delete_32
                Case mdlEnumerators.DataObjectType.UserStatus
                    CurrentQuery = "SELECT * FROM UserStatus"
                    CurrentOrderBy = "ORDER by name"
                    ' UserStatus sets its button titles after its columns. The order does not
                    ' matter, because both are only read later when the form loads.
                    WindowTitle = "Statusi korisnika"
                    'Stvori stupce poglede
                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Opis", "description", 200)
                    AddViewColumn(View, "aktivnost", "active", 200)
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"
                Case mdlEnumerators.DataObjectType.VehicleType
                    CurrentQuery = "SELECT * FROM vehicle_type"
                    WindowTitle = "Vrste vozila"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"
                Case mdlEnumerators.DataObjectType.Work
                    CurrentQuery = "SELECT * FROM work"
                    WindowTitle = "Radno mjesto"
                    TitleNew = "Novo radno mjesto"
                    TitleEdit = "Ažuriraj radno mjesto"
                    TitleDelete = "Obriši radno mjesto"
                Case mdlEnumerators.DataObjectType.Workflow
                    CurrentQuery = "SELECT * FROM workflow"
                    WindowTitle = "Dijagrami projekata"
                    TitleNew = "Novi dijagram"
                    TitleEdit = "Ažuriraj dijagram"
                    TitleDelete = "Obriši dijagram"
            End Select
            'Default
            If View.Columns.Count <= 0 Then
                ' Stvori stupce poglede
                AddViewColumn(View, "Naziv", "name", 400)
                'Opis
                If bDescriptionView = True Then AddViewColumn(View, "Opis", "description", 500)
            End If

            ' The caption image and form icon are applied at once inside the setter. Titles and
            ' button glyphs wait for the Load handler.
            CaptionImage.Image = GlyphCaption
            ' IconFromBitmap gets the 16 pixel image chosen earlier for this type.
            Me.Icon = mdlFunctions.IconFromBitmap(GlyphFormIcon)
            Me.ShowIcon = True
        End Set
    End Property

    'Iniciraj podatke forme pri pozivanju forme
    Private Sub frmTestList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Podesi veze
        MyBase.DatabaseLayer = mdlVariables.Common

        'Podesi naslove forme
        Me.Text = WindowTitle
        ' All of these values come from the setter, so if the type was never set, the captions
        ' here end up empty and the star glyphs stay on the buttons.
        lblCaption.Text = WindowTitle
        pb_new.Caption = TitleNew
        pb_edit.Caption = TitleEdit
        pb_delete.Caption = TitleDelete
        'Glyphs
        pb_new.Glyph = GlyphNew
        pb_edit.Glyph = GlyphEdit
        pb_delete.Glyph = GlyphDelete
        'Popup
        contextMenuNew.Caption = TitleNew
        contextMenuEdit.Caption = TitleEdit
        'Glyphs
        contextMenuNew.Glyph = GlyphNew
        contextMenuEdit.Glyph = GlyphEdit

        'Ako je View za promjenu rasporeda
        Select Case CentryDataObjectType
            Case mdlEnumerators.DataObjectType.Workflow
                Dim BarButton As New DevExpress.XtraBars.BarButtonItem()
                BarButton.Caption = "Novi dijagram iz odabranog..."
                BarButton.Glyph = My.Resources.copy_32
                ' Inserting at index Count places the new link after all existing popup items.
                viewPopUpMenu.ItemLinks.Insert(viewPopUpMenu.ItemLinks.Count, BarButton)
                ' The handler is attached at run time because this button does not exist in the
                ' designer.
                AddHandler BarButton.ItemClick, AddressOf WorkflowCopy
        End Select

        'Podesi filtere
        Dim filter As ObdaBex.Workspace.Classes.ElreVexFilterField = Nothing
        filter = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        filter.Caption = Me.WindowTitle
        filter.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.None
        ' The chooser receives CentryDataObjectType, so the type must already be set at this
        ' point, just like the titles above.
        Dim cchooser As New ChooserControl("SearchUser", CentryDataObjectType, True, False, True, True, True, False, False, True, False, "")
        filter.CustomControl = cchooser
        ' Clearing the filter field clears the chooser, and filtering is handed to the chooser's
        ' own callback.
        filter.ClearCallback = Sub(sender2 As Object, e2 As ObdaBex.Workspace.Classes.ElreVexEventArgs) cchooser.Clear()
        filter.FilterCallback = AddressOf cchooser.OnFilterCallbackFunction
        filter.ChooserDropDownSize = New System.Drawing.Size()
        filter.ChooserShowGridHeader = False
        filter.FieldName = "id"
        filter.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Custom
        filter.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        filter.Visible = True
        filter.Width = 300
        ' Once the field is in SearchFilter, every filter change reaches Trazi through
        ' SearchFilter_OnFilter.
        SearchFilter.ElreVexFilterFields.Add(filter)

        ' This initial load runs only after the filter is in place, so GetFilterWherePart already
        ' sees the configured field.
        If bAutoSearch = True Then Trazi()
    End Sub

    'Preuzmi podatke
    Private Sub Trazi()
        Try
            Dim strSQL As String = "{0} {1} {2}"
            ' The three parts are joined with single spaces. For example, with an Entity list the
            ' result has the form "SELECT * FROM vwEntity <filter part> ORDER by name", where the
            ' filter part is whatever text GetFilterWherePart returns for the "WHERE" keyword.
            strSQL = String.Format(strSQL, CurrentQuery, SearchFilter.GetFilterWherePart("WHERE"), CurrentOrderBy)
            ' The filter's parameters go with the SQL so that the WHERE part can refer to them.
            Dim tblPodaci As DataTable = mdlVariables.Common.GetDataTable(strSQL, SearchFilter.GetFilterParameters)
            ' Each search replaces the whole data source, so rows inserted by Novi and ItemChanged
            ' are replaced by the query result.
            Grid.DataSource = tblPodaci
        Catch ex As Exception
            ' Any failure in building, running or binding the query is shown through
            ' Errors.Message, and the grid keeps its previous data.
            Errors.Message(ex, True)
        End Try
    End Sub

    'Novi zapis
    Public Sub Novi()
        Try
            Dim NewID As Long? = mdlData.NewCentryData(CentryDataObjectType, Me)
            ' A result with no value means no record was created, and the grid is left unchanged.
            If NewID.HasValue = True Then
                ' For workflows nothing is added to the grid at this point.
                If CentryDataObjectType = mdlEnumerators.DataObjectType.Workflow Then

                Else
                    'Stvori novi red grida
                    mdlFunctions.CreateGridRow(Me.Grid, Nothing, CurrentQuery, CInt(NewID.Value), mdlEnumerators.eActionMode.INSERT, CurrentAlias)
                    Me.View.ClearSelection()
                    ' The row handle is looked up by id after the insert, because the new row's
                    ' position is not known beforehand.
                    Dim nRowIndex As Integer = mdlFunctions.GetGridViewRowIndex(Me.View, CStr(NewID.Value), "id")
                    Me.View.FocusedRowHandle = nRowIndex
                    Me.View.Focus()
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    'Promjena zapisa
    Public Sub Otvori()
        Try
            ' Does nothing if no row is selected. If several rows are selected, only the first one
            ' is opened.
            If View.SelectedRowsCount <= 0 Then Exit Sub
            Dim CurrentDatarow As DataRow = View.GetDataRow(View.GetSelectedRows()(0))
            ' The row's "id" value becomes the key for the log entry and for the edit form.
            Dim CurrentID As System.Nullable(Of Long) = CurrentDatarow.Item("id")

            Dim EditForm As Object = Nothing
            ' Stays True for every type except Workflow, which takes its own path through a tabbed
            ' window.
            Dim OpenInEditform As Boolean = True
            ' Chooses a new edit form instance for each type. StatisticsAnalysisTemplate is the
            ' one whose form name does not follow the type name.
            Select Case CentryDataObjectType
                Case mdlEnumerators.DataObjectType.Action
                    EditForm = New frmAction
                Case mdlEnumerators.DataObjectType.AssetsType
                    EditForm = New frmAssetsType
                Case mdlEnumerators.DataObjectType.BidRejectionReason
                    EditForm = New frmBidRejectionReason
                Case mdlEnumerators.DataObjectType.BidRejectionStrategy
                    EditForm = New frmBidRejectionStrategy
                Case mdlEnumerators.DataObjectType.CalendarAction
                    EditForm = New frmCalendarAction
                Case mdlEnumerators.DataObjectType.ChildrenStatus
                    EditForm = New frmChildrenStatus
                Case mdlEnumerators.DataObjectType.City
                    EditForm = New frmCity
                Case mdlEnumerators.DataObjectType.CompanyStatus
                    EditForm = New frmCompanyStatus
                Case mdlEnumerators.DataObjectType.CompanyType
                    EditForm = New frmCompanyType
                Case mdlEnumerators.DataObjectType.ContactResult
                    EditForm = New frmContactResult
                Case mdlEnumerators.DataObjectType.ContactStrategy
                    EditForm = New frmContactStrategy
                Case mdlEnumerators.DataObjectType.Country
                    EditForm = New frmCountry
                Case mdlEnumerators.DataObjectType.County
                    EditForm = New frmCounty
                Case mdlEnumerators.DataObjectType.Currency
                    EditForm = New frmCurrency
                Case mdlEnumerators.DataObjectType.DebtorPosition
                    EditForm = New frmDebtorPosition
                Case mdlEnumerators.DataObjectType.DebtorStatus
                    EditForm = New frmDebtorStatus
                Case mdlEnumerators.DataObjectType.EducationalStatus
                    EditForm = New frmEducationalStatus
                Case mdlEnumerators.DataObjectType.EmploymentStatus
                    EditForm = New frmEmploymentStatus
                Case mdlEnumerators.DataObjectType.Entity
                    EditForm = New frmEntity
                Case mdlEnumerators.DataObjectType.Group
                    EditForm = New frmGroup
                Case mdlEnumerators.DataObjectType.ImportanceStatus
                    EditForm = New frmImportanceStatus
                Case mdlEnumerators.DataObjectType.ImplementationActivity
                    EditForm = New frmImplementationActivity
                Case mdlEnumerators.DataObjectType.InactivityReason
                    EditForm = New frmInactivityReason
                Case mdlEnumerators.DataObjectType.MaritalStatus
                    EditForm = New frmMaritalStatus
                Case mdlEnumerators.DataObjectType.MeasurementUnit
                    EditForm = New frmMeasurementUnit
                Case mdlEnumerators.DataObjectType.Organization
                    EditForm = New frmOrganization
                Case mdlEnumerators.DataObjectType.PersonBehavior
                    EditForm = New frmPersonBehavior
                Case mdlEnumerators.DataObjectType.PaymentType
                    EditForm = New frmPaymentType
                Case mdlEnumerators.DataObjectType.PersonType
                    EditForm = New frmPersonType
                Case mdlEnumerators.DataObjectType.PhoneBook
                    EditForm = New frmPhoneBook
                Case mdlEnumerators.DataObjectType.RealEstateType
                    EditForm = New frmRealEstateType
                Case mdlEnumerators.DataObjectType.SettlementType
                    EditForm = New frmSettlementType
                Case mdlEnumerators.DataObjectType.SIPAccount
                    EditForm = New frmSIPAccount
                Case mdlEnumerators.DataObjectType.StatisticsAnalysisTemplate
                    EditForm = New frmAnalysisBITemplate
                Case mdlEnumerators.DataObjectType.Status
                    EditForm = New frmStatus
                Case mdlEnumerators.DataObjectType.SurveyContactResult
                    EditForm = New frmSurveyContactResult
                Case mdlEnumerators.DataObjectType.Tax
                    EditForm = New frmTax
                Case mdlEnumerators.DataObjectType.User
                    EditForm = New frmUser
                Case mdlEnumerators.DataObjectType.UserStatus
                    EditForm = New frmUserStatus
                Case mdlEnumerators.DataObjectType.VehicleType
                    EditForm = New frmVehicleType
                Case mdlEnumerators.DataObjectType.Work
                    EditForm = New frmWork
                Case mdlEnumerators.DataObjectType.Workflow
                    ' Workflows open in a tabbed window through ElreVexEditFormReference and not
                    ' through EditRecord, so this case writes its own OPEN log and the grid
                    ' refresh below is skipped.
                    OpenInEditform = False
                    ElreVexEditFormReference = New frmWorkflow
                    mdlFunctions.TabbedWindowItemOpen(Nothing, New System.EventArgs, CurrentID, Nothing)
                    mdlFunctions.CreateEventLog(mdlEnumerators.DataObjectType.Workflow, mdlEnumerators.eActionMode.OPEN, CurrentID.Value, 0, "")
            End Select
            ' Logging happens before EditRecord, so the OPEN event is written even if the edit is
            ' then cancelled.
            If OpenInEditform Then
                'Evidentiranje u eventlog
                mdlFunctions.CreateEventLog(CentryDataObjectType, mdlEnumerators.eActionMode.OPEN, CurrentID.Value, 0, "")

                ' EditRecord returns the id of the saved record, or no value, and that result
                ' replaces CurrentID.
                CurrentID = mdlFunctions.EditRecord(EditForm, CurrentID, Nothing)
                If CurrentID.HasValue = True Then
                    ' Passing the existing DataRow with UPDATE mode lets CreateGridRow load the
                    ' edited record's values into that row.
                    mdlFunctions.CreateGridRow(Me.Grid, CurrentDatarow, CurrentQuery, CInt(CurrentID.Value), mdlEnumerators.eActionMode.UPDATE, CurrentAlias)
                    ' The row is refreshed and selected again through the current first selected
                    ' handle, which assumes the selection has not changed during the edit.
                    View.RefreshRow(View.GetSelectedRows()(0))
                    View.SelectRow(View.GetSelectedRows()(0))
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every selected record after one Yes/No prompt. Each id goes through type-specific
    ''' steps and then, unless a case skips it, through DeleteDataRow on CurrentTable. The loop
    ''' stops at the first item that fails or is refused, and items already removed stay removed.
    ''' </summary>
    Public Sub Obrisi()
        Try
            ' Returns silently with no selection, and returns without any change if the answer is
            ' not Yes.
            If View.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENE STAVKE?", vbYesNo) <> MsgBoxResult.Yes Then Exit Sub

            ' Gathers the ids from the view's "id" column before anything is deleted, so removing
            ' grid rows during the loop does not change the list being walked.
            Dim deletelist() As String = mdlFunctions.GetGridViewListArray(Me.View, "id", True)
            Dim nDataRowIndex As Integer = 0
            Dim nCurrentID As Integer = 0
            Dim strSQL As String = ""
            Dim tbl As DataTable = Nothing
            For Each element As String In deletelist
                nCurrentID = CInt(element)
                ' The row handle is looked up again for every id, because each DeleteRow shifts
                ' the positions of the rows after it.
                nDataRowIndex = mdlFunctions.GetGridViewRowIndex(Me.View, CStr(nCurrentID), "id")
                'Evidentiranje u eventlog
                If mCentryDataObjectType <> mdlEnumerators.DataObjectType.Entity Then mdlFunctions.CreateEventLog(CentryDataObjectType, mdlEnumerators.eActionMode.DELETE, nCurrentID, 0, "")
                Select Case mCentryDataObjectType
                    ' Templates first lose their field rows and their links from Bi_layout, and
                    ' then fall through to the normal DeleteDataRow on CurrentTable.
                    Case mdlEnumerators.DataObjectType.StatisticsAnalysisTemplate
                        ' This statement removes the fields of the template being deleted
                        ' together with field rows whose template is already gone.
                        Dim prms() As ObdaBex.Database.DatabaseLayerParameter = Nothing
                        AddDabaseLayerParameter(prms, "template_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, nCurrentID)
                        strSQL = "delete from bi_template_field where template_id = @template_id or template_id not in (select id from bi_template)"
                        mdlVariables.Common.ExecuteSQL(strSQL, prms)
                        ' Layouts that used this template are kept, with their template_id set to
                        ' null.
                        strSQL = "UPDATE Bi_layout SET template_id = null WHERE template_id = " & CStr(nCurrentID)
                        mdlVariables.Common.ExecuteSQL(strSQL)
                    ' A partner still used by any Project row stops the whole delete loop, leaving
                    ' the remaining selected items as they are.
                    Case mdlEnumerators.DataObjectType.Entity
                        'Ako partner ima vezane projekte nije ga moguće obrisati
                        strSQL = "SELECT COUNT(*) AS Broj FROM Project p WHERE p.partner_id = " & CStr(nCurrentID)
                        ' GetSingleValue returns the COUNT, so any value of 1 or more blocks the
                        ' delete.
                        If CInt(mdlVariables.Common.GetSingleValue(strSQL)) > 0 Then
                            MessageBox.Show("Partner ima vezane projekte i nije ga moguće obrisati.")
                            Exit Sub
                        End If
                        ' The DELETE event is logged only after the check passes, and the case
                        ' then falls through to DeleteDataRow.
                        mdlFunctions.CreateEventLog(CentryDataObjectType, mdlEnumerators.eActionMode.DELETE, nCurrentID, 0, "")
                    ' Organizations are deleted by their own parameterised statement. Continue For
                    ' then skips DeleteDataRow, so the generic delete never runs twice for the
                    ' same id.
                    Case mdlEnumerators.DataObjectType.Organization
                        Dim prms() As ObdaBex.Database.DatabaseLayerParameter = Nothing
                        AddDabaseLayerParameter(prms, "OrganizationID", ObdaBex.Database.Types.DatabaseLayerDBType.Number, nCurrentID)
                        strSQL = "DELETE FROM Organization WHERE id = @OrganizationID"
                        mdlVariables.Common.ExecuteSQL(strSQL, prms)
                        ' The row is removed from the grid without checking how many database rows
                        ' the statement affected.
                        View.DeleteRow(nDataRowIndex)
                        Continue For
                    ' Workflows are deleted by the DeleteWorkflow procedure, whose first result
                    ' row tells success from failure.
                    Case mdlEnumerators.DataObjectType.Workflow
                        Dim prms() As ObdaBex.Database.DatabaseLayerParameter = Nothing
                        AddDabaseLayerParameter(prms, "workflowID", ObdaBex.Database.Types.DatabaseLayerDBType.Number, nCurrentID)
                        tbl = mdlVariables.Common.ExecuteProc("DeleteWorkflow", prms)
                        ' An empty result table is taken as an error, and the loop ends.
                        If (tbl IsNot Nothing) AndAlso (tbl.Rows.Count <= 0) Then
                            mdlFunctions.ShowMessage("Greška prilikom brisanja.", "")
                            Exit Sub
                        End If
                        ' A first column above zero means the workflow was deleted. Otherwise the
                        ' second column carries the message to show, and the loop stops.
                        If tbl.Rows(0)(0) > 0 Then
                            View.DeleteRow(nDataRowIndex)
                            Continue For
                        Else
                            mdlFunctions.ShowMessage(ObdaBex.Functions.Functions.DBNullStr(tbl.Rows(0)(1)), "")
                            Exit Sub
                        End If
                End Select
                'Brisanje stavke
                If mdlVariables.Common.DeleteDataRow(CurrentTable, nCurrentID.ToString, "") > 0 Then
                    'Izbriši iz grida
                    View.DeleteRow(nDataRowIndex)
                Else
                    Exit Sub
                End If
            Next element

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

#Region "Events"
    'Novi zapis iz pretraživanja
    Private Sub frmTestList_ElreVexOnEditWindowPositioning(sender As Object, e As ObdaBex.Workspace.Classes.ElreVexEventArgs, ByRef EditForm As ObdaBex.Workspace.ElreVexEditForm, ID As Object) Handles MyBase.ElreVexOnEditWindowPositioning
        Dim tabid As String = ""
        If ID IsNot Nothing Then tabid = ID.ToString()
        mdlFunctions.CreateTabbedWindow(EditForm, tabid, False)
    End Sub

    'Osvježavanje i selektiranje podataka u pregledu
    Private Sub frmTestList_ElreVexOnItemChanged(sender As Object, e As ObdaBex.Workspace.Classes.ElreVexEventArgs, id As Object, newdata As Boolean) Handles MyBase.ElreVexOnItemChanged
        ' Ids of zero or less are ignored, so only saved records reach the grid.
        If id <= 0 Then Exit Sub
        Dim nRowIndex As Integer
        If newdata Then
            'Stvori novi red grida
            mdlFunctions.CreateGridRow(Me.Grid, Nothing, CurrentQuery, CInt(id), mdlEnumerators.eActionMode.INSERT, CurrentAlias)
            Me.View.ClearSelection()
            nRowIndex = mdlFunctions.GetGridViewRowIndex(Me.View, CStr(CInt(id)), "id")
            Me.View.FocusedRowHandle = nRowIndex
            Me.View.Focus()
        Else
            ' An update refreshes the grid row whose "id" matches the changed item.
            nRowIndex = mdlFunctions.GetGridViewRowIndex(Me.View, CStr(CInt(id)), "id")
            Dim CurrentDatarow As DataRow = View.GetDataRow(nRowIndex)
            If CurrentDatarow Is Nothing Then Exit Sub
            mdlFunctions.CreateGridRow(Me.Grid, CurrentDatarow, CurrentQuery, CInt(id), mdlEnumerators.eActionMode.UPDATE, CurrentAlias)
            ' The row is refreshed and selected at its own handle, so this path does not depend on
            ' the current selection, unlike Otvori.
            View.RefreshRow(nRowIndex)
            View.SelectRow(nRowIndex)
        End If
    End Sub
    'Rezervirano
    Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Enter Then Otvori()
        If e.KeyCode = Keys.Delete Then Obrisi()
    End Sub

    'Rezervirano
    Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles View.MouseDown
        ' Only a left double-click opens a record, so single clicks keep selecting rows as usual.
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then Otvori()
    End Sub

    ''' <summary>
    ''' Every filter change runs the full query again through Trazi.
    ''' </summary>
    Private Sub SearchFilter_OnFilter(sender As Object, e As System.EventArgs) Handles SearchFilter.OnFilter
        'Osvježi grid
        Trazi()
    End Sub

    ''' <summary>
    ''' The toolbar button and the popup menu share one handler for new records. Edit works the same
    ''' way below.
    ''' </summary>
    Private Sub pb_new_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new.ItemClick, contextMenuNew.ItemClick
        Novi()
    End Sub

    ''' <summary>
    ''' Delete is wired only to the toolbar button. The Delete key reaches Obrisi through
    ''' View_KeyDown.
    ''' </summary>
    Private Sub pb_delete_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        Obrisi()
    End Sub

    Private Sub pb_edit_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_edit.ItemClick, contextMenuEdit.ItemClick
        Otvori()
    End Sub

    Private Sub pb_print_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick, contextMenuStatusPrint.ItemClick
        ' For example, a Partneri list prints with the title "Ispis - Partneri".
        PrintName = "Ispis - " & WindowTitle
        'Pokreće print na GridView
        mdlFunctions.PrintGrid(Me.Grid, PrintName, True, Nothing, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Before the grid's own menu appears, the form's popup menu is shown at the screen mouse
    ''' position. The edit entry is enabled only when the click hit a data row.
    ''' </summary>
    Private Sub View_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing
        Dim bInRow As Boolean = e.HitInfo.InRow
        contextMenuEdit.Enabled = bInRow
        viewPopUpMenu.ShowPopup(MousePosition)
    End Sub

    Private Sub barBtnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        ' Closing sets Cancel as the result, so a caller that shows this form as a dialog can see
        ' it was closed from the bar.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    'Stvaranje novog workflowa kopiranjem postojećeg
    Private Sub WorkflowCopy(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            ' Does nothing when no row is selected. Otherwise only the first selected workflow is
            ' used as the source.
            If View.SelectedRowsCount <= 0 Then Exit Sub
            Dim CurrentDatarow As DataRow = View.GetDataRow(View.GetSelectedRows()(0))
            Dim CurrentID As Integer = CInt(CurrentDatarow.Item("id"))
            Dim parameters As New ObdaBex.Workspace.Classes.ElreVexParameterCollection()
            parameters.Add(New ObdaBex.Workspace.Classes.ElreVexParameterItem("copy", CurrentID))
            ' The edit form reference must be set before NewItem, so that the base form opens a
            ' workflow editor for the copy.
            ElreVexEditFormReference = New frmWorkflow
            MyBase.NewItem(parameters)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

#End Region

End Class
