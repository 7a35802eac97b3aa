' Edits a single tariff record whose loading and saving go through the TM transaction manager. On
' load and before binding, a new record (empty primary key) gets default values. The tariff type
' radio switches between a fixed amount and a calculation type, and it clears whichever of the two
' no longer applies. Saving checks the required fields, fills in the additional name, and closes
' the dialog with OK on success.
Imports ObdaBex.Database
Imports ObdaBex.Functions.Functions

Public Class frmTariff

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Required fields are checked in order: name, tax rate, then calculation type only for type
    ''' "C". The first missing one shows a message, takes focus and stops the save.
    ''' </summary>
    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        Try

            If String.IsNullOrWhiteSpace(txtName.Text) Then
                ShowMessage("Odredite naziv tarife.", "")
                txtName.Focus()
                Exit Sub
            End If

            'Porez
            If chooserTax.ID Is Nothing Then
                ShowMessage("Odredite stopu poreza.", "")
                chooserTax.Focus()
                Exit Sub
            End If

            'Tarifa
            If radioTariffType.EditValue = "C" Then
                If chooserTariffCalculationType.ID Is Nothing Then
                    ShowMessage("Odredite vrstu tarifne tablice.", "")
                    chooserTariffCalculationType.Focus()
                    Exit Sub
                End If
            End If

            ' A blank additional name is saved as a copy of the name.
            If txtAdditionalName.Text = "" Then
                txtAdditionalName.Text = txtName.Text
            End If


            If TM.PrimaryKeyValue <> "" Then
            End If

            ' A non-negative result from the save command counts as success.
            If TM.Command(TransactionManager.CommandType.Save) >= 0 Then

                DialogResult = Windows.Forms.DialogResult.OK

            End If



        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub


    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind

        ' The user field is defaulted to the logged-in user only for new records, so existing
        ' records keep their stored value.
        If TM.PrimaryKeyValue = "" Then
            TM.SettmDefaultValue(UserId, LoggedUserID)

        End If

    End Sub

    Private Sub txtAdditionalName_GotFocus(sender As Object, e As EventArgs) Handles txtAdditionalName.GotFocus
        If txtAdditionalName.Text = "" Then
            txtAdditionalName.Text = txtName.Text
        End If
    End Sub

    Private Sub radioTariffType_EditValueChanged(sender As Object, e As EventArgs) Handles radioTariffType.EditValueChanged
        Try
            ' A null or DBNull type leaves the controls unchanged.
            If String.IsNullOrEmpty(DBNullStr(radioTariffType.EditValue)) Then Exit Sub
            If radioTariffType.EditValue = "A" Then             'tariff_amount
                spinTariffAmount.Enabled = True
                chooserTariffCalculationType.Enabled = False
                ' Each type clears the other type's field, so a record never keeps both an amount
                ' and a calculation type.
                chooserTariffCalculationType.Clear()
            ElseIf radioTariffType.EditValue = "C" Then         'tariff_calculated
                spinTariffAmount.Enabled = False
                chooserTariffCalculationType.Enabled = True

                spinTariffAmount.EditValue = 0
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub frmTariff_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' New records start active, with type "A" and an amount of 0.
        If TM.PrimaryKeyValue = "" Then
            check_active.EditValue = True

            radioTariffType.EditValue = "A"
            spinTariffAmount.EditValue = 0
        End If

    End Sub
End Class
