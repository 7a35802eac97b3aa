' Maps a report onto an XML element named report that holds two string children, report_layout and
' report_data_definition. XmlSerializer needs the public parameterless constructor and the
' read/write properties. The strings are stored and returned as given, with no parsing or
' checking.
Imports System.Xml.Serialization

<XmlRoot("report")> Public Class Report

    Private m_Report_layout As String
    Private m_report_data_definition As String

#Region "Constructors"
    Public Sub New()
    End Sub
#End Region

#Region "Properties"
    <XmlElement("report_layout")> Public Property Report_layout() As String
        Get
            Return Me.m_Report_layout
        End Get
        Set(ByVal Value As String)
            Me.m_Report_layout = Value
        End Set
    End Property

    <XmlElement("report_data_definition")> Public Property Report_data_definition() As String
        Get
            Return Me.m_report_data_definition
        End Get
        Set(ByVal Value As String)
            Me.m_report_data_definition = Value
        End Set
    End Property
#End Region

End Class
