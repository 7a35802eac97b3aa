''' <summary>
''' Lets the user pick where to paste from. Each of the two buttons stores its choice, DMS or
''' clipboard, in PasteFrom and closes the form with OK, so callers read PasteFrom only after an OK
''' result.
''' </summary>
Public Class frmChoosePasteFrom
    Inherits DevExpress.XtraEditors.XtraForm
    Friend ReadOnly Property PasteFrom As PasteFromType
    Private Sub pb_copy_dms_Click(sender As Object, e As EventArgs) Handles pb_copy_dms.Click
        _PasteFrom = PasteFromType.DMS
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub pb_copy_clipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_copy_clipboard.Click
        _PasteFrom = PasteFromType.CLIPBOARD
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
