' Fills document templates with case data from the database and then saves, registers or prints
' each result. DocumentPrint stores the chosen keys through a stored procedure and opens frmPrint.
' BeginPrint creates one document per case from the template and scans its bookmarks into the
' module-level collections. CaseToWord and CaseToPrint then query views and write each value into
' every bookmark whose name starts with a column alias. Table rows holding such bookmarks are
' copied once per result row, and the table is recorded as done so later scans skip it.
' SaveOrPrint applies parameters, blanks leftover bookmarks and saves, uploads or prints.
#Region "Imports"
Imports ObdaBex.Database.Types
Imports System.ComponentModel
Imports System.IO
Imports ObdaBex.Database
Imports ObdaBex.Licensing
Imports ObdaBex.Functions

#End Region
Namespace PrintSystem
Module mdlPrint

    ''' <summary>
    ''' Automation application shared by every fill routine: it is set by CaseToWord, its Selection
    ''' is used to type into bookmarks, and BeginPrint sets it to Nothing at the end.
    ''' </summary>
    Public Active_Word As Object
    Public IspisForm As frmPrint

#Region "Parametri"
    ''' <summary>
    ''' Bookmark name prefixes of the current document, filled by ScanBookmarkPrefix. For a bookmark
    ''' named KL_KONT_IME it holds KL and KL_KONT, with no duplicates.
    ''' </summary>
    Public Prefix_Collection As New Collection
    ''' <summary>
    ''' Bookmark names with trailing digits removed, so CAS_NAME1 and CAS_NAME2 both appear as
    ''' CAS_NAME. FormField checks column names against this list. Filled by ScanBookmarkName.
    ''' </summary>
    Public Bookmark_Collection As New Collection
    Public Full_Bookmark_Collection As New Collection
    ''' <summary>
    ''' PrintParameter items keyed by their upper-case name. They are written into matching
    ''' bookmarks by ParameterPrint.
    ''' </summary>
    Public Parameter_Collection As New Collection
    Public CurrentDocument As New TemplatePrintClass
    ''' <summary>
    ''' Print date for the current run; BeginPrint overwrites it with its Datum argument.
    ''' </summary>
    Public DatumIspisa As Date = Now.Date
    ''' <summary>
    ''' Numbers of the tables already expanded row by row in the current document. It is reset in
    ''' BeginPrint and CaseToWord, so table numbers from one document never leak into the next.
    ''' </summary>
    Private m_Table_Checked As New Collection
#End Region 'Parametri

#Region "FieldEnums"

    ''' <summary>
    ''' Builds a keyed Collection of field names. Because each item is also its key, a duplicate
    ''' name makes Add raise an error, which On Error Resume Next skips, so each name appears only
    ''' once.
    ''' </summary>
    Public Function FieldEnum(ByVal ParamArray tField() As String) As Collection
        '** Handles Errors
        On Error Resume Next
        Dim tFieldEnum As New Collection
        For Each tItem In tField
            tFieldEnum.Add(tItem, tItem)
        Next

        Return tFieldEnum

    End Function

    ''' <summary>
    ''' Same as the array overload, but takes the names from the table's columns in column order.
    ''' Callers pass the result to ScanDocumentTable.
    ''' </summary>
    Public Function FieldEnum(ByVal Table As DataTable) As Collection
        '** Handles Errors
        On Error Resume Next
        Dim tFieldEnum As New Collection
        For Each dc As DataColumn In Table.Columns
            tFieldEnum.Add(dc.ColumnName, dc.ColumnName)
        Next
        Return tFieldEnum

    End Function

