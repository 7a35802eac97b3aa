' Shows each string in PhoneNumbers as a clickable item in the first navigation group; clicking an
' item stores its caption in SelectedPhoneNumber and closes the dialog with OK. PhoneNumbers must
' be set before the form loads.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraNavBar.ViewInfo

Public Class frmMediaCallChoose

    Public Property PhoneNumbers As List(Of String)
    Public ReadOnly Property SelectedPhoneNumber As String

    Private Sub frmMediaCallChoose_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            ' FILL POPULATOR
            Dim Item As NavBarItem = Nothing

            ' If PhoneNumbers is Nothing, this loop throws and the catch below reports the error.
            For Each phoneNumber As String In PhoneNumbers

                Item = NC.Items.Add

                AddHandler Item.LinkClicked, AddressOf Me.LinkClicked
                Item.Caption = phoneNumber
                ' The tag is what LinkClicked checks to decide that the caption is the chosen
                ' number.
                Item.Tag = "predefined"

                NC.Groups(0).ItemLinks.Add(Item)

            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Select Case e.Link.Item.Tag
            ' ODABRAO TELEFONSKI BROJ
            Case "predefined"
                _SelectedPhoneNumber = e.Link.Item.Caption

            Case "custom"
                _SelectedPhoneNumber = ""
        End Select
        ' OK is returned for every tag; any other tag leaves SelectedPhoneNumber unchanged.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
