' Calls a SOAP web service over HTTP to list countries and interests, check for, size and download
' updates, ping, and query subscription state, returning DataTables, Booleans, a Long or XML
' nodes. DataService has one synchronous method per operation; each passes its arguments in order
' to Invoke and casts element 0 of the reply. Each operation also has a pair of Async methods that
' start the same call in the background and later raise a matching Completed event, which carries
' a typed event-args object. Eight of the eleven operations send the HeaderSettings object held in
' HeaderSettingsValue as a SOAP header. The endpoint comes from application settings, and the Url
' and UseDefaultCredentials properties share a flag that decides whether default credentials
' granted for a local URL are withdrawn when the URL changes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DataService
    
    ''' <summary>
    ''' The binding name and namespace in these attributes tie the class to one SOAP binding of the
    ''' service; DebuggerStepThrough makes a debugger step over its members rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DataServiceSoap", [Namespace]:="http://www.jalnoro.hr/")>  _
    Public Class DataService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callbacks, one per operation, are Nothing until the first Async call of that
        ''' operation creates one; every later call reuses it.
        ''' </summary>
        Private Interest_GetCountryListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Interest_GetCountryInterestListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backing store of HeaderSettingsValue; Nothing until a caller assigns an object.
        ''' </summary>
        Private headerSettingsValueField As HeaderSettings
        
        Private Interest_GetInterestListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Interest_GetUpdateListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HasUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUpdateSizeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUpdateContentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUpdateVersionInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsSubscriptedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSubscriptionInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor itself turned default credentials on for a local URL and
        ''' no caller has set UseDefaultCredentials since; the Url setter withdraws those
        ''' credentials only while this is False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below, not the base setter
            ' directly; a malformed URL in the setting makes the constructor throw.
            Me.Url = My.MySettings.Default.ObdaBexUpdate_DataService_DataService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The setter call sets the flag to True, so the flag must be reset to False
                ' afterwards; this marks the credentials as an implicit default that a later move
                ' to a non-local URL removes.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local URL the flag is True from the start, so later Url changes never
                ' touch UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Every call marked SoapHeader("HeaderSettingsValue") reads this member by name, so
        ''' renaming it breaks those calls; the object it holds when a call starts is what that call
        ''' sends.
        ''' </summary>
        Public Property HeaderSettingsValue() As HeaderSettings
            Get
                Return Me.headerSettingsValueField
            End Get
            Set
                Me.headerSettingsValueField = value
            End Set
        End Property
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored after the credentials check, because the check reads the
                ' previous URL from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment, even one that repeats the current value, marks the choice as
                ' explicit, so the Url setter no longer changes it.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event is raised by its On...OperationCompleted callback once an Async
        ''' call ends, whether it succeeded, failed or was cancelled; with no handler attached, the
        ''' outcome is dropped.
        ''' </summary>
        Public Event Interest_GetCountryListCompleted As Interest_GetCountryListCompletedEventHandler
        
        Public Event Interest_GetCountryInterestListCompleted As Interest_GetCountryInterestListCompletedEventHandler
        
        Public Event Interest_GetInterestListCompleted As Interest_GetInterestListCompletedEventHandler
        
        Public Event Interest_GetUpdateListCompleted As Interest_GetUpdateListCompletedEventHandler
        
        Public Event HasUpdateCompleted As HasUpdateCompletedEventHandler
        
        Public Event GetUpdateSizeCompleted As GetUpdateSizeCompletedEventHandler
        
        Public Event GetUpdateContentCompleted As GetUpdateContentCompletedEventHandler
        
        Public Event GetUpdateVersionInfoCompleted As GetUpdateVersionInfoCompletedEventHandler
        
        Public Event PingCompleted As PingCompletedEventHandler
        
        Public Event IsSubscriptedCompleted As IsSubscriptedCompletedEventHandler
        
        Public Event GetSubscriptionInfoCompleted As GetSubscriptionInfoCompletedEventHandler
        
        ''' <summary>
        ''' Literal and Wrapped mean the parameters go as child elements of an element named after
        ''' the operation; Invoke finds this method's attributes through the name string, so that
        ''' string and the method name must stay equal.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnoro.hr/Interest_GetCountryList", RequestNamespace:="http://www.jalnoro.hr/", ResponseNamespace:="http://www.jalnoro.hr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Interest_GetCountryList() As DataTable
            ' The empty array sends no parameters; a SOAP fault or transport error surfaces as an
            ' exception thrown from Invoke, and element 0 of the reply holds the return value.
            Dim results() As Object = Me.Invoke("Interest_GetCountryList", New Object(-1) {})
            ' A missing table in the reply comes back as Nothing, not as an empty table.
            Return CType(results(0),DataTable)
        End Function
        
        Public Overloads Sub Interest_GetCountryListAsync()
            ' With a Nothing userState, handlers can't tell this call from others started the same
            ' way.
            Me.Interest_GetCountryListAsync(Nothing)
        End Sub
        
        Public Overloads Sub Interest_GetCountryListAsync(ByVal userState As Object)
            ' The callback is built once and kept, so repeated Async calls don't allocate a new
            ' delegate each time.
            If (Me.Interest_GetCountryListOperationCompleted Is Nothing) Then
                Me.Interest_GetCountryListOperationCompleted = AddressOf Me.OnInterest_GetCountryListOperationCompleted
            End If
            ' InvokeAsync returns at once; when the reply arrives, the callback runs through the
            ' synchronization context captured at the start, so in a UI application handlers run
            ' on the thread that started the call.
            Me.InvokeAsync("Interest_GetCountryList", New Object(-1) {}, Me.Interest_GetCountryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnInterest_GetCountryListOperationCompleted(ByVal arg As Object)
            ' Interest_GetCountryListCompletedEvent is the hidden backing field VB creates for the
            ' event; testing it skips building event args when nobody listens.
            If (Not (Me.Interest_GetCountryListCompletedEvent) Is Nothing) Then
                ' The base hands over its InvokeCompletedEventArgs typed as Object, so it is cast
                ' before Results, Error, Cancelled and UserState are copied into the typed args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Interest_GetCountryListCompleted(Me, New Interest_GetCountryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as Interest_GetCountryList, and likewise sent without the HeaderSettings
        ''' header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnoro.hr/Interest_GetCountryInterestList", RequestNamespace:="http://www.jalnoro.hr/", ResponseNamespace:="http://www.jalnoro.hr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Interest_GetCountryInterestList() As DataTable
            ' No parameters; the table is element 0 of the reply.
            Dim results() As Object = Me.Invoke("Interest_GetCountryInterestList", New Object(-1) {})
            Return CType(results(0),DataTable)
        End Function
        
        Public Overloads Sub Interest_GetCountryInterestListAsync()
            Me.Interest_GetCountryInterestListAsync(Nothing)
        End Sub
        
        Public Overloads Sub Interest_GetCountryInterestListAsync(ByVal userState As Object)
            ' Lazily created like the other callbacks; Nothing before the first Async call.
            If (Me.Interest_GetCountryInterestListOperationCompleted Is Nothing) Then
                Me.Interest_GetCountryInterestListOperationCompleted = AddressOf Me.OnInterest_GetCountryInterestListOperationCompleted
            End If
            ' Uses the same operation name as the synchronous method, so both share its SOAP
            ' attributes.
            Me.InvokeAsync("Interest_GetCountryInterestList", New Object(-1) {}, Me.Interest_GetCountryInterestListOperationCompleted, userState)
        End Sub
        
        Private Sub OnInterest_GetCountryInterestListOperationCompleted(ByVal arg As Object)
            ' Returns without doing anything if no handler is attached to
            ' Interest_GetCountryInterestListCompleted.
            If (Not (Me.Interest_GetCountryInterestListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Interest_GetCountryInterestListCompleted(Me, New Interest_GetCountryInterestListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Besides the HeaderSettings header, this call sends HeadGuid in the body as its only
        ''' parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("HeaderSettingsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnoro.hr/Interest_GetInterestList", RequestNamespace:="http://www.jalnoro.hr/", ResponseNamespace:="http://www.jalnoro.hr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Interest_GetInterestList(ByVal HeadGuid As String) As DataTable
            ' Arguments are matched to parameters by position, so the array order must follow the
            ' parameter list.
            Dim results() As Object = Me.Invoke("Interest_GetInterestList", New Object() {HeadGuid})
            Return CType(results(0),DataTable)
        End Function
        
        Public Overloads Sub Interest_GetInterestListAsync(ByVal HeadGuid As String)
            ' Forwards HeadGuid unchanged, with Nothing as the user state.
            Me.Interest_GetInterestListAsync(HeadGuid, Nothing)
        End Sub
        
        Public Overloads Sub Interest_GetInterestListAsync(ByVal HeadGuid As String, ByVal userState As Object)
            If (Me.Interest_GetInterestListOperationCompleted Is Nothing) Then
                Me.Interest_GetInterestListOperationCompleted = AddressOf Me.OnInterest_GetInterestListOperationCompleted
            End If
            ' HeadGuid is captured in the array now; changing the caller's variable later doesn't
            ' affect the request.
            Me.InvokeAsync("Interest_GetInterestList", New Object() {HeadGuid}, Me.Interest_GetInterestListOperationCompleted, userState)
        End Sub
        
        Private Sub OnInterest_GetInterestListOperationCompleted(ByVal arg As Object)
            ' The completion event is raised only when a handler is attached; otherwise the table
            ' is discarded.
            If (Not (Me.Interest_GetInterestListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Interest_GetInterestListCompleted(Me, New Interest_GetInterestListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Carries the HeaderSettings header but no body parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("HeaderSettingsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnoro.hr/Interest_GetUpdateList", RequestNamespace:="http://www.jalnoro.hr/", ResponseNamespace:="http://www.jalnoro.hr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Interest_GetUpdateList() As DataTable
            ' The table arrives as element 0 of the reply array.
            Dim results() As Object = Me.Invoke("Interest_GetUpdateList", New Object(-1) {})
            Return CType(results(0),DataTable)
        End Function
        
        Public Overloads Sub Interest_GetUpdateListAsync()
            Me.Interest_GetUpdateListAsync(Nothing)
        End Sub
        
        Public Overloads Sub Interest_GetUpdateListAsync(ByVal userState As Object)
            ' Created on first use and reused by every later GetUpdateList Async call.
            If (Me.Interest_GetUpdateListOperationCompleted Is Nothing) Then
                Me.Interest_GetUpdateListOperationCompleted = AddressOf Me.OnInterest_GetUpdateListOperationCompleted
            End If
            Me.InvokeAsync("Interest_GetUpdateList", New Object(-1) {}, Me.Interest_GetUpdateListOperationCompleted, userState)
        End Sub
        
        Private Sub OnInterest_GetUpdateListOperationCompleted(ByVal arg As Object)
            ' Without a handler on Interest_GetUpdateListCompleted, the result of the background
            ' call is dropped.
            If (Not (Me.Interest_GetUpdateListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Interest_GetUpdateListCompleted(Me, New Interest_GetUpdateListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the HeaderSettings header and returns the service's yes-or-no answer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("HeaderSettingsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnoro.hr/HasUpdate", RequestNamespace:="http://www.jalnoro.hr/", ResponseNamespace:="http://www.jalnoro.hr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HasUpdate() As Boolean
            Dim results() As Object = Me.Invoke("HasUpdate", New Object(-1) {})
            ' Under VB conversion rules a missing value converts to False, not to an error.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub HasUpdateAsync()
            Me.HasUpdateAsync(Nothing)
        End Sub
        
        Public Overloads Sub HasUpdateAsync(ByVal userState As Object)
            ' Built once; later HasUpdate Async calls share the same delegate.
            If (Me.HasUpdateOperationCompleted Is Nothing) Then
                Me.HasUpdateOperationCompleted = AddressOf Me.OnHasUpdateOperationCompleted
            End If
            Me.InvokeAsync("HasUpdate", New Object(-1) {}, Me.HasUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnHasUpdateOperationCompleted(ByVal arg As Object)
            ' Checked first, so a call with no listener costs no event-args allocation.
            If (Not (Me.HasUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HasUpdateCompleted(Me, New HasUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the header plus the Compressed flag as the only body parameter and returns a
        ''' 64-bit size.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("HeaderSettingsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnoro.hr/GetUpdateSize", RequestNamespace:="http://www.jalnoro.hr/", ResponseNamespace:="http://www.jalnoro.hr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpdateSize(ByVal Compressed As Boolean) As Long
            ' The Boolean is boxed into the argument array in parameter order.
            Dim results() As Object = Me.Invoke("GetUpdateSize", New Object() {Compressed})
            ' A missing value converts to 0 under VB conversion rules.
            Return CType(results(0),Long)
        End Function
        
        Public Overloads Sub GetUpdateSizeAsync(ByVal Compressed As Boolean)
            Me.GetUpdateSizeAsync(Compressed, Nothing)
        End Sub
        
        Public Overloads Sub GetUpdateSizeAsync(ByVal Compressed As Boolean, ByVal userState As Object)
            If (Me.GetUpdateSizeOperationCompleted Is Nothing) Then
                Me.GetUpdateSizeOperationCompleted = AddressOf Me.OnGetUpdateSizeOperationCompleted
            End If
            ' Compressed is boxed now, so the request carries the value given at the start of the
            ' call.
            Me.InvokeAsync("GetUpdateSize", New Object() {Compressed}, Me.GetUpdateSizeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUpdateSizeOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler listens on GetUpdateSizeCompleted.
            If (Not (Me.GetUpdateSizeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUpdateSizeCompleted(Me, New GetUpdateSizeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the header and the Compressed flag; the reply element comes back as an XmlNode
        ''' that the caller must interpret.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("HeaderSettingsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnoro.hr/GetUpdateContent", RequestNamespace:="http://www.jalnoro.hr/", ResponseNamespace:="http://www.jalnoro.hr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpdateContent(ByVal Compressed As Boolean) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("GetUpdateContent", New Object() {Compressed})
            ' The node is returned as received, with no checks on its content.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub GetUpdateContentAsync(ByVal Compressed As Boolean)
            Me.GetUpdateContentAsync(Compressed, Nothing)
        End Sub
        
        Public Overloads Sub GetUpdateContentAsync(ByVal Compressed As Boolean, ByVal userState As Object)
            ' Same lazy callback creation as the other operations.
            If (Me.GetUpdateContentOperationCompleted Is Nothing) Then
                Me.GetUpdateContentOperationCompleted = AddressOf Me.OnGetUpdateContentOperationCompleted
            End If
            Me.InvokeAsync("GetUpdateContent", New Object() {Compressed}, Me.GetUpdateContentOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUpdateContentOperationCompleted(ByVal arg As Object)
            ' The XmlNode reaches handlers only through GetUpdateContentCompletedEventArgs.Result.
            If (Not (Me.GetUpdateContentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUpdateContentCompleted(Me, New GetUpdateContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Header-bearing call with no body parameters that returns an XmlNode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("HeaderSettingsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnoro.hr/GetUpdateVersionInfo", RequestNamespace:="http://www.jalnoro.hr/", ResponseNamespace:="http://www.jalnoro.hr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpdateVersionInfo() As System.Xml.XmlNode
            ' Element 0 of the reply holds the node; Nothing if the reply carried none.
            Dim results() As Object = Me.Invoke("GetUpdateVersionInfo", New Object(-1) {})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub GetUpdateVersionInfoAsync()
            Me.GetUpdateVersionInfoAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetUpdateVersionInfoAsync(ByVal userState As Object)
            ' Created on the first GetUpdateVersionInfo Async call and kept afterwards.
            If (Me.GetUpdateVersionInfoOperationCompleted Is Nothing) Then
                Me.GetUpdateVersionInfoOperationCompleted = AddressOf Me.OnGetUpdateVersionInfoOperationCompleted
            End If
            Me.InvokeAsync("GetUpdateVersionInfo", New Object(-1) {}, Me.GetUpdateVersionInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUpdateVersionInfoOperationCompleted(ByVal arg As Object)
            ' Skips the event entirely when no handler is attached.
            If (Not (Me.GetUpdateVersionInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUpdateVersionInfoCompleted(Me, New GetUpdateVersionInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Carries no header, so it runs the same whether or not HeaderSettingsValue has been set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnoro.hr/Ping", RequestNamespace:="http://www.jalnoro.hr/", ResponseNamespace:="http://www.jalnoro.hr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Ping() As Boolean
            Dim results() As Object = Me.Invoke("Ping", New Object(-1) {})
            ' Converts to False if the reply lacks a value.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub PingAsync()
            Me.PingAsync(Nothing)
        End Sub
        
        Public Overloads Sub PingAsync(ByVal userState As Object)
            If (Me.PingOperationCompleted Is Nothing) Then
                Me.PingOperationCompleted = AddressOf Me.OnPingOperationCompleted
            End If
            ' No arguments and no header; the result reaches PingCompleted handlers only.
            Me.InvokeAsync("Ping", New Object(-1) {}, Me.PingOperationCompleted, userState)
        End Sub
        
        Private Sub OnPingOperationCompleted(ByVal arg As Object)
            If (Not (Me.PingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PingCompleted(Me, New PingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the HeaderSettings header and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("HeaderSettingsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnoro.hr/IsSubscripted", RequestNamespace:="http://www.jalnoro.hr/", ResponseNamespace:="http://www.jalnoro.hr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsSubscripted() As Boolean
            Dim results() As Object = Me.Invoke("IsSubscripted", New Object(-1) {})
            ' A missing value becomes False rather than an exception.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsSubscriptedAsync()
            Me.IsSubscriptedAsync(Nothing)
        End Sub
        
        Public Overloads Sub IsSubscriptedAsync(ByVal userState As Object)
            ' Built once per client instance, like the other callbacks.
            If (Me.IsSubscriptedOperationCompleted Is Nothing) Then
                Me.IsSubscriptedOperationCompleted = AddressOf Me.OnIsSubscriptedOperationCompleted
            End If
            Me.InvokeAsync("IsSubscripted", New Object(-1) {}, Me.IsSubscriptedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsSubscriptedOperationCompleted(ByVal arg As Object)
            ' IsSubscriptedCompletedEvent is the hidden event field, checked so that nothing is
            ' raised without a listener.
            If (Not (Me.IsSubscriptedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsSubscriptedCompleted(Me, New IsSubscriptedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Header-bearing call that returns the reply as an XmlNode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("HeaderSettingsValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnoro.hr/GetSubscriptionInfo", RequestNamespace:="http://www.jalnoro.hr/", ResponseNamespace:="http://www.jalnoro.hr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSubscriptionInfo() As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("GetSubscriptionInfo", New Object(-1) {})
            ' The node is handed back as received.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub GetSubscriptionInfoAsync()
            Me.GetSubscriptionInfoAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetSubscriptionInfoAsync(ByVal userState As Object)
            ' Created lazily and reused for later GetSubscriptionInfo Async calls.
            If (Me.GetSubscriptionInfoOperationCompleted Is Nothing) Then
                Me.GetSubscriptionInfoOperationCompleted = AddressOf Me.OnGetSubscriptionInfoOperationCompleted
            End If
            Me.InvokeAsync("GetSubscriptionInfo", New Object(-1) {}, Me.GetSubscriptionInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSubscriptionInfoOperationCompleted(ByVal arg As Object)
            ' The result is only delivered if a GetSubscriptionInfoCompleted handler is attached.
            If (Not (Me.GetSubscriptionInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSubscriptionInfoCompleted(Me, New GetSubscriptionInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending Async call started with this userState object; its Completed
            ' event then reports Cancelled, and reading Result throws.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the empty string by reference, counts as not local and returns before
            ' the URL is parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws for relative or malformed text, so such a URL fails here rather than
            ' returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold: a port of 1024 or above, and the host equal to localhost
            ' ignoring case.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    
    ''' <summary>
    ''' The SOAP header the calls marked with SoapHeader("HeaderSettingsValue") carry: the licence, the
    ''' application and its running version. ApplicatonVersion keeps the service's spelling.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnoro.hr/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.jalnoro.hr/", IsNullable:=false)>  _
    Partial Public Class HeaderSettings
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' XmlSerializer writes each property as a child element named after it in the header's
        ''' namespace, so renaming one changes what the service receives.
        ''' </summary>
        Public Property LicenceID() As String
        
        ''' <summary>
        ''' Serialized next to LicenceID in the same header element.
        ''' </summary>
        Public Property ApplicationID() As String
        
        ''' <summary>
        ''' The misspelt name is the element name on the wire; correcting it would send an element
        ''' the service does not expect.
        ''' </summary>
        Public Property ApplicatonVersion() As String
    End Class
    
    ''' <summary>
    ''' Handlers receive the DataService that made the call as sender.
    ''' </summary>
    Public Delegate Sub Interest_GetCountryListCompletedEventHandler(ByVal sender As Object, ByVal e As Interest_GetCountryListCompletedEventArgs)
    
    Partial Public Class Interest_GetCountryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply's values as received; only element 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only this assembly builds these args; exception and cancelled go to the base,
        ''' whose Error and Cancelled report them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a failed or cancelled call throws the call's error.
        ''' </summary>
        Public ReadOnly Property Result() As DataTable
            Get
                ' This check must stay before the index below: after a failure, results may be
                ' Nothing, and indexing it would hide the real error behind a different exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature for Interest_GetCountryInterestListCompleted handlers.
    ''' </summary>
    Public Delegate Sub Interest_GetCountryInterestListCompletedEventHandler(ByVal sender As Object, ByVal e As Interest_GetCountryInterestListCompletedEventArgs)
    
    Partial Public Class Interest_GetCountryInterestListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply array passed in by the completion callback.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base stores the error, cancel state and user state; only the results are kept here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a failed or cancelled call throws the call's error.
        ''' </summary>
        Public ReadOnly Property Result() As DataTable
            Get
                ' Handlers can read Error or Cancelled first to avoid this throw.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature for Interest_GetInterestListCompleted handlers.
    ''' </summary>
    Public Delegate Sub Interest_GetInterestListCompletedEventHandler(ByVal sender As Object, ByVal e As Interest_GetInterestListCompletedEventArgs)
    
    Partial Public Class Interest_GetInterestListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array from the background call; element 0 is the table.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only by the completion callback in DataService.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a failed or cancelled call throws the call's error.
        ''' </summary>
        Public ReadOnly Property Result() As DataTable
            Get
                ' Throws before the reply is touched whenever the call did not complete normally.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature for Interest_GetUpdateListCompleted handlers.
    ''' </summary>
    Public Delegate Sub Interest_GetUpdateListCompletedEventHandler(ByVal sender As Object, ByVal e As Interest_GetUpdateListCompletedEventArgs)
    
    Partial Public Class Interest_GetUpdateListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the reply array unchanged.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Error, Cancelled and UserState come from the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a failed or cancelled call throws the call's error.
        ''' </summary>
        Public ReadOnly Property Result() As DataTable
            Get
                ' Reading Error or Cancelled first lets a handler avoid this throw.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature for HasUpdateCompleted handlers.
    ''' </summary>
    Public Delegate Sub HasUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As HasUpdateCompletedEventArgs)
    
    Partial Public Class HasUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the boxed Boolean reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Copies the reply array; the base keeps the rest of the outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a failed or cancelled call throws the call's error.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Must come first, or a failed call could surface as a wrong False instead of its
                ' error.
                Me.RaiseExceptionIfNecessary
                ' A missing value converts to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature for GetUpdateSizeCompleted handlers.
    ''' </summary>
    Public Delegate Sub GetUpdateSizeCompletedEventHandler(ByVal sender As Object, ByVal e As GetUpdateSizeCompletedEventArgs)
    
    Partial Public Class GetUpdateSizeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the boxed Long reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created only inside this assembly by the completion callback.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a failed or cancelled call throws the call's error.
        ''' </summary>
        Public ReadOnly Property Result() As Long
            Get
                ' Keeps a failed call from reading as a size of 0.
                Me.RaiseExceptionIfNecessary
                ' A missing value converts to 0.
                Return CType(Me.results(0),Long)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature for GetUpdateContentCompleted handlers.
    ''' </summary>
    Public Delegate Sub GetUpdateContentCompletedEventHandler(ByVal sender As Object, ByVal e As GetUpdateContentCompletedEventArgs)
    
    Partial Public Class GetUpdateContentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the XmlNode reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base records the error, the cancel flag and the caller's user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a failed or cancelled call throws the call's error.
        ''' </summary>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Error and Cancelled can be checked beforehand to avoid this exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature for GetUpdateVersionInfoCompleted handlers.
    ''' </summary>
    Public Delegate Sub GetUpdateVersionInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetUpdateVersionInfoCompletedEventArgs)
    
    Partial Public Class GetUpdateVersionInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array; only element 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Filled from the InvokeCompletedEventArgs fields in DataService's callback.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a failed or cancelled call throws the call's error.
        ''' </summary>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws on failure or cancellation before the node is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature for PingCompleted handlers.
    ''' </summary>
    Public Delegate Sub PingCompletedEventHandler(ByVal sender As Object, ByVal e As PingCompletedEventArgs)
    
    Partial Public Class PingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the boxed Boolean reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only this assembly can construct these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a failed or cancelled call throws the call's error.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Without this check first, a failed ping could read as False instead of throwing
                ' its error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature for IsSubscriptedCompleted handlers.
    ''' </summary>
    Public Delegate Sub IsSubscriptedCompletedEventHandler(ByVal sender As Object, ByVal e As IsSubscriptedCompletedEventArgs)
    
    Partial Public Class IsSubscriptedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the boxed Boolean reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base keeps the error, the cancel state and the user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a failed or cancelled call throws the call's error.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Ensures a failed call throws rather than reading as not subscribed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature for GetSubscriptionInfoCompleted handlers.
    ''' </summary>
    Public Delegate Sub GetSubscriptionInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetSubscriptionInfoCompletedEventArgs)
    
    Partial Public Class GetSubscriptionInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the XmlNode reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built by the completion callback from the base's completion data.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a failed or cancelled call throws the call's error.
        ''' </summary>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws before the node is read when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
End Namespace
