' The request and response messages of the data service's header-bearing operations, which
' DataServiceSoap.vb and Reference.vb name: HeaderSettings travels as a SOAP header, the
' arguments and the result as the wrapped body of the operation.
Namespace WebDataService

    <System.ServiceModel.MessageContractAttribute(WrapperName:="Interest_GetInterestList", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class Interest_GetInterestListRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")> Public HeaderSettings As Centry.WebDataService.HeaderSettings
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)> Public HeadGuid As String
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="Interest_GetInterestListResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class Interest_GetInterestListResponse
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)> Public Interest_GetInterestListResult As System.Data.DataTable
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="Interest_GetUpdateList", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class Interest_GetUpdateListRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")> Public HeaderSettings As Centry.WebDataService.HeaderSettings
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="Interest_GetUpdateListResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class Interest_GetUpdateListResponse
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)> Public Interest_GetUpdateListResult As System.Data.DataTable
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="HasUpdate", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class HasUpdateRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")> Public HeaderSettings As Centry.WebDataService.HeaderSettings
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="HasUpdateResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class HasUpdateResponse
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)> Public HasUpdateResult As Boolean
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpdateSize", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class GetUpdateSizeRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")> Public HeaderSettings As Centry.WebDataService.HeaderSettings
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)> Public Compressed As Boolean
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpdateSizeResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class GetUpdateSizeResponse
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)> Public GetUpdateSizeResult As Long
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpdateContent", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class GetUpdateContentRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")> Public HeaderSettings As Centry.WebDataService.HeaderSettings
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)> Public Compressed As Boolean
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpdateContentResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class GetUpdateContentResponse
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)> Public GetUpdateContentResult As System.Xml.XmlNode
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpdateVersionInfo", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class GetUpdateVersionInfoRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")> Public HeaderSettings As Centry.WebDataService.HeaderSettings
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpdateVersionInfoResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class GetUpdateVersionInfoResponse
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)> Public GetUpdateVersionInfoResult As System.Xml.XmlNode
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="IsSubscripted", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class IsSubscriptedRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")> Public HeaderSettings As Centry.WebDataService.HeaderSettings
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="IsSubscriptedResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class IsSubscriptedResponse
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)> Public IsSubscriptedResult As Boolean
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetSubscriptionInfo", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class GetSubscriptionInfoRequest
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.vendor.example/")> Public HeaderSettings As Centry.WebDataService.HeaderSettings
    End Class

    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetSubscriptionInfoResponse", WrapperNamespace:="http://www.vendor.example/", IsWrapped:=True)>  _
    Partial Public Class GetSubscriptionInfoResponse
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.vendor.example/", Order:=0)> Public GetSubscriptionInfoResult As System.Xml.XmlNode
    End Class

End Namespace
