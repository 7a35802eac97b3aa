Imports System.Windows.Forms
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions

Public Class frmHolidayYearCopy
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    Private Sub pb_copy_Click(sender As Object, e As EventArgs) Handles pb_copy.Click
        If combo_source_year.EditValue Is Nothing Then
            MsgBox("Odredite izvornu godinu.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If spin_destination_year.EditValue Is Nothing Then
            MsgBox("Odredite odredišnu godinu.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim SQL As String = "SELECT * FROM Config_holiday WHERE YEAR(holiday_date) = @holiday_year"
        Dim dbParameters As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(dbParameters, "holiday_year", DatabaseLayerDBType.Number, combo_source_year.EditValue)
        Dim dt As DataTable = Common.GetDataTable(SQL, dbParameters)
        ' Without source holidays the dialog stays open and nothing is inserted.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            MsgBox("Nema praznika u odabranoj godini.")
            Exit Sub
        End If
        SQL = "INSERT INTO Config_holiday (holiday_date, holiday_name) VALUES (@holiday_date, @holiday_name)"
        For Each dr As DataRow In dt.Rows
            ' Each row builds its own parameter list, so the insert gets only this row's date and
            ' name.
            dbParameters = Nothing
            Dim holidayDate As Date = CDate(Functions.DBNullDate(dr("holiday_date")))
            ' The target year must lie in 1 to 9999 and must allow the day; 29 February copied
            ' into a non-leap year makes the Date constructor throw.
            holidayDate = New Date(CInt(spin_destination_year.EditValue), holidayDate.Month, holidayDate.Day)
            AddDabaseLayerParameter(dbParameters, "holiday_date", DatabaseLayerDBType.DateTime, holidayDate)
            AddDabaseLayerParameter(dbParameters, "holiday_name", DatabaseLayerDBType.String, dr("holiday_name"))
            Common.ExecuteSQL(SQL, dbParameters)
        Next
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
