' Edits a record saved through TM and logs each open and save with CreateEventLog. Load keeps the
' template's display text so that save can spot a template change. Save decides between insert and
' update before TM stores the record, clears the stored grid and chart layouts of an existing
' record whose template changed, and closes the form with OK.
Imports DevExpress.XtraEditors

Public Class frmAnalysisBILayout


    ''' <summary>
    ''' Template text as it was at load, the baseline that save compares against.
    ''' </summary>
    Dim LayoutTemplate As String

    Private Sub frmAnalysisBILayout_Load(sender As Object, e As EventArgs) Handles Me.Load

        LayoutTemplate = TemplateID.Text

        ' An empty key means a new record, so no open is logged.
        If TM.PrimaryKeyValue <> "" Then
            CreateEventLog(DataObjectType.BILayout, eActionMode.OPEN, TM.PrimaryKeyValue, 0, "")
        End If

    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        TemplateID.ElreVexDatabaseLayer = Common
    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Try


            ' A missing template blocks saving only while the picker is enabled; the message is
            ' rebuilt from empty so both problems can show together.
            If txtNaziv.Text = "" Or (TemplateID.ID = Nothing And TemplateID.Enabled = True) Then
                LabelGroupStatus.Text = ""
                LabelGroupStatus.ForeColor = System.Drawing.Color.Red
                If TemplateID.ID = Nothing Then LabelGroupStatus.Text &= "Niste odabrali predložak. "
                If txtNaziv.Text = "" Then LabelGroupStatus.Text &= "Niste upisali naziv pregleda."
                LabelGroupStatus.Visible = True
                Exit Sub
            End If

            LabelGroupStatus.Visible = False

            Dim actionMode As eActionMode

            ' Decided before saving, since the key is filled once a new record is stored; it
            ' drives both the layout clearing and the logged action.
            If TM.PrimaryKeyValue <> "" Then
                actionMode = eActionMode.UPDATE
            Else
                actionMode = eActionMode.INSERT
            End If

            ' A negative result stops here, leaving the form open and nothing logged.
            If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then Exit Sub

            ' Compared by display text. Only existing views are cleared, as a new one has no
            ' stored layouts, and only once the view itself is saved.
            If TemplateID.Text <> LayoutTemplate And actionMode = eActionMode.UPDATE Then
                ' Single quotes are doubled so the key stays one SQL string literal.
                Dim str As String = "UPDATE Bi_Layout SET grid_layout = null, chart_layout = null WHERE id = '" + TM.PrimaryKeyValue.Replace("'", "''") + "'"
                Common.ExecuteSQL(str)
            End If

            CreateEventLog(DataObjectType.BILayout, actionMode, TM.PrimaryKeyValue, 0, "")

            ' Closes the form and tells the caller the save succeeded.
            DialogResult = DialogResult.OK

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
End Class