#End Region

    ''' <summary>
    ''' Stores the selected keys on the server through PrepareIspis, then shows frmPrint modally
    ''' over the main form with the group, list and person. Returns True only when the dialog closes
    ''' with OK. A Nothing array leaves the function by its default False without showing anything.
    ''' </summary>
    Public Function DocumentPrint(ByRef Dokument() As String, Optional ByVal DocumentGroup As DocumentGrupaType = DocumentGrupaType.CASE, Optional ByVal JustSelected As Boolean = True, Optional ByVal DocumentPersonId As Integer? = Nothing) As Boolean
        Dim Dokumenti As String()

        Try
            Dokumenti = Dokument
            If Not Dokumenti Is Nothing Then
                PrepareIspis(Dokumenti)
                Dim frm As New frmPrint
                frm.DocumentGroup = DocumentGroup
                frm.DocumentList = Dokumenti
                frm.DocumentPersonId = DocumentPersonId
                If frm.ShowDialog(mdlFunctions.AppMainForm) = DialogResult.OK Then
                    Return True
                Else
                    Return False
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, "Function: DocumentPrint")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Single-key form: an empty key returns True at once with no dialog. Otherwise the key is
    ''' wrapped in a one-element array. The 0 returned on error converts to False.
    ''' </summary>
    Public Function DocumentPrint(ByRef Dokument As String, Optional ByVal DokumentType As DocumentGrupaType = DocumentGrupaType.CASE, Optional ByVal JustSelected As Boolean = True) As Boolean
        Try
            If Dokument = "" Then
                Return True
            End If

            Dim tArray(0) As String
            tArray(0) = Dokument

            Return DocumentPrint(tArray, DokumentType, JustSelected)
        Catch ex As Exception
            Errors.Message(ex, "Function: SN_DokumentPrint")
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Joins the keys with a trailing semicolon each, e.g. {"12","15"} gives "12;15;", and passes
    ''' them with the logged user id to dbo.PreparePrint. An empty array skips the call but still
    ''' returns True.
    ''' </summary>
    Public Function PrepareIspis(ByVal sArr() As String) As Boolean
        Try

            Dim sKeys As String = ""
            For Each s As String In sArr
                sKeys = sKeys & s & ";"
            Next
            If sKeys <> "" Then
                Dim iParams(1) As DatabaseLayerParameter
                iParams(0) = New DatabaseLayerParameter("@user_id", 3)
                iParams(0).Value = LoggedUserId
                iParams(1) = New DatabaseLayerParameter("@keys", 4)
                iParams(1).Value = sKeys
                Common.ExecuteProc("dbo.PreparePrint", iParams)
            End If
            Return True
        Catch ex As Exception
            Errors.Message(ex, True)
            Return False
        End Try

    End Function

    Private _StopPrint As Boolean = False
    ''' <summary>
    ''' Cancellation flag that BeginPrint reads between documents. Setting True takes effect only if
    ''' the user answers Yes to the confirmation box. Setting False clears it directly, which is
    ''' needed before a new run because the flag stays set.
    ''' </summary>
    Public Property StopPrint As Boolean
        Get
            Return _StopPrint
        End Get
        Set(ByVal value As Boolean)
            If value = True Then
                If MsgBox("Prekinuti ispis?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    _StopPrint = True
                End If
            Else
                _StopPrint = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Entry point for one case document. It stores the application for the Selection-based fill
    ''' routines and clears the checked-table list before filling, so table expansion starts fresh
    ''' for this document.
    ''' </summary>
    Public Function CaseToWord(ByRef App As Object, ByRef Doc As Object, ByVal CaseID As Integer, Optional ByVal CasePersonId As Integer? = Nothing) As Boolean

        Active_Word = App
        m_Table_Checked = New Collection
        CaseToWord = CaseToPrint(Doc, CaseID)

    End Function

    ''' <summary>
    ''' Writes one case into the document. Unless tOnlyPredmet is set, it first writes the office
    ''' header through OwnerDataPrint and afterwards the transactions through CaseTransactionPrint.
    ''' The case query runs only when the document has a CAS, KL, PR or ZS prefix. Errors are
    ''' skipped by On Error Resume Next, so a case id with no row simply leaves its bookmarks
    ''' untouched.
    ''' </summary>
    Public Function CaseToPrint(ByRef tDoc As Object, ByVal CaseID As Integer, Optional ByVal tOnlyPredmet As Boolean = False, Optional ByVal tKontaktShort As Boolean = False, Optional ByVal DodPrefix As String = "", Optional ByVal CasePersonId As Integer? = Nothing) As Boolean
        '** Handles Errors
        On Error Resume Next
        Dim argTbl As DataTable = Nothing
        Dim argSQL As String = ""

        Dim argSelect As String = "" 'Polja koja dohvacamo iz baze podataka
        Dim argKlijent As String = ""
        Dim argProtivnik As String = ""
        Dim argSudac As String = ""
        Dim argDjelovatelj As String = ""

        If Not tOnlyPredmet Then
            'ZAGLAVLJE
            If Not OwnerDataPrint(tDoc) Then
                Return False
            End If
        End If
        ' DodPrefix lets a template hold a second set of case fields, e.g. DodPrefix "X_" looks
        ' for X_CAS bookmarks.
        If BookmarkPrefixExists(DodPrefix & "CAS", DodPrefix & "KL", DodPrefix & "PR", DodPrefix & "ZS") Then


            'SPIS
            Add_Select(argSelect, "D.CASE_NUMBER AS {0}CAS_NUMBER, D.CASE_ID AS {0}CAS_CASEID, D.TAKEOVER_DATE AS {0}CAS_TAKDATE, D.PRINT_DATE AS {0}CAS_PRDATE")
            Add_Select(argSelect, "D.NAME AS {0}CAS_NAME, D.ADDRESS AS {0}CAS_ADDRESS, D.CITY_NAME AS {0}CAS_CITYNAME, D.CITY_ZIP AS {0}CAS_CITYZIP ")
            Add_Select(argSelect, "D.RESIDENCE_ADDRESS AS {0}CAS_RADDRESS, D.residence_city_name AS {0}CAS_RCITYNAME, D.residence_city_zip AS {0}CAS_RCITYZIP ")
            Add_Select(argSelect, "D.SERIAL_NUMBER AS {0}CAS_SERNUM")
            Add_Select(argSelect, "D.STATUS_DATE AS {0}CAS_STATDAT, D.STATUS_NAME AS {0}CAS_STATNAME")
            Add_Select(argSelect, "D.SUBSTATUS_DATE AS {0}CAS_SSTATDAT, D.SUBSTATUS_NAME AS {0}CAS_SSTATNAME")
            Add_Select(argSelect, "D.DEBT_TOTAL AS {0}CAS_DEBTTOT, D.DEBT_MAIN AS {0}CAS_DEBTMAIN, D.DEBT_INTEREST AS {0}CAS_DEBTINT")
            Add_Select(argSelect, "D.PAYMENT_TOTAL AS {0}CAS_PAYTOT, D.PAYMENT_MAIN AS {0}CAS_PAYMAIN, D.PAYMENT_INTEREST AS {0}CAS_PAYINT")
            Add_Select(argSelect, "D.BALANCE AS {0}CAS_BALANCE")
            Add_Select(argSelect, "D.midfielder_number AS {0}CAS_MIDFNUM")


            ' Add_Select puts a comma before every fragment, so Substring(1) drops the leading
            ' one.
            argSQL = " SELECT " & argSelect.Substring(1) & " FROM vwDocument D "
            argSQL = argSQL & " WHERE D.id=" & CaseID.ToString
            ' Fills every {0} placeholder with DodPrefix, e.g. "" gives CAS_NUMBER and "X_" gives
            ' X_CAS_NUMBER, so the aliases match the template's bookmarks.
            argSQL = String.Format(argSQL, DodPrefix)

            ' Null values are removed before FormField reads the single row.
            argTbl = RemoveDataTableDBNull(Common.GetDataTable(argSQL))

            ' Progress text shows the case number looked up from vwKarton.
            Ispis_Progress_Status("Predmet " & Common.GetSingleValue("vwKarton", "spis", CaseID.ToString).ToString)
            FormField(tDoc, argTbl.Rows(0))

        End If

        'KLIJENTI
        argSelect = ""
        If argKlijent <> "" And BookmarkPrefixExists(DodPrefix & "KL") Then
            KontaktIspis(tDoc, "", "KL_", " k.guid IN (SELECT klijent_guid FROM vwKartonKlijenti WHERE guid='" & CaseID.ToString & "')", tKontaktShort)
        End If

        If argProtivnik <> "" AndAlso BookmarkPrefixExists("PR") Then
            ProtivnikIspis(tDoc, "", "PR_", " k.guid IN (SELECT kontakt_guid FROM karton_protivnik WHERE karton_guid='" & CaseID.ToString & "')", tKontaktShort, CaseID.ToString)
        End If

        If argSudac <> "" AndAlso BookmarkPrefixExists("ZS") Then
            KontaktIspis(tDoc, argSudac, "ZS_", , tKontaktShort)
        End If
        If argDjelovatelj <> "" AndAlso BookmarkPrefixExists("DJ") Then
            KontaktIspis(tDoc, argDjelovatelj, "DJ_", , tKontaktShort)
        End If

        ' PrintFromCase True tells CaseTransactionPrint not to call CaseToPrint or OwnerDataPrint
        ' again, because both have already run here.
        If Not tOnlyPredmet Then
            'TRANSKACIJE
            If Not CaseTransactionPrint(tDoc, CaseID, True) Then
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Writes one data row into bookmarks. With tTable 0 it scans the whole document; otherwise it
    ''' selects row tRow of table tTable and only scans bookmarks inside that selection. Every
    ''' column whose name is a registered base name is written into each scanned bookmark whose
    ''' upper-case name starts with it, so column CAS_NAME fills CAS_NAME, CAS_NAME1 and CAS_NAME2.
    ''' The column named by tExcludeField gets a single space instead of its value.
    ''' </summary>
    Public Sub FormField(ByRef tDoc As Object, ByRef rw As DataRow, Optional ByVal tTable As Integer = 0, Optional ByVal tRow As Integer = 0, Optional ByVal tExcludeField As String = "")
        '** Handles Errors
        On Error Resume Next

        Dim argBkm As Object

        Dim argSelection As Object
        If tTable <= 0 Then
            argSelection = tDoc
        Else
            tDoc.Tables(tTable).Rows(tRow).Select
            argSelection = Active_Word.Selection
        End If

        Dim tCollection As New Collection

        ' The names are copied into a separate list because typing over a bookmark later removes
        ' it from the document's collection.
        For Each argBkm In argSelection.BookMarks
            If argBkm.Name <> "" Then tCollection.Add(UCase(argBkm.Name))
        Next

        Dim tValue As Object
        For Each dc As DataColumn In rw.Table.Columns
            If BookmarkNameExists(dc.ColumnName) Then
                For Each s As String In tCollection
                    If s.ToUpper Like dc.ColumnName.ToUpper & "*" Then
                        If dc.ColumnName.ToUpper = tExcludeField.ToUpper Then
                            tValue = " "
                        Else
                            ' Nulls are converted by column type, so integers, dates and text
                            ' reach the form field in their own form.
                            Select Case NativeDataColType(dc)
                                Case eNativeColType.ncInteger
                                    tValue = DBNullLong(rw(dc.ColumnName))
                                Case eNativeColType.ncDate
                                    tValue = DBNullDate(rw(dc.ColumnName))
                                Case Else
                                    tValue = DBNullStr(rw(dc.ColumnName))
                            End Select
                        End If
                        ' Strings longer than 255 characters are written through the text of the
                        ' bookmark's first field result. Shorter values go through
                        ' FormFields(...).Result.
                        If NativeDataColType(dc) = eNativeColType.ncString AndAlso Len(tValue) > 255 Then
                            tDoc.Bookmarks(s).Range.Fields(1).Result.Text = tValue
                        Else
                            tDoc.FormFields(s).Result = tValue
                        End If

                        ' The value is read back so the field's own formatting applies. It is then
                        ' typed over the bookmark, which replaces the form field with plain text.
                        ' An empty result becomes one space so the bookmark still gets content.
                        ' UndoClear keeps the undo history from growing with each write.
                        tValue = tDoc.FormFields(s).Result
                        tDoc.BookMarks(s).Select
                        If tValue = "" Then
                            tValue = " "
                        End If
                        Active_Word.Selection.TypeText(CStr(tValue))
                        tDoc.UndoClear
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes one text value into every bookmark whose name starts with tField, e.g. PR_RBR. It
    ''' stops at once when tField is not among the names found by ScanBookmarkName. The loop runs
    ''' from the last bookmark down because typing over one removes it, and walking downward keeps
    ''' the indexes still to visit valid.
    ''' </summary>
    Public Sub FormField(ByRef tDoc As Object, ByVal tField As String, ByVal tValue As String)
        '** Handles Errors
        On Error Resume Next

        If Not BookmarkNameExists(tField) Then
            Exit Sub
        End If

        For i As Integer = tDoc.BookMarks.Count To 1 Step -1
            If UCase(tDoc.BookMarks(i).Name) Like tField.ToUpper & "*" Then
                tDoc.Bookmarks(i).Select
                If tValue.ToUpper = "NEWPAGE" Then
                    ' The value NEWPAGE inserts a page break (wdPageBreak) instead of text.
                    Active_Word.Selection.InsertBreak(Type:=wdPageBreak)
                Else
                    Active_Word.Selection.TypeText(tValue)
                End If
                tDoc.UndoClear
            End If
        Next

    End Sub

    ''' <summary>
    ''' Prefix test on the live document rather than the scanned collections. With no match it
    ''' leaves by its default False.
    ''' </summary>
    Private Function FormFieldExists(ByRef tDoc As Object, ByVal tName As String) As Boolean
        '** Handles Errors
        On Error Resume Next

        Dim tc As Integer = tDoc.BookMarks.Count
        For i As Integer = 1 To tc
            If UCase(tDoc.BookMarks(i).Name) Like tName.ToUpper & "*" Then
                Return True
            End If
        Next

    End Function
    ''' <summary>
    ''' True if any of the given names is a prefix of some bookmark; otherwise the default False.
    ''' </summary>
    Private Function FormFieldExists(ByRef tDoc As Object, ByVal ParamArray tArray() As String) As Boolean
        '** Handles Errors
        On Error Resume Next

        Dim tc As Integer = tArray.Length - 1
        For i As Integer = 0 To tc
            If FormFieldExists(tDoc, tArray(i)) Then
                Return True
            End If
        Next

    End Function


#Region "PrintTableDescriptor"

#Region "IspisZagl-AssProp"

    ''' <summary>
    ''' Collection form used by OwnerDataPrint to decide whether any header bookmark exists before
    ''' it queries.
    ''' </summary>
    Private Function FormFieldExists(ByRef tDoc As Object, ByVal tCollection As Collection) As Boolean
        '** Handles Errors
        On Error Resume Next

        For Each tName As String In tCollection
            If FormFieldExists(tDoc, tName) Then
                Return True
            End If
        Next

        Return False

    End Function

    ''' <summary>
    ''' Returns the first bookmark name, in its original case, that starts with tName, or "" when
    ''' there is none.
    ''' </summary>
    Private Function FindFirstFormField(ByRef tDoc As Object, ByVal tName As String) As String
        '** Handles Errors
        On Error Resume Next

        Dim tc As Integer = tDoc.BookMarks.Count
        For i As Integer = 1 To tc
            If UCase(tDoc.BookMarks(i).Name) Like tName.ToUpper & "*" Then
                Return tDoc.BookMarks(i).Name
            End If
        Next

        Return ""

    End Function
    ''' <summary>
    ''' Always puts a comma before the fragment, so the caller must cut the first character off the
    ''' finished list.
    ''' </summary>
    Private Sub Add_Select(ByRef tSQL As String, ByVal tQuery As String)
        tSQL = tSQL & "," & tQuery
    End Sub


    ''' <summary>
    ''' Wraps any existing text in parentheses before appending, e.g. "A" plus " JOIN B" gives "(A)
    ''' JOIN B".
    ''' </summary>
    Private Sub Add_From(ByRef tSQL As String, ByVal tQuery As String)
        '* Handles Errors

        If tSQL <> "" Then
            tSQL = "(" & tSQL & ") "
        End If
        tSQL = tSQL & tQuery
    End Sub


    ''' <summary>
    ''' Puts " AND " before each condition, so the caller must start from a base condition.
    ''' </summary>
    Private Sub Add_Where(ByRef tSQL As String, ByVal tQuery As String)
        tSQL = tSQL & " AND " & tQuery
    End Sub

    ''' <summary>
    ''' Contact fill for opposing parties. It joins karton_protivnik on the case key, selects its
    ''' glavni flag, and sorts rows with glavni set first, then by time_stamp. Single quotes in the
    ''' key are doubled before it goes into the SQL.
    ''' </summary>
    Public Function ProtivnikIspis(ByRef tDoc As Object, ByVal Guid As String, Optional ByVal tPrefix As String = "", Optional ByVal WherePart As String = "", Optional tShort As Boolean = False, Optional ByVal PredmetGuid As String = "") As Boolean

        Dim argSelectPart As String
        Dim argFromPart As String
        Dim argOrderPart As String

        argSelectPart = ",ISNULL(kp.glavni,0) "
        argFromPart = " LEFT JOIN karton_protivnik kp ON kp.karton_guid='" & Replace(PredmetGuid, "'", "''") & "' AND kp.kontakt_guid=k.guid "
        argOrderPart = " ORDER BY ISNULL(kp.glavni,0) DESC, kp.time_stamp "

        ProtivnikIspis = KontaktIspis(tDoc, Guid, tPrefix, WherePart, tShort, argSelectPart, argFromPart, argOrderPart)
    End Function

    ''' <summary>
    ''' Writes contacts into bookmarks that start with tPrefix and returns True even when nothing
    ''' matches. Every column is aliased with KONT_, and the whole SQL, including WherePart,
    ''' SelectPart, FromPart and OrderPart, has KONT_ replaced by tPrefix. For example "PR_" gives
    ''' PR_IME. If the document has a table row holding these bookmarks, one row is made per
    ''' contact; otherwise the first contact goes into the plain bookmarks.
    ''' </summary>
    Public Function KontaktIspis(ByRef tDoc As Object, ByVal Guid As String, Optional ByVal tPrefix As String = "", Optional ByVal WherePart As String = "", Optional tShort As Boolean = False, Optional ByVal SelectPart As String = "", Optional ByVal FromPart As String = "", Optional ByVal OrderPart As String = "") As Boolean
        '** Handles Errors
        On Error Resume Next
        If Not BookmarkPrefixExists(tPrefix) Then
            Return True
        End If

        Dim argTbl As DataTable = Nothing
        Dim argSQL As String = ""
        Dim argEnum As Collection
        Dim argTEnum As Collection

        Dim mWhere As String = ""

        argSQL = " SELECT IME AS KONT_IME, PREZIME AS KONT_PREZIME, IME_OCA AS KONT_IME_OCA, "
        argSQL = argSQL & " NAZIV AS KONT_NAZIV, TITULA AS KONT_TITULA, ADRESA AS KONT_ADRESA, FAX AS KONT_FAX, "
        argSQL = argSQL & " MOBITEL AS KONT_MOBITEL, ZIRO_RACUN AS KONT_ZIRO_RACUN, WEB_STRANICA AS KONT_WEB_STRANICA, "
        argSQL = argSQL & " DATUM_RODJENJA AS KONT_DAT_ROD, NAPOMENA AS KONT_NAPOMENA, JMBG AS KONT_JMBG, "
        argSQL = argSQL & " GENERALNA_PUNOMOC AS KONT_GEN_PUN, KONTAKT AS KONT_KONTAKT, KONTAKT_TELEFON AS KONT_KON_TEL, "
        argSQL = argSQL & " PREDMET AS KONT_PREDMET, BANKA_NAZIV AS KONT_BAN_NAZ, BANKA_RACUN AS KONT_BAN_RAC, "
        argSQL = argSQL & " BANKA_ADRESA AS KONT_BAN_ADR, BANKA_MJESTO AS KONT_BAN_MJE, ZUPANIJA_NAZIV AS KONT_ZUP_NAZ, "
        argSQL = argSQL & " MJESTO_NAZIV AS KONT_MJE_NAZ, MJESTO_POSTA AS KONT_MJE_POS, "
        argSQL = argSQL & " TELEFON AS KONT_TELEFON, EMAIL AS KONT_EMAIL, STRUKA_NAZIV AS KONT_STRUKA, "
        argSQL = argSQL & " POSLODAVAC AS KONT_POSLOD, POSLODAVAC_ADRESA AS KONT_POSL_ADR, POSLODAVAC_MJESTO AS KONT_POSL_MJE, PREDMET AS KONT_PREDMET, "
        argSQL = argSQL & "MBS AS KONT_MBS, OZNAKA AS KONT_OZNAKA, OIB AS KONT_OIB, "
        argSQL = argSQL & " DRZAVA_NAZIV AS KONT_DRZ_NAZ, DRZAVA_OZNAKA AS KONT_DRZ_OZN, PDV_BROJ AS KONT_PDV_BROJ, IBAN AS KONT_IBAN, SWIFT AS KONT_SWIFT "
        argSQL = argSQL & SelectPart & " "
        argSQL = argSQL & " FROM vwKontakt k "
        argSQL = argSQL & FromPart & " "

        ' Each condition starts with " AND ". Mid(…, 5) then removes "space AND", so " AND
        ' k.guid='x'" becomes " k.guid='x'" after WHERE.
        If Guid <> "" Then
            mWhere = mWhere & " AND k.guid='" & Replace(Guid, "'", "''") & "'"
        End If
        If WherePart <> "" Then
            mWhere = mWhere & " AND " & WherePart
        End If
        If mWhere <> "" Then
            mWhere = " WHERE " & Mid(mWhere, 5)
        End If
        argSQL = argSQL & mWhere & " " & OrderPart & " "

        argSQL = argSQL.Replace("KONT_", tPrefix)

        argTbl = Common.GetDataTable(argSQL)
        If argTbl.Rows.Count <= 0 Then
            Return True
        End If

        argEnum = FieldEnum(argTbl)
        ' Finds at most one template row per table that has not been expanded yet and that holds a
        ' bookmark for these columns.
        argTEnum = ScanDocumentTable(tDoc, argEnum)

        If argTEnum.Count <= 0 Then
            FormField(tDoc, argTbl.Rows(0))
        Else

            Dim XTable As PrintTableItem
            Dim XRow As Integer = 0
            Dim XCell As Integer = 0
            Dim XRbr As Integer = 0 'redni broj kod prolaza

            For Each XTable In argTEnum
                XRow = 0
                XRbr = 0

                ' Copies the template row before it is filled, so the clipboard keeps the
                ' bookmarks for the rows that follow.
                XCell = tDoc.Tables(XTable.Table_Num).Rows(XTable.Row + XRow).Cells.Count

                'Kopiranje retka
                Dim xKopirajRed As Object
                xKopirajRed = tDoc.Range(tDoc.Tables(XTable.Table_Num).Cell(XTable.Row + XRow, 1).Range.Start, tDoc.Tables(XTable.Table_Num).Cell(XTable.Row + XRow, XCell).Range.End)
                xKopirajRed.Select()
                Active_Word.Selection.Copy()

                ' Trace for three contacts with the template at row R. The first pass inserts an
                ' empty row R+1 and fills R. The second pastes the template into R+1, inserts R+2
                ' and fills R+1. The third does the same for R+2 and adds R+3. The spare row R+3
                ' is deleted afterwards, leaving three filled rows.
                For Each dr As DataRow In argTbl.Rows
                    'insert red
                    tDoc.Tables(XTable.Table_Num).Rows(XTable.Row + XRow).Select()
                    Active_Word.Selection.InsertRowsBelow()
                    If XRow > 0 Then
                        'Paste
                        tDoc.Tables(XTable.Table_Num).Rows(XTable.Row + XRow).Select()
                        Active_Word.Selection.Paste()
                    End If
                    FormField(tDoc, dr, XTable.Table_Num, XTable.Row + XRow)

                    XRbr += 1
                    ' Running number written into the prefix's RBR bookmark. Only the current row
                    ' still has that bookmark, because earlier rows have been typed over.
                    FormField(tDoc, tPrefix.TrimEnd("_"c) & "_RBR", FormatNumber(XRbr, 0))

                    XRow += 1
                Next
                If XRow > 0 Then
                    'Brisanje retka
                    tDoc.Tables(XTable.Table_Num).Rows(XTable.Row + XRow).Delete()
                End If
                ' Marks the table so later ScanDocumentTable calls for other prefixes skip it.
                TableChecked(XTable.Table_Num)
            Next
        End If

        ' Fills bookmarks outside tables with the first contact, whether or not tables were
        ' expanded.
        FormField(tDoc, argTbl.Rows(0))
        Return True
    End Function

