' Lets the user decide what happens when a file name collides: overwrite, save under a new name,
' reindex, or do nothing. The caller sets FileName before showing the form and reads FileAction
' and FileName after it closes with OK, while OldFileName keeps the name as it was on load. On
' load the name is split into a base name and an extension. Visibility re-runs after every option
' or text change, so the save button reflects the current input. On save, a new name is rebuilt
' from the edited base and the original extension.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Menu
Imports ObdaBex.Workspace

Public Class frmFileReplace

    Public FileName As String = ""
    Public OldFileName As String = ""
    Private FileExtension As String = ""

    ''' <summary>
    ''' Maps the radio group's string value "1" to "4" onto an action type; Visibility and the save
    ''' handler both decide through this property.
    ''' </summary>
    Public ReadOnly Property FileAction As mdlEnumerators.FileCopyActionType

        Get

            Select Case Radnja.EditValue.ToString()

                Case "1"
                    Return mdlEnumerators.FileCopyActionType.OVERWRITE

                Case "2"
                    Return mdlEnumerators.FileCopyActionType.NEW_NAME

                Case "3"
                    Return mdlEnumerators.FileCopyActionType.REINDEX

                Case "4"
                    Return mdlEnumerators.FileCopyActionType.NONE

            End Select

        End Get

    End Property

    Private Sub frmFileReplace_Load(sender As Object, e As EventArgs) Handles Me.Load

        OldFileName = FileName
        InfoFileName.Text = FileName

        ' InStrRev finds the last dot, so "report.v2.pdf" gives extension "pdf" and base
        ' "report.v2"; a name without a dot keeps an empty extension and shows whole.
        Dim dotPos As Integer = InStrRev(FileName, ".")

        If dotPos > 0 Then

            FileExtension = Mid(FileName, dotPos + 1)
            NazivDatoteke.Text = Mid(FileName, 1, dotPos - 1)

        Else

            NazivDatoteke.Text = FileName

        End If

        ' Runs once at load so the initial option already sets which controls are enabled.
        Visibility()

    End Sub

    Private Sub Radnja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Radnja.SelectedIndexChanged

        Visibility()

    End Sub

    Private Sub Visibility()

        Dim IsVisible As Boolean = (Radnja.EditValue = "2")
        lblNazivDatoteke.Enabled = IsVisible
        NazivDatoteke.Enabled = IsVisible

        Dim CanSave As Boolean = True

        ' Comparisons ignore case and surrounding spaces; with FileName "Data.xlsx", typing " data
        ' " yields "DATA.XLSX", matching the old name, so save stays disabled.
        If (FileAction = mdlEnumerators.FileCopyActionType.NEW_NAME) Then

            If (FileName.ToUpper().Trim() = NazivDatoteke.Text.ToUpper().Trim()) Then

                CanSave = False

            ElseIf (NazivDatoteke.Text.ToUpper().Trim() = "") Then

                CanSave = False

            ElseIf (
                FileName.ToUpper().Trim() = NazivDatoteke.Text.ToUpper().Trim() & "." & FileExtension.ToUpper()
            ) Then

                CanSave = False

            End If

        End If

        pb_spremi.Enabled = CanSave

    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If (FileAction = mdlEnumerators.FileCopyActionType.NEW_NAME) Then

            ' The user edits only the base name; the original extension is re-appended, and blank
            ' input leaves the dialog open.
            FileName = NazivDatoteke.Text.Trim()
            If (FileName = "") Then Exit Sub
            If (FileExtension <> "") Then FileName = FileName & "." & FileExtension

        End If

        DialogResult = DialogResult.OK

    End Sub

    Private Sub NazivDatoteke_EditValueChanged(sender As Object, e As EventArgs) Handles NazivDatoteke.EditValueChanged

        Visibility()

    End Sub

End Class
