' Helpers for report files and report data. They derive a companion .xml path from a file name and
' rebuild an XtraReport with its data definitions from a serialized Report record. They also run
' each definition's SQL query into a DataSet of named tables, and look up the definitions tied to
' an already loaded report. ReadReportFile hands back its definitions through DataDefinitions as
' the collection type that GetDataSetFromDataDefiniton takes.
Imports System.IO
Imports System.IO.IsolatedStorage
Imports DevExpress.XtraReports.UI
Imports System.Xml

Friend Class FunctionClass


    Friend Function GetXMLNameFromFileName(ByVal FileName As String) As String
        ' An empty name yields an empty string rather than ".xml".
        If FileName = "" Then Return String.Empty

        Dim xml As XmlDocument = New XmlDocument()

        Dim fi As New FileInfo(FileName)

        Dim FileNamePart As String = ""

        ' The extension is cut from the full path: "C:\r\a.repx" has Extension ".repx", so Mid
        ' keeps "C:\r\a" and the result is "C:\r\a.xml". A relative name is first resolved by
        ' FileInfo against the current directory.
        If Not fi.Extension = "" Then
            FileNamePart = Mid(fi.FullName, 1, Len(fi.FullName) - Len(fi.Extension))
        Else
            FileNamePart = fi.FullName
        End If

        Return FileNamePart & ".xml"
    End Function

    ''' <summary>
    ''' Reads a report file as the designer's SaveCommandHandler writes it: the XML record Report
    ''' with the layout (Base64) and the data definitions (Base64 of the binary-serialized
    ''' collection). A record without layout gives an empty report; one without definitions leaves
    ''' DataDefinitions Nothing.
    ''' </summary>
    Friend Function ReadReportFile(ByVal FileName As String, ByRef DataDefinitions As ReportDataDefinitionCollection) As XtraReport
        Dim record As Report
        Using fs As FileStream = File.OpenRead(FileName)
            record = CType(New Serialization.XmlSerializer(GetType(Report)).Deserialize(fs), Report)
        End Using

        Dim rep As New XtraReport
        If record.Report_layout IsNot Nothing Then
            Using layout As New MemoryStream(Convert.FromBase64String(record.Report_layout))
                rep.LoadLayout(layout)
            End Using
        End If

        DataDefinitions = Nothing
        If record.Report_data_definition IsNot Nothing Then
            Using definition As New MemoryStream(Convert.FromBase64String(record.Report_data_definition))
                ' The binder is handed to the formatter to resolve the serialized type names into
                ' types.
                DataDefinitions = CType(New Runtime.Serialization.Formatters.Binary.BinaryFormatter() With {.Binder = New ReportDataDefinitionBinder()}.Deserialize(definition), ReportDataDefinitionCollection)
            End Using
        End If
        Return rep
    End Function

    Friend Function GetDataSetFromDataDefiniton(db As Database.DatabaseLayer, col As ReportDataDefinitionCollection, Optional ByVal WherePart As String = "", Optional ByVal Parameters As Database.DatabaseLayerParameter() = Nothing) As DataSet
        ' A missing collection gives Nothing, not an empty DataSet.
        If col Is Nothing Then Return Nothing

        Const dataSetName As String = "dataset"

        Dim ds As New DataSet(dataSetName)

        Dim dt As DataTable = Nothing
        Dim s As String = ""

        Dim WherePartToAdd As String = ""

        ' A blank or whitespace-only WherePart adds no clause. Otherwise "Id = 5" on "SELECT *
        ' FROM T" gives "SELECT * FROM T WHERE Id = 5".
        If Not WherePart.Trim = "" Then
            WherePartToAdd = WherePartToAdd & " WHERE " & WherePart
        End If


        For Each item As ReportDataDefinitionItem In col
            s = Trim(item.SQLQuery)

            ' Items with a blank query produce no table.
            If s = "" Then Continue For

            ' Only the main query, or the sole query of a one-item collection, gets the filter and
            ' Parameters; all others run unfiltered.
            If item.MainQuery OrElse col.Count = 1 Then
                dt = db.GetDataTable(s & WherePartToAdd, Parameters)
            Else
                dt = db.GetDataTable(s)
            End If


            ' Tables are named after the item, so two items sharing a Name make Tables.Add throw.
            dt.TableName = item.Name
            ds.Tables.Add(dt)
        Next

        Return ds
    End Function

    Friend Function GetCurrentReportDataDefinitionCollection(ByVal Col As Collection, ByVal report As XtraReport, Optional ByVal ReturnNullIfNotFound As Boolean = False) As ReportDataDefinitionCollection
        ' The first entry whose Report equals the given report wins; every entry in Col must be a
        ' ReportDataClass or the loop's cast fails.
        For Each reportData As ReportDataClass In Col
            If reportData.Report.Equals(report) Then
                Return reportData.DataDefinitionCollection
            End If
        Next

        If ReturnNullIfNotFound Then
            Return Nothing
        Else
            Return (New ReportDataDefinitionCollection)
        End If
    End Function
End Class
