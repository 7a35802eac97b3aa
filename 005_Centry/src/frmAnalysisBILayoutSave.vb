Imports DevExpress.XtraEditors.Controls

Public Class frmAnalysisBILayoutSave

    ''' <summary>
    ''' Evento load del form
    ''' </summary>
    Private Sub frmAnalysisBILayoutSave_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' ---------------------------------------------------
        'carico le opzioni di salvataggio
        ' ---------------------------------------------------
        Dim items_id As Object() = {1, 2}
        ' Paired with items_id by index, so both arrays must keep the same length.
        Dim items_value As String() = {"Predložak", "Fiksni pregled"}

        For i As Integer = 0 To items_id.Length - 1
            rg_save_as.Properties.Items.Add(New RadioGroupItem(items_id(i), items_value(i)))
        Next
        ' Integer 1 matches the first item's value, preselecting the template option.
        rg_save_as.EditValue = 1
    End Sub

    ''' <summary>
    ''' Evento salva nome layout nel form e chiudi
    ''' </summary>
    Private Sub pb_save_Click(sender As System.Object, e As System.EventArgs) Handles pb_save.Click
        If txt_layout_name.Text = "" Then
            lbl_validation.Visible = True
            ' DialogResult stays None here, so the dialog stays open for correction.
            Exit Sub
        Else
            ' Setting DialogResult closes the modal form and hands OK back to the caller.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

    ''' <summary>
    ''' Evento esci dal form
    ''' </summary>
    Private Sub pb_cancel_Click(sender As System.Object, e As System.EventArgs) Handles pb_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
