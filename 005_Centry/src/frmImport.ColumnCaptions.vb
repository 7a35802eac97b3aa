' Gives an import grid column a readable caption based on the database field it maps to. The
' column's FieldName is used as-is or first passed through GetFieldNameFromFieldList. A trailing
' "_new" or "_existing" marker is then cut off and kept as a caption tag. The remaining
' "table.column" key is matched, ignoring case, against a fixed list of captions grouped by entity
' ("Predmet", "Uplata", "Dug", "Osoba"), and the tag is appended last. A key with no match keeps
' the column's existing caption, with only the tag added.
Partial Public Class frmImport
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets column.Caption in place and returns nothing. When getByFieldName is True the grid field
    ''' name is already the "table.column" key; otherwise GetFieldNameFromFieldList must turn it
    ''' into one. Either way the key must not be Nothing, because Contains is called on it straight
    ''' away and would throw.
    ''' </summary>
    Private Sub SetDefaultCaptions(ByRef column As DevExpress.XtraGrid.Columns.GridColumn, Optional getByFieldName As Boolean = False)
        Dim columnFieldName As String

        ' Starts empty so that the final append changes nothing for keys without a "_new" or
        ' "_existing" marker.
        Dim tag As String = ""

        ' The flag only chooses where the key comes from; everything after this If is the same for
        ' both paths.
        If getByFieldName Then
            columnFieldName = column.FieldName
        Else
            ' The grid's own field name is looked up in the form's field list to get the database
            ' key that the Select Case below matches against.
            columnFieldName = GetFieldNameFromFieldList(column.FieldName)
        End If

        ' Contains and IndexOf here are case-sensitive, so "_NEW" is not stripped even though the
        ' later match ignores case. "_new" is tested first, so a key holding both markers is
        ' tagged as new.
        If columnFieldName.Contains("_new") Then
            ' Everything from the first "_new" onward is dropped, not just the marker. For
            ' example, "person.name_new" becomes "person.name" and ends up captioned "Osoba->Naziv
            ' - novi". "person.name_new2" also reduces to "person.name".
            columnFieldName = columnFieldName.Substring(0, columnFieldName.IndexOf("_new"))
            tag = " - novi"
        ElseIf columnFieldName.Contains("_existing") Then
            ' Same truncation for "_existing". For example, "person.address_existing" becomes
            ' "person.address", giving "Osoba->Adresa - postojeći".
            columnFieldName = columnFieldName.Substring(0, columnFieldName.IndexOf("_existing"))
            tag = " - postojeći"
        End If

        ' Lowering the key makes the match case-insensitive, so "Person.Name" and "person.name"
        ' get the same caption. Each Case is a plain string comparison, so keys must match exactly
        ' apart from case, with no trimming.
        Select Case columnFieldName.ToLower()
            ' Fields of the document table are captioned under "Predmet".
            Case "document.takeover_date"
                column.Caption = "Predmet->Datum preuzimanja"
            Case "document.internal_number"
                column.Caption = "Interni broj"
            Case "document.midfielder_number"
                column.Caption = "Predmet->Vezni broj"
            Case "document.legal_case_number"
                column.Caption = "Predmet->Spis kod odvjetnika"
            ' The generic extra fields text1–text10, num1–num10, date1–date10 and bit1–bit10 keep
            ' their raw field name inside the caption, so the user can tell which slot a column
            ' fills.
            Case "document.text1"
                column.Caption = "Predmet->Dodatno polje - text1"
            Case "document.text2"
                column.Caption = "Predmet->Dodatno polje - text2"
            Case "document.text3"
                column.Caption = "Predmet->Dodatno polje - text3"
            Case "document.text4"
                column.Caption = "Predmet->Dodatno polje - text4"
            Case "document.text5"
                column.Caption = "Predmet->Dodatno polje - text5"
            Case "document.text6"
                column.Caption = "Predmet->Dodatno polje - text6"
            Case "document.text7"
                column.Caption = "Predmet->Dodatno polje - text7"
            Case "document.text8"
                column.Caption = "Predmet->Dodatno polje - text8"
            Case "document.text9"
                column.Caption = "Predmet->Dodatno polje - text9"
            Case "document.text10"
                column.Caption = "Predmet->Dodatno polje - text10"
            Case "document.num1"
                column.Caption = "Predmet->Dodatno polje - num1"
            Case "document.num2"
                column.Caption = "Predmet->Dodatno polje - num2"
            Case "document.num3"
                column.Caption = "Predmet->Dodatno polje - num3"
            Case "document.num4"
                column.Caption = "Predmet->Dodatno polje - num4"
            Case "document.num5"
                column.Caption = "Predmet->Dodatno polje - num5"
            Case "document.num6"
                column.Caption = "Predmet->Dodatno polje - num6"
            Case "document.num7"
                column.Caption = "Predmet->Dodatno polje - num7"
            Case "document.num8"
                column.Caption = "Predmet->Dodatno polje - num8"
            Case "document.num9"
                column.Caption = "Predmet->Dodatno polje - num9"
            Case "document.num10"
                column.Caption = "Predmet->Dodatno polje - num10"
            Case "document.date1"
                column.Caption = "Predmet->Dodatno polje - date1"
            Case "document.date2"
                column.Caption = "Predmet->Dodatno polje - date2"
            Case "document.date3"
                column.Caption = "Predmet->Dodatno polje - date3"
            Case "document.date4"
                column.Caption = "Predmet->Dodatno polje - date4"
            Case "document.date5"
                column.Caption = "Predmet->Dodatno polje - date5"
            Case "document.date6"
                column.Caption = "Predmet->Dodatno polje - date6"
            Case "document.date7"
                column.Caption = "Predmet->Dodatno polje - date7"
            Case "document.date8"
                column.Caption = "Predmet->Dodatno polje - date8"
            Case "document.date9"
                column.Caption = "Predmet->Dodatno polje - date9"
            Case "document.date10"
                column.Caption = "Predmet->Dodatno polje - date10"
            Case "document.bit1"
                column.Caption = "Predmet->Dodatno polje - bit1"
            Case "document.bit2"
                column.Caption = "Predmet->Dodatno polje - bit2"
            Case "document.bit3"
                column.Caption = "Predmet->Dodatno polje - bit3"
            Case "document.bit4"
                column.Caption = "Predmet->Dodatno polje - bit4"
            Case "document.bit5"
                column.Caption = "Predmet->Dodatno polje - bit5"
            Case "document.bit6"
                column.Caption = "Predmet->Dodatno polje - bit6"
            Case "document.bit7"
                column.Caption = "Predmet->Dodatno polje - bit7"
            Case "document.bit8"
                column.Caption = "Predmet->Dodatno polje - bit8"
            Case "document.bit9"
                column.Caption = "Predmet->Dodatno polje - bit9"
            Case "document.bit10"
                column.Caption = "Predmet->Dodatno polje - bit10"
            Case "document.minimum_payment"
                column.Caption = "Predmet->Minimalna naplata"
            ' Keys from the document_person and document_status tables are also shown under the
            ' "Predmet" group, not under their own table.
            Case "document_person.debtor_position_id"
                column.Caption = "Predmet->Funkcija osobe"
            Case "document_status.status_id"
                column.Caption = "Predmet->Status predmeta"
            Case "document_status.datum"
                column.Caption = "Predmet->Datum statusa"
            ' Payment fields are grouped under "Uplata".
            Case "document_payment.payment_date"
                column.Caption = "Uplata->Datum uplate"
            Case "document_payment.amount"
                column.Caption = "Uplata->Uplaćeni iznos"
            ' Transaction fields are grouped under "Dug". Both payment and transaction have an
            ' "amount" column, and the table prefix is what keeps the two captions apart.
            Case "document_transaction.transaction_date"
                column.Caption = "Dug->Datum"
            Case "document_transaction.value_date"
                column.Caption = "Dug->Dospijeće"
            Case "document_transaction.interest_date"
                column.Caption = "Dug->Datum kamate"
            Case "document_transaction.amount"
                column.Caption = "Dug->Iznos"
            Case "document_transaction.name"
                column.Caption = "Dug->Naziv"
            Case "document_transaction.description"
                column.Caption = "Dug->Opis"
            ' Person fields are grouped under "Osoba", including the same text/num/date/bit
            ' extra-field slots as the document table.
            Case "person.name"
                column.Caption = "Osoba->Naziv"
            Case "person.address"
                column.Caption = "Osoba->Adresa"
            Case "person.city_id"
                column.Caption = "Osoba->Mjesto"
            Case "person.residence_address"
                column.Caption = "Osoba->Adresa stanovanja"
            Case "person.residence_city_id"
                column.Caption = "Osoba->Mjesto stanovanja"
            ' Two identifier columns get separate captions: id_number becomes "OIB" and id_number2
            ' becomes "MB".
            Case "person.id_number"
                column.Caption = "Osoba->OIB"
            Case "person.id_number2"
                column.Caption = "Osoba->MB"
            Case "person.birthday"
                column.Caption = "Osoba->Rođendan"
            Case "person.children"
                column.Caption = "Osoba->Broj djece"
            ' The person extra fields follow the same pattern as the document ones, with only the
            ' group prefix changed.
            Case "person.text1"
                column.Caption = "Osoba->Dodatno polje - text1"
            Case "person.text2"
                column.Caption = "Osoba->Dodatno polje - text2"
            Case "person.text3"
                column.Caption = "Osoba->Dodatno polje - text3"
            Case "person.text4"
                column.Caption = "Osoba->Dodatno polje - text4"
            Case "person.text5"
                column.Caption = "Osoba->Dodatno polje - text5"
            Case "person.text6"
                column.Caption = "Osoba->Dodatno polje - text6"
            Case "person.text7"
                column.Caption = "Osoba->Dodatno polje - text7"
            Case "person.text8"
                column.Caption = "Osoba->Dodatno polje - text8"
            Case "person.text9"
                column.Caption = "Osoba->Dodatno polje - text9"
            Case "person.text10"
                column.Caption = "Osoba->Dodatno polje - text10"
            Case "person.num1"
                column.Caption = "Osoba->Dodatno polje - num1"
            Case "person.num2"
                column.Caption = "Osoba->Dodatno polje - num2"
            Case "person.num3"
                column.Caption = "Osoba->Dodatno polje - num3"
            Case "person.num4"
                column.Caption = "Osoba->Dodatno polje - num4"
            Case "person.num5"
                column.Caption = "Osoba->Dodatno polje - num5"
            Case "person.num6"
                column.Caption = "Osoba->Dodatno polje - num6"
            Case "person.num7"
                column.Caption = "Osoba->Dodatno polje - num7"
            Case "person.num8"
                column.Caption = "Osoba->Dodatno polje - num8"
            Case "person.num9"
                column.Caption = "Osoba->Dodatno polje - num9"
            Case "person.num10"
                column.Caption = "Osoba->Dodatno polje - num10"
            Case "person.date1"
                column.Caption = "Osoba->Dodatno polje - date1"
            Case "person.date2"
                column.Caption = "Osoba->Dodatno polje - date2"
            Case "person.date3"
                column.Caption = "Osoba->Dodatno polje - date3"
            Case "person.date4"
                column.Caption = "Osoba->Dodatno polje - date4"
            Case "person.date5"
                column.Caption = "Osoba->Dodatno polje - date5"
            Case "person.date6"
                column.Caption = "Osoba->Dodatno polje - date6"
            Case "person.date7"
                column.Caption = "Osoba->Dodatno polje - date7"
            Case "person.date8"
                column.Caption = "Osoba->Dodatno polje - date8"
            Case "person.date9"
                column.Caption = "Osoba->Dodatno polje - date9"
            Case "person.date10"
                column.Caption = "Osoba->Dodatno polje - date10"
            Case "person.bit1"
                column.Caption = "Osoba->Dodatno polje - bit1"
            Case "person.bit2"
                column.Caption = "Osoba->Dodatno polje - bit2"
            Case "person.bit3"
                column.Caption = "Osoba->Dodatno polje - bit3"
            Case "person.bit4"
                column.Caption = "Osoba->Dodatno polje - bit4"
            Case "person.bit5"
                column.Caption = "Osoba->Dodatno polje - bit5"
            Case "person.bit6"
                column.Caption = "Osoba->Dodatno polje - bit6"
            Case "person.bit7"
                column.Caption = "Osoba->Dodatno polje - bit7"
            Case "person.bit8"
                column.Caption = "Osoba->Dodatno polje - bit8"
            Case "person.bit9"
                column.Caption = "Osoba->Dodatno polje - bit9"
            Case "person.bit10"
                column.Caption = "Osoba->Dodatno polje - bit10"
            ' The postal code and residence postal code get separate captions, like the address
            ' and city pairs above.
            Case "person.zipcode"
                column.Caption = "Osoba->Pošta"
            Case "person.residence_zipcode"
                column.Caption = "Osoba->Pošta stanovanja"
            Case "person.person_type_id"
                column.Caption = "Osoba->Tip osobe"
            ' Contact fields come from a separate person_data table but still appear under
            ' "Osoba". Adding a new mappable field means adding a lowercase key here.
            Case "person_data.telefon"
                column.Caption = "Osoba->Telefon"
            Case "person_data.mobitel"
                column.Caption = "Osoba->Mobitel"
            Case "person_data.email"
                column.Caption = "Osoba->Email"
        End Select

        ' This append runs whether or not a Case matched. An unmatched key therefore keeps its
        ' prior caption plus the tag: "foo.bar_new" on a column captioned "Bar" ends up as "Bar -
        ' novi". Because the tag is added to the current caption, calling this again on an
        ' unmatched tagged column adds the tag once more.
        column.Caption += tag

    End Sub

End Class
