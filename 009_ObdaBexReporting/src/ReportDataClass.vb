' Pairs an XtraReport with the collection of data definitions that feed it, so both travel
' together as one object. The constructor only assigns both references through the properties.
' Neither is copied or checked, so Nothing is accepted and changes made through either reference
' are seen here.
Imports DevExpress.XtraReports.UI

Friend Class ReportDataClass
    Private _Report As XtraReport
    Private _DataDefinitionCollection As ReportDataDefinitionCollection

    Public Sub New(ByVal Report As XtraReport, ByVal DataDefinitionCollection As ReportDataDefinitionCollection)
        Me.Report = Report
        Me.DataDefinitionCollection = DataDefinitionCollection
    End Sub

    Public Property Report() As XtraReport
        Get
            Return _Report
        End Get
        Set(ByVal Value As XtraReport)
            _Report = Value
        End Set
    End Property

    Public Property DataDefinitionCollection() As ReportDataDefinitionCollection
        Get
            Return _DataDefinitionCollection
        End Get
        Set(ByVal Value As ReportDataDefinitionCollection)
            _DataDefinitionCollection = Value
        End Set
    End Property
End Class
