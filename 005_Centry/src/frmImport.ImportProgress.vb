' Replaces the general import progress bar with a per-row bar sized to the rows in dtImportData.
Partial Public Class frmImport
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

#End Region

#Region "Private Sub"

    Private Sub SetImportProgressBar()

        progressBarImportData.Location = progressBarImport.Location

        progressBarImport.Dock = DockStyle.None
        progressBarImport.Visible = False

        progressBarImportData.Dock = DockStyle.Bottom
        progressBarImportData.Visible = True
        progressBarImportData.Properties.Step = 1
        progressBarImportData.Properties.PercentView = True
        ' Maximum is the last row index, so one step per row from zero ends at 100%; for example,
        ' 50 rows gives 0 to 49.
        progressBarImportData.Properties.Maximum = dtImportData.Rows.Count - 1
        progressBarImportData.Properties.Minimum = 0
        progressBarImportData.Properties.ShowTitle = True

    End Sub

#End Region

End Class
