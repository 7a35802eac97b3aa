' Lets the user look up phone and address contacts for stored documents on two web directories,
' each shown in its own browser control (WB on the ImenikHr tab, WB2 on the TPortal tab). Choosing
' a project fills the document grid, and selecting a row submits that document's name as a search
' on the active tab's site. Each site's DocumentCompleted handler then scrapes the result page
' into dtFoundContact, which backs the found-contacts grid. In single-document mode, started by
' ProcessSingleDocument, each browser runs one search with the stored document name after its
' first complete page load.
Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmBrowser
	''' <summary>
	''' Holds the document name set by ProcessSingleDocument; the DocumentCompleted handlers submit
	''' it as the single-document search.
	''' </summary>
	Dim ContactName As String = ""
	Dim ContactAddress As String = ""
	Dim ContactPhone As String = ""
	Dim cont As String
	Dim contactCount As Integer

	Dim dt As New DataTable

	''' <summary>
	''' Last name sent as a search; OnRowSelect compares it so a repeated call for the same row does
	''' not resubmit, and tab switching reuses it.
	''' </summary>
	Dim getName As String = ""

	' Sprečavanje navigacije dok se ne učita stranica!
	Private bPageLoadedImenikHr As Boolean = False
	''' <summary>
	''' Set by the DocumentCompleted handlers only when the top-level page is fully loaded; tab
	''' switching searches only on a site whose flag is True.
	''' </summary>
	Private bPageLoadedTPortal As Boolean = False

	Private documentID As Integer

	Private ds As New DataSet
	Private dtDocument, dtDocContact As New DataTable

	Private iInitialRowCount As Integer

	Private bDataSaved = False

	''' <summary>
	''' Single-document mode, plus one flag per site so each site's automatic search runs only once.
	''' </summary>
	Dim bSingleDocument As Boolean = False
	Dim bSingleDocumentSearched As Boolean = False
	Dim bSingleDocumentSearchedTPortal As Boolean = False
	Dim dRow As DataRow

	Dim dtFoundContact As New DataTable

	Private Sub frmBrowser_Load(sender As Object, e As EventArgs) Handles Me.Load
		' Builds the columns of dtFoundContact before binding it; both Find methods write rows by
		' these column names, so they must stay in step.
		chooserProjekt.ElreVexDatabaseLayer = Common
		Dim collimns = dtFoundContact.Columns
		collimns.Add("desc")
		collimns.Add("contact_phone")
		collimns.Add("contact_address")
		collimns.Add("contact_contact")
		collimns.Add("document_id")
		gcFoundContacts.DataSource = dtFoundContact
	End Sub

	Private Sub barBtnImenikHrGo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnImenikHrGo.ItemClick
		OpenUrl(txtUrlImenikHr.EditValue)
	End Sub

	''' <summary>
	''' Switches the form into single-document mode: hides project and document selection, fixes the
	''' window and loads ContactName for docID. No search happens here; it waits for each browser's
	''' first complete page load.
	''' </summary>
	Public Sub ProcessSingleDocument(ByVal docID As Integer)
		bSingleDocument = True

		ProjectGroup.Visible = False
		groupDocument.Visible = False

		documentID = docID
		Me.WindowState = FormWindowState.Maximized
		Me.FormBorderStyle = FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.ControlBox = True

		HideDocument()
		ContactName = DBNullStr(Common.GetSingleValue("document", "name", docID, "", ""))
	End Sub

	' Open selected URL in our browser
	Private Sub OpenUrl(ByVal url As String)
		If Not url.StartsWith("http://") AndAlso Not url.StartsWith("https://") Then
			url = "http://" & url
		End If

		' A text that still cannot form a Uri is ignored and no navigation happens.
		Try
			WB.Navigate(New Uri(url))
		Catch ex As UriFormatException

		End Try
	End Sub

	Private Sub FindDataImenikHr()
		' Scrapes the result page for the current document; with no document selected nothing
		' changes.
		If documentID > 0 Then
			Dim r As DataRow
			Dim coll As HtmlElementCollection

			Dim dataTel As HtmlElementCollection

			Dim phones As New List(Of String)

			Dim desc As String = ""

			If dtFoundContact IsNot Nothing Then
				dtFoundContact.Clear()
			End If

			If WB.Document.GetElementById("naslov_detalji") IsNot Nothing Then

				r = dtFoundContact.NewRow
				' The heading text becomes Name and opens each desc built below.
				Name = WB.Document.GetElementById("naslov_detalji").InnerText.Trim()

				coll = WB.Document.GetElementById("detalji_container").GetElementsByTagName("div")
				For iDiv = 0 To coll.Count - 1
					' Procitaj adresu.
					If coll(iDiv).OuterHtml.Contains("adresa_detalj") Then
						' Only the last matching address div is kept; every td inside a phone div
						' adds one phone entry.
						ContactAddress = coll(iDiv).InnerText
					ElseIf coll(iDiv).OuterHtml.Contains("data_tel") Then
						dataTel = coll(iDiv).GetElementsByTagName("td")
						For i = 0 To dataTel.Count - 1
							phones.Add(dataTel(i).InnerText)
						Next
					End If

				Next

				contactCount = phones.Count

				Dim columncount As Integer = dt.Columns.Count
				' One grid row per phone, all sharing Name and address. With no phones found, no
				' row is added.
				If phones.Count > 0 Then
					If dtFoundContact.Rows.Count > 0 Then
						dtFoundContact.Clear()
					End If

					For i As Integer = 0 To phones.Count - 1
						' Strips the label and brackets, so "TELEFON (01) 234 5678" becomes "01
						' 234 5678".
						ContactPhone = phones(i).Replace("TELEFON", "").Replace("(", "").Replace(")", "").Trim()
						desc = Name & vbCrLf & ContactAddress & vbCrLf & ContactPhone
						r("document_id") = documentID
						If ContactAddress <> "" Then
							r("contact_address") = ContactAddress
						Else
							r("contact_address") = ""
						End If
						If ContactPhone <> "" Then
							r("contact_phone") = ContactPhone
						Else
							r("contact_phone") = ""
						End If
						If desc <> "" Then
							r("desc") = desc
							' The filled row is added and a fresh row is taken for the next phone,
							' so each row is added only once.
							dtFoundContact.Rows.Add(r)
							r = dtFoundContact.NewRow
						Else
							r("desc") = "Greška u dohvatu podataka."
						End If

					Next
				End If
				phones = Nothing
				ContactAddress = ""
				ContactPhone = ""

				coll = Nothing
				dataTel = Nothing

			End If

		End If
	End Sub

	Private Sub FindDataTportal()
		' Lookup contacts for found document.
		If documentID > 0 Then
			Dim main, childs As HtmlElementCollection
			Dim r As DataRow
			' Local ContactName shadows the field, so scraping leaves the single-document search
			' name unchanged.
			Dim ContactName As String = ""

			Dim desc As String = ""

			If dtFoundContact IsNot Nothing Then
				dtFoundContact.Clear()
			End If

			If WB2.Document.GetElementById("pretragaContainerInner_brzaPretraga") IsNot Nothing Then
				' A row is prepared up front and replaced after each add, so every added row
				' carries the current documentID.
				r = dtFoundContact.NewRow
				r("document_id") = documentID

				' Elementi u kojima su kontakti
				main = WB2.Document.GetElementById("pretragaContainerInner_brzaPretraga").GetElementsByTagName("div")

				If main.Count > 0 Then
					For i As Integer = 0 To main.Count - 1
						' Only divs with exactly this class string are contact entries; a matching
						' entry gives one row.
						If main(i).GetAttribute("classname") = "ImenikContainerInnerDetails pRelative searchResultLevel3" Then
							childs = main(i).GetElementsByTagName("div")
							If childs.Count > 0 Then
								ContactName = childs(1).InnerText
								desc &= ContactName & vbCrLf
								' Child divs 1, 2 and 3 hold the name and two address parts; the
								' address is "child3, child2".
								ContactAddress = childs(3).InnerText & ", " & childs(2).InnerText
								desc &= childs(3).InnerText & ", " & vbCrLf & childs(2).InnerText & vbCrLf
								If ContactAddress <> "" Then
									r("contact_address") = ContactAddress
								End If
								ContactPhone = ""
								' If several children carry the phone class, the last one wins.
								For j = 0 To childs.Count - 1
									If childs(j).GetAttribute("classname") = "imenikTelefon" Then
										ContactPhone = childs(j).InnerText.Trim()
									End If
								Next
								desc &= ContactPhone
								If ContactPhone <> "" Then
									r("contact_phone") = ContactPhone
								End If
							End If
						End If
						' desc stays empty for non-contact divs, so only matched entries create
						' rows; resetting desc keeps entries from running together.
						If desc <> "" Then
							r("desc") = desc
							dtFoundContact.Rows.Add(r)
							r = dtFoundContact.NewRow
							r("document_id") = documentID
							desc = ""
						End If
					Next

					main = Nothing
					ContactName = ""
					ContactAddress = ""
					ContactPhone = ""

					childs = Nothing
				End If
			End If
		End If
	End Sub

	Private Sub frmBrowser_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

		If e.KeyCode = Keys.Escape Then
			ExitOnEscapeKey()
		End If

	End Sub

	Private Sub HideColumns(ByVal view As GridView)
		If view.Columns("id") IsNot Nothing Then
			view.Columns("id").VisibleIndex = -1
		End If
	End Sub

	Private Sub WB_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WB.DocumentCompleted
		' Check whether 'Portal page has loaded!
		Dim objWebBrowser As WebBrowser = sender

		' A completion whose path differs from the browser's current URL belongs to a sub-frame,
		' not the page itself, so the page is not treated as loaded.
		If (e.Url.AbsolutePath <> objWebBrowser.Url.AbsolutePath) Then

			' Invalidate verification flag.
			bPageLoadedImenikHr = False

		ElseIf WB.ReadyState <> WebBrowserReadyState.Complete Then

			' Invalidate verification flag.
			bPageLoadedImenikHr = False

		Else
			' The single-document search runs only on the first full load; later loads, such as
			' the result page, are only scraped.
			bPageLoadedImenikHr = True
			If bSingleDocument AndAlso bPageLoadedImenikHr AndAlso Not bSingleDocumentSearched Then
				' Process the document!
				GetPersonData(ContactName)
				bSingleDocumentSearched = True
			End If
			' Results are scraped only when this site's tab is the visible one.
			If xtcImenik.SelectedTabPage.Equals(xtpImenikHr) Then
				FindDataImenikHr()
			End If
		End If

	End Sub

	Private Sub WB2_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WB2.DocumentCompleted
		' Check whether 'Portal page has loaded!
		Dim objWebBrowser As WebBrowser = sender

		If (e.Url.AbsolutePath <> objWebBrowser.Url.AbsolutePath) Then

			' Invalidate verification flag.
			bPageLoadedTPortal = False

		ElseIf WB2.ReadyState <> WebBrowserReadyState.Complete Then

			' Invalidate verification flag.
			bPageLoadedTPortal = False

		Else
			bPageLoadedTPortal = True

			' Process single document if flag is set!
			If bSingleDocument AndAlso bPageLoadedTPortal AndAlso Not bSingleDocumentSearchedTPortal Then
				' Process the document!
				GetPersonDataTPortal(ContactName)
				' Storing the name in getName lets a later tab switch repeat the same search on
				' the other site.
				getName = ContactName
				bSingleDocumentSearchedTPortal = True
			End If

			If xtcImenik.SelectedTabPage.Equals(xtpImenikTPortal) Then
				FindDataTportal()
			End If
		End If

	End Sub

	Private Sub GetPersonDataTPortal(ByVal personName As String)
		' Fills the site's search field and submits its quick-search form; if the field is
		' missing, for example before the page has loaded, nothing happens.
		Dim el = WB2.Document.GetElementById("tko")
		If Not el Is Nothing Then
			el.InnerText = personName
			' The form is looked up by name inside the result container; when none is found the
			' search is not submitted.
			Dim hc As HtmlElementCollection = WB2.Document.GetElementById("pretragaContainerInner_brzaPretraga").GetElementsByTagName("form").GetElementsByName("brzaPretragaSearchForm")
			If Not hc Is Nothing AndAlso hc.Count > 0 Then
				hc(0).InvokeMember("submit")
			End If
		End If
	End Sub

	Private Sub GetPersonData(ByVal personName As String)

		' The search result arrives through WB_DocumentCompleted, which scrapes it with
		' FindDataImenikHr.
		Dim el = WB.Document.GetElementById("find_desc")
		If Not el Is Nothing Then
			' Set search text...
			el.InnerText = personName

			' Pop invoke 'Search' button...
			WB.Document.GetElementById("submit_upit_glavni").InvokeMember("click")
		End If
	End Sub

	Private Sub WB_MarginChanged(sender As Object, e As EventArgs) Handles WB.MarginChanged

	End Sub

	''' <summary>
	''' Set before each navigation so script errors on the loaded page do not open dialogs.
	''' </summary>
	Private Sub WB_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles WB.Navigating
		WB.ScriptErrorsSuppressed = True
	End Sub

	Private Sub WB2_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles WB2.Navigating
		WB2.ScriptErrorsSuppressed = True
	End Sub

	Private Sub repositoryItemTextEdit3_KeyDown(sender As Object, e As KeyEventArgs) Handles RepositoryItemTextEdit3.KeyDown
		' Enter in the address box opens the typed address in WB; e.Handled stops further handling
		' of the key.
		Dim url As String = CType(sender, DevExpress.XtraEditors.TextEdit).EditValue

		If e.KeyData = Keys.Enter Then
			If url IsNot Nothing Then
				OpenUrl(url)
			End If
			e.Handled = True
		End If
	End Sub

	Private Sub UpdateMasterGrid()
		Dim sqlString As String = ""

		ClearContactData()

		ds = Nothing
		ds = New DataSet

		gcDocument.DataSource = Nothing

		' Lists only documents with document_position 1 in the chosen project; the Naziv alias is
		' read back by name in OnRowSelect.
		sqlString = "SELECT id, name AS Naziv, address AS Adresa FROM Document WHERE document_position = 1 AND project_id = " & CLng(chooserProjekt.ID)

		dtDocument = Common.GetDataTable(sqlString)

		gcDocument.DataSource = dtDocument
		gvDocument.BestFitColumns()

		For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvDocument.Columns

			column.BestFit()
		Next column

		' The id column is hidden from view but stays in the grid, so OnRowSelect can still read
		' it.
		HideColumns(gvDocument)
		gvDocument.MoveFirst()
	End Sub

	Private Sub barBtnImenikHrBack_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnImenikHrBack.ItemClick
		WB.GoBack()
	End Sub

	Private Sub gvDocument_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gvDocument.RowClick
		OnRowSelect()
	End Sub

	Public Sub OnRowSelect()
		' Each selection reloads the TPortal start page, resetting that browser before any new
		' search.
		WB2.Navigate("http://imenik.tportal.hr/")
		Dim strName As String
		dtFoundContact.Clear()

		' A focused row with no id text, for example none focused, leaves documentID and the
		' search unchanged.
		If gvDocument.GetFocusedRowCellDisplayText("id") <> "" Then

			' The id display text is converted implicitly to the Integer documentID used by both
			' scrapers.
			documentID = gvDocument.GetFocusedRowCellDisplayText("id")

			ShowDocumentContact()
			gcFoundContacts.DataSource = dtFoundContact

			strName = gvDocument.GetFocusedRowCellDisplayText("Naziv")

			' Ensure that the name is restored..
			If getName <> strName Then

				' The search goes only to the site whose tab is selected; the other runs on a
				' later tab switch.
				getName = strName
				bDataSaved = False
				If xtcImenik.SelectedTabPage.Equals(xtpImenikTPortal) Then
					GetPersonDataTPortal(getName)
				ElseIf xtcImenik.SelectedTabPage.Equals(xtpImenikHr) Then
					GetPersonData(getName)
				End If
			End If
		End If
	End Sub

	Private Sub ClearContactData()

	End Sub

	Private Sub UpdateDocumentStatus(ByVal docID As Integer)
		' NOT USED!!!
		Dim strSql = "INSERT INTO Document_status(document_position, document_id) VALUES (@document_position, @document_id)"
		Dim DALParams(2) As DatabaseLayerParameter

		DALParams(0) = New DatabaseLayerParameter("@document_position", ObdaBex.Database.Types.DatabaseLayerDBType.Number) : DALParams(0).Value = 2
		DALParams(1) = New DatabaseLayerParameter("@document_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number) : DALParams(1).Value = Me.documentID

		Common.ExecuteSQL(strSql, DALParams)
	End Sub

	' Daj mi dohvaceni projekt!
	Private Sub chooserProjekt_OnIdChanged(ByVal source As Object, ByVal e As EventArgs) Handles chooserProjekt.OnIdChanged
		' Resets the panels first; the grid reloads only for a chosen project ID of at least 1.
		HideDocument()

		If Not chooserProjekt.ID Is Nothing AndAlso Not chooserProjekt.ID < 1 Then
			UpdateMasterGrid()
		End If
	End Sub

	''' <summary>
	''' Disables every panel and hides both browsers, then re-enables them to match the mode and the
	''' project choice.
	''' </summary>
	Public Sub HideDocument()
		groupDocument.Enabled = False
		groupBrowser.Enabled = False
		groupFound.Enabled = False

		' Samo ocistimo sadrzaj!
		WB.Visible = False
		WB2.Visible = False
		splitter.Enabled = False

		' In normal mode everything stays off until a project ID of at least 1 is chosen.
		If Not bSingleDocument Then
			If Not chooserProjekt.ID Is Nothing AndAlso Not chooserProjekt.ID < 1 Then
				splitter.Enabled = True
				WB.Visible = True
				WB2.Visible = True
				groupDocument.Enabled = True
				groupBrowser.Enabled = True
				groupFound.Enabled = True

			End If
		Else
			' In single-document mode the panels are enabled but the browsers stay hidden and
			' still run the automatic search.
			splitter.Enabled = False
			WB.Visible = False
			WB2.Visible = False
			groupDocument.Enabled = True
			groupBrowser.Enabled = True
			groupFound.Enabled = True
		End If
	End Sub

	Private Sub HideDocumentContact()
		groupBrowser.Enabled = False
	End Sub

	Private Sub ShowDocumentContact()
		groupBrowser.Enabled = True
	End Sub

	Private Sub gvDocument_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvDocument.FocusedRowChanged
		OnRowSelect()
	End Sub

	Public Sub Obrisi()

	End Sub

	Private Sub ExitOnEscapeKey()
		' Escape closes the form only in single-document mode, by setting DialogResult Cancel.
		If bSingleDocument Then
			Me.DialogResult = DialogResult.Cancel
		End If
	End Sub

	''' <summary>
	''' The browser control receives its own key events, so Escape is also handled here.
	''' </summary>
	Private Sub WB_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles WB.PreviewKeyDown
		If e.KeyCode = Keys.Escape Then
			ExitOnEscapeKey()
		End If
	End Sub

	Private Sub barBtnImenikTPortalBack_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnImenikTPortalBack.ItemClick
		WB2.GoBack()
	End Sub

	Private Sub gvFoundContacts_RowClick(sender As Object, e As RowClickEventArgs) Handles gvFoundContacts.RowClick
		Dim r As DataRow
		Dim phone, address As Object

		' Clicking a found contact removes its row from dtFoundContact, so it disappears from the
		' bound grid.
		If documentID > 0 Then
			' Umjesto dodaj, samo obradi i ukloni red na koji se kliknulo!
			r = gvFoundContacts.GetDataRow(e.RowHandle)
			phone = r("contact_phone")
			address = r("contact_address")

			' Ukloni!
			dtFoundContact.Rows.Remove(r)
		End If
	End Sub

	Private Sub xtcImenik_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtcImenik.SelectedPageChanged

		' On a tab switch the current name is searched again on the newly shown site, but only if
		' that site's page has finished loading.
		If getName IsNot Nothing AndAlso getName <> "" Then
			If xtcImenik.SelectedTabPage.Equals(xtpImenikHr) AndAlso bPageLoadedImenikHr Then
				GetPersonData(getName)
			ElseIf xtcImenik.SelectedTabPage.Equals(xtpImenikTPortal) AndAlso bPageLoadedTPortal Then
				GetPersonDataTPortal(getName)
			End If
		End If

	End Sub

	''' <summary>
	''' Closes the form with DialogResult Cancel in either mode.
	''' </summary>
	Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
		Me.DialogResult = DialogResult.Cancel
		Me.Close()
	End Sub
End Class
