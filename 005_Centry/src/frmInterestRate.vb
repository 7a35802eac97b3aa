''' <summary>
''' Edits one interest rate record held in the public InterestRate field, which callers set before
''' showing the form and read afterwards. Loading copies the record into the editors; saving
''' validates date and rate, creates a record if none was supplied, and writes the editor values
''' back.
''' </summary>
Public Class frmInterestRate

    Public InterestRate As InterestRatePrototypeViewModel = Nothing

    Private Sub frmInterestRate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try


            ' With no record supplied, the editors keep their designer defaults.
            If InterestRate IsNot Nothing Then
                With InterestRate
                    ItemDate.DateTime = .ItemDate
                    Rate.Value = .Rate
                    Mark.EditValue = .Mark
                    InterestType.EditValue = .InterestType
                End With

            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If IsFieldValueValidWithMessage(ItemDate, Rate) Then
            If InterestRate Is Nothing Then
                InterestRate = New InterestRatePrototypeViewModel
            End If

            With InterestRate
                .ItemDate = ItemDate.DateTime
                .Rate = Rate.Value
                .Mark = CStr(Mark.EditValue)
                .InterestType = CStr(InterestType.EditValue)
            End With

            ' This closes the modal dialog with OK; if validation fails, the form stays open and
            ' the record is unchanged.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If


    End Sub
End Class
