' Collects one document action (date, action or description) and either saves it or hands it back
' to the caller. In single-entry mode the save button validates, saves through TM, writes an event
' log and closes with OK. In multi-entry mode it only validates and closes, and nothing is saved
' here. For new records, pre-bind fills in defaults.
Imports ObdaBex.Database
Imports ObdaBex.Functions

Public Class frmDocumentAction

    Private _MultiEntry As Boolean = False

    Public Property MultiEntry As Boolean
        Set(value As Boolean)
            _MultiEntry = value
            ' Turning multi-entry on also resets the date to the current date and time.
            If _MultiEntry Then
                Datum.DateTime = Now
            End If
        End Set
        Get
            Return _MultiEntry
        End Get
    End Property

    Public WriteOnly Property CaseCount As Integer
        Set(value As Integer)
            txtCaseCount.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Provjera ispravnosti ispunjavanja forme
    ''' </summary>
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If Datum.EditValue Is Nothing Then
            MsgBox("Odredite datum radnje.", vbCritical)
            Exit Sub
        End If
        ' Either a chosen action or a non-blank description is enough.
        If Action.IdExists = False AndAlso Trim(Me.Description.Text) = "" Then
            MsgBox("Odredite radnju ili opis radnje.", vbCritical)
            Exit Sub
        End If

        If Not Me.MultiEntry Then
            Dim mode As eActionMode
            ' An empty primary key means a new record, so the mode is chosen before saving.
            If Not TM.PrimaryKeyValue = "" Then
                mode = eActionMode.UPDATE
            Else
                mode = eActionMode.INSERT
            End If

            ' A negative result means the save failed, so the dialog stays open.
            If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
                'create event log

                Dim iSifra As Long
                ' A numeric document_id links the log to its case; otherwise the log gets 0 and no
                ' type.
                If Long.TryParse(Common.GetSingleValue(TM.TableViewName, "document_id", TM.PrimaryKeyValue, "", "").ToString, iSifra) Then
                    CreateEventLog(DataObjectType.DocumentAction, mode, TM.PrimaryKeyValue, iSifra, "case")
                Else
                    CreateEventLog(DataObjectType.DocumentAction, mode, TM.PrimaryKeyValue, 0, "")
                End If

            Else
                Exit Sub
            End If
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind

        ' Only new records get defaults: today's date without time and the logged-in user.
        If TM.PrimaryKeyValue = "" Then
            TM.SettmDefaultValue(Datum, Now.Date)
            TM.SettmDefaultValue(UserId, LoggedUserID.ToString)
        End If

    End Sub
End Class
