''' <summary>
''' A dialog that saves or opens a real-estate record through TM and writes an event log entry each
''' time. Saving requires a non-blank Naziv, records whether the row is new, saves, and then logs
''' the action against the record's person_id. On load, a new record gets its currency preset from
''' the parent document's currency, and an existing record is logged as opened.
''' </summary>
Public Class frmDocumentRealEstate

#Region " Windows Form Designer generated code "

#End Region

    Private Sub pb_spremi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
        ' Whitespace-only text counts as empty, so nothing is saved.
        If Trim(Naziv.Text) = "" Then
            MsgBox("Odredite katastar.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The mode is fixed before the save call, so a new row is logged as INSERT even if saving
        ' fills PrimaryKeyValue.
        Dim am As eActionMode
        If TM.PrimaryKeyValue <> "" Then
            am = eActionMode.UPDATE
        Else
            am = eActionMode.INSERT
        End If

        ' A negative Save result keeps the dialog open, with no log entry and no DialogResult.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then
            Exit Sub
        Else
            'EventLog
            Dim master_id As Long
            ' If person_id cannot be parsed, the entry is logged with master id 0 and an empty
            ' master type.
            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString(), master_id) Then
                CreateEventLog(DataObjectType.PersonRealEstate, am, TM.PrimaryKeyValue, master_id, "person")
            Else
                CreateEventLog(DataObjectType.PersonRealEstate, am, TM.PrimaryKeyValue, 0, "")
            End If
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmDocumentRealEstate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If TM.PrimaryKeyValue = "" Then
            ' Only new records get a currency preset, taken from the default document_id's
            ' currency.
            SetChooserValue(Currency, GetDocumentCurrency(TM.GetDefaultValue("document_id")))
        Else
            'EventLog
            Dim master_id As Long
            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString(), master_id) Then
                CreateEventLog(DataObjectType.PersonRealEstate, eActionMode.OPEN, TM.PrimaryKeyValue, master_id, "person")
            Else
                CreateEventLog(DataObjectType.PersonRealEstate, eActionMode.OPEN, TM.PrimaryKeyValue, 0, "")
            End If
        End If
    End Sub
End Class
