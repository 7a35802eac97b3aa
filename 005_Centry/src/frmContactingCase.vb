' Turns a contacting record into a case under the project picked in the dialog. The save button
' calls a stored procedure with the contacting and project IDs and reads the new case ID from its
' output parameter. If that ID is nonzero, it is written back to the contacting row. Callers set
' ContactingID before showing the form and read CaseID afterwards.
Imports ObdaBex.Database.Types
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Utilities
Imports System.Data.OleDb
Imports System.Exception
Imports System.Data
Imports DevExpress.XtraEditors
Imports ObdaBex.Functions.Functions

Public Class frmContactingCase

    Public Property ContactingID As Long
    ''' <summary>
    ''' Stays 0 until the procedure returns a nonzero case ID.
    ''' </summary>
    Public ReadOnly Property CaseID As Long = 0

    Private Sub CreateCase()
        Try
            If Not chooserProject.ID.HasValue Then
                Centry.mdlFunctions.ShowMessage("Odredite projekt.", "")
                chooserProject.Focus()
                Exit Sub
            End If

            ' When ContactingID is 0, the sub returns without a message and the dialog stays open.
            If Not chooserProject.ID.HasValue OrElse ContactingID = 0 Then
                Exit Sub
            End If

            Dim lngProjectID As Long = chooserProject.ID.Value

            Dim arlParameters() As DatabaseLayerParameter = _
            { _
                New DatabaseLayerParameter("ContactingID", DatabaseLayerDBType.Number) With {.Value = ContactingID}, _
                New DatabaseLayerParameter("ProjectID", DatabaseLayerDBType.Number) With {.Value = lngProjectID}, _
                New DatabaseLayerParameter("CaseID", DatabaseLayerDBType.Number) With {.Direction = ParameterDirection.Output} _
            }

            mdlVariables.Common.ExecuteProc("Contacting2Case", arlParameters)

            ' Index 2 is the output parameter declared above.
            _CaseID = DBNullLong(arlParameters(2).Value)
            If CaseID = 0 Then
                Centry.mdlFunctions.ShowMessage("Kreiranje predmeta nije uspjelo.", "")
            Else
                'dodano i updatanje ID-a cases u contacting tablicu ka ID-u predmeta, da mud na tab zamjeni contacting tabove
                Dim strSQLCon As String = "UPDATE Contacting SET case_id = @case_id WHERE id = @id"
                Dim dbParam As DatabaseLayerParameter() = Nothing
                mdlFunctions.AddDabaseLayerParameter(dbParam, "@id", DatabaseLayerDBType.Number, ContactingID)
                mdlFunctions.AddDabaseLayerParameter(dbParam, "@case_id", DatabaseLayerDBType.Number, CaseID)
                mdlVariables.Common.ExecuteSQL(strSQLCon, dbParam)
            End If

            ' Reached even when CaseID is 0, so OK alone does not mean a case exists.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            ' On an exception the dialog stays open because DialogResult is never set.
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        CreateCase()
    End Sub

End Class
