Imports ObdaBex.Database
Imports ObdaBex.Workspace.Enumerators
Public Class frmSIPAccount

    Private Sub ConnectedTo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ConnectedTo.SelectedIndexChanged
        Visiblity()
    End Sub

    ''' <summary>
    ''' Hides both label/editor pairs, then shows one by the ConnectedTo value: 1 shows the computer
    ''' name, 2 shows the user. Any other value, including an empty one that converts to 0, leaves
    ''' all four controls hidden.
    ''' </summary>
    Private Sub Visiblity()

        lblUser.Visible = False
        UserID.Visible = False
        lblComputerName.Visible = False
        ComputerName.Visible = False

        Select Case CInt(ConnectedTo.EditValue)
            Case 1
                lblComputerName.Visible = True
                ComputerName.Visible = True
            Case 2
                lblUser.Visible = True
                UserID.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' Reapplies visibility after the transaction manager binds data, so the fields shown match the
    ''' loaded ConnectedTo value.
    ''' </summary>
    Private Sub TM_TM_Post_Bind(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        Visiblity()
    End Sub

    Private Sub frmSIPAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The user controls share the computer-name controls' vertical position, since only one
        ' pair is visible at a time.
        lblUser.Top = lblComputerName.Top
        UserID.Top = ComputerName.Top

        FillComputerList()
    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        Try
            If Not IsFieldValueValid(DisplayName) Then
                MsgBox("Odredite naziv računa.")
                Exit Sub
            End If

            Dim actionMode As eActionMode
            ' An empty primary key means the record is new, so the mode is decided before saving.
            If TM.PrimaryKeyValue <> "" Then
                actionMode = eActionMode.UPDATE
            Else
                actionMode = eActionMode.INSERT
            End If

            ' A negative Save result stops here, before logging or closing the dialog.
            If TM.Command(TransactionManager.CommandType.Save) < 0 Then Exit Sub

            ' The logged record id is the primary key read after the save.
            CreateEventLog(DataObjectType.SIPAccount, actionMode, CLng(TM.PrimaryKeyValue), 0, "")

            DialogResult = DialogResult.OK

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        ' UserID gets the Common database layer before binding.
        UserID.ElreVexDatabaseLayer = Common
    End Sub


    Private Sub FillComputerList()
        Dim qry As String = "SELECT DISTINCT host_name AS host FROM userslogin"
        Dim dt As DataTable = Common.GetDataTable(qry)
        ' The local machine name is added even if no login exists for it. Taking distinct values
        ' removes duplicates: rows "PC1" and "PC2" plus a local "PC1" give three rows but two
        ' entries.
        dt.Rows.Add(My.Computer.Name)
        Dim dtDistinct As DataTable = ObdaBex.Functions.Functions.SelectDistinct(dt, "host")
        If dtDistinct IsNot Nothing Then
            For Each row As DataRow In dtDistinct.Rows
                ComputerName.Properties.Items.Add(row("host"))
            Next
        End If
    End Sub

    Private Sub ComputerName_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ComputerName.ButtonClick
        ' Only the button tagged "ADD" fills in the local machine name.
        If ObdaBex.Functions.Functions.DBNullStr(e.Button.Tag) = "ADD" Then
            ComputerName.Text = My.Computer.Name
        End If
    End Sub

    Private Sub ComputerName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComputerName.SelectedIndexChanged

    End Sub
End Class
