Imports Centry
Imports Xunit

''' <summary>
''' The data import's wizard (frmImport) up to where it reads the import procedure from the
''' server: one step shown at a time, a file read only with a procedure and a file chosen, and the
''' validation step skipped when no stored values differ.
''' </summary>
Public Class ProjectsImportTests

    <Fact> Public Sub Wizard_NeedsAProcedureFirst_AndSkipsAnEmptyValidationStepBothWays()
        Using form As New frmImport, guard As New ModalGuard
            form.Show()
            Assert.True(form.gNext1.Visible)
            Assert.False(form.pb_prethodno.Enabled)

            ClickOn(form.pb_sljedeca)
            Assert.Equal({"Odaberite importnu proceduru."}, guard.Shown.ToArray)
            Assert.Equal(1, GetPrivate(form, "Korak"))

            SetPrivate(form, "Korak", 2)
            ClickOn(form.pb_sljedeca)
            Assert.Equal(4, GetPrivate(form, "Korak"))
            Assert.Equal("5.", form.LabelImportStepNumber.Text)
            Assert.True(form.gNext4.Visible)
            Assert.False(form.pb_sljedeca.Enabled)

            ClickOn(form.pb_prethodno)
            Assert.Equal(2, GetPrivate(form, "Korak"))
        End Using
    End Sub

End Class