#End Region
#End Region 'PrintTables

    ''' <summary>
    ''' Writes the case's transactions under the CTR prefix. Called alone, it first writes the case
    ''' fields, or only the office header when CaseId is not positive. Called from CaseToPrint with
    ''' PrintFromCase True, it skips both. With no transaction rows it returns True before the total
    ''' is written.
    ''' </summary>
    Public Function CaseTransactionPrint(ByRef tDoc As Object, ByVal CaseId As Integer, Optional ByVal PrintFromCase As Boolean = False) As Boolean
        '** Handles Errors
        Try
            If PrintFromCase = False AndAlso CaseId > 0 Then
                If Not CaseToPrint(tDoc, CaseId, True) Then
                    Return False
                End If
            ElseIf PrintFromCase = False AndAlso Not OwnerDataPrint(tDoc) Then
                Return False
            End If

            Dim argTbl As DataTable = Nothing
            Dim argSQL As String = ""
            Dim argEnum As Collection
            Dim argTEnum As Collection

            Dim argTotalAmount As Decimal = 0
            Dim XBroj As Integer = 0
            Dim argExclude As String = ""

            Dim argPrefix As String = "CTR"
            If BookmarkPrefixExists(argPrefix) Then

                Ispis_Progress_Status("Transakcije...")

                argSQL = "SELECT transaction_date AS XXXXX_TRANDATE, value_date AS XXXXX_VALDATE, interest_date AS XXXXX_INTDATE, interest_is_calculated AS XXXXX_INTCALC, " & _
                      " amount AS XXXXX_AMOUNT, name AS XXXXX_NAME, transaction_type AS XXXXX_TRANTYPE, " & _
                      " currency_code AS XXXXX_CURCODE, currency_name AS XXXXX_CURNAME, payment_reference_number AS XXXXX_PAYREFN, payment_model AS XXXXX_PAYMODEL, " & _
                      " payment_iban AS XXXXX_PAYIBAN, payment_entity_name AS XXXXX_PAYENTITY " & _
                      " FROM vwDocumentTransaction WHERE document_id = " & CaseId.ToString & " AND dug_pot=0 And ISNULL(acttive,0)=1 " & _
                      " ORDER BY transaction_date "

                ' The alias placeholder becomes CTR, e.g. CTR_AMOUNT and CTR_TRANDATE, to match
                ' the template bookmarks.
                argSQL = argSQL.Replace("XXXXX", argPrefix)

                argTbl = RemoveDataTableDBNull(Common.GetDataTable(argSQL))

                If argTbl.Rows.Count <= 0 Then
                    Return True
                End If
                argEnum = FieldEnum(argTbl)
                argTEnum = ScanDocumentTable(tDoc, argEnum)

                ' The total covers all returned rows, whether or not the template has a table to
                ' list them.
                For Each dr As DataRow In argTbl.Rows
                    argTotalAmount += DBNullDec(dr(argPrefix & "_AMOUNT"))
                Next

                If argTEnum.Count <= 0 Then
                    FormField(tDoc, argTbl.Rows(0))
                Else
                    Dim XTable As PrintTableItem
                    Dim XRow As Integer = 0
                    Dim XCell As Integer = 0

                    ' Uses the same copy, insert, paste and delete sequence as KontaktIspis, so n
                    ' transactions leave exactly n filled rows. CTR_POS is the row number.
                    For Each XTable In argTEnum
                        XRow = 0
                        XBroj = 0

                        XCell = tDoc.Tables(XTable.Table_Num).Rows(XTable.Row + XRow).Cells.Count

                        'Kopiranje retka
                        Dim xKopirajRed As Object
                        xKopirajRed = tDoc.Range(tDoc.Tables(XTable.Table_Num).Cell(XTable.Row + XRow, 1).Range.Start, tDoc.Tables(XTable.Table_Num).Cell(XTable.Row + XRow, XCell).Range.End)
                        xKopirajRed.Select()
                        Active_Word.Selection.Copy()

                        For Each dr As DataRow In argTbl.Rows
                            'insert red
                            tDoc.Tables(XTable.Table_Num).Rows(XTable.Row + XRow).Select()
                            Active_Word.Selection.InsertRowsBelow()
                            If XRow > 0 Then
                                'Paste
                                tDoc.Tables(XTable.Table_Num).Rows(XTable.Row + XRow).Select()
                                Active_Word.Selection.Paste()
                            End If
                            FormField(tDoc, dr, XTable.Table_Num, XTable.Row + XRow, argExclude)


                            XBroj += 1
                            FormField(tDoc, argPrefix & "_POS", FormatNumber(XBroj, 0))

                            XRow += 1
                        Next
                        If XRow > 0 Then
                            'Brisanje retka
                            tDoc.Tables(XTable.Table_Num).Rows(XTable.Row + XRow).Delete()
                        End If
                        TableChecked(XTable.Table_Num)
                    Next
                End If
                ' FormatNumber uses two decimals by default, so a sum of 1234.5 prints as 1,234.50
                ' in a culture with comma grouping and a period decimal separator.
                FormField(tDoc, argPrefix & "_TOTAMOUNT", FormatNumber(argTotalAmount))

                FormField(tDoc, argTbl.Rows(0))
            End If

            Return True
        Catch ex As Exception
            Errors.Message(ex, "FUNCTION: CaseTransactionPrint(Dokument, CaseId)")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Only updates the progress status.
    ''' </summary>
    Public Sub EmptyTableFields(ByRef tDoc As Object, ByVal tTable As Integer, ByVal tRow As Integer, ByVal tRows As Integer)
        '** Handles Errors
        On Error Resume Next

        Ispis_Progress_Status("Sređivanje knjižnih oznaka...")

    End Sub

    ''' <summary>
    ''' For each table not yet checked, it scans rows and then cells in order. It stops at the first
    ''' cell holding a bookmark that starts with any field name, and records that table number, row
    ''' and cell as one PrintTableItem. So each table yields at most one item. Returns an empty
    ''' collection for a Nothing field list and Nothing on error.
    ''' </summary>
    Private Function ScanDocumentTable(ByRef tDoc As Object, ByRef tFieldEnum As Collection) As Collection
        '** Handles Errors
        Try

            If tFieldEnum Is Nothing Then
                Return New Collection
            End If

            Dim argRow As Integer
            Dim argCell As Integer
            Dim tFieldName As String = ""
            Dim tLastTable As Integer = 0
            Dim tTable As Object = Nothing
            Dim argBkm As Object = Nothing
            Dim tItemTableNum As Integer = 0
            Dim tTableReady As New Collection

            Dim tRange As Object

            For tItemTableNum = 1 To tDoc.Tables.count
                tTable = tDoc.Tables(tItemTableNum)
                If Not IsTableChecked(tItemTableNum) Then
                    For argRow = 1 To tTable.Rows.Count
                        For argCell = 1 To tTable.Rows(argRow).Cells.Count
                            tRange = tTable.Rows(argRow).Cells(argCell).Range

                            For Each tFieldName In tFieldEnum
                                For Each argBkm In tRange.BookMarks
                                    If UCase(argBkm.Name) Like tFieldName.ToUpper & "*" Then
                                        ' Despite its name, tLastTable holds the matched row
                                        ' number. Any value above zero breaks the cell and row
                                        ' loops, and it is reset to zero before the next table.
                                        tLastTable = argRow
                                        tTableReady.Add(New PrintTableItem(tItemTableNum, tLastTable, argCell, PrintTableItemType.FormField, argBkm.Name, "", tDoc.Tables.Count))
                                        Exit For
                                    End If
                                Next
                                If tLastTable > 0 Then Exit For
                            Next
                            If tLastTable > 0 Then Exit For
                        Next
                        If tLastTable > 0 Then Exit For
                    Next
                End If
                tLastTable = 0
                If tItemTableNum >= tDoc.Tables.count Then Exit For
            Next

            Return tTableReady

        Catch ex As Exception
            Errors.Message(ex, "FUNCTION: ScanDocumentTable(Dokument, FieldEnum)")
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Linear search of the tables already expanded in this document.
    ''' </summary>
    Public Function IsTableChecked(ByVal tTable As Integer) As Boolean
        For Each xTable As Integer In m_Table_Checked
            If xTable = tTable Then
                Return True
            End If
        Next

        Return False

    End Function
    Public Sub TableChecked(ByVal tTable As Integer)
        m_Table_Checked.Add(tTable)
    End Sub

    ''' <summary>
    ''' Runs the parameter fill, then blanks every remaining bookmark. When SaveFile is set, it
    ''' saves under a name from GetNewDocumentName, closes the document, logs FILE_CREATE, and
    ''' uploads and queues the file in DMS mode. It then reopens the file for printing or attaches
    ''' it to the record. Printing sets the active printer and prints in the foreground before
    ''' closing. Returns the final document path, or Nothing after an error.
    ''' </summary>
    Public Function SaveOrPrint(ByRef tDoc As Object, ByVal Id As Integer, ByVal cIspis As PrintClass, Optional ByVal DocumentName As String = "", Optional ByRef ReturnDocumentName As String = "") As String
        '** Handles Errors

        Try

            ParameterPrint(tDoc)
            EmptyFormFields(tDoc)
            Dim NewDocument As String = cIspis.TemplateName
            Dim FileName As String = ""
            Dim FilePath As String = ""
            If cIspis.SaveFile Then
                'Naziv dokumenta je Guid ili DocumentName
                DocumentName = DocumentName.Replace("/", "_").Replace("\", "_").Replace("%", "_").Replace("&", "_")
                NewDocument = Centry.FileSystem.mdlFileSystem.GetNewDocumentName(Id, cIspis.TemplateName, cIspis, DocumentName, FileName, FilePath)

                ' ReturnDocumentName is ByRef and receives the bare file name for the caller.
                ReturnDocumentName = FileName

                ' The template link is cleared before SaveAs so the saved file no longer refers to
                ' the template.
                tDoc.AttachedTemplate = ""
                tDoc.SaveAs(FileName:=NewDocument)

                tDoc.Close(SaveChanges:=cIspis.SaveFile)

                AddUserAction(UserActionType.FILE_CREATE, NewDocument, Id)

                If AppConfig.FileSystemModel = FileSystemModelType.DMS Then

                    Centry.FileSystem.mdlFileSystem.DMSUploadFile(NewDocument, FilePath, FileName)

                    Dim tDMSWatcherFileQueue As New FilePrototypeViewModel("", NewDocument)
                    tDMSWatcherFileQueue.DMSFilePath = FilePath
                    tDMSWatcherFileQueue.DMSFileName = FileName
                    DMSWatcherFileQueue.Add(tDMSWatcherFileQueue)
                End If

                If cIspis.PrintWhere = PrintDestinationType.PRINTER Then
                    If AppConfig.FileSystemModel = FileSystemModelType.DMS Then
                        NewDocument = Centry.FileSystem.mdlFileSystem.AttachNewDocumentProcess(Id, NewDocument)
                    End If

                    ' The saved file is reopened because the working copy was closed after saving.
                    ' tDoc is ByRef, so the caller also sees the reopened document.
                    tDoc = Active_Word.Documents.Open(FileName:=NewDocument)

                ElseIf AppConfig.FileSystemModel = FileSystemModelType.DMS Then

                    NewDocument = Centry.FileSystem.mdlFileSystem.AttachNewDocumentProcess(Id, Path.Combine(FilePath, FileName), True)

                Else
                    NewDocument = Centry.FileSystem.mdlFileSystem.AttachNewDocumentProcess(Id, Path.Combine(FilePath, FileName), True)

                End If


            End If

            ' Without SaveFile the working document itself is printed and then closed without
            ' saving.
            If cIspis.PrintWhere = PrintDestinationType.PRINTER Then
                Active_Word.ActivePrinter = cIspis.PrinterSettings.PrinterName
                tDoc.PrintOut(Background:=False, Collate:=cIspis.PrinterSettings.Collate, Copies:=cIspis.PrinterSettings.Copies)
                tDoc.Close(SaveChanges:=cIspis.SaveFile)
            End If


            Return NewDocument

        Catch ex As Exception
            Errors.Message(ex, "FUNCTION: SaveOrPrint(Document, Printer, Save)")
        End Try

    End Function

    ''' <summary>
    ''' Joins the non-empty names with commas. With a prefix each gets an alias, e.g.
    ''' {"NAZIV","OIB"} with "URED_" gives "NAZIV AS URED_NAZIV,OIB AS URED_OIB". Nothing returns an
    ''' empty string.
    ''' </summary>
    Public Function PrepareSelectExpression(ByVal sArr() As String, Optional ByVal Prefix As String = "") As String

        If sArr Is Nothing Then
            Return String.Empty
        End If
        Dim Fld As String = ""
        For Each s As String In sArr
            If s <> "" Then
                Fld = Fld & "," & s
                If Prefix <> "" Then
                    Fld = Fld & " AS " & Prefix & s
                End If
            End If
        Next
        If Fld <> "" Then
            Fld = Mid(Fld, 2)
        End If

        Return Fld
    End Function


    ''' <summary>
    ''' Splits the field list on Separator and builds the same expression. An empty input gives an
    ''' empty string.
    ''' </summary>
    Public Function PrepareSelectExpression(ByVal Fields As String, Optional ByVal Separator As String = ";", Optional ByVal Prefix As String = "") As String
        If Fields = "" Then
            Return String.Empty
        End If
        Dim sArr() As String = Fields.Split(Separator)
        If sArr Is Nothing Then
            Return String.Empty
        End If

        Return PrepareSelectExpression(sArr, Prefix)

    End Function

    ''' <summary>
    ''' Splits the list and puts the prefix before every entry, including empty ones from a trailing
    ''' separator. For example "A;B" with "URED_" gives {"URED_A","URED_B"}. An empty input returns
    ''' Nothing.
    ''' </summary>
    Public Function PrepareArray(ByVal Fields As String, Optional ByVal Separator As String = ";", Optional ByVal Prefix As String = "") As String()
        If Fields = "" Then
            Return Nothing
        End If


        Dim tArr() As String = Fields.Split(Separator)
        If tArr Is Nothing Then
            Return Nothing
        End If

        If Prefix <> "" Then
            For i As Integer = 0 To UBound(tArr)
                tArr(i) = Prefix & tArr(i)
            Next
        End If


        Return tArr

    End Function


    ''' <summary>
    ''' Returns the column names with the prefix, in column order. A table without columns yields an
    ''' empty array.
    ''' </summary>
    Public Function PrepareArray(ByVal Table As DataTable, Optional ByVal Prefix As String = "") As String()
        If Table Is Nothing Then
            Return Nothing
        End If

        Dim Columns(Table.Columns.Count - 1) As String
        Dim iPos As Integer = 0
        For Each dc As DataColumn In Table.Columns

            Columns(iPos) = Prefix & dc.ColumnName
            iPos += 1

        Next

        Return Columns

    End Function


#Region "Tablice,Protivnici,Suci,Zastupanje"
    ''' <summary>
    ''' Writes the office header from vwConfig into URED_ bookmarks, e.g. URED_NAZIV. The query runs
    ''' only when at least one such bookmark exists. If vwConfig returns no rows, Exit Function
    ''' returns the default False, which makes the calling case fill return False.
    ''' </summary>
    Public Function OwnerDataPrint(ByVal tDoc As Object) As Boolean
        'Printam ako ima kontrola na WORD UREDU
        Try

            Dim argTbl As DataTable = Nothing
            Dim argSQL As String = ""
            Dim OwnerFields As String = "NAZIV;ADRESA;EMAIL;TELEFON;FAX;ZIRO;MJESTO;VLASNIK_RACUNA;MATICNI_BROJ;BROJ_UREDA;PREDMET_ZASTARA;FAKTURA_OPIS;UPLATA_OPIS;ISPLATA_OPIS;UPLATA_PROTIVNIKA_OPIS;FAKTURA_ROK_PLACANJA;BANKA_NAZIV;RACUN;BANKA_ADRESA;BANKA_MJESTO;BANKA_TELEFON;BANKA_KONTAKT;OIB;SWIFT;IBAN"
            ' The String array from PrepareArray binds to the ParamArray overload of FieldEnum.
            Dim argOwnerData As Collection = FieldEnum(PrepareArray(OwnerFields, ";", "URED_"))
            If FormFieldExists(tDoc, argOwnerData) Then
                argSQL = "SELECT " & PrepareSelectExpression(OwnerFields, ";", "URED_") & " FROM vwConfig"
                argTbl = RemoveDataTableDBNull(Common.GetDataTable(argSQL))

                If argTbl.Rows.Count <= 0 Then
                    Exit Function
                End If

                FormField(tDoc, argTbl.Rows(0))
            End If


            Return True
        Catch ex As Exception
            Errors.Message(ex, "FUNCTION: OwnerDataPrint()")
            Return False
        End Try


    End Function
