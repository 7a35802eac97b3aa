' Dialog form that saves an additional-earnings record through TM and logs each successful save as
' an event. On load, a new entry's currency chooser is preset from the currency of the document
' given by TM's default document_id.
Imports ObdaBex.Database
Imports DevExpress.XtraEditors.Controls
Imports ObdaBex.Workspace

Public Class frmDocumentAdEarnings
    Private Sub pb_spremi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
        If Trim(Naziv.Text) = "" Then
            MsgBox("Odredite naziv primanja.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim mode As eActionMode
        ' An empty primary key marks a new record, so the event is logged as an insert; this is
        ' read before saving.
        If TM.PrimaryKeyValue = "" Then
            mode = eActionMode.INSERT
        Else
            mode = eActionMode.UPDATE
        End If

        ' A negative Save result skips logging and leaves the dialog open.
        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
            Dim personID As Long
            ' If person_id does not parse as a Long, the event is logged with person 0 and no
            ' related type.
            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "person_id", TM.PrimaryKeyValue, "", "").ToString, personID) Then
                CreateEventLog(DataObjectType.PersonAdditionalEarnings, mode, CLng(TM.PrimaryKeyValue), personID, "person")
            Else
                CreateEventLog(DataObjectType.PersonAdditionalEarnings, mode, CLng(TM.PrimaryKeyValue), 0, "")
            End If

            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub frmDocumentAdEarnings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only new entries get the default currency; existing records keep their saved value.
        If TM.PrimaryKeyValue = "" Then
            'SET CHOOSER VALUES IF NEW ENTRY
            SetChooserValue(Currency, GetDocumentCurrency(CInt(TM.GetDefaultValue("document_id"))))
        End If
    End Sub
End Class
