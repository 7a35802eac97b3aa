' A reusable single-line text prompt. The caller sets Prompt, Title and DefaultText before showing
' it, then reads ReturnValue once it closes. Pressing Enter in the text box and clicking the save
' button both confirm through Vrati.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Windows.Forms
Imports SOLRIFEN.Database
Imports SOLRIFEN.CentryDesktop
Imports DevExpress.XtraTreeList
Imports ObdaBex.Workspace


Public Class frmInputBox

    Public WriteOnly Property Prompt() As String
        Set(value As String)
            lbl.Text = value
        End Set
    End Property

    Public WriteOnly Property Title() As String
        Set(value As String)
            Text = value
        End Set
    End Property

    Public WriteOnly Property DefaultText() As String
        Set(value As String)
            txt.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the text exactly as typed, untrimmed.
    ''' </summary>
    Public ReadOnly Property ReturnValue() As String
        Get
            Return txt.Text
        End Get
    End Property

    ''' <summary>
    ''' Setting DialogResult closes a modally shown form; any exception goes to Errors.Message.
    ''' </summary>
    Private Sub Vrati()
        Try
            DialogResult = DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub txt_EditValueChanged(sender As Object, e As EventArgs) Handles txt.EditValueChanged

    End Sub

    Private Sub txt_KeyDown(sender As Object, e As KeyEventArgs) Handles txt.KeyDown

        ' Only the Return key confirms; other keys reach the editor normally.
        If e.KeyCode <> Keys.Return Then Exit Sub
        Vrati()

    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
       Vrati()
    End Sub

End Class
