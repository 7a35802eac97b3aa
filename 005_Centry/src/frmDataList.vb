' Shows a searchable grid for one of many lookup and master-data tables and lets the user add,
' edit, print and delete its rows. Setting CentryDataObjectType picks the table, base query,
' ordering, captions, glyphs and grid columns, so it has to be set before the form loads. The Load
' handler then copies those values onto the window, toolbar and context menu, adds a few
' type-specific buttons, and usually runs the first search. Trazi joins the base query with the
' search filter's WHERE part and the order clause and binds the result to the grid. Novi and
' Otvori open per-type edit forms and patch only the affected grid row from CurrentQuery, while
' Obrisi deletes every selected row inside one database transaction, with per-type dependency
' checks.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Centry.mdlEnumerators
Imports System.Drawing
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions
Imports ObdaBex.Utilities.Export

Public Class frmDataList

    ''' <summary>
    ''' Table alias passed to CreateGridRow together with CurrentQuery when a single row is re-read.
    ''' Only the Tariff case sets it ("tr"); that query joins Tariff and Tax, and both tables have
    ''' an id column.
    ''' </summary>
    Private CurrentAlias As String = ""
    ''' <summary>
    ''' Table name from GetDataObjectTypeTable. Obrisi passes it to Common.DeleteDataRow, so it can
    ''' differ from the table or view named in CurrentQuery (for Entity the grid reads vwEntity).
    ''' </summary>
    Private CurrentTable As String = ""
    ''' <summary>
    ''' Base SELECT for the grid, without WHERE or ORDER BY. Trazi appends the filter and the order
    ''' to it, and Novi, Otvori and ElreVexOnItemChanged pass it to CreateGridRow for single-row
    ''' inserts and updates.
    ''' </summary>
    Private CurrentQuery As String = ""
    Private CurrentWhere As String = ""
    ''' <summary>
    ''' Full order clause including its keyword, e.g. "ORDER by name". It stays empty for types that
    ''' set none, and Trazi then adds nothing after the filter.
    ''' </summary>
    Private CurrentOrderBy As String = ""
    Private PrintName As String = ""
    ''' <summary>
    ''' Used for the form text, the caption label and the print title.
    ''' </summary>
    Private WindowTitle As String = ""
    ''' <summary>
    ''' Captions for the new, edit and delete toolbar buttons. Load also copies the new and edit
    ''' captions onto the matching context-menu items.
    ''' </summary>
    Private TitleNew As String = ""
    Private TitleEdit As String = ""
    Private TitleDelete As String = ""
    ''' <summary>
    ''' Default button glyphs. The setter overwrites them only for types with their own image set,
    ''' such as Action, Entity, Group, Interest, SIPAccount and User.
    ''' </summary>
    Private GlyphNew As Bitmap = My.Resources.star_yellow_add_32
    Private GlyphEdit As Bitmap = My.Resources.star_yellow_edit_32
    Private GlyphDelete As Bitmap = My.Resources.star_yellow_delete_32
    ''' <summary>
    ''' Per-type images filled by the setter: a 32-pixel image for the caption and a 16-pixel image
    ''' that becomes the window icon.
    ''' </summary>
    Private GlyphCaption As Bitmap = Nothing
    Private GlyphFormIcon As Bitmap = Nothing
    ''' <summary>
    ''' When False, Load skips the first search, so the grid stays empty until the search filter
    ''' raises OnFilter. Only PhoneBook and RealEstateType set it to False.
    ''' </summary>
    Private bAutoSearch As Boolean = True
    ''' <summary>
    ''' Backing field for CentryDataObjectType. It stays None until a caller sets the property.
    ''' </summary>
    Private mCentryDataObjectType As DataObjectType = DataObjectType.None


    ''' <summary>
    ''' Configures the whole form for one object type. Columns are cleared first, and then the
    ''' Select Case fills in the query, titles, glyphs and columns. If no case added columns, a
    ''' default Naziv column is added, plus Opis unless the case turned it off. The caption image
    ''' and icon are applied here. Titles and button glyphs are applied only in Load, which runs
    ''' once, so setting the property after the form is shown changes the grid but not the toolbar
    ''' captions.
    ''' </summary>
    Friend Property CentryDataObjectType As DataObjectType
        Get
            Return mCentryDataObjectType
        End Get
        Set(value As DataObjectType)
            mCentryDataObjectType = value

            ' Removes columns from an earlier type, so that the Count check after the Select Case
            ' sees only the columns added by this call.
            View.Columns.Clear()

            'Vrijednosti koje ovise o tipu objekta
            CurrentTable = GetDataObjectTypeTable(mCentryDataObjectType)
            ' Caption and icon come from the same image lookup for every type, at 32 and 16
            ' pixels.
            GlyphCaption = GetDataObjectTypeImage(mCentryDataObjectType, ImageSizeType.Image32)
            GlyphFormIcon = GetDataObjectTypeImage(mCentryDataObjectType, ImageSizeType.Image16)

            ' Only Country and County set this to False; they then get just the Naziv default
            ' column.
            Dim bGridDescriptionVisible As Boolean = True

            ' A type without a branch here keeps whatever query and titles the fields already
            ' hold. With no columns added, it falls back to the default columns below.
            Select Case mCentryDataObjectType
                Case DataObjectType.Action
                    CurrentQuery = "SELECT * FROM action"
                    WindowTitle = "Radnje"
                    TitleNew = "Nova radnja"
                    TitleEdit = "Ažuriraj radnju"
                    TitleDelete = "Obriši radnju"

                    GlyphNew = My.Resources.transform_add_32
                    GlyphEdit = My.Resources.transform_edit_32
                    GlyphDelete = My.Resources.transform_remove_32

                    ' Each call adds one grid column: the caption, the field name bound from the
                    ' query, and the width in pixels.
                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Prioritet", "priority", 80)
                    AddViewColumn(View, "Opis", "description", 300)

                Case DataObjectType.AssetsType
                    CurrentQuery = "SELECT * FROM assets_type"
                    WindowTitle = "Vrste imovine"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"

                Case DataObjectType.BidRejectionReason
                    CurrentQuery = "SELECT * FROM BidRejectionReason"
                    WindowTitle = "Razlozi odbijanja ponuda"
                    TitleNew = "Novi razlog"
                    TitleEdit = "Ažuriraj razlog"
                    TitleDelete = "Obriši razlog"

                Case DataObjectType.BidRejectionStrategy
                    CurrentQuery = "SELECT * FROM BidRejectionStrategy"
                    WindowTitle = "Strategije odbijanja ponuda"
                    TitleNew = "Nova strategija"
                    TitleEdit = "Ažuriraj strategiju"
                    TitleDelete = "Obriši strategiju"

                Case DataObjectType.BusinessSpace
                    CurrentQuery = "SELECT * FROM Business_space"
                    WindowTitle = "Poslovni prostori"
                    TitleNew = "Novi poslovni prostor"
                    TitleEdit = "Ažuriraj poslovni prostor"
                    TitleDelete = "Obriši poslovni prostor"

                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Šifra", "code", 100)

                Case DataObjectType.CalendarAction
                    CurrentQuery = "SELECT * FROM calendar_action"
                    WindowTitle = "Radnje kalendara"
                    TitleNew = "Nova radnja"
                    TitleEdit = "Ažuriraj radnju"
                    TitleDelete = "Obriši radnju"

                    GlyphNew = My.Resources.transform_add_32
                    GlyphEdit = My.Resources.transform_edit_32
                    GlyphDelete = My.Resources.transform_remove_32

                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Opis", "description", 300)

                Case DataObjectType.ChildrenStatus
                    CurrentQuery = "SELECT * FROM children_status"
                    WindowTitle = "Statusi djece"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"

                Case DataObjectType.CompanyStatus
                    CurrentQuery = "SELECT * FROM company_status"
                    WindowTitle = "Statusi tvrtki"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"

                Case DataObjectType.CompanyType
                    CurrentQuery = "SELECT * FROM company_type"
                    WindowTitle = "Vrste tvrtki"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"

                Case DataObjectType.ContactingStatus
                    CurrentQuery = "SELECT * FROM contacting_status"
                    WindowTitle = "Statusi kontakta"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"

                Case DataObjectType.ContactResult
                    CurrentQuery = "SELECT * FROM contact_result"
                    WindowTitle = "Rezultati kontakata"
                    TitleNew = "Novi rezultat"
                    TitleEdit = "Ažuriraj rezultat"
                    TitleDelete = "Obriši rezultat"

                Case DataObjectType.ContactStrategy
                    CurrentQuery = "SELECT * FROM contact_strategy"
                    WindowTitle = "Strategije kontaktiranja"
                    TitleNew = "Nova strategija"
                    TitleEdit = "Ažuriraj strategiju"
                    TitleDelete = "Obriši strategiju"

                Case DataObjectType.ContentType
                    CurrentQuery = "SELECT * FROM Content_type"
                    WindowTitle = "Vrste dokumenata"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"

                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Oznaka", "code", 200)

                Case DataObjectType.City
                    ' City, Currency, Entity, SIPAccount, Tax and User read from views whose names
                    ' start with vw. These expose extra display fields such as county_name and
                    ' country_name, while deletes still go through CurrentTable.
                    CurrentQuery = "SELECT * FROM vwCity"
                    WindowTitle = "Mjesta"
                    TitleNew = "Novo mjesto"
                    TitleEdit = "Ažuriraj mjesto"
                    TitleDelete = "Obriši mjesto"

                    AddViewColumn(View, "Naziv", "name", 300)
                    AddViewColumn(View, "Pošta", "zip", 100)
                    AddViewColumn(View, "Regija", "county_name", 200)
                    AddViewColumn(View, "Država", "country_name", 200)

                Case DataObjectType.Country
                    CurrentQuery = "SELECT * FROM country"
                    WindowTitle = "Države"
                    TitleNew = "Nova država"
                    TitleEdit = "Ažuriraj državu"
                    TitleDelete = "Obriši državu"
                    ' Country lists only its name, because the default block below skips the Opis
                    ' column when this flag is False.
                    bGridDescriptionVisible = False

                Case DataObjectType.County
                    CurrentQuery = "SELECT * FROM county"
                    WindowTitle = "Regije"
                    TitleNew = "Nova regija"
                    TitleEdit = "Ažuriraj regiju"
                    TitleDelete = "Obriši regiju"
                    bGridDescriptionVisible = False

                Case DataObjectType.Currency
                    CurrentQuery = "SELECT * FROM vwCurrency"
                    WindowTitle = "Valute"
                    TitleNew = "Nova valuta"
                    TitleEdit = "Ažuriraj valutu"
                    TitleDelete = "Obriši valutu"

                    AddViewColumn(View, "Šifra", "code", 100)
                    AddViewColumn(View, "Naziv", "name", 300)
                    AddViewColumn(View, "Država", "country_name", 200)

                Case DataObjectType.DebtorPosition
                    CurrentQuery = "SELECT * FROM debtor_position"
                    WindowTitle = "Pozicije dužnika"
                    TitleNew = "Nova pozicija"
                    TitleEdit = "Ažuriraj poziciju"
                    TitleDelete = "Obriši poziciju"

                Case DataObjectType.DebtorStatus
                    CurrentQuery = "SELECT * FROM debtor_status"
                    WindowTitle = "Statusi dužnika"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"

                Case DataObjectType.DocumentationType
                    CurrentQuery = "SELECT * FROM documentation_type"
                    WindowTitle = "Vrste dokumentacije"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"

                    AddViewColumn(View, "Oznaka", "code", 200)
                    AddViewColumn(View, "Naziv", "name", 400)

                Case DataObjectType.DocumentType
                    CurrentQuery = "SELECT * FROM document_type"
                    WindowTitle = "Vrste predmeta"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"

                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Šifra", "code", 100)

                Case DataObjectType.EducationalStatus
                    CurrentQuery = "SELECT * FROM educational_status"
                    WindowTitle = "Obrazovni statusi"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"

                Case DataObjectType.EmploymentStatus
                    CurrentQuery = "SELECT * FROM employment_status"
                    WindowTitle = "Statusi zaposlenja"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"

                Case DataObjectType.Entity
                    CurrentQuery = "SELECT * FROM vwEntity"
                    ' Only Entity, Group, Interest, InvoiceType, User and UserStatus set an order.
                    ' The other types are shown in the order the database returns.
                    CurrentOrderBy = "ORDER by name"
                    WindowTitle = "Partneri"
                    TitleNew = "Novi partner"
                    TitleEdit = "Ažuriraj partnera"
                    TitleDelete = "Obriši partnera"

                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Adresa", "address", 200)
                    AddViewColumn(View, "Mjesto", "city", 200)
                    AddViewColumn(View, "Pošta", "zip", 100)
                    AddViewColumn(View, "OIB", "serial_number", 150)

                    GlyphNew = My.Resources.businessmen_add_32
                    GlyphEdit = My.Resources.businessmen_edit_32
                    GlyphDelete = My.Resources.businessmen_remove_32

                Case DataObjectType.Group
                    CurrentQuery = "SELECT * FROM groups"
                    CurrentOrderBy = "ORDER by name"
                    WindowTitle = "Grupe"
                    TitleNew = "Nova grupa"
                    TitleEdit = "Ažuriraj grupu"
                    TitleDelete = "Obriši grupu"

                    AddViewColumn(View, "Naziv", "name", 400)

                    GlyphNew = My.Resources.group_add_32
                    GlyphEdit = My.Resources.group_edit_32
                    GlyphDelete = My.Resources.group_remove_32

                Case DataObjectType.ImportanceStatus
                    CurrentQuery = "SELECT * FROM importance_status"
                    WindowTitle = "Statusi važnosti"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"

                Case DataObjectType.ImplementationActivity
                    CurrentQuery = "SELECT * FROM implementation_activity"
                    WindowTitle = "Realizacije aktivnosti"
                    TitleNew = "Nova realizacija"
                    TitleEdit = "Ažuriraj realizaciju"
                    TitleDelete = "Obriši realizaciju"

                Case DataObjectType.InactivityReason
                    CurrentQuery = "SELECT * FROM inactivity_reason"
                    WindowTitle = "Razlozi neaktivnosti"
                    TitleNew = "Novi razlog"
                    TitleEdit = "Ažuriraj razlog"
                    TitleDelete = "Obriši razlog"

                Case DataObjectType.Interest
                    CurrentQuery = "SELECT * FROM interest_head"
                    CurrentOrderBy = "ORDER by name"
                    WindowTitle = "Vrste kamata"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"

                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Opis", "description", 400)

                    GlyphNew = My.Resources.Interest_add_32
                    GlyphEdit = My.Resources.Interest_edit_32
                    GlyphDelete = My.Resources.Interest_delete_32

                Case DataObjectType.InvoiceType
                    CurrentQuery = "SELECT * FROM invoice_type"
                    CurrentOrderBy = "ORDER by name"
                    WindowTitle = "Vrste računa"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"

                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Šifra", "code", 200)

                Case DataObjectType.MaritalStatus
                    CurrentQuery = "SELECT * FROM marital_status"
                    WindowTitle = "Vjenčani statusi"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"

                Case DataObjectType.MeasurementUnit
                    CurrentQuery = "SELECT * FROM measurement_unit"
                    WindowTitle = "Jedinice mjere"
                    TitleNew = "Nova mjera"
                    TitleEdit = "Ažuriraj mjeru"
                    TitleDelete = "Obriši mjeru"

                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Oznaka", "code", 100)

                Case DataObjectType.Organization
                    ' Organization selects just the four fields its grid uses, including leader,
                    ' which is read from vwOrganization.
                    CurrentQuery = "SELECT id, name, description, leader FROM vwOrganization"
                    WindowTitle = "Organizacijske jedinice"
                    TitleNew = "Nova organizacijska jedinica"
                    TitleEdit = "Ažuriraj organizacijsku jedinicu"
                    TitleDelete = "Obriši organizacijsku jedinicu"

                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Opis", "description", 1000)
                    AddViewColumn(View, "Voditelj", "leader", 200)

                Case DataObjectType.PaymentDevice
                    CurrentQuery = "SELECT * FROM Payment_device"
                    WindowTitle = "Naplatni uređaji"
                    TitleNew = "Novi naplatni uređaj"
                    TitleEdit = "Ažuriraj naplatni uređaj"
                    TitleDelete = "Obriši naplatni uređaj"

                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Šifra", "code", 100)

                Case DataObjectType.PaymentType
                    CurrentQuery = "SELECT * FROM payment_type"
                    WindowTitle = "Načini plaćanja"
                    TitleNew = "Novi način plaćanja"
                    TitleEdit = "Ažuriraj način plaćanja"
                    TitleDelete = "Obriši način plaćanja"

                Case DataObjectType.PersonBehavior
                    CurrentQuery = "SELECT * FROM person_behavior"
                    WindowTitle = "Ponašanja osoba"
                    TitleNew = "Novo ponašanje"
                    TitleEdit = "Ažuriraj ponašanje"
                    TitleDelete = "Obriši ponašanje"

                Case DataObjectType.PersonType
                    CurrentQuery = "SELECT * FROM person_type"
                    WindowTitle = "Vrste osoba"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"

                Case DataObjectType.PhoneBook
                    CurrentQuery = "SELECT * FROM phone_book"
                    WindowTitle = "Telefonski imenik"
                    TitleNew = "Nova osoba"
                    TitleEdit = "Ažuriraj osobu"
                    TitleDelete = "Obriši osobu"

                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Adresa", "address", 200)
                    AddViewColumn(View, "Mjesto", "mjesto", 200)
                    AddViewColumn(View, "Telefon", "phone", 200)

                    ' The phone book is not searched on open; rows appear only after a search is
                    ' run from the filter.
                    bAutoSearch = False

                Case DataObjectType.RealEstateType
                    CurrentQuery = "SELECT * FROM real_estate_type"
                    WindowTitle = "Vrste nekretnina"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"

                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Adresa", "address", 200)
                    AddViewColumn(View, "Mjesto", "mjesto", 200)
                    AddViewColumn(View, "Telefon", "phone", 200)

                    bAutoSearch = False

                Case DataObjectType.SettlementType
                    CurrentQuery = "SELECT * FROM SettlementType"
                    WindowTitle = "Vrste nagodbi"
                    TitleNew = "Nova nagodba"
                    TitleEdit = "Ažuriraj nagodbu"
                    TitleDelete = "Obriši nagodbu"


                Case DataObjectType.SIPAccount
                    CurrentQuery = "SELECT * FROM vwSIPAccount"
                    WindowTitle = "VoIP SIP računi"
                    TitleNew = "Novi račun"
                    TitleEdit = "Ažuriraj račun"
                    TitleDelete = "Obriši račun"

                    AddViewColumn(View, "Naziv", "display_name", 400)
                    AddViewColumn(View, "Domena", "domain", 200)
                    AddViewColumn(View, "Aktivacija", "connected_to_type", 100)
                    AddViewColumn(View, "Povezan na", "connected_to_name", 100)
                    AddViewColumn(View, "Aktivan", "active", 100)

                    GlyphNew = My.Resources.phone_add_32
                    GlyphEdit = My.Resources.phone_edit_32
                    GlyphDelete = My.Resources.phone_remove_32

                Case DataObjectType.StatisticsAnalysisTemplate
                    CurrentQuery = "SELECT * FROM BI_Template"
                    WindowTitle = "Predlošci za analizu podataka"
                    TitleNew = "Novi predložak"
                    TitleEdit = "Ažuriraj predložak"
                    TitleDelete = "Obriši predložak"

                    AddViewColumn(View, "Naziv", "name", 300)
                    AddViewColumn(View, "View", "view_name", 200)

                Case DataObjectType.Status
                    CurrentQuery = "SELECT * FROM status"
                    WindowTitle = "Statusi predmeta"
                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"

                    AddViewColumn(View, "Naziv", "name", 400)
                    AddViewColumn(View, "Opis", "description", 300)

                Case DataObjectType.SurveyContactResult
                    CurrentQuery = "SELECT * FROM survey_contact_result"
                    WindowTitle = "Rezultati kontakata anketa"
                    TitleNew = "Novi rezultat"
                    TitleEdit = "Ažuriraj rezultat"
                    TitleDelete = "Obriši rezultat"

                Case DataObjectType.Tariff
                    ' The Tariff query builds its own select list. The tax name comes through a
                    ' left join, so a tariff without a tax still appears with an empty Porez. The
                    ' one-letter tariff_type is turned into a caption: 'A' becomes Iznos, 'C'
                    ' becomes Tablični model, and any other code gives NULL.
                    CurrentQuery = "SELECT " & _
                                            "tr.id, " & _
                                            "tr.name, " & _
                                            "tr.additional_name, " & _
                                            "tr.code, " & _
                                            "tr.description, " & _
                                            "tx.name as tax_name, " & _
                                            "case when tr.tariff_type = 'A' then 'Iznos' " & _
                                            "when tr.tariff_type = 'C' then 'Tablični model' " & _
                                            "end as tariff_type, " & _
                                            "amount " & _
                                        "FROM Tariff tr LEFT JOIN Tax tx ON tr.tax_id = tx.id "
                    ' Alias of the Tariff table inside this joined query, handed to CreateGridRow
                    ' along with CurrentQuery.
                    CurrentAlias = "tr"
                    WindowTitle = "Tarife"
                    TitleNew = "Nova tarifa"
                    TitleEdit = "Ažuriraj tarifu"
                    TitleDelete = "Obriši tarifu"

                    AddViewColumn(View, "Naziv", "name", 250)
                    AddViewColumn(View, "Dodatni naziv", "additional_name", 250)
                    AddViewColumn(View, "Oznaka", "code", 100)
                    AddViewColumn(View, "Porez", "tax_name", 200)
                    AddViewColumn(View, "Tip", "tariff_type", 100)
                    AddViewColumn(View, "Iznos", "amount", 100)
                    AddViewColumn(View, "Opis", "description", 1000)

                Case DataObjectType.TariffCalculationHead
                    CurrentQuery = "SELECT * FROM Tariff_calculation_head"
                    WindowTitle = "Tablice za izračun tarifa"
                    TitleNew = "Nova tablica"
                    TitleEdit = "Ažuriraj tablicu"
                    TitleDelete = "Obriši tablicu"

                    AddViewColumn(View, "Datum", "start_date", 100)
                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Opis", "description", 1000)

                Case DataObjectType.TariffCalculationType
                    CurrentQuery = "SELECT * FROM Tariff_calculation_type"
                    WindowTitle = "Vrste tarifnih tablica"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"

                Case DataObjectType.Tax
                    CurrentQuery = "SELECT * FROM vwTax"
                    WindowTitle = "Porezi"
                    TitleNew = "Novi porez"
                    TitleEdit = "Ažuriraj porez"
                    TitleDelete = "Obriši porez"

                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Oznaka", "code", 100)
                    AddViewColumn(View, "Stopa", "tax_rate", 100)
                    AddViewColumn(View, "Opis", "description", 300)

                Case DataObjectType.User
                    CurrentQuery = "SELECT * FROM vwUsers"
                    CurrentOrderBy = "ORDER by name"
                    WindowTitle = "Korisnici"
                    TitleNew = "Novi korisnik"
                    TitleEdit = "Ažuriraj korisnika"
                    TitleDelete = "Obriši korisnika"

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

                    GlyphNew = My.Resources.user_add_32
                    GlyphEdit = My.Resources.user_into_32
                    GlyphDelete = My.Resources.user_delete_32

                Case DataObjectType.UserStatus
                    CurrentQuery = "SELECT * FROM UserStatus"
                    CurrentOrderBy = "ORDER by name"
                    WindowTitle = "Statusi korisnika"

                    AddViewColumn(View, "Naziv", "name", 200)
                    AddViewColumn(View, "Opis", "description", 200)
                    AddViewColumn(View, "Aktivnost", "active", 200)
                    ' The color field is bound here so that View_RowStyle can read each row's hex
                    ' color text from this column.
                    AddViewColumn(View, "Boja", "color", 200, False)

                    TitleNew = "Novi status"
                    TitleEdit = "Ažuriraj status"
                    TitleDelete = "Obriši status"

                    ' Even/odd row appearance and the hide-selection look are switched off so they
                    ' do not override the per-row colors set in View_RowStyle. The focused row
                    ' gets its own diagonal gradient instead.
                    View.OptionsView.EnableAppearanceEvenRow = False
                    View.OptionsView.EnableAppearanceOddRow = False
                    View.OptionsSelection.EnableAppearanceHideSelection = False
                    View.Appearance.FocusedRow.BackColor = System.Drawing.SystemColors.ControlDark
                    View.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.Transparent
                    View.Appearance.FocusedRow.GradientMode = Drawing2D.LinearGradientMode.ForwardDiagonal

                Case DataObjectType.VehicleType
                    CurrentQuery = "SELECT * FROM vehicle_type"
                    WindowTitle = "Vrste vozila"
                    TitleNew = "Nova vrsta"
                    TitleEdit = "Ažuriraj vrstu"
                    TitleDelete = "Obriši vrstu"

                Case DataObjectType.Work
                    CurrentQuery = "SELECT * FROM work"
                    WindowTitle = "Radno mjesto"
                    TitleNew = "Novo radno mjesto"
                    TitleEdit = "Ažuriraj radno mjesto"
                    TitleDelete = "Obriši radno mjesto"

                Case DataObjectType.Workflow
                    CurrentQuery = "SELECT * FROM workflow"
                    WindowTitle = "Dijagrami projekata"
                    TitleNew = "Novi dijagram"
                    TitleEdit = "Ažuriraj dijagram"
                    TitleDelete = "Obriši dijagram"


            End Select

            'Default grid column
            If View.Columns.Count <= 0 Then
                ' Fallback for types whose branch added no columns. It binds name and, unless the
                ' branch cleared bGridDescriptionVisible, description.
                AddViewColumn(View, "Naziv", "name", 400)
                If bGridDescriptionVisible = True Then
                    AddViewColumn(View, "Opis", "description", 500)
                End If
            End If

            'Setiraj slike
            CaptionImage.Image = GlyphCaption
            ' IconFromBitmap turns the 16-pixel image into the window icon, and ShowIcon makes it
            ' appear in the title bar.
            Me.Icon = IconFromBitmap(GlyphFormIcon)
            Me.ShowIcon = True

        End Set
    End Property
    ''' <summary>
    ''' Runs when the form loads and relies on CentryDataObjectType having been set already, since
    ''' it only copies the titles and glyphs the setter stored.
    ''' </summary>
    Private Sub frmDataList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'Database Layer
        DatabaseLayer = Common

        'Setiraj glavne varijable
        Me.Text = WindowTitle
        ' Form text and caption label both show the plural title chosen by the setter, e.g.
        ' Partneri for Entity.
        lblCaption.Text = WindowTitle

        'Setiraj tekstove i slike na glavnim elementima
        pb_new.Caption = TitleNew
        pb_edit.Caption = TitleEdit
        pb_delete.Caption = TitleDelete

        ' The delete glyph goes only on the toolbar button. The context menu gets captions and
        ' glyphs here for new and edit only.
        pb_new.Glyph = GlyphNew
        pb_edit.Glyph = GlyphEdit
        pb_delete.Glyph = GlyphDelete

        'Setiraj tekstove na contextMenu elementima
        contextMenuNew.Caption = TitleNew
        contextMenuEdit.Caption = TitleEdit

        'Setiraj slike na contextMenu elementima
        contextMenuNew.Glyph = GlyphNew
        contextMenuEdit.Glyph = GlyphEdit

        ' Interest and Workflow get extra buttons created at run time and wired with AddHandler.
        ' No other type adds anything here.
        Select Case mCentryDataObjectType
            Case DataObjectType.Interest
                'Dodaj gumbe na grid koji nisu definirani u filteru
                Dim interestException As New BarButtonItem() With {.Caption = "Iznimke"}
                interestException.Glyph = My.Resources.star_yellow_32

                interestException.PaintStyle = BarItemPaintStyle.CaptionGlyph
                ' Inserting at ItemLinks.Count places the exceptions button last in the grid's
                ' popup menu.
                viewPopUpMenu.ItemLinks.Insert(viewPopUpMenu.ItemLinks.Count, interestException)

                ' The same item is also linked into Bar2 at position 4, so it appears both in the
                ' context menu and on the toolbar.
                Bar2.ItemLinks.Insert(4, interestException)

                'Postavi akcije za gumbe
                AddHandler interestException.ItemClick, AddressOf InterestExceptions

            Case DataObjectType.Workflow
                'Dodaj gumbe na grid koji nisu definirani u filteru
                Dim copyItem As New BarButtonItem() With {.Caption = "Novi dijagram iz odabranog..."}
                copyItem.Glyph = My.Resources.copy_32

                ' The copy item goes only into the popup menu, not onto the toolbar.
                viewPopUpMenu.ItemLinks.Insert(viewPopUpMenu.ItemLinks.Count, copyItem)

                'Postavi akcije za gumbe
                AddHandler copyItem.ItemClick, AddressOf WorkflowCopy

        End Select

        'Fix-at pretraga na početku
        If bAutoSearch = True Then
            ' First search with the filter's starting values, so the grid is filled before the
            ' user touches the filter.
            Trazi()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the database: base query, then the filter's WHERE part, then the
    ''' order clause, executed with the filter's parameters. Any failure is reported through
    ''' Errors.Message, and the previous data source stays bound.
    ''' </summary>
    Private Sub Trazi()
        Try

            ' The three parts are joined with single spaces. For Entity, with a filter part of
            ' "WHERE name LIKE @p", the text becomes "SELECT * FROM vwEntity WHERE name LIKE @p
            ' ORDER by name".
            Dim sSQL As String = "{0} {1} {2}"

            ' The filter builds the WHERE text, while its values travel separately through
            ' GetFilterParameters, so no search value is pasted into the SQL string here.
            sSQL = String.Format(sSQL, CurrentQuery, SearchFilter.GetFilterWherePart("WHERE"), CurrentOrderBy)
            Dim dt As DataTable = Common.GetDataTable(sSQL, SearchFilter.GetFilterParameters())
            ' Binding a new DataTable replaces every row, including rows added earlier through
            ' CreateGridRow.
            Grid.DataSource = dt
        Catch ex As Exception

            'Handle exception
            Errors.Message(ex, True)

        End Try

    End Sub
    ''' <summary>
    ''' Opens the create dialog for the current type through NewCentryData. When it returns an id,
    ''' only that record is added to the grid and focused, instead of rerunning the whole search.
    ''' </summary>
    Public Sub Novi()
        Try
            'Novi Status

            Dim ID As Long? = NewCentryData(CentryDataObjectType, Me)
            ' No value means nothing was created, and the grid is left alone. Workflow never gets
            ' a row added from here, even when an id comes back.
            If ID.HasValue = True AndAlso CentryDataObjectType <> DataObjectType.Workflow Then
                'Dodaj ga i na grid
                CreateGridRow(Grid, Nothing, CurrentQuery, CType(ID, Integer), eActionMode.INSERT, CurrentAlias)

                'Selektiraj novi item
                View.ClearSelection()
                ' The new row is found by the text of its id column (id 42 is searched as "42"),
                ' and that handle becomes the focused row. CType to Integer above raises
                ' OverflowException for an id beyond the Integer range, which ends up in
                ' Errors.Message.
                Dim nRow As Integer = GetGridViewRowIndex(View, CType(ID, String), "id")
                View.FocusedRowHandle = nRow
                View.Focus()
            End If

        Catch ex As Exception

            'Handle exception
            Errors.Message(ex, True)

        End Try

    End Sub
    ''' <summary>
    ''' Opens the first selected row for editing. Each type maps to its own edit form. For every
    ''' type except Workflow, the form goes through EditRecord, and if that returns an id, the
    ''' existing grid row is updated from CurrentQuery. Workflow opens in a tabbed window and skips
    ''' the grid update.
    ''' </summary>
    Public Sub Otvori()

        Try
            ' With several rows selected, only the first selected one is opened.
            If View.SelectedRowsCount <= 0 Then Exit Sub

            'Uzmi ID odabranog statusa
            Dim r As DataRow = View.GetDataRow(View.GetSelectedRows(0))
            ' The id comes straight from the row's id field and is converted to Long? on
            ' assignment.
            Dim ID As Long? = r("id")

            ' Uzmi odgovarajući form
            Dim tmp As Object = Nothing
            ' True for every type except Workflow. When True, the open event is logged, EditRecord
            ' shows tmp for this id, and a returned id updates row r in place through
            ' CreateGridRow with UPDATE.
            Dim bUseEditData As Boolean = True

            ' Each case only creates the edit form; nothing is shown until EditRecord runs below.
            Select Case CentryDataObjectType
                Case DataObjectType.Action                              ' Radnje
                    tmp = New frmAction
                Case DataObjectType.AssetsType                          ' Vrste imovine
                    tmp = New frmAssetsType
                Case DataObjectType.BusinessSpace                       ' Poslovni prostori
                    tmp = New frmBusinessSpace
                Case DataObjectType.BidRejectionReason                  ' Razlozi odbijanja ponuda
                    tmp = New frmBidRejectionReason
                Case DataObjectType.BidRejectionStrategy                ' Strategije odbijanja ponuda
                    tmp = New frmBidRejectionStrategy
                Case DataObjectType.CalendarAction
                    tmp = New frmCalendarAction
                Case DataObjectType.ChildrenStatus                      ' Status djece
                    tmp = New frmChildrenStatus
                Case DataObjectType.City                                ' Mjesta
                    tmp = New frmCity
                Case DataObjectType.CompanyStatus                       ' Status tvrtki
                    tmp = New frmCompanyStatus
                Case DataObjectType.CompanyType                         ' Vrste tvrtki
                    tmp = New frmCompanyType
                Case DataObjectType.ContactingStatus                    ' Statusi kontakata
                    tmp = New frmContactingStatus
                Case DataObjectType.ContactResult                       ' Rezultate konakta
                    tmp = New frmContactResult
                Case DataObjectType.ContactStrategy                     ' Strategije kontaktiranja
                    tmp = New frmContactStrategy
                Case DataObjectType.ContentType                         ' Vrste dokumenata
                    tmp = New frmContentType
                Case DataObjectType.Country                             ' Države
                    tmp = New frmCountry
                Case DataObjectType.County                              ' Regije
                    tmp = New frmCounty
                Case DataObjectType.Currency                            ' Valute
                    tmp = New frmCurrency
                Case DataObjectType.DebtorPosition                      ' Pozicije dužnika
                    tmp = New frmDebtorPosition
                Case DataObjectType.DebtorStatus                        ' Status dužnika
                    tmp = New frmDebtorStatus
                Case DataObjectType.DocumentationType                   ' Vrste dokumentacije
                    tmp = New frmDocumentationType
                Case DataObjectType.DocumentType                        ' Vrste predmeta
                    tmp = New frmDocumentType
                Case DataObjectType.EducationalStatus                   ' Obrazovni statusi
                    tmp = New frmEducationalStatus
                Case DataObjectType.EmploymentStatus                    ' Statusi zaposlenja
                    tmp = New frmEmploymentStatus
                Case DataObjectType.Entity                              ' Entiteti
                    tmp = New frmEntity
                Case DataObjectType.Group                               ' Grupe
                    tmp = New frmGroup
                Case DataObjectType.ImportanceStatus                    ' Status važnosti
                    tmp = New frmImportanceStatus
                Case DataObjectType.ImplementationActivity              ' Implementacije aktivnosti
                    tmp = New frmImplementationActivity
                Case DataObjectType.InactivityReason                    ' Razlozi neaktivnosti
                    tmp = New frmInactivityReason
                Case DataObjectType.Interest                            ' Tipovi kamata
                    tmp = New frmInterest
                Case DataObjectType.InvoiceType                         ' Vrste računa
                    tmp = New frmInvoiceType
                Case DataObjectType.MaritalStatus                       ' Vjenčani statusi
                    tmp = New frmMaritalStatus
                Case DataObjectType.MeasurementUnit                     ' Jedinice mjere
                    tmp = New frmMeasurementUnit
                Case DataObjectType.Organization                        ' Organizacijske jedinice (vrste korisnika)
                    tmp = New frmOrganization
                Case DataObjectType.PersonBehavior
                    tmp = New frmPersonBehavior
                Case DataObjectType.PaymentDevice                       ' Naplatni uređaji
                    tmp = New frmPaymentDevice
                Case DataObjectType.PaymentType                         ' Načini plaćanja
                    tmp = New frmPaymentType
                Case DataObjectType.PersonType                          ' Vrste osoba
                    tmp = New frmPersonType
                Case DataObjectType.PhoneBook                           ' Telefonski imenik
                    tmp = New frmPhoneBook
                Case DataObjectType.RealEstateType                      ' Vrste nekretnina
                    tmp = New frmRealEstateType
                Case DataObjectType.SettlementType                      ' Vrste nagodbi
                    tmp = New frmSettlementType
                Case DataObjectType.SIPAccount                          ' VoIP SIP računi
                    tmp = New frmSIPAccount
                Case DataObjectType.StatisticsAnalysisTemplate          ' Predlošci za analizu podataka
                    tmp = New frmAnalysisBITemplate
                Case DataObjectType.Status                              ' Statusi predmeta
                    tmp = New frmStatus
                Case DataObjectType.SurveyContactResult                 ' Rezultati kontakata anketa
                    tmp = New frmSurveyContactResult
                Case DataObjectType.Tariff                              ' Tarife
                    tmp = New frmTariff
                Case DataObjectType.TariffCalculationHead                 ' Tarifne tablice
                    tmp = New frmTariffCalculationHead
                Case DataObjectType.TariffCalculationType                 ' Vrste tarifnih tablica
                    tmp = New frmTariffCalculationType
                Case DataObjectType.Tax
                    tmp = New frmTax
                Case DataObjectType.User
                    tmp = New frmUser
                Case DataObjectType.UserStatus                                ' Statusi korisnika
                    tmp = New frmUserStatus
                Case DataObjectType.VehicleType
                    tmp = New frmVehicleType
                Case DataObjectType.Work
                    tmp = New frmWork
                Case DataObjectType.Workflow
                    bUseEditData = False
                    ' The workflow form is stored in ElreVexEditFormReference before
                    ' TabbedWindowItemOpen is called with just the id. That is why this case logs
                    ' its own open event instead of using the shared path below.
                    ElreVexEditFormReference = New frmWorkflow
                    TabbedWindowItemOpen(Nothing, New EventArgs(), ID, Nothing) 'Ubaci frm u nova tabrana okna, ne smije se pozvati direktno otvaranje novog Workflow-a

                    'Za Workflow postavi event log ovdje. Ostali imaju zajednički tok koji se postavlja nakon ovih ifova.
                    CreateEventLog(DataObjectType.Workflow, eActionMode.OPEN, ID, 0, "")
            End Select

            'Odlučivanje o API-u
            If bUseEditData = True Then
                'Postavlja event log.
                CreateEventLog(CentryDataObjectType, eActionMode.OPEN, ID, 0, "")

                'Otvori status
                ID = EditRecord(tmp, ID, Nothing, New String() {})

                'Ako je sve išlo kako treba zamijeni novim podacima
                If ID.HasValue = True Then

                    'Dodaj ga i na grid
                    CreateGridRow(Grid, r, CurrentQuery, CType(ID, Integer), eActionMode.UPDATE, CurrentAlias)

                    'Ponovo markiraj staru selekciju
                    View.RefreshRow(View.GetSelectedRows(0))
                    ' The first selected row is refreshed and selected again, so the updated
                    ' values are redrawn and the selection stays on the edited record.
                    View.SelectRow(View.GetSelectedRows(0))
                End If
            End If

        Catch ex As Exception

            'Handle exception
            Errors.Message(ex, True)

        End Try

    End Sub
    ''' <summary>
    ''' Deletes all selected rows after one Yes/No confirmation, inside a single transaction. Each
    ''' row goes through type-specific steps: some types remove child rows first, a few refuse while
    ''' the record is still used, and Workflow uses a stored procedure. Each grid row is removed
    ''' only after its database delete reports success.
    ''' </summary>
    Public Sub Obrisi()

        ' Tracks whether the transaction still needs ending. Finally rolls back only while this is
        ' True, which covers every Exit Sub taken after BeginTransaction.
        Dim bTransactionOpen As Boolean = False
        Try
            ' With nothing selected, there is no prompt and no transaction.
            If View.SelectedRowsCount <= 0 Then Exit Sub

            Dim answer As MsgBoxResult

            ' Any answer but Yes returns before BeginTransaction, so nothing is started or rolled
            ' back.
            answer = MsgBox("OBRISATI OZNAČENE STAVKE?", MsgBoxStyle.YesNo)

            'Odustani
            If answer <> MsgBoxResult.Yes Then Exit Sub

            ' All deletes from one confirmation share this transaction. Any exception in the loop
            ' rolls back every row of the batch.
            ' A refusal that leaves through Exit Sub rolls the batch back as well and reloads the grid.
            Common.BeginTransaction()
            ' Set right after BeginTransaction, so every later exit ends in either the commit
            ' below or a rollback.
            bTransactionOpen = True

            'Za svaki odabrani red napravi
            Dim IDList() As String = GetGridViewListArray(View, "id", True)
            ' IDList holds the id texts of all selected rows, read before the loop. Removing grid
            ' rows inside the loop therefore does not change which ids are processed.
            Dim nRow As Integer = 0
            Dim nID As Integer = 0
            Dim sSQL As String = ""
            Dim rResult As DataTable = Nothing

            ' Each pass handles one id. An Exit Sub in any branch abandons the remaining ids as
            ' well and ends in a rollback.
            For Each s As String In IDList

                nID = CInt(s)
                ' The row handle is looked up again for every id, because each earlier
                ' View.DeleteRow in this loop shifts the handles of the rows that follow.
                nRow = GetGridViewRowIndex(View, CType(nID, String), "id")

                ' The delete event is logged before the checks below run, including for rows that
                ' a check then refuses.
                CreateEventLog(CentryDataObjectType, eActionMode.DELETE, nID, 0, "")

                Select Case CentryDataObjectType
                    ' One linked project stops the whole batch, not just this partner, so partners
                    ' deleted earlier in the same selection are rolled back too.
                    Case DataObjectType.Entity
                        'provjera da li postoje veze u ostalim tablicama jer bez RI ne možemo 
                        'pouzdano brisati
                        'Project
                        Dim params As DatabaseLayerParameter() = Nothing
                        AddDabaseLayerParameter(params, "partner_id", DatabaseLayerDBType.Number, nID)
                        sSQL = "SELECT COUNT(*) AS Broj FROM Project p WHERE p.partner_id = @partner_id"
                        Dim broj As Integer = CType(Common.GetSingleValue(sSQL, params), Integer)
                        If broj > 0 Then
                            MessageBox.Show("Partner ima vezane projekte i nije ga moguće obrisati.")
                            ' This stops the whole batch at this partner, and Finally rolls it
                            ' back.
                            Exit Sub
                        End If

                        ' A result of zero or less from DeleteDataRow counts as failure. It ends
                        ' the batch, which Finally rolls back and reloads with Trazi.
                        If Common.DeleteDataRow(CurrentTable, nID.ToString, "") <= 0 Then Exit Sub
                        'Tek sad obriši na gridu ako je sve OK
                        View.DeleteRow(nRow)

                    ' A template is deleted in three steps: remove orphaned template fields,
                    ' unlink layouts that use this template, then delete the template row.
                    Case DataObjectType.StatisticsAnalysisTemplate
                        'Prvo - očisti višak veza
                        sSQL = "delete from bi_template_field where template_id not in (select id from bi_template)"
                        Common.ExecuteSQL(sSQL)

                        'Drugo - ažuriraj sva izvješća koja imaju postavljeno ovaj predložak - zapravo stavi na null
                        Dim params As DatabaseLayerParameter() = Nothing
                        AddDabaseLayerParameter(params, "template_id", DatabaseLayerDBType.Number, nID)
                        sSQL = "UPDATE Bi_layout SET template_id = null WHERE template_id = @template_id"
                        Common.ExecuteSQL(sSQL, params)

                        ' The template row goes last. If DeleteDataRow reports no row, the batch
                        ' stops, and the layout update above is rolled back with it.
                        If Common.DeleteDataRow(CurrentTable, nID.ToString, "") <= 0 Then Exit Sub
                        'Tek sad obriši na gridu ako je sve OK
                        View.DeleteRow(nRow)

                    Case DataObjectType.Workflow
                        Dim params As DatabaseLayerParameter() = Nothing
                        AddDabaseLayerParameter(params, "workflowID", DatabaseLayerDBType.Number, nID)
                        ' DeleteWorkflow returns a table whose first row reports the outcome:
                        ' column 0 above zero means success, and column 1 holds the message shown
                        ' otherwise.
                        rResult = Common.ExecuteProc("DeleteWorkflow", params)

                        ' A missing or empty result counts as failure: a generic error is shown
                        ' and the batch is rolled back.
                        If rResult Is Nothing OrElse rResult.Rows.Count <= 0 Then
                            ShowMessage("Greška prilikom brisanja.", "")
                            Exit Sub
                        End If

                        If rResult.Rows(0)(0) > 0 Then
                            'Tek sad obriši na gridu ako je sve OK
                            View.DeleteRow(nRow)
                        Else
                            ' A result of zero or less shows the procedure's own message and
                            ' aborts the whole batch.
                            ShowMessage(DBNullStr(rResult.Rows(0)(1)), "")
                            Exit Sub
                        End If

                    ' Body and exception rows refer to the head through interest_head_id, so both
                    ' are deleted before the head row.
                    Case DataObjectType.Interest
                        'Prvo obriši exceptions
                        'Onda obriši body
                        Dim params As DatabaseLayerParameter() = Nothing
                        AddDabaseLayerParameter(params, "interest_head_id", DatabaseLayerDBType.Number, nID)
                        sSQL = "DELETE FROM interest_body WHERE interest_head_id = @interest_head_id"
                        Common.ExecuteSQL(sSQL, params)

                        ' params is reset to Nothing, so the second statement gets a fresh
                        ' parameter list built the same way as the first.
                        params = Nothing
                        AddDabaseLayerParameter(params, "interest_head_id", DatabaseLayerDBType.Number, nID)
                        sSQL = "DELETE FROM Interest_head_exception WHERE interest_head_id = @interest_head_id"
                        Common.ExecuteSQL(sSQL, params)

                        If Common.DeleteDataRow(CurrentTable, nID.ToString, "") <= 0 Then Exit Sub

                        'Tek sad obriši na gridu ako je sve OK
                        View.DeleteRow(nRow)

                    ' Organization does not use DeleteDataRow. Membership rows in
                    ' Organization_user are deleted first, then the unit itself, both by
                    ' organization id.
                    Case DataObjectType.Organization
                        sSQL = "DELETE FROM Organization_user WHERE organization_id = @OrganizationID"

                        Dim parameters As DatabaseLayerParameter() = Nothing
                        AddDabaseLayerParameter(parameters, "OrganizationID", DatabaseLayerDBType.Number, nID)
                        Common.ExecuteSQL(sSQL, parameters)

                        parameters = Nothing
                        sSQL = "DELETE FROM Organization WHERE id = @OrganizationID"

                        AddDabaseLayerParameter(parameters, "OrganizationID", DatabaseLayerDBType.Number, nID)
                        Common.ExecuteSQL(sSQL, parameters)

                        'Tek sad obriši na gridu ako je sve OK
                        View.DeleteRow(nRow)

                    ' Calculation body rows point to the head through tariff_calculation_head_id
                    ' and are deleted before the head.
                    Case DataObjectType.TariffCalculationHead
                        Dim params As DatabaseLayerParameter() = Nothing
                        AddDabaseLayerParameter(params, "tariff_calculation_head_id", DatabaseLayerDBType.Number, nID)
                        sSQL = "DELETE FROM Tariff_calculation_body WHERE tariff_calculation_head_id = @tariff_calculation_head_id"
                        Common.ExecuteSQL(sSQL, params)
                        If Common.DeleteDataRow(CurrentTable, nID.ToString, "") <= 0 Then Exit Sub
                        View.DeleteRow(nRow)

                    ' A status still used by any contact is skipped with a message. Continue For
                    ' keeps the batch going, so the other selected statuses can still be deleted
                    ' and committed.
                    Case DataObjectType.ContactingStatus
                        Dim params As DatabaseLayerParameter() = Nothing
                        AddDabaseLayerParameter(params, "contacting_status_id", DatabaseLayerDBType.Number, nID)
                        sSQL = "SELECT count(*) FROM Contacting WHERE contacting_status_id = @contacting_status_id"
                        Dim broj As Integer = CType(Common.GetSingleValue(sSQL, params), Integer)
                        If broj > 0 Then
                            ShowMessage("Nije moguće obrisati status jer je dodijeljen kontaktu.", "")
                            Continue For
                        End If
                        ' A failed delete here ends and rolls back the batch, as in the other
                        ' branches.
                        If Common.DeleteDataRow(CurrentTable, nID.ToString, "") <= 0 Then
                            Exit Sub
                        End If
                        'Tek sad obriši na gridu ako je sve OK
                        View.DeleteRow(nRow)

                    ' A content type is deleted only when no Content record uses it. Its field
                    ' definitions are removed first, then the type row.
                    Case DataObjectType.ContentType
                        Dim params As DatabaseLayerParameter() = Nothing
                        AddDabaseLayerParameter(params, "content_type_id", DatabaseLayerDBType.Number, nID)
                        sSQL = "SELECT count(*) FROM Content WHERE content_type_id = @content_type_id"
                        Dim broj As Integer = CType(Common.GetSingleValue(sSQL, params), Integer)
                        If broj = 0 Then
                            params = Nothing
                            AddDabaseLayerParameter(params, "content_type_id", DatabaseLayerDBType.Number, nID)
                            sSQL = "DELETE FROM Content_type_field WHERE content_type_id = @content_type_id"
                            Common.ExecuteSQL(sSQL, params)
                            If Common.DeleteDataRow(CurrentTable, nID.ToString, "") <= 0 Then
                                Exit Sub
                            End If
                            'Tek sad obriši na gridu ako je sve OK
                            View.DeleteRow(nRow)
                        Else
                            ' Unlike Entity, a content type in use only skips this row; the loop
                            ' continues with the next id.
                            ShowMessage("Nije moguće obrisati vrstu jer sadrži dokumente. Obrišite prvo dokumente.", "")
                        End If
                    ' Every other type is a plain single-row delete from CurrentTable by id.
                    Case Else
                        If Common.DeleteDataRow(CurrentTable, nID.ToString, "") <= 0 Then Exit Sub
                        'Tek sad obriši na gridu ako je sve OK
                        View.DeleteRow(nRow)
                End Select

            Next

            ' Reached only when the loop finished without an Exit Sub. Rows skipped by the
            ' ContactingStatus or ContentType checks do not prevent the commit.
            Common.CommitTransaction()
            bTransactionOpen = False

        Catch ex As Exception
            ' The flag is cleared before rolling back, so Finally does not roll back a second
            ' time.
            bTransactionOpen = False
            Common.RollbackTransaction()

            'Handle exception
            Errors.Message(ex, True)

        Finally
            ' Still True only when the method left through Exit Sub after BeginTransaction. The
            ' rollback undoes the database deletes, and Trazi reloads the grid, because rows
            ' already removed from the view would otherwise stay missing.
            If bTransactionOpen Then
                Common.RollbackTransaction()
                Trazi()
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Hosts each edit form raised from this list in a tabbed window through CreateTabbedWindow,
    ''' keyed by the record id converted to text.
    ''' </summary>
    Private Sub frmDataList_ElreVexOnEditWindowPositioning(sender As Object, e As ElreVexEventArgs, ByRef EditForm As ElreVexEditForm, ID As Object) Handles Me.ElreVexOnEditWindowPositioning

        'Ako je postavljen ID onda je edit, ako ne nije insert. Samo je "string" value u ID potreban, radije nego da radimo cast.
        '"" je onda insert.
        'Tip u EditForm se ne smije mjenjati. Može se samo parametrizirati.

        Dim sId As String = ""
        If ID IsNot Nothing Then
            sId = ID.ToString
        End If

        'Netargetiramo
        CreateTabbedWindow(EditForm, sId, False)

    End Sub

    ''' <summary>
    ''' Keeps the grid in step with an edit form that reports a saved item. New data adds and
    ''' focuses one row; otherwise the currently selected row is re-read in place from CurrentQuery.
    ''' </summary>
    Private Sub frmDataList_ElreVexOnItemChanged(sender As Object, e As ElreVexEventArgs, id As Object, newdata As Boolean) Handles Me.ElreVexOnItemChanged
        'Note the priority of the returns - do not return ID if it is 0 or less
        If id <= 0 Then Exit Sub

        'Check if a new ID is supplied - we just need to add the row
        If newdata = True Then
            ' id arrives as Object and is passed on as is here. It is converted with CInt and then
            ' CStr only for the row lookup below.
            CreateGridRow(Grid, Nothing, CurrentQuery, id, eActionMode.INSERT, CurrentAlias)

            'Selektiraj novi item
            View.ClearSelection()
            ' Focusing the new row after ClearSelection makes it the current row for keyboard
            ' actions such as Enter and Delete.
            Dim nRow As Integer = GetGridViewRowIndex(View, CStr(CInt(id)), "id")
            View.FocusedRowHandle = nRow
            View.Focus()
        Else

            ' The update targets the first selected grid row, so that row must still be the edited
            ' record when the event arrives.
            Dim dr As DataRow = View.GetDataRow(View.GetSelectedRows(0))
            CreateGridRow(Grid, dr, CurrentQuery, id, eActionMode.UPDATE, CurrentAlias)


            'Ponovo markiraj staru selekciju
            View.RefreshRow(View.GetSelectedRows(0))
            ' Refresh and reselect redraw the updated row and keep it selected.
            View.SelectRow(View.GetSelectedRows(0))

        End If


    End Sub
    ''' <summary>
    ''' Enter opens the selected row and Delete starts the batch delete; both act on the grid's
    ''' current selection.
    ''' </summary>
    Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Enter Then
            Otvori()
        End If
        If e.KeyCode = Keys.Delete Then
            Obrisi()
        End If
    End Sub

    ''' <summary>
    ''' Only a left double click opens a row. The click position is not checked, so a double click
    ''' anywhere in the view opens the current selection.
    ''' </summary>
    Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles View.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            Otvori()
        End If
    End Sub

    ''' <summary>
    ''' Each OnFilter event from the search control reloads the whole grid through Trazi.
    ''' </summary>
    Private Sub SearchFilter_OnFilter(sender As Object, e As EventArgs) Handles SearchFilter.OnFilter
        Trazi()
    End Sub

    ''' <summary>
    ''' The toolbar button and the context-menu item for new records share this handler.
    ''' </summary>
    Private Sub pb_new_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new.ItemClick, contextMenuNew.ItemClick
        Novi()
    End Sub

    ''' <summary>
    ''' Only the toolbar button is wired to delete; no context-menu item is attached here.
    ''' </summary>
    Private Sub pb_delete_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        Obrisi()
    End Sub
    Private Sub pb_edit_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_edit.ItemClick, contextMenuEdit.ItemClick
        Otvori()
    End Sub
    ''' <summary>
    ''' The print title is rebuilt from WindowTitle on each print, e.g. "Ispis - Partneri" for
    ''' Entity.
    ''' </summary>
    Private Sub pb_print_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick, contextMenuStatusPrint.ItemClick
        PrintName = "Ispis - " & WindowTitle
        PrintGrid(Grid, PrintName, True, Nothing, Nothing, Nothing)
    End Sub


    ''' <summary>
    ''' Before the popup opens, edit is enabled only when the right click hit a data row.
    ''' </summary>
    Private Sub View_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing

        'Button permissions on context menu
        Dim bEnable As Boolean = e.HitInfo.InRow

        contextMenuEdit.Enabled = bEnable

        ' The menu is opened at the cursor position, with the Enabled state set just above.
        viewPopUpMenu.ShowPopup(Control.MousePosition)

    End Sub
    Private Sub barBtnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        ' Setting Cancel before Close returns that result to a caller that showed this form as a
        ' dialog.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Handler for the Iznimke button added in Load for Interest. It opens the exception list for
    ''' the first selected interest, passing its id and its name.
    ''' </summary>
    Private Sub InterestExceptions(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Try
            If View.SelectedRowsCount <= 0 Then Exit Sub

            'Uzmi id odabranog redka
            Dim r As DataRow = View.GetDataRow(View.GetSelectedRows(0))
            ' The id is converted with CInt, so it has to fit in Integer.
            Dim ID As Integer = CInt(r("id"))

            'Otvori novi form sa listom iznimaka koje se odnose na odabranu kamatu
            Dim frmInterestExceptionList As New frmInterestExceptionList With {.InterestHeadId = ID, .InterestHeadName = DBNullStr(r("name"))}
            ' Show rather than ShowDialog, so the exception list stays open next to this form.
            frmInterestExceptionList.Show()

        Catch ex As Exception

            'Handle exception
            Errors.Message(ex, True)

        End Try

    End Sub

    ''' <summary>
    ''' Handler for the copy item added in Load for Workflow. It opens a new frmWorkflow and passes
    ''' the selected workflow's id as a "copy" parameter.
    ''' </summary>
    Private Sub WorkflowCopy(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Try
            If View.SelectedRowsCount <= 0 Then Exit Sub

            'Uzmi id odabranog redka
            Dim r As DataRow = View.GetDataRow(View.GetSelectedRows(0))
            Dim ID As Integer = CInt(r("id"))

            'Pripremi parametre za kopiranje
            Dim params As New ElreVexParameterCollection
            ' The source workflow's id travels under the name "copy" in the collection handed to
            ' NewItem.
            params.Add(New ElreVexParameterItem("copy", ID))

            'Otvori novi form kao odvojen Workflow sa kopiranjem
            ElreVexEditFormReference = New frmWorkflow
            NewItem(params) 'Ubaci frm u nova tabbed okna

        Catch ex As Exception
            'Handle exception
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Paints rows from the hex color stored in each record. This happens only when the view has a
    ''' column named color, which among the types here only UserStatus adds.
    ''' </summary>
    Private Sub View_RowStyle(sender As Object, e As RowStyleEventArgs) Handles View.RowStyle
        ' Negative row handles belong to special rows, such as group rows, which have no record
        ' cell to read.
        If e.RowHandle >= 0 AndAlso View.Columns("color") IsNot Nothing Then
            Dim colorText As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("color"))
            If colorText <> "" Then
                ' The stored text is hex without the "#", so "FF8000" becomes #FF8000, an orange.
                Dim c As Drawing.Color = ColorTranslator.FromHtml("#" & colorText)
                ' The row gets a diagonal gradient between ChangeColorBrightness applied to the
                ' color with 0.5 and the stored color itself.
                Dim c2 As Drawing.Color = ChangeColorBrightness(c, 0.5F)
                e.Appearance.BackColor = c2
                e.Appearance.BackColor2 = c
                e.Appearance.GradientMode = Drawing2D.LinearGradientMode.BackwardDiagonal
            End If
        End If
    End Sub

End Class
