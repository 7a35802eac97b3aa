' Wraps a SOAP data service in a WCF client. HeaderSettings carries the application ID, version
' and licence values that most operations send with each request. DataServiceSoapClient forwards
' every operation to the channel provided by its ClientBase. Operations that take a HeaderSettings
' come in pairs: a hidden form that takes and returns whole request and response message objects,
' and a public overload that builds the request from plain arguments, sends it through the
' DataServiceSoap interface, and returns the single result field. Report, country and ping calls
' pass their arguments straight to the channel, and every call blocks until the service replies or
' the channel throws.
Option Strict On
Option Explicit On


Namespace WebDataService
    
    ''' <summary>
    ''' Serializable data object whose XmlType attribute places its elements in the service's XML
    ''' namespace; it raises PropertyChanged on each set so it can be bound or observed directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.dataservice.example/")>  _
    Public Class HeaderSettings
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The backing fields store values exactly as assigned with no validation or trimming; when
        ''' serialized, a Nothing string element is omitted rather than written empty.
        ''' </summary>
        Private applicationIDField As String
        
        Private applicatonVersionField As String
        
        Private licenceIDField As String
        
        ''' <summary>
        ''' Holds any XML attributes on the HeaderSettings element that match no declared member, so
        ''' they survive a round trip through deserialization and serialization.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        ''' <summary>
        ''' Order values 0 to 2 fix the element sequence ApplicationID, ApplicatonVersion, LicenceID
        ''' in the XML; once any element member uses Order, XmlSerializer requires it on all of
        ''' them, so a new element property needs Order:=3 or higher.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ApplicationID() As String
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
                ' Fires on every assignment, even when the value is unchanged; the string must
                ' match the property name exactly for bindings to refresh.
                Me.RaisePropertyChanged("ApplicationID")
            End Set
        End Property
        
        ''' <summary>
        ''' The XML element name is taken from the property name as spelled here, so renaming the
        ''' property changes the element the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ApplicatonVersion() As String
            Get
                Return Me.applicatonVersionField
            End Get
            Set
                Me.applicatonVersionField = value
                Me.RaisePropertyChanged("ApplicatonVersion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property LicenceID() As String
            Get
                Return Me.licenceIDField
            End Get
            Set
                Me.licenceIDField = value
                Me.RaisePropertyChanged("LicenceID")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as extra attributes rather than as an element, so it takes no Order; Nothing or
        ''' an empty array adds no attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
                Me.RaisePropertyChanged("AnyAttr")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can notify for their own properties; RaiseEvent with no
        ''' handlers attached does nothing, so setters also work on objects nobody observes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Each instance owns one channel from ClientBase; the constructors only choose where the
    ''' binding and address come from, and the channel opens on first use. A faulted client cannot
    ''' be reused and must be aborted and replaced, and Close or Abort releases the connection.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DataServiceSoapClient
        Inherits System.ServiceModel.ClientBase(Of Centry.WebDataService.DataServiceSoap)
        Implements Centry.WebDataService.DataServiceSoap
        
        ''' <summary>
        ''' Reads the endpoint for the DataServiceSoap contract from application configuration;
        ''' ClientBase throws if none or more than one such endpoint is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element with this name from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration but replaces its address with the given
        ''' URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, because the caller supplies both the binding and the
        ''' address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Forwards the key and the three Reserved arguments unchanged and returns the DataTable as
        ''' deserialized from the reply.
        ''' </summary>
        Public Function Odvjetnik_GetReportList(ByVal PrivateKey As String, ByVal Reserved1 As String, ByVal Reserved2 As String, ByVal Reserved3 As String) As System.Data.DataTable Implements Centry.WebDataService.DataServiceSoap.Odvjetnik_GetReportList
            Return MyBase.Channel.Odvjetnik_GetReportList(PrivateKey, Reserved1, Reserved2, Reserved3)
        End Function
        
        ''' <summary>
        ''' The ReportKeys array is sent as given.
        ''' </summary>
        Public Function Odvjetnik_GetReports(ByVal ReportKeys() As String, ByVal PrivateKey As String, ByVal Reserved1 As String, ByVal Reserved2 As String, ByVal Reserved3 As String) As System.Data.DataTable Implements Centry.WebDataService.DataServiceSoap.Odvjetnik_GetReports
            Return MyBase.Channel.Odvjetnik_GetReports(ReportKeys, PrivateKey, Reserved1, Reserved2, Reserved3)
        End Function
        
        ''' <summary>
        ''' Takes no HeaderSettings, so it can be called before any licence values are set.
        ''' </summary>
        Public Function Interest_GetCountryList() As System.Data.DataTable Implements Centry.WebDataService.DataServiceSoap.Interest_GetCountryList
            Return MyBase.Channel.Interest_GetCountryList
        End Function
        
        Public Function Interest_GetCountryInterestList() As System.Data.DataTable Implements Centry.WebDataService.DataServiceSoap.Interest_GetCountryInterestList
            Return MyBase.Channel.Interest_GetCountryInterestList
        End Function
        
        ''' <summary>
        ''' Hidden from IntelliSense at the Advanced level; this is the interface implementation
        ''' that the overload below reaches through the cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Interest_GetInterestList(ByVal request As Centry.WebDataService.Interest_GetInterestListRequest) As Centry.WebDataService.Interest_GetInterestListResponse Implements Centry.WebDataService.DataServiceSoap.Interest_GetInterestList
            Return MyBase.Channel.Interest_GetInterestList(request)
        End Function
        
        ''' <summary>
        ''' Example: Interest_GetInterestList(settings, guid) fills a request with both values,
        ''' sends it, and returns only response.Interest_GetInterestListResult, discarding the
        ''' wrapper.
        ''' </summary>
        Public Function Interest_GetInterestList(ByVal HeaderSettings As Centry.WebDataService.HeaderSettings, ByVal HeadGuid As String) As System.Data.DataTable
            Dim inValue As Centry.WebDataService.Interest_GetInterestListRequest = New Centry.WebDataService.Interest_GetInterestListRequest()
            inValue.HeaderSettings = HeaderSettings
            inValue.HeadGuid = HeadGuid
            ' Casting Me to DataServiceSoap sends the call through the interface implementation,
            ' so every message-level call goes through a single forwarding method.
            Dim retVal As Centry.WebDataService.Interest_GetInterestListResponse = CType(Me,Centry.WebDataService.DataServiceSoap).Interest_GetInterestList(inValue)
            Return retVal.Interest_GetInterestListResult
        End Function
        
        ''' <summary>
        ''' The interface member Interest_GetUpdateList is implemented under this prefixed name, so
        ''' code holding a DataServiceSoapClient reaches it only through the interface, as the
        ''' overload below does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WebDataService_DataServiceSoap_Interest_GetUpdateList(ByVal request As Centry.WebDataService.Interest_GetUpdateListRequest) As Centry.WebDataService.Interest_GetUpdateListResponse Implements Centry.WebDataService.DataServiceSoap.Interest_GetUpdateList
            Return MyBase.Channel.Interest_GetUpdateList(request)
        End Function
        
        Public Function Interest_GetUpdateList(ByVal HeaderSettings As Centry.WebDataService.HeaderSettings) As System.Data.DataTable
            Dim inValue As Centry.WebDataService.Interest_GetUpdateListRequest = New Centry.WebDataService.Interest_GetUpdateListRequest()
            inValue.HeaderSettings = HeaderSettings
            ' Only the interface exposes an Interest_GetUpdateList that takes a request object, so
            ' this call needs the cast to compile.
            Dim retVal As Centry.WebDataService.Interest_GetUpdateListResponse = CType(Me,Centry.WebDataService.DataServiceSoap).Interest_GetUpdateList(inValue)
            Return retVal.Interest_GetUpdateListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WebDataService_DataServiceSoap_HasUpdate(ByVal request As Centry.WebDataService.HasUpdateRequest) As Centry.WebDataService.HasUpdateResponse Implements Centry.WebDataService.DataServiceSoap.HasUpdate
            Return MyBase.Channel.HasUpdate(request)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from HasUpdateResult as sent by the service; HeaderSettings is the
        ''' only input.
        ''' </summary>
        Public Function HasUpdate(ByVal HeaderSettings As Centry.WebDataService.HeaderSettings) As Boolean
            Dim inValue As Centry.WebDataService.HasUpdateRequest = New Centry.WebDataService.HasUpdateRequest()
            inValue.HeaderSettings = HeaderSettings
            Dim retVal As Centry.WebDataService.HasUpdateResponse = CType(Me,Centry.WebDataService.DataServiceSoap).HasUpdate(inValue)
            Return retVal.HasUpdateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUpdateSize(ByVal request As Centry.WebDataService.GetUpdateSizeRequest) As Centry.WebDataService.GetUpdateSizeResponse Implements Centry.WebDataService.DataServiceSoap.GetUpdateSize
            Return MyBase.Channel.GetUpdateSize(request)
        End Function
        
        ''' <summary>
        ''' Compressed is only forwarded, and the Long result is returned exactly as the service
        ''' reports it.
        ''' </summary>
        Public Function GetUpdateSize(ByVal HeaderSettings As Centry.WebDataService.HeaderSettings, ByVal Compressed As Boolean) As Long
            Dim inValue As Centry.WebDataService.GetUpdateSizeRequest = New Centry.WebDataService.GetUpdateSizeRequest()
            inValue.HeaderSettings = HeaderSettings
            inValue.Compressed = Compressed
            Dim retVal As Centry.WebDataService.GetUpdateSizeResponse = CType(Me,Centry.WebDataService.DataServiceSoap).GetUpdateSize(inValue)
            Return retVal.GetUpdateSizeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUpdateContent(ByVal request As Centry.WebDataService.GetUpdateContentRequest) As Centry.WebDataService.GetUpdateContentResponse Implements Centry.WebDataService.DataServiceSoap.GetUpdateContent
            Return MyBase.Channel.GetUpdateContent(request)
        End Function
        
        ''' <summary>
        ''' Sends the same HeaderSettings and Compressed pair as GetUpdateSize and returns the
        ''' XmlNode from the response unchanged, leaving any decoding to the caller.
        ''' </summary>
        Public Function GetUpdateContent(ByVal HeaderSettings As Centry.WebDataService.HeaderSettings, ByVal Compressed As Boolean) As System.Xml.XmlNode
            Dim inValue As Centry.WebDataService.GetUpdateContentRequest = New Centry.WebDataService.GetUpdateContentRequest()
            inValue.HeaderSettings = HeaderSettings
            inValue.Compressed = Compressed
            Dim retVal As Centry.WebDataService.GetUpdateContentResponse = CType(Me,Centry.WebDataService.DataServiceSoap).GetUpdateContent(inValue)
            Return retVal.GetUpdateContentResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WebDataService_DataServiceSoap_GetUpdateVersionInfo(ByVal request As Centry.WebDataService.GetUpdateVersionInfoRequest) As Centry.WebDataService.GetUpdateVersionInfoResponse Implements Centry.WebDataService.DataServiceSoap.GetUpdateVersionInfo
            Return MyBase.Channel.GetUpdateVersionInfo(request)
        End Function
        
        ''' <summary>
        ''' Returns the version information as an XmlNode without inspecting it.
        ''' </summary>
        Public Function GetUpdateVersionInfo(ByVal HeaderSettings As Centry.WebDataService.HeaderSettings) As System.Xml.XmlNode
            Dim inValue As Centry.WebDataService.GetUpdateVersionInfoRequest = New Centry.WebDataService.GetUpdateVersionInfoRequest()
            inValue.HeaderSettings = HeaderSettings
            Dim retVal As Centry.WebDataService.GetUpdateVersionInfoResponse = CType(Me,Centry.WebDataService.DataServiceSoap).GetUpdateVersionInfo(inValue)
            Return retVal.GetUpdateVersionInfoResult
        End Function
        
        ''' <summary>
        ''' Takes no arguments and no HeaderSettings; a service that cannot be reached surfaces as
        ''' an exception from the channel rather than as a False return.
        ''' </summary>
        Public Function Ping() As Boolean Implements Centry.WebDataService.DataServiceSoap.Ping
            Return MyBase.Channel.Ping
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WebDataService_DataServiceSoap_IsSubscripted(ByVal request As Centry.WebDataService.IsSubscriptedRequest) As Centry.WebDataService.IsSubscriptedResponse Implements Centry.WebDataService.DataServiceSoap.IsSubscripted
            Return MyBase.Channel.IsSubscripted(request)
        End Function
        
        ''' <summary>
        ''' Returns IsSubscriptedResult from the reply; the request carries only HeaderSettings.
        ''' </summary>
        Public Function IsSubscripted(ByVal HeaderSettings As Centry.WebDataService.HeaderSettings) As Boolean
            Dim inValue As Centry.WebDataService.IsSubscriptedRequest = New Centry.WebDataService.IsSubscriptedRequest()
            inValue.HeaderSettings = HeaderSettings
            Dim retVal As Centry.WebDataService.IsSubscriptedResponse = CType(Me,Centry.WebDataService.DataServiceSoap).IsSubscripted(inValue)
            Return retVal.IsSubscriptedResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WebDataService_DataServiceSoap_GetSubscriptionInfo(ByVal request As Centry.WebDataService.GetSubscriptionInfoRequest) As Centry.WebDataService.GetSubscriptionInfoResponse Implements Centry.WebDataService.DataServiceSoap.GetSubscriptionInfo
            Return MyBase.Channel.GetSubscriptionInfo(request)
        End Function
        
        ''' <summary>
        ''' Same request shape as IsSubscripted, but the reply's XmlNode is passed back untouched
        ''' for the caller to read.
        ''' </summary>
        Public Function GetSubscriptionInfo(ByVal HeaderSettings As Centry.WebDataService.HeaderSettings) As System.Xml.XmlNode
            Dim inValue As Centry.WebDataService.GetSubscriptionInfoRequest = New Centry.WebDataService.GetSubscriptionInfoRequest()
            inValue.HeaderSettings = HeaderSettings
            Dim retVal As Centry.WebDataService.GetSubscriptionInfoResponse = CType(Me,Centry.WebDataService.DataServiceSoap).GetSubscriptionInfo(inValue)
            Return retVal.GetSubscriptionInfoResult
        End Function
    End Class
End Namespace
