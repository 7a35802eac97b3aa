' Shows one call-history record and lets the user call back, play its recording or save it through
' a dialog. The constructor stores the values, Load copies them into the labels, and the SoundFile
' setter enables or disables the recording controls.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class CallInfo
    Private _SoundFile As String

    Private Property CallHistoryId As Nullable(Of Long)
    Public Property PhoneNumber As String
    Public Property CallDate As String
    Public Property CallState As String
    Public Property CallDirection As String
    Public Property CallDuration As String
    Public Property SoundFile As String
        Set(value As String)
            _SoundFile = value
            ' A blank or whitespace-only path disables play and save; Trim of Nothing returns "",
            ' so Nothing disables them too.
            pb_Save.Enabled = Trim(value) <> ""
            lbl_Save.Enabled = Trim(value) <> ""
            pb_view.Enabled = Trim(value) <> ""
            lbl_view.Enabled = Trim(value) <> ""
        End Set
        Get
            Return _SoundFile
        End Get
    End Property

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Public Sub New(ByVal CallHistoryId, ByVal PhoneNumber, ByVal CallDate, ByVal CallState, ByVal CallDirection, ByVal CallDuration, ByVal SoundFile)

        ' Must run first because InitializeComponent creates pb_Save and the other controls that
        ' the SoundFile setter below touches.
        Me.New()

        Me.CallHistoryId = CallHistoryId
        Me.PhoneNumber = PhoneNumber
        Me.CallDate = CallDate
        Me.CallState = CallState
        Me.CallDirection = CallDirection
        Me.CallDuration = CallDuration
        Me.SoundFile = SoundFile

    End Sub

    Private Sub pb_Call_Click(sender As Object, e As EventArgs) Handles pb_Call.Click
        VoIPFunctions.MakePhoneCall(Nothing, Nothing, Nothing, PhoneNumber, True)
    End Sub

    ''' <summary>
    ''' Labels are filled only here, so values changed after Load do not appear.
    ''' </summary>
    Private Sub CallInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblPhoneNumber.Text = PhoneNumber
        lblCallDate.Text = CallDate
        lblCallDirection.Text = CallDirection
        lblCallDuration.Text = CallDuration
        lblCallState.Text = CallState
    End Sub

    Private Sub pb_view_Click(sender As Object, e As EventArgs) Handles pb_view.Click
        PlayAudioFile(SoundFile, True)
    End Sub

    Private Sub pb_Save_Click(sender As Object, e As EventArgs) Handles pb_Save.Click

        Try

            ' The dialog is disposed when the Using block ends.
            Using frm = New frmDocumentCommunicationSave With {.CallHistoryId = CallHistoryId}
                frm.ShowDialog(Me)
            End Using


        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
End Class
