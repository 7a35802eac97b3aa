' Dialog that lets the user pick either a relative time shift ("T") or a shift to a fixed date
' ("D") for a document. The option control decides which input panel is shown. The save button
' closes the form with OK only when the chosen mode has usable input. The caller then reads
' DocumentDelay, which builds a new result object from the current control values each time it is
' read.
Imports System.Windows.Forms
Imports ObdaBex.Workspace

Public Class frmDocumentDelay

    Private mDocumentId As Long?
    Public Property DocumentId As Long?
        Get
            Return mDocumentId
        End Get
        Set(ByVal value As Long?)
            mDocumentId = value
        End Set
    End Property

    Private Sub frmDocumentDelay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both panels share one position, so toggling their visibility swaps them in place.
            PanelDateDelay.Location = PanelTimeDelay.Location
            ' Time shift is the default mode when the form opens.
            optDelay.EditValue = "T"
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub optDelay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optDelay.SelectedIndexChanged
        Try
            Visibility()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub Visibility()
        ' Both panels are hidden first, so an EditValue other than "T" or "D" leaves neither panel
        ' shown and the caption unchanged.
        PanelTimeDelay.Visible = False
        PanelDateDelay.Visible = False

        Select Case optDelay.EditValue.ToString
            Case "T"
                PanelTimeDelay.Visible = True
                LabelCaption.Text = "Izvršite vremenski pomak"
            Case "D"
                PanelDateDelay.Visible = True
                LabelCaption.Text = "Izvršite pomak na datum"
        End Select
    End Sub
    Public ReadOnly Property DocumentDelay() As Classes.DocumentDelayClass
        Get
            Dim tempDelayClass As New Classes.DocumentDelayClass
            ' NoDelay survives only when the option is neither "T" nor "D".
            tempDelayClass.Delay = Classes.DelayType.NoDelay
            Select Case optDelay.EditValue.ToString
                Case "T"
                    tempDelayClass.Delay = Classes.DelayType.TimeDelay
                    ' A zero total, e.g. 0 minutes + 0 hours + 0 days, keeps Delay as TimeDelay
                    ' but leaves the minute, hour and day fields unset.
                    If DelayMinute.Value + DelayHour.Value + DelayDay.Value <= 0 Then Exit Select
                    tempDelayClass.DelayMinute = CInt(DelayMinute.Value)
                    tempDelayClass.DelayHour = CInt(DelayHour.Value)
                    tempDelayClass.DelayDay = CInt(DelayDay.Value)
                Case "D"
                    tempDelayClass.Delay = Classes.DelayType.DateDelay
                    ' An empty date likewise keeps Delay as DateDelay with DelayDate left unset.
                    If DelayDate.EditValue Is Nothing Then Exit Select
                    tempDelayClass.DelayDate = DelayDate.DateTime
            End Select
            Return tempDelayClass
        End Get
    End Property

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Try
            Select Case optDelay.EditValue.ToString
                Case "T"
                    ' These are the same checks DocumentDelay makes; on failure the click just
                    ' returns and the form stays open with no message.
                    If DelayMinute.Value + DelayHour.Value + DelayDay.Value <= 0 Then Exit Sub
                Case "D"
                    If DelayDate.EditValue Is Nothing Then Exit Sub
            End Select
            DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

End Class
