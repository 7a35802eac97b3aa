''' <summary>
''' Holds one question with its id and group, a chart type string and chart image, and an answer
''' with an integer count and percentage. Every property reads and writes its backing field
''' directly, with no validation or conversion. Keeping Count consistent with Percentage, or
''' ChartType consistent with the Chart image, is therefore up to whoever fills the object.
''' Percentage is an Integer, so a fractional share must be rounded before it is assigned.
''' </summary>
Public Class SurveyItem
    Private m_Id As String
    Private m_group As String
    Private m_question As String
    Private m_ChartType As String
    Private m_chart As System.Drawing.Image
    Private m_Answer As String
    Private m_count As Integer
    Private m_percentage As Integer
    Public Property Id As String
        Get
            Return m_Id
        End Get
        Set
            m_Id = Value
        End Set
    End Property
    Public Property Group As String
        Get
            Return m_group
        End Get
        Set
            m_group = Value
        End Set
    End Property
    Public Property Question As String
        Get
            Return m_question
        End Get
        Set
            m_question = Value
        End Set
    End Property
    Public Property ChartType As String
        Get
            Return m_ChartType
        End Get
        Set
            m_ChartType = Value
        End Set
    End Property

    Public Property Chart As System.Drawing.Image
        Get
            Return m_chart
        End Get
        Set
            m_chart = Value
        End Set
    End Property
    Public Property Answer As String
        Get
            Return m_Answer
        End Get
        Set
            m_Answer = Value
        End Set
    End Property

    Public Property Count As Integer
        Get
            Return m_count
        End Get
        Set
            m_count = Value
        End Set
    End Property
    Public Property Percentage As Integer
        Get
            Return m_percentage
        End Get
        Set
            m_percentage = Value
        End Set
    End Property
End Class
