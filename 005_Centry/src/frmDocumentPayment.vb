''' <summary>
''' A dialog for entering or editing one document payment through TM. Setting PersonList limits the
''' Person chooser to those people. On load, a new payment takes its currency from the default
''' document, and an existing one is logged as opened. Saving checks the date and amount, saves
''' through TM, logs an insert or update against the owning document, and closes with OK.
''' </summary>
Public Class frmDocumentPayment

    Private _PersonList As List(Of PersonPrototypeViewModel)
    Public Property PersonList() As List(Of PersonPrototypeViewModel)
        Get
            Return _PersonList
        End Get
        Set(ByVal value As List(Of PersonPrototypeViewModel))
            _PersonList = value

            ' A null or empty list leaves the chooser's previous filter in place.
            If _PersonList IsNot Nothing AndAlso _PersonList.Count > 0 Then
                Dim idstr As String
                idstr = ""

                For Each itm In PersonList
                    idstr = idstr & "," & itm.Id.Value.ToString
                Next

                ' Mid from position 2 drops the leading comma, so ids 3 and 7 build ",3,7" and
                ' then "(3,7)".
                idstr = "(" & Mid(idstr, 2) & ")"

                Person.CentryWhere = "id IN " & idstr

            End If
        End Set
    End Property

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        ' The dialog stays open until a date and a nonzero amount are given.
        If (Datum.EditValue Is Nothing OrElse Iznos.Value = 0) Then
            MsgBox("Popunite sve podatke.", vbCritical)
            Exit Sub
        End If

        Dim eam As mdlEnumerators.eActionMode

        ' The mode is chosen before the save, while an empty key still marks a new record.
        If TM.PrimaryKeyValue <> "" Then
            eam = mdlEnumerators.eActionMode.UPDATE
        Else
            eam = mdlEnumerators.eActionMode.INSERT
        End If

        ' A negative result leaves the dialog open and writes no log entry.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.SAVE) >= 0 Then
            Dim DocumentID As Long

            ' If the saved row's document_id parses, the log entry is tied to that document;
            ' otherwise it gets 0 and an empty tag.
            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "document_id", TM.PrimaryKeyValue, "", "").ToString, DocumentID) = True Then
                CreateEventLog(mdlEnumerators.DataObjectType.DocumentPayment, eam, TM.PrimaryKeyValue, DocumentID, "case")
            Else
                CreateEventLog(mdlEnumerators.DataObjectType.DocumentPayment, eam, TM.PrimaryKeyValue, 0, "")
            End If
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If


    End Sub

    Private Sub frmDocumentPayment_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If TM.PrimaryKeyValue = "" Then

            ' A new payment defaults to the currency of the document set as its default
            ' document_id.
            SetChooserValue(Currency, GetDocumentCurrency(CInt(TM.GetDefaultValue("document_id"))))

        Else
            Dim DocumentID As Long

            If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "document_id", TM.PrimaryKeyValue, "", "").ToString, DocumentID) = True Then
                CreateEventLog(mdlEnumerators.DataObjectType.DocumentPayment, mdlEnumerators.eActionMode.OPEN, TM.PrimaryKeyValue, DocumentID, "case")
            Else
                CreateEventLog(mdlEnumerators.DataObjectType.DocumentPayment, mdlEnumerators.eActionMode.OPEN, TM.PrimaryKeyValue, 0, "")
            End If

        End If

    End Sub
End Class
