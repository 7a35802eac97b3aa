Option Strict On
Option Explicit On

' The request and response message contracts of the header-bearing DataService calls that
' DataServiceSoap and DataServiceSoapClient name: HeaderSettings goes in the SOAP header, the
' other arguments and the result in the wrapped body.

Namespace WebDataService

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Interest_GetInterestList", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class Interest_GetInterestListRequest
        
        ''' <summary>
        ''' No Name is given, so the header element takes the field name HeaderSettings; renaming
        ''' the field or changing the namespace changes what goes on the wire, and the service would
        ''' no longer match it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")>  _
        Public HeaderSettings As Centry.WebDataService.HeaderSettings
        
        ''' <summary>
        ''' IsWrapped puts body members inside one element named by WrapperName, here
        ''' Interest_GetInterestList. HeadGuid is the only body member, so Order 0 places it first
        ''' in that wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public HeadGuid As String
        
        ''' <summary>
        ''' A public parameterless constructor lets callers create the contract and then fill its
        ''' public fields before the call is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Interest_GetInterestListResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class Interest_GetInterestListResponse
        
        ''' <summary>
        ''' The whole DataTable goes in the response body under an element named after this field.
        ''' Renaming the field changes the element name expected in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public Interest_GetInterestListResult As System.Data.DataTable
        
        ''' <summary>
        ''' The same parameterless constructor as the request lets a response instance be created
        ''' before its result field is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Interest_GetUpdateList", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class Interest_GetUpdateListRequest
        
        ''' <summary>
        ''' This request has no body member, so the Interest_GetUpdateList wrapper is sent empty and
        ''' the header is its only data.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")>  _
        Public HeaderSettings As Centry.WebDataService.HeaderSettings
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Interest_GetUpdateListResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class Interest_GetUpdateListResponse
        
        ''' <summary>
        ''' Takes the same form as the Interest_GetInterestList result: a DataTable in the wrapped
        ''' body, named after the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public Interest_GetUpdateListResult As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HasUpdate", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class HasUpdateRequest
        
        ''' <summary>
        ''' Header-only request: the HasUpdate wrapper element carries no arguments.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")>  _
        Public HeaderSettings As Centry.WebDataService.HeaderSettings
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HasUpdateResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class HasUpdateResponse
        
        ''' <summary>
        ''' Because the field is a Boolean, the reply carries a single true or false value inside
        ''' the HasUpdateResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public HasUpdateResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpdateSize", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class GetUpdateSizeRequest
        
        ''' <summary>
        ''' Each request here repeats its own HeaderSettings field, so every call must set it
        ''' separately on its request object.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")>  _
        Public HeaderSettings As Centry.WebDataService.HeaderSettings
        
        ''' <summary>
        ''' Compressed is the only argument in the GetUpdateSize body. Order 0 puts it first inside
        ''' the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public Compressed As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpdateSizeResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class GetUpdateSizeResponse
        
        ''' <summary>
        ''' The result is a Long, so sizes beyond the Integer range still fit.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public GetUpdateSizeResult As Long
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpdateContent", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class GetUpdateContentRequest
        
        ''' <summary>
        ''' GetUpdateContent sends the same header as the other requests.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")>  _
        Public HeaderSettings As Centry.WebDataService.HeaderSettings
        
        ''' <summary>
        ''' Compressed has the same name, order and namespace as the GetUpdateSize argument, so both
        ''' calls send the flag the same way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public Compressed As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpdateContentResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class GetUpdateContentResponse
        
        ''' <summary>
        ''' An XmlNode result is handed to the caller as a raw XML fragment, not mapped to a typed
        ''' object, so the caller has to read its elements itself.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public GetUpdateContentResult As System.Xml.XmlNode
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpdateVersionInfo", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class GetUpdateVersionInfoRequest
        
        ''' <summary>
        ''' GetUpdateVersionInfo takes no body arguments, so only the header is sent.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")>  _
        Public HeaderSettings As Centry.WebDataService.HeaderSettings
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpdateVersionInfoResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class GetUpdateVersionInfoResponse
        
        ''' <summary>
        ''' Like GetUpdateContentResult, this result arrives as raw XML in an XmlNode.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public GetUpdateVersionInfoResult As System.Xml.XmlNode
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IsSubscripted", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class IsSubscriptedRequest
        
        ''' <summary>
        ''' IsSubscripted sends only the header; its wrapper element is empty.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")>  _
        Public HeaderSettings As Centry.WebDataService.HeaderSettings
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IsSubscriptedResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class IsSubscriptedResponse
        
        ''' <summary>
        ''' A single Boolean inside the IsSubscriptedResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public IsSubscriptedResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSubscriptionInfo", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class GetSubscriptionInfoRequest
        
        ''' <summary>
        ''' GetSubscriptionInfo sends only the header, with no body arguments.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")>  _
        Public HeaderSettings As Centry.WebDataService.HeaderSettings
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSubscriptionInfoResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class GetSubscriptionInfoResponse
        
        ''' <summary>
        ''' The subscription info comes back as an untyped XmlNode, so its structure is whatever XML
        ''' the service returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public GetSubscriptionInfoResult As System.Xml.XmlNode
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
