Imports DevExpress.Utils.Menu
Imports ObdaBex.Workspace
Imports Xunit

' The print/export button beside a grid: a click opens its menu of print and exports; its print preview offers printing.
Public Class GridSupportTests

    ''' <summary>The menu manager the button shows its menu through; it keeps the menu it was given.</summary>
    Private Class MenuShown
        Implements IDXMenuManager
        Public Menu As DXPopupMenu
        Public Sub ShowPopupMenu(menu As DXPopupMenu, control As Control, pos As Point) Implements IDXMenuManager.ShowPopupMenu
            Me.Menu = menu
        End Sub
    End Class

    <Fact> Public Sub Click_ShowsThePrintAndExportMenu()
        Dim grid As New DevExpress.XtraGrid.GridControl()
        Dim shown As New MenuShown()
        Dim button As New ElreVexGridSupportControl With {.ElreVexGridSource = grid, .MenuManager = shown}
        Using f = Host(grid, button)
            button.PerformClick()
            Assert.NotNull(shown.Menu)
            Assert.Equal({"Print", "Export"}, shown.Menu.Items.Select(Function(i) i.Caption))
            ' Print opens the preview, which offers printing.
            shown.Menu.Items(0).GenerateClickEvent()
            Using preview = Application.OpenForms.Cast(Of Form)().Single(Function(x) x.Text = "Print Preview")
                Assert.Contains("Print", preview.Controls.OfType(Of ToolStrip)().SelectMany(Function(b) b.Items.Cast(Of ToolStripItem)()).Select(Function(i) i.Text))
            End Using
        End Using
    End Sub

End Class
