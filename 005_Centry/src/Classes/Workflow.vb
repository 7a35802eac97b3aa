' Plain data holders for document workflows: delay settings for a document, a set of search
' filters, and a named workflow with its items. The only logic is the DocumentDelayClass
' constructor, which starts each instance in the not-delayed state. Nullable members let a caller
' leave a value unset as Nothing, kept apart from a real zero or date.
Namespace Classes
Public Class DocumentDelayClass
    Public Property Delay As DelayType
    Public Property DelayDate As Nullable(Of Date)
    Public Property DelayMinute As Nullable(Of Integer)
    Public Property DelayHour As Nullable(Of Integer)
    Public Property DelayDay As Nullable(Of Integer)
    Public Property IsDelayed As Boolean


    ''' <summary>
    ''' A new instance has Delay set to DelayType.NoDelay and IsDelayed set to False, while the date
    ''' and the minute, hour and day members stay Nothing until a caller fills them.
    ''' </summary>
    Sub New()
        Me.Delay = DelayType.NoDelay
        Me.IsDelayed = False
    End Sub
End Class
''' <summary>
''' Each Nullable or String filter can stay Nothing, so an unset filter is told apart from one set
''' to 0 or to an empty string.
''' </summary>
Public Class DocumentSearchClass
    Public Property ProjectIds As List(Of Long)
    Public Property ProjectWhere As String
    Public Property ProjectParameterName As String
    Public Property ProjectParameterValue As String
    Public Property MidfielderNumber As String
    Public Property WorkflowItem As Nullable(Of Long)
    Public Property CaseNumber As String
    Public Property StatusId As Nullable(Of Long)
    Public Property ResponsibleUserId As Nullable(Of Long)
    Public Property ResponsibleBeforeUserId As Nullable(Of Long)
    Public Property MyCases As Boolean
    Public Property NonResponsible As Boolean
    Public Property MultilineField As String
    Public Property MultilineText As String
    Public Property SurveyFinished As Boolean
    Public Property SurveyCanceled As Boolean
    Public Property SurveyContactResultId As Nullable(Of Long)
    Public Property ActionDateFrom As Nullable(Of Date)
    Public Property ActionDateTo As Nullable(Of Date)
    Public Property PersonResidenceCityId As Nullable(Of Long)
    Public Property PersonCityId As Nullable(Of Long)
    Public Property PersonDebtorStatusId As Nullable(Of Long)
    Public Property PersonBehaviorId As Nullable(Of Long)
    Public Property PersonImportanceStatusId As Nullable(Of Long)
    Public Property PersonName As String
    Public Property PersonMBG As String
    Public Property PersonOIB As String
    Public Property PersonContact As String
End Class
Public Class Workflow
    Public Property Id As Long
    Public Property Name As String
    Public Property Description As String
    ''' <summary>
    ''' The list is created with each Workflow, so Items is an empty list rather than Nothing, and
    ''' callers can add items at once.
    ''' </summary>
    Public Property Items As New List(Of WorkflowItem)

End Class
End Namespace
