' A small stand-in for the DevExpress.XtraCharts.Wizard namespace, written from the callers in this repo.
' The wizard is a dialog that offers the chart view types; OK gives the first series (made if there is
' none) the chosen view. Its groups and pages are kept as names the callers may unregister.
Namespace DevExpress.XtraCharts.Wizard
    Public Class WizardPage
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
        Public ReadOnly Property Name As String
    End Class

    Public Class WizardGroup
        Public Sub New(ByVal name As String, ParamArray pages As String())
            Me.Name = name : Me.Pages = pages.Select(Function(p) New WizardPage(p)).ToList()
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Pages As List(Of WizardPage)
        Public Sub UnregisterPage(ByVal page As WizardPage)
            Pages.Remove(page)
        End Sub
    End Class

    Public Class ChartWizard
        Private ReadOnly _chart As ChartControl
        Public ReadOnly Property Groups As New List(Of WizardGroup) From {New WizardGroup("Construction", "Chart Type", "Appearance", "Series", "Data"), New WizardGroup("Presentation", "Diagram", "Titles", "Legend")}
        Public Sub New(ByVal chart As ChartControl)
            _chart = chart
        End Sub
        ''' <summary>
        ''' Unregistering a group, or a page through WizardGroup, only edits these lists; the dialog
        ''' never shows them, unlike the real wizard, where this removes those pages.
        ''' </summary>
        Public Sub UnregisterGroup(ByVal group As WizardGroup)
            Groups.Remove(group)
        End Sub
        Public Function ShowDialog() As DialogResult
            Using f As New Form With {.Text = "Chart Wizard", .Size = New Size(300, 360), .StartPosition = FormStartPosition.CenterParent, .FormBorderStyle = FormBorderStyle.FixedDialog, .MinimizeBox = False, .MaximizeBox = False}
                Dim list As New ListBox With {.Dock = DockStyle.Fill}
                list.Items.AddRange([Enum].GetNames(GetType(ViewType)))
                Dim current = If(_chart.Series.Count > 0, _chart.Series(0).View.ToString(), _chart.SeriesTemplate.View.ToString())
                list.SelectedItem = current
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
                f.Controls.Add(list) : f.Controls.Add(ok) : f.AcceptButton = ok
                Dim r = f.ShowDialog()
                If r = DialogResult.OK AndAlso list.SelectedItem IsNot Nothing Then
                    Dim t = Native.SeriesViewFactory.GetViewType(CStr(list.SelectedItem))
                    If _chart.Series.Count = 0 Then _chart.Series.Add(New Series("Series", t)) Else _chart.Series(0).View = New SeriesViewBase(t)
                    _chart.SeriesTemplate.View = New SeriesViewBase(t) : _chart.Invalidate()
                End If
                Return r
            End Using
        End Function
    End Class
End Namespace
