' Displays one logged communication record (SMS, email or phone call) by loading its row from
' vwCommunication and filling the panel that matches MType. Callers set MType and Id before
' calling Initialize, which also attaches the shared popupControl to the communication-log popup
' editor. Each time that popup opens, its handler rebuilds the popup contents for the same Id.
Imports System.Data.SqlClient
Imports ObdaBex.Workspace
Imports Centry.FileSystem

Public Class frmMediaView

    Public Property MType As MediaType
    Public Property Id As Long
    ''' <summary>
    ''' Created with the form and reused for every popup opening; its controls are replaced in
    ''' popup_communication_log_Popup.
    ''' </summary>
    Public Property popupControl As DevExpress.XtraEditors.PopupContainerControl = New DevExpress.XtraEditors.PopupContainerControl


    Public Sub Initialize()
        Dim SQL As String = "SELECT * FROM vwCommunication WHERE id=@id"
        Dim prms As ObdaBex.Database.DatabaseLayerParameter()
        ' Id is passed as a bound parameter rather than concatenated into the SQL text.
        mdlFunctions.AddDabaseLayerParameter(prms, "id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, Id)

        Dim dgd As DataRow = mdlVariables.Common.GetDataRow(SQL, prms)

        ' When no row matches Id, no panel is filled and the popup editor gets no popup control.
        If dgd IsNot Nothing Then
            ' All three panels are hidden first so only the one chosen below is visible; an MType
            ' outside these cases leaves all three hidden.
            MainPanel.Controls.Add(PanelSMS)
            MainPanel.Controls.Add(PanelEmail)
            MainPanel.Controls.Add(PanelCall)

            PanelSMS.Visible = False
            PanelEmail.Visible = False
            PanelCall.Visible = False

            Select Case Me.MType
                Case MediaType.SMS
                    PanelSMS.Visible = True

                    SMSDateProcessed.Text = ObdaBex.Functions.Functions.DBNullDate(dgd.Item("date_processed"))
                    SMSFromTo.Text = ObdaBex.Functions.Functions.DBNullStr(dgd.Item("from_to"))
                    SMSBody.Text = ObdaBex.Functions.Functions.DBNullStr(dgd.Item("body"))
                Case MediaType.EMAIL
                    PanelEmail.Visible = True

                    EMailDateProcessed.Text = ObdaBex.Functions.Functions.DBNullDate(dgd.Item("date_processed"))
                    EMailFromTo.Text = ObdaBex.Functions.Functions.DBNullStr(dgd.Item("from_to"))
                    EMailSubject.Text = ObdaBex.Functions.Functions.DBNullStr(dgd.Item("subject"))
                    EMailBody.Text = ObdaBex.Functions.Functions.DBNullStr(dgd.Item("body"))
                Case MediaType.PHONE_CALL
                    PanelCall.Visible = True
                    CallDateProcessed.Text = ObdaBex.Functions.Functions.DBNullDate(dgd.Item("start_time"))
                    ' A duration of 75 is shown as "75 sec".
                    CallDuration.Text = ObdaBex.Functions.Functions.DBNullLong(dgd.Item("duration")).ToString + " sec"
                    CallDirection.Text = ObdaBex.Functions.Functions.DBNullStr(dgd.Item("direction"))
                    CallFromTo.Text = ObdaBex.Functions.Functions.DBNullStr(dgd.Item("from_to"))
                    CallState.Text = ObdaBex.Functions.Functions.DBNullStr(dgd.Item("state"))

                    Dim fileName As String = ObdaBex.Functions.Functions.DBNullStr(dgd.Item("file_name"))
                    ' With an empty file name or a missing file, the player is hidden and a
                    ' message is shown in its place.
                    If fileName = "" OrElse FileExists("", fileName) = False Then
                        CallPlayer.Visible = False
                        CallNoFileMessage.Visible = True
                    Else
                        CallPlayer.AudioFileStream = GetFileStream("", fileName)
                    End If
            End Select

            popupControl.Width = 600
            popupControl.Height = 200
            Me.popup_communication_log.Properties.PopupControl = popupControl
        End If
    End Sub

    Private Sub popup_communication_log_Popup(sender As Object, e As EventArgs) Handles popup_communication_log.Popup
        ' Disposing a child control removes it from Controls, so the count drops and the loop
        ' ends.
        Do While popupControl.Controls.Count > 0
            popupControl.Controls(0).Dispose()
        Loop
        Dim ctrl As CommunicationLogControl = New CommunicationLogControl(Id)
        popupControl.Controls.Add(ctrl)
        ctrl.Dock = DockStyle.Fill
    End Sub

End Class