#End Region

    ''' <summary>
    ''' Blanks every bookmark except those whose names match the reserved prefix tested below, then
    ''' updates fields of the three listed type codes. It walks backwards because typing a space
    ''' over a bookmark removes it from the collection.
    ''' </summary>
    Public Function EmptyFormFields(ByRef tDoc As Object, Optional ByVal tEmptyFields As Boolean = True) As Boolean
        '** Handles Errors
        On Error Resume Next
        Dim tBook As Object
        Dim tFormField As Object

        For i As Integer = tDoc.BookMarks.Count To 1 Step -1
            tBook = tDoc.BookMarks(i)
            If Not tBook.Name Like "STARNET_FIELD*" Then
                tBook.Select
                Active_Word.Selection.TypeText(" ")
                tDoc.UndoClear
            End If
        Next

        For Each tFormField In tDoc.Fields
            If tFormField.Type = 49 Or _
               tFormField.Type = 32 Or _
               tFormField.Type = 34 Then
                tFormField.Update
            End If
        Next


    End Function

    ''' <summary>
    ''' Rebuilds both name lists from the document's bookmarks. The full name goes into
    ''' Full_Bookmark_Collection. Trailing digits are then removed before the name goes into
    ''' Bookmark_Collection, e.g. "CTR_AMOUNT12" gives "CTR_AMOUNT". Duplicate base names are stored
    ''' once per bookmark.
    ''' </summary>
    Public Sub ScanBookmarkName(ByRef tDoc As Object, Optional ByVal sender As Object = Nothing)
        '** Handles Errors
        On Error Resume Next

        Bookmark_Collection = New Collection
        Full_Bookmark_Collection = New Collection

        Dim argNameText As String
        Dim argNameChar As String
        Dim tBook As Object

        For Each tBook In tDoc.BookMarks
            'Vadim samo bookmark name broj
            If tBook.Name <> "" Then

                argNameText = ""
                argNameText = tBook.Name
                If argNameText.Trim <> "" Then
                    Full_Bookmark_Collection.Add(argNameText)

                    ' Walks back from the last character, removing digits until it meets a
                    ' non-digit. A name made only of digits ends up empty.
                    For i As Integer = argNameText.Length To 1 Step -1
                        argNameChar = Mid(argNameText, i, 1)

                        Select Case argNameChar
                            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                                argNameText = Mid(argNameText, 1, i - 1)

                            Case Else
                                GoTo nxBookmark
                        End Select
                    Next

nxBookmark:
                    Bookmark_Collection.Add(argNameText)

                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Case-insensitive check against the base names. A blank name always counts as present.
    ''' </summary>
    Public Function BookmarkNameExists(ByVal tName As String) As Boolean
        '** Handles Errors
        On Error Resume Next

        Dim tItem As String

        If tName.Trim = "" Then
            Return True
        End If
        For Each tItem In Bookmark_Collection
            If tItem.ToUpper = tName.ToUpper Then
                Return True
            End If
        Next

        Return False

    End Function
    ''' <summary>
    ''' Applies the named parameters first, then lists every underscore prefix of every bookmark
    ''' once. "A_B_C" adds "A" and "A_B" but not the full name. Finally it rebuilds the name lists,
    ''' so both kinds of lookup are ready before any fill routine runs.
    ''' </summary>
    Public Sub ScanBookmarkPrefix(ByRef tDoc As Object, Optional ByVal sender As Object = Nothing)
        '** Handles Errors
        On Error Resume Next
        ParameterPrint(tDoc)

        Prefix_Collection = New Collection


        Dim argNameText As String
        Dim tBook As Object
        Dim tArr() As String 'Niz nakon razdavanje polnog bookmarka
        Dim tPrefix As String 'Prefix se formira iterativno po usporedbi

        For Each tBook In tDoc.BookMarks
            If tBook.Name <> "" Then

                argNameText = ""
                argNameText = tBook.Name

                tArr = argNameText.Split("_")

                If tArr.Length > 1 Then
                    tPrefix = ""
                    For i As Integer = 0 To tArr.Length - 2
                        tPrefix = tPrefix & tArr(i) & "_"

                        ' The check against the collection being built keeps each prefix unique.
                        If Not BookmarkPrefixExists(Mid(tPrefix, 1, Len(tPrefix) - 1)) Then
                            Prefix_Collection.Add(Mid(tPrefix, 1, Len(tPrefix) - 1))
                        End If
                    Next
                End If
            End If
        Next

        ScanBookmarkName(tDoc, sender)

    End Sub

    ''' <summary>
    ''' A trailing underscore is ignored, so "PR_" and "PR" match the same stored prefix. The
    ''' comparison ignores case.
    ''' </summary>
    Public Function BookmarkPrefixExists(ByVal tPrefix As String) As Boolean
        '** Handles Errors
        On Error Resume Next
        If tPrefix.EndsWith("_") Then
            tPrefix = Mid(tPrefix, 1, Len(tPrefix) - 1)
        End If
        Dim tItem As String
        For Each tItem In Prefix_Collection
            If tItem.ToUpper = tPrefix.ToUpper Then
                Return True
            End If
        Next

        Return False

    End Function

    ''' <summary>
    ''' True as soon as one prefix exists. With none it leaves by its default False.
    ''' </summary>
    Public Function BookmarkPrefixExists(ByVal ParamArray tPrefixArray() As String) As Boolean
        For Each tPrefix In tPrefixArray
            If BookmarkPrefixExists(tPrefix) Then
                Return True
            End If
        Next
    End Function

    ''' <summary>
    ''' Builds one document per case in the list. Each gets a new document from the template, a
    ''' bookmark scan that must come before CaseToWord because the fill routines read the scanned
    ''' collections, the fill itself, and SaveOrPrint. A document that cannot be created or filled
    ''' sets the result to False but does not stop the loop. Only the CASE group is handled. After
    ''' the loop, Word is quit, or for screen output it is made visible and activated.
    ''' </summary>
    Public Function BeginPrint(ByRef cIspis As PrintClass, ByVal Datum As Date) As Boolean
        '** Handles Errors
        On Error Resume Next

        Dim argMakeDocument As Object
        Dim argDocSpisNumber As String = ""
        Dim NewDocument As String = ""
        Dim tPrinted As Boolean = True

        DatumIspisa = Datum

        ' Screen updating is switched off while the documents are built and switched back on at
        ' the end.
        If cIspis.PrintWhere = PrintDestinationType.SCREEN Then Active_Word.ScreenUpdating = False

        m_Table_Checked = New Collection

        Select Case cIspis.DocumentGroup
            Case DocumentGrupaType.CASE
                For Each argDocument As String In cIspis.DocumentList
                    ' Lets the form process a cancel click. StopPrint ends the loop before the next
                    ' document, so documents already made stay done; _StopPrint stays True until
                    ' set False.
                    Windows.Forms.Application.DoEvents()
                    If _StopPrint Then
                        Exit For
                    End If

                    ' The case number is read only for the progress text.
                    argDocSpisNumber = Common.GetSingleValue("document", "case_number", argDocument).ToString
                    Ispis_Progress_Text("Pripremam predmet : " & argDocSpisNumber, 0)

                    Dim tDocumentOut As New TemplatePrintClass
                    tDocumentOut.Name = cIspis.TemplateName.Replace(".dot", "").Replace(".DOT", "")
                    argMakeDocument = Nothing
                    argMakeDocument = Active_Word.Documents.Add(cIspis.TemplateName)
                    If argMakeDocument Is Nothing Then
                        tPrinted = False
                        Continue For
                    End If
                    ScanBookmarkPrefix(argMakeDocument)

                    If Not CaseToWord(Active_Word, argMakeDocument, argDocument, cIspis.DocumentPersonId) Then
                        tPrinted = False
                    End If

                    Ispis_Progress_Text("Završavam predmet : " & argDocSpisNumber, 1)

                    'Local Save
                    SaveOrPrint(argMakeDocument, argDocument, cIspis, , NewDocument)

                Next

        End Select

        ' Only screen output leaves Word open for the user. In every case the shared reference is
        ' then cleared.
        If cIspis.PrintWhere <> PrintDestinationType.SCREEN Then
            Active_Word.Quit
            Active_Word = Nothing
        Else
            Active_Word.ScreenUpdating = True
            Active_Word.Visible = True
            Active_Word.Activate
            Active_Word = Nothing
        End If


        Return tPrinted
    End Function

#Region "Progres"
    ''' <summary>
    ''' Repaints IspisForm so the dialog keeps redrawing during the document loop. It needs
    ''' IspisForm to be set.
    ''' </summary>
    Private Sub Ispis_Progress_Text(ByVal tText As String, Optional ByVal tUp As Integer = 0)

        IspisForm.Refresh()


    End Sub
    Private Sub Ispis_Progress_Status(ByVal tText As String)
        IspisForm.Refresh()
    End Sub

#End Region 'Progress

    ''' <summary>
    ''' Adds or updates a parameter by case-insensitive name. An existing entry gets the new value
    ''' in place; otherwise a new PrintParameter is stored under the upper-case name, so later
    ''' lookups by any casing find it.
    ''' </summary>
    Public Sub ParameterAdd(ByVal tName As String, ByVal tValue As Object)
        '** Handles Errors
        Try
            For Each xPreload As PrintParameter In Parameter_Collection
                If xPreload.Name.ToUpper = tName.ToUpper Then
                    xPreload.Value = tValue
                    Exit Sub
                End If
            Next

            Parameter_Collection.Add(New PrintParameter(tName, tValue), tName.ToUpper)
        Catch ex As Exception
            Errors.Message(ex, "FUNCTION: ParameterAdd")

        End Try

    End Sub

    Public Sub ParametersClear()
        Try
            Parameter_Collection = New Collection

        Catch ex As Exception
            Errors.Message(ex, "FUNCTION: ParametersClear")
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the stored item by upper-case name and returns "" when the name is absent.
    ''' </summary>
    Public Function ParameterValue(ByVal tName As String) As Object
        Try
            If Not Parameter_Collection.Contains(tName.ToUpper) Then
                Return ""
            Else
                Return Parameter_Collection(tName.ToUpper)
            End If

        Catch ex As Exception
            Errors.Message(ex, "FUNCTION: ParameterAdd")
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Writes each parameter into every bookmark starting with its name. A value of NEWPAGE makes
    ''' FormField insert a page break instead.
    ''' </summary>
    Public Sub ParameterPrint(ByRef tDoc As Object)
        '** Handles Errors
        On Error Resume Next

        With Parameter_Collection
            Dim IspisParam As PrintParameter

            For i As Integer = 1 To .Count
                IspisParam = CType(.Item(i), PrintParameter)
                FormField(tDoc, IspisParam.Name, IspisParam.Value)
            Next
        End With

    End Sub

#Region "Open/Print/Save/Use"

    ''' <summary>
    ''' Starts a separate Word instance, opens the template for editing, points the default
    ''' documents folder at the template's folder and shows the window.
    ''' </summary>
    Public Sub OpenTemplate(ByVal tDokument As String)
        '** Handles Errors

        Try
            Dim App As Object
            App = CreateObject("Word.Application")

            App.Documents.Open(FileName:=tDokument, ReadOnly:=False)

            Dim tFileInfo As New IO.FileInfo(tDokument)
            App.Options.DefaultFilePath(wdDocumentsPath) = tFileInfo.DirectoryName
            App.Visible = True
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Types a space over every bookmark in the document, or in one table row. When tRowCount is
    ''' above 1, the caller's current selection is used instead of selecting tRow. Bookmarks are
    ''' copied to a list first because typing removes them from the live collection.
    ''' </summary>
    Public Sub ClearBookMark(ByRef tDoc As Object, Optional ByVal tTable As Integer = 0, Optional ByVal tRow As Integer = 0, Optional ByVal tExcludeField As String = "", Optional ByVal tRowCount As Integer = 0)
        '** Handles Errors
        On Error Resume Next

        Dim tBkm As Object

        Dim tSel As Object
        If tTable <= 0 Then
            tSel = tDoc
        Else
            If tRowCount <= 1 Then
                tDoc.Tables(tTable).Rows(tRow).Select
            End If
            tSel = Active_Word.Selection
        End If

        Dim tBkmList As New Collection
        For Each tBkm In tSel.BookMarks
            tBkmList.Add(tBkm)
        Next
        For Each tBkm In tBkmList
            If Trim(tBkm.Name) <> "" Then
                tBkm.Select
                Active_Word.Selection.TypeText(" ")
                tDoc.UndoClear
            End If
        Next
    End Sub

    ''' <summary>
    ''' Formats with thousands grouping and tDecimals places. For example 2 gives "#,##0.00", so
    ''' 1234.5 becomes 1,234.50 with the current culture's separators. When tZeroReplace is set,
    ''' zero returns tZeroReplaceString. Errors return "".
    ''' </summary>
    Public Function FormatNumber(ByVal tNumber As Decimal, Optional ByVal tDecimals As Integer = 2, Optional ByVal tZeroReplace As Boolean = False, Optional ByVal tZeroReplaceString As String = "") As String
        Try
            If tZeroReplace And tNumber = 0 Then
                Return tZeroReplaceString
            End If

            Dim netFormat As String = "#,##0." & "".PadLeft(tDecimals, "0")
            Return Format(tNumber, netFormat)

        Catch ex As Exception
            Errors.Message(ex, "Function: FormatNumber()")
            Return ""

        End Try
    End Function

#End Region 'Open/Save/Print


End Module
End Namespace
