Namespace WebDataService
    
    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of the client endpoint in the config
    ''' file. Renaming one without the other leaves the channel factory unable to find an endpoint.
    ''' Namespace sets the XML namespace of every request element, so it must match the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://www.vendor.example/", ConfigurationName:="WebDataService.DataServiceSoap")>  _
    Public Interface DataServiceSoap
        
        ''' <summary>
        ''' Each Action goes out as the SOAP action and must match the server's operation exactly.
        ''' ReplyAction "*" accepts a reply whatever action it carries. SupportFaults makes SOAP
        ''' faults surface as FaultException instead of breaking deserialization.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Odvjetnik_GetReportList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Odvjetnik_GetReportList(ByVal PrivateKey As String, ByVal Reserved1 As String, ByVal Reserved2 As String, ByVal Reserved3 As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Parameter names become the element names in the request body, so renaming ReportKeys or
        ''' PrivateKey changes what the server receives. ReportKeys goes out as a sequence of string
        ''' elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Odvjetnik_GetReports", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Odvjetnik_GetReports(ByVal ReportKeys() As String, ByVal PrivateKey As String, ByVal Reserved1 As String, ByVal Reserved2 As String, ByVal Reserved3 As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes no arguments, so unlike the two calls above no PrivateKey goes with it. The
        ''' returned DataTable carries its own schema, because DataTable serializes itself through
        ''' IXmlSerializable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Interest_GetCountryList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Interest_GetCountryList() As System.Data.DataTable
        
        ''' <summary>
        ''' The method name, not only the Action, names the request wrapper element, so renaming
        ''' this method changes the message even though the Action string stays the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Interest_GetCountryInterestList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Interest_GetCountryInterestList() As System.Data.DataTable
        
        ''' <summary>
        ''' From here on the arguments are wrapped in request and response types. Fields to send or
        ''' read are changed on those types, not in this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Interest_GetInterestList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Interest_GetInterestList(ByVal request As Interest_GetInterestListRequest) As Interest_GetInterestListResponse
        
        ''' <summary>
        ''' As with the call above, this signature stays fixed while its payload is defined by
        ''' Interest_GetUpdateListRequest and Interest_GetUpdateListResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Interest_GetUpdateList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Interest_GetUpdateList(ByVal request As Interest_GetUpdateListRequest) As Interest_GetUpdateListResponse
        
        ''' <summary>
        ''' Every operation here is synchronous, so a call blocks the caller's thread until the
        ''' reply or a timeout arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/HasUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function HasUpdate(ByVal request As HasUpdateRequest) As HasUpdateResponse
        
        ''' <summary>
        ''' Within this interface GetUpdateSizeRequest is used only by this call, as each request
        ''' and response type is paired with a single operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/GetUpdateSize", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUpdateSize(ByVal request As GetUpdateSizeRequest) As GetUpdateSizeResponse
        
        ''' <summary>
        ''' The Action and the request type both identify this operation to the server, so changing
        ''' either one alone breaks the match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/GetUpdateContent", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUpdateContent(ByVal request As GetUpdateContentRequest) As GetUpdateContentResponse
        
        ''' <summary>
        ''' Like every operation here, its Action string ends in the method name, but the two are
        ''' set separately and must be kept in step by hand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/GetUpdateVersionInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUpdateVersionInfo(ByVal request As GetUpdateVersionInfoRequest) As GetUpdateVersionInfoResponse
        
        ''' <summary>
        ''' Returns Boolean directly. A server fault throws FaultException and a failed channel
        ''' throws CommunicationException, so an unreachable service raises an exception instead of
        ''' yielding False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Ping", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Ping() As Boolean
        
        ''' <summary>
        ''' The request and response type names keep the method's spelling, so renaming this method
        ''' means renaming those types and the Action too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/IsSubscripted", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IsSubscripted(ByVal request As IsSubscriptedRequest) As IsSubscriptedResponse
        
        ''' <summary>
        ''' The interface's Namespace applies to this call as well, and its Action shares the same
        ''' namespace prefix as every other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/GetSubscriptionInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSubscriptionInfo(ByVal request As GetSubscriptionInfoRequest) As GetSubscriptionInfoResponse
        
    End Interface
    
End Namespace
