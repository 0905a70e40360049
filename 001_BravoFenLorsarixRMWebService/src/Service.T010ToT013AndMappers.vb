' Client-side SOAP proxy operations for the Service class. Each remote operation has a blocking
' function that sends its arguments with Invoke and casts the first returned value, plus a pair of
' event-based asynchronous overloads and a private completion callback. The short async overload
' forwards to the long one with a Nothing userState. The long one lazily stores a callback
' delegate in a per-operation field and starts the request with InvokeAsync. When the response
' arrives, the callback wraps the library's InvokeCompletedEventArgs in a typed event-args object
' and raises the matching Completed event. Every call sends the DataSet dsUser alongside the
' operation's own arguments.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayAsync(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal OF_ITEM As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback delegate is created on the first asynchronous call and kept in this field,
        ' so later calls reuse one delegate instead of allocating a new one each time; it must be
        ' set before InvokeAsync, which takes it as the completion callback.
        If (Me.SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayOperationCompleted Is Nothing) Then
            Me.SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayOperationCompleted = AddressOf Me.OnSelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayOperationCompleted
        End If
        ' The name string must equal the name of a SOAP-attributed method on this class, because
        ' the protocol looks up the action, request element and namespaces by that name; the array
        ' must keep that method's parameter order. userState is returned unchanged in the
        ' completed arguments and can be passed to CancelAsync to stop this pending call.
        Me.InvokeAsync("SelectT010_RT_STATIC_PAGE_FOR_BATCHGateway", New Object() {RT_CD, GOODS_KBN, OF_ITEM, dsUser}, Me.SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called when InvokeAsync finishes, posted through the synchronization context captured when
    ''' the call began, so a handler attached on a UI thread runs on that thread.
    ''' </summary>
    Private Sub OnSelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayOperationCompleted(ByVal arg As Object)
        ' This is the implicit delegate field behind the Completed event; it is Nothing when no
        ' handler is attached, and then the response is dropped without building event arguments.
        If (Not (Me.SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object to fit SendOrPostCallback, but InvokeAsync hands this
            ' callback an InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the deserialized return values, Error the exception from a faulted or
            ' failed call, and Cancelled whether CancelAsync stopped it; all four are carried into
            ' the typed arguments the handler receives.
            RaiseEvent SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayCompleted(Me, New SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/T010_RT_STATIC_PAGEInsertMapper", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function T010_RT_STATIC_PAGEInsertMapper(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Invoke blocks until the response is read and throws on a SOAP fault or transport
        ' failure, so nothing is returned in those cases; the name picks up the attribute above,
        ' which sets the action and the wrapped request element.
        Dim results() As Object = Me.Invoke("T010_RT_STATIC_PAGEInsertMapper", New Object() {dsTransfer, dsUser})
        ' With the wrapped style and no ByRef parameters the return value is the only element of
        ' results; a nil response element gives Nothing here rather than an exception.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub T010_RT_STATIC_PAGEInsertMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        ' With a Nothing userState the completed event carries no caller state, so a handler
        ' cannot tell overlapping calls of this operation apart.
        Me.T010_RT_STATIC_PAGEInsertMapperAsync(dsTransfer, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub T010_RT_STATIC_PAGEInsertMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Same lazy setup as the other operations: one delegate per operation, created once and
        ' reused.
        If (Me.T010_RT_STATIC_PAGEInsertMapperOperationCompleted Is Nothing) Then
            Me.T010_RT_STATIC_PAGEInsertMapperOperationCompleted = AddressOf Me.OnT010_RT_STATIC_PAGEInsertMapperOperationCompleted
        End If
        ' dsTransfer and dsUser are serialized as two child elements of the wrapped request, in
        ' this order.
        Me.InvokeAsync("T010_RT_STATIC_PAGEInsertMapper", New Object() {dsTransfer, dsUser}, Me.T010_RT_STATIC_PAGEInsertMapperOperationCompleted, userState)
    End Sub
    
    Private Sub OnT010_RT_STATIC_PAGEInsertMapperOperationCompleted(ByVal arg As Object)
        ' Skips the work when no handler is attached to the insert completion event.
        If (Not (Me.T010_RT_STATIC_PAGEInsertMapperCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error before reading the result, since a failed insert still
            ' raises this event.
            RaiseEvent T010_RT_STATIC_PAGEInsertMapperCompleted(Me, New T010_RT_STATIC_PAGEInsertMapperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/T010_RT_STATIC_PAGEUpdateMapper", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function T010_RT_STATIC_PAGEUpdateMapper(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Same blocking pattern as the insert mapper; only the operation name and therefore the
        ' action differ, so sending to the wrong name would run the other server operation with
        ' identical arguments.
        Dim results() As Object = Me.Invoke("T010_RT_STATIC_PAGEUpdateMapper", New Object() {dsTransfer, dsUser})
        ' The response is taken as an untyped DataSet; its tables depend on what the server
        ' writes.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub T010_RT_STATIC_PAGEUpdateMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        ' Forwards with no state; use the three-argument overload to match responses to requests.
        Me.T010_RT_STATIC_PAGEUpdateMapperAsync(dsTransfer, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub T010_RT_STATIC_PAGEUpdateMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The delegate field is specific to the update mapper, so its completions never reach the
        ' insert event.
        If (Me.T010_RT_STATIC_PAGEUpdateMapperOperationCompleted Is Nothing) Then
            Me.T010_RT_STATIC_PAGEUpdateMapperOperationCompleted = AddressOf Me.OnT010_RT_STATIC_PAGEUpdateMapperOperationCompleted
        End If
        ' Started without blocking; the outcome arrives only through the completion callback
        ' below.
        Me.InvokeAsync("T010_RT_STATIC_PAGEUpdateMapper", New Object() {dsTransfer, dsUser}, Me.T010_RT_STATIC_PAGEUpdateMapperOperationCompleted, userState)
    End Sub
    
    Private Sub OnT010_RT_STATIC_PAGEUpdateMapperOperationCompleted(ByVal arg As Object)
        ' No handler means the update result is discarded.
        If (Not (Me.T010_RT_STATIC_PAGEUpdateMapperCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments keep the update result separate from other operations' events.
            RaiseEvent T010_RT_STATIC_PAGEUpdateMapperCompleted(Me, New T010_RT_STATIC_PAGEUpdateMapperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT011_RT_SYS_LOGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT011_RT_SYS_LOGGateway(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet) As T011_RT_SYS_LOG_DataSet
        ' RT_CD and SEQ are both sent as string elements; no numeric conversion of SEQ happens
        ' here.
        Dim results() As Object = Me.Invoke("SelectT011_RT_SYS_LOGGateway", New Object() {RT_CD, SEQ, dsUser})
        ' The serializer builds the return type declared by this method's signature, so the cast
        ' to the typed DataSet matches as long as the signature and the name string stay in step.
        Return CType(results(0),T011_RT_SYS_LOG_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectT011_RT_SYS_LOGGatewayAsync(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet)
        ' Delegates to the overload below with no userState.
        Me.SelectT011_RT_SYS_LOGGatewayAsync(RT_CD, SEQ, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectT011_RT_SYS_LOGGatewayAsync(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Created once, on the first asynchronous log select.
        If (Me.SelectT011_RT_SYS_LOGGatewayOperationCompleted Is Nothing) Then
            Me.SelectT011_RT_SYS_LOGGatewayOperationCompleted = AddressOf Me.OnSelectT011_RT_SYS_LOGGatewayOperationCompleted
        End If
        ' Argument order RT_CD, SEQ, dsUser matches the function's parameters; swapping the two
        ' strings would still compile but send each value under the other's element name.
        Me.InvokeAsync("SelectT011_RT_SYS_LOGGateway", New Object() {RT_CD, SEQ, dsUser}, Me.SelectT011_RT_SYS_LOGGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT011_RT_SYS_LOGGatewayOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the log select result is not delivered anywhere.
        If (Not (Me.SelectT011_RT_SYS_LOGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments let handlers read the log result without casting Results
            ' themselves.
            RaiseEvent SelectT011_RT_SYS_LOGGatewayCompleted(Me, New SelectT011_RT_SYS_LOGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT011_RT_SYS_LOG_SUMMARYGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT011_RT_SYS_LOG_SUMMARYGateway(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Only RT_CD and dsUser are sent; the result comes back as a plain DataSet, unlike the
        ' typed log select above.
        Dim results() As Object = Me.Invoke("SelectT011_RT_SYS_LOG_SUMMARYGateway", New Object() {RT_CD, dsUser})
        ' Nothing is returned when the response element is nil.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectT011_RT_SYS_LOG_SUMMARYGatewayAsync(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with a Nothing userState.
        Me.SelectT011_RT_SYS_LOG_SUMMARYGatewayAsync(RT_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectT011_RT_SYS_LOG_SUMMARYGatewayAsync(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The summary operation has its own delegate field, independent of the log select one.
        If (Me.SelectT011_RT_SYS_LOG_SUMMARYGatewayOperationCompleted Is Nothing) Then
            Me.SelectT011_RT_SYS_LOG_SUMMARYGatewayOperationCompleted = AddressOf Me.OnSelectT011_RT_SYS_LOG_SUMMARYGatewayOperationCompleted
        End If
        ' Two-element argument array, in the same order as the blocking function's parameters.
        Me.InvokeAsync("SelectT011_RT_SYS_LOG_SUMMARYGateway", New Object() {RT_CD, dsUser}, Me.SelectT011_RT_SYS_LOG_SUMMARYGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT011_RT_SYS_LOG_SUMMARYGatewayOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers before building arguments.
        If (Not (Me.SelectT011_RT_SYS_LOG_SUMMARYGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised even on error or cancellation; those states are in the arguments.
            RaiseEvent SelectT011_RT_SYS_LOG_SUMMARYGatewayCompleted(Me, New SelectT011_RT_SYS_LOG_SUMMARYGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/InsertT011_RT_SYS_LOGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertT011_RT_SYS_LOGGateway(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Sends dsTransfer and dsUser together as the wrapped request body and waits for the
        ' returned DataSet.
        Dim results() As Object = Me.Invoke("InsertT011_RT_SYS_LOGGateway", New Object() {dsTransfer, dsUser})
        ' The result is whatever DataSet the server returns; a nil element yields Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertT011_RT_SYS_LOGGatewayAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        ' No state object is attached to this insert request.
        Me.InsertT011_RT_SYS_LOGGatewayAsync(dsTransfer, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertT011_RT_SYS_LOGGatewayAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily created, then reused for every later asynchronous log insert.
        If (Me.InsertT011_RT_SYS_LOGGatewayOperationCompleted Is Nothing) Then
            Me.InsertT011_RT_SYS_LOGGatewayOperationCompleted = AddressOf Me.OnInsertT011_RT_SYS_LOGGatewayOperationCompleted
        End If
        ' Returns at once; completion arrives through the callback on the captured context.
        Me.InvokeAsync("InsertT011_RT_SYS_LOGGateway", New Object() {dsTransfer, dsUser}, Me.InsertT011_RT_SYS_LOGGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertT011_RT_SYS_LOGGatewayOperationCompleted(ByVal arg As Object)
        ' Handlers attached after the request started still receive it, because this check runs at
        ' completion time.
        If (Not (Me.InsertT011_RT_SYS_LOGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries a SOAP fault from the insert, so a handler must inspect it before
            ' using the result.
            RaiseEvent InsertT011_RT_SYS_LOGGatewayCompleted(Me, New InsertT011_RT_SYS_LOGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT013_CUSTOMER_ORDER_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT013_CUSTOMER_ORDER_Gateway(ByVal SEQ As String, ByVal dsUser As System.Data.DataSet) As T013_CUSTOMER_ORDER_DataSet
        ' Only SEQ and dsUser are sent, SEQ as a string element.
        Dim results() As Object = Me.Invoke("SelectT013_CUSTOMER_ORDER_Gateway", New Object() {SEQ, dsUser})
        ' The cast target is the typed order DataSet declared as the return type, which the
        ' serializer builds from the method signature.
        Return CType(results(0),T013_CUSTOMER_ORDER_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectT013_CUSTOMER_ORDER_GatewayAsync(ByVal SEQ As String, ByVal dsUser As System.Data.DataSet)
        ' Passes Nothing so the event carries no caller state.
        Me.SelectT013_CUSTOMER_ORDER_GatewayAsync(SEQ, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectT013_CUSTOMER_ORDER_GatewayAsync(ByVal SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Separate delegate field for the order select.
        If (Me.SelectT013_CUSTOMER_ORDER_GatewayOperationCompleted Is Nothing) Then
            Me.SelectT013_CUSTOMER_ORDER_GatewayOperationCompleted = AddressOf Me.OnSelectT013_CUSTOMER_ORDER_GatewayOperationCompleted
        End If
        ' The array order SEQ, dsUser must follow the function's parameters.
        Me.InvokeAsync("SelectT013_CUSTOMER_ORDER_Gateway", New Object() {SEQ, dsUser}, Me.SelectT013_CUSTOMER_ORDER_GatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT013_CUSTOMER_ORDER_GatewayOperationCompleted(ByVal arg As Object)
        ' Completion is dropped when no handler is attached.
        If (Not (Me.SelectT013_CUSTOMER_ORDER_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results in the order-specific event arguments.
            RaiseEvent SelectT013_CUSTOMER_ORDER_GatewayCompleted(Me, New SelectT013_CUSTOMER_ORDER_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT013_CUSTOMER_ORDER_FOR_WEB_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT013_CUSTOMER_ORDER_FOR_WEB_Gateway(ByVal RT_CD As String, ByVal SITE_CD As String, ByVal CITY_CD As String, ByVal CARRIER_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Four string keys plus dsUser; for example swapping SITE_CD and CITY_CD in this array
        ' would send the site value under the CITY_CD element, with no compile error because both
        ' are strings.
        Dim results() As Object = Me.Invoke("SelectT013_CUSTOMER_ORDER_FOR_WEB_Gateway", New Object() {RT_CD, SITE_CD, CITY_CD, CARRIER_CD, dsUser})
        ' Returns an untyped DataSet, unlike the typed order select.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayAsync(ByVal RT_CD As String, ByVal SITE_CD As String, ByVal CITY_CD As String, ByVal CARRIER_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards all four keys unchanged, adding a Nothing userState.
        Me.SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayAsync(RT_CD, SITE_CD, CITY_CD, CARRIER_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayAsync(ByVal RT_CD As String, ByVal SITE_CD As String, ByVal CITY_CD As String, ByVal CARRIER_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Created on first use and kept for later asynchronous calls.
        If (Me.SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayOperationCompleted Is Nothing) Then
            Me.SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayOperationCompleted = AddressOf Me.OnSelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayOperationCompleted
        End If
        ' The array must repeat the five-parameter order of the blocking function.
        Me.InvokeAsync("SelectT013_CUSTOMER_ORDER_FOR_WEB_Gateway", New Object() {RT_CD, SITE_CD, CITY_CD, CARRIER_CD, dsUser}, Me.SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through to the typed arguments.
            RaiseEvent SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayCompleted(Me, New SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/concreteExceptionMapper", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function concreteExceptionMapper(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Same dsTransfer and dsUser shape as the mapper operations above; only the action
        ' differs.
        Dim results() As Object = Me.Invoke("concreteExceptionMapper", New Object() {dsTransfer, dsUser})
        ' The returned DataSet is passed back unchanged to the caller.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub concreteExceptionMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        ' No userState, so overlapping calls share indistinguishable completions.
        Me.concreteExceptionMapperAsync(dsTransfer, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub concreteExceptionMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Own delegate field for this operation.
        If (Me.concreteExceptionMapperOperationCompleted Is Nothing) Then
            Me.concreteExceptionMapperOperationCompleted = AddressOf Me.OnconcreteExceptionMapperOperationCompleted
        End If
        ' Started without waiting; the reply comes through the callback.
        Me.InvokeAsync("concreteExceptionMapper", New Object() {dsTransfer, dsUser}, Me.concreteExceptionMapperOperationCompleted, userState)
    End Sub
    
    Private Sub OnconcreteExceptionMapperOperationCompleted(ByVal arg As Object)
        ' Skipped when nothing subscribes.
        If (Not (Me.concreteExceptionMapperCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the typed arguments for this operation.
            RaiseEvent concreteExceptionMapperCompleted(Me, New concreteExceptionMapperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/startMapper", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function startMapper(ByVal usecase_id As String, ByVal scrn_id As String, ByVal action_id As String, ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Three string identifiers precede the two DataSets; all five are sent positionally as
        ' wrapped child elements.
        Dim results() As Object = Me.Invoke("startMapper", New Object() {usecase_id, scrn_id, action_id, dsTransfer, dsUser})
        ' The first result element is the returned DataSet, or Nothing for a nil element.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub startMapperAsync(ByVal usecase_id As String, ByVal scrn_id As String, ByVal action_id As String, ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        ' Forwards the identifiers and DataSets with a Nothing userState.
        Me.startMapperAsync(usecase_id, scrn_id, action_id, dsTransfer, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub startMapperAsync(ByVal usecase_id As String, ByVal scrn_id As String, ByVal action_id As String, ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Created on the first asynchronous start call and reused.
        If (Me.startMapperOperationCompleted Is Nothing) Then
            Me.startMapperOperationCompleted = AddressOf Me.OnstartMapperOperationCompleted
        End If
        ' Identifier order usecase_id, scrn_id, action_id must match the function's parameters,
        ' since all are strings and a swap would not be caught by the compiler.
        Me.InvokeAsync("startMapper", New Object() {usecase_id, scrn_id, action_id, dsTransfer, dsUser}, Me.startMapperOperationCompleted, userState)
    End Sub
    
    Private Sub OnstartMapperOperationCompleted(ByVal arg As Object)
        ' No handler means the reply is ignored.
        If (Not (Me.startMapperCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on success, fault or cancellation alike.
            RaiseEvent startMapperCompleted(Me, New startMapperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/selectProcedureMapper", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function selectProcedureMapper(ByVal usecase_id As String, ByVal scrn_id As String, ByVal action_id As String, ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Same five-argument shape as startMapper but a different action, so the name string alone
        ' decides which server operation runs.
        Dim results() As Object = Me.Invoke("selectProcedureMapper", New Object() {usecase_id, scrn_id, action_id, dsTransfer, dsUser})
        ' Returned as an untyped DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub selectProcedureMapperAsync(ByVal usecase_id As String, ByVal scrn_id As String, ByVal action_id As String, ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        ' Forwards with no state.
        Me.selectProcedureMapperAsync(usecase_id, scrn_id, action_id, dsTransfer, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub selectProcedureMapperAsync(ByVal usecase_id As String, ByVal scrn_id As String, ByVal action_id As String, ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Separate from the startMapper delegate field, so the two operations raise different
        ' events.
        If (Me.selectProcedureMapperOperationCompleted Is Nothing) Then
            Me.selectProcedureMapperOperationCompleted = AddressOf Me.OnselectProcedureMapperOperationCompleted
        End If
        ' The positional array mirrors the blocking function's signature.
        Me.InvokeAsync("selectProcedureMapper", New Object() {usecase_id, scrn_id, action_id, dsTransfer, dsUser}, Me.selectProcedureMapperOperationCompleted, userState)
    End Sub
    
    Private Sub OnselectProcedureMapperOperationCompleted(ByVal arg As Object)
        ' Drops the reply when no handler is attached.
        If (Not (Me.selectProcedureMapperCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must check Error and Cancelled before reading results.
            RaiseEvent selectProcedureMapperCompleted(Me, New selectProcedureMapperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/LorsarixRM007s001act001_For_WebGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LorsarixRM007s001act001_For_WebGateway(ByVal CARRIER_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Sends CARRIER_CD as the single key with dsUser.
        Dim results() As Object = Me.Invoke("LorsarixRM007s001act001_For_WebGateway", New Object() {CARRIER_CD, dsUser})
        ' Nothing comes back for a nil response element.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LorsarixRM007s001act001_For_WebGatewayAsync(ByVal CARRIER_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Uses a Nothing userState.
        Me.LorsarixRM007s001act001_For_WebGatewayAsync(CARRIER_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LorsarixRM007s001act001_For_WebGatewayAsync(ByVal CARRIER_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Delegate created once for this operation.
        If (Me.LorsarixRM007s001act001_For_WebGatewayOperationCompleted Is Nothing) Then
            Me.LorsarixRM007s001act001_For_WebGatewayOperationCompleted = AddressOf Me.OnLorsarixRM007s001act001_For_WebGatewayOperationCompleted
        End If
        ' Two arguments, in signature order.
        Me.InvokeAsync("LorsarixRM007s001act001_For_WebGateway", New Object() {CARRIER_CD, dsUser}, Me.LorsarixRM007s001act001_For_WebGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnLorsarixRM007s001act001_For_WebGatewayOperationCompleted(ByVal arg As Object)
        ' Completion is ignored without subscribers.
        If (Not (Me.LorsarixRM007s001act001_For_WebGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed arguments for this operation's event.
            RaiseEvent LorsarixRM007s001act001_For_WebGatewayCompleted(Me, New LorsarixRM007s001act001_For_WebGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/LorsarixRM011s001act001_For_WebGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LorsarixRM011s001act001_For_WebGateway(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Sends AIRPORT_CD as the single key with dsUser; same shape as the operation above with a
        ' different action.
        Dim results() As Object = Me.Invoke("LorsarixRM011s001act001_For_WebGateway", New Object() {AIRPORT_CD, dsUser})
        ' The DataSet returned by the server is passed through as is.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LorsarixRM011s001act001_For_WebGatewayAsync(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Adds a Nothing userState and forwards.
        Me.LorsarixRM011s001act001_For_WebGatewayAsync(AIRPORT_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LorsarixRM011s001act001_For_WebGatewayAsync(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily created and reused for later calls.
        If (Me.LorsarixRM011s001act001_For_WebGatewayOperationCompleted Is Nothing) Then
            Me.LorsarixRM011s001act001_For_WebGatewayOperationCompleted = AddressOf Me.OnLorsarixRM011s001act001_For_WebGatewayOperationCompleted
        End If
        ' Array order AIRPORT_CD, dsUser follows the function's parameters.
        Me.InvokeAsync("LorsarixRM011s001act001_For_WebGateway", New Object() {AIRPORT_CD, dsUser}, Me.LorsarixRM011s001act001_For_WebGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnLorsarixRM011s001act001_For_WebGatewayOperationCompleted(ByVal arg As Object)
        ' No subscriber means the result is discarded.
        If (Not (Me.LorsarixRM011s001act001_For_WebGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised for success, failure and cancellation; the arguments tell them apart.
            RaiseEvent LorsarixRM011s001act001_For_WebGatewayCompleted(Me, New LorsarixRM011s001act001_For_WebGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
