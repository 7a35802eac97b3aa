' Dialog that switches a person's active flag in document_person. Setting PersonId loads the
' person's name and current state from vwDocumentPerson and sets the caption, button text and
' reason controls for either deactivation or activation. The save button writes the inverted flag,
' requires and stores an inactivity reason only when deactivating, and closes the dialog with OK.
' PersonId must be set before the button is clicked, because the handler reads _PersonId.Value.
Imports DevExpress.XtraEditors
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions.Functions
Public Class frmPersonDeactivate

    ''' <summary>
    ''' Holds the state read from the database, not the target state; saving writes Not Active.
    ''' </summary>
    Private Active As Boolean = False

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private _PersonId As Long?
    Public Property PersonId As Long?
        Get
            PersonId = _PersonId
        End Get
        Set(ByVal Value As Long?)
            _PersonId = Value
            ' Assigning Nothing only clears the id and leaves the previous captions and Active
            ' unchanged.
            If Value IsNot Nothing Then
                Dim dt As DataRow = Common.GetDataRow("SELECT name, active FROM vwDocumentPerson WHERE person_id = @person_id",
                                     New DatabaseLayerParameter("@person_id", DatabaseLayerDBType.Number) With {.Value = Value.Value})
                ' When no row matches, the form keeps its current texts and Active keeps its prior
                ' value, which starts as False, so the button will activate.
                If Not dt Is Nothing Then
                    Active = DBNullBool(dt("active"))
                    Me.Text = IIf(Active, "Deaktivacija osobe", "Aktivacija osobe")
                    pb_spremi.Text = IIf(Active, "Deaktiviraj", "Aktiviraj")
                    lblReason.Visible = Active
                    Reason.Visible = Active
                    lblCaption.Text = IIf(Active, "Deaktivirati osobu ", "Aktivirati osobu ") & DBNullStr(dt("name")) & "?"
                End If
            End If
        End Set
    End Property

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Try
            If Active = True Then 'Deaktivacija osobe
                ' Without a chosen reason the handler returns before any write, and the dialog
                ' stays open.
                If Reason.IdExists = False Then ShowMessage("Potrebno je odrediti razlog neaktivnosti.", "") : Exit Sub
                Common.ExecuteSQL("UPDATE document_person SET active=@active, inactivity_reason_id=@inactivity_reason_id WHERE person_id = @person_id",
                            New DatabaseLayerParameter("@person_id", DatabaseLayerDBType.Number) With {.Value = _PersonId.Value},
                            New DatabaseLayerParameter("@active", DatabaseLayerDBType.Boolean) With {.Value = Not Active},
                            New DatabaseLayerParameter("@inactivity_reason_id", DatabaseLayerDBType.Number) With {.Value = Reason.ID})
            Else 'Aktivacija osobe
                ' Activation leaves inactivity_reason_id as it is and only sets active to True.
                Common.ExecuteSQL("UPDATE document_person SET active=@active WHERE person_id = @person_id",
                            New DatabaseLayerParameter("@person_id", DatabaseLayerDBType.Number) With {.Value = _PersonId.Value},
                            New DatabaseLayerParameter("@active", DatabaseLayerDBType.Boolean) With {.Value = Not Active})
            End If


            Me.DialogResult = DialogResult.OK

        Catch ex As Exception
            ' On failure DialogResult is not set, so the dialog remains open.
            Errors.Message(ex, True)
        End Try
    End Sub
End Class
