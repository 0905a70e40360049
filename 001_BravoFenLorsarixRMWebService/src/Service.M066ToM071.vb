' Client-side SOAP calls for a group of remote lookup operations, each offered in a blocking form
' and an event-based asynchronous form. The blocking form hands the operation name and an argument
' array to the inherited Invoke, which sends a document/literal wrapped request and returns the
' reply values; the first of these is cast to the declared DataSet type. In the asynchronous form,
' a short overload forwards to a longer one, which lazily caches a completion callback in a
' per-operation field and starts InvokeAsync. When the call ends, a private handler turns the
' base-class result into the matching Completed event. Each call sends the caller's dsUser DataSet
' as its last argument. The string given to Invoke or InvokeAsync must equal the name of the
' attributed blocking method, because the base class looks up the SOAP metadata by that name.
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
    
    ''' <summary>
    ''' The first string is the SOAPAction header sent with the request. Literal use with Wrapped
    ''' style means the five arguments travel as child elements of one wrapper element, named after
    ''' the operation, in the request namespace shown. The server must use the same action,
    ''' namespace and element names, so a rename on either side has to be mirrored on the other.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM066_RT_TICKET_LESS_SETTINGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM066_RT_TICKET_LESS_SETTINGGateway(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal CLASS_KBN As String, ByVal dsUser As System.Data.DataSet) As M066_RT_TICKET_LESS_SETTING_DataSet
        ' Invoke pairs array entries with this method's parameters by position, so the array must
        ' list them in signature order. Swapping RT_CD and COMMON_SUP_CD here would send each
        ' value under the other's element name. A SOAP fault from the server surfaces as a
        ' SoapException thrown from Invoke, so the Return below is not reached.
        Dim results() As Object = Me.Invoke("SelectM066_RT_TICKET_LESS_SETTINGGateway", New Object() {RT_CD, COMMON_SUP_CD, CARRIER_CD, CLASS_KBN, dsUser})
        ' results(0) is the operation's return value, already deserialized as the declared return
        ' type, so the CType only narrows from Object. If the reply holds no value, the caller
        ' gets Nothing rather than an empty DataSet.
        Return CType(results(0),M066_RT_TICKET_LESS_SETTING_DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so Completed handlers cannot use the state object to tell apart
    ''' several calls started through this overload.
    ''' </summary>
    Public Overloads Sub SelectM066_RT_TICKET_LESS_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal CLASS_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM066_RT_TICKET_LESS_SETTINGGatewayAsync(RT_CD, COMMON_SUP_CD, CARRIER_CD, CLASS_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM066_RT_TICKET_LESS_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal CLASS_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback delegate is created on first use and cached in the field, so later calls
        ' reuse the same SendOrPostCallback instead of building a new one each time.
        If (Me.SelectM066_RT_TICKET_LESS_SETTINGGatewayOperationCompleted Is Nothing) Then
            Me.SelectM066_RT_TICKET_LESS_SETTINGGatewayOperationCompleted = AddressOf Me.OnSelectM066_RT_TICKET_LESS_SETTINGGatewayOperationCompleted
        End If
        ' InvokeAsync returns at once. When the exchange finishes, the base class posts the
        ' outcome to the cached callback through the synchronization context that was current
        ' here, so a call started on a UI thread has its handler run on that thread.
        Me.InvokeAsync("SelectM066_RT_TICKET_LESS_SETTINGGateway", New Object() {RT_CD, COMMON_SUP_CD, CARRIER_CD, CLASS_KBN, dsUser}, Me.SelectM066_RT_TICKET_LESS_SETTINGGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's completion data and republishes it as this operation's typed event
    ''' arguments, passing Results, Error, Cancelled and UserState through unchanged.
    ''' </summary>
    Private Sub OnSelectM066_RT_TICKET_LESS_SETTINGGatewayOperationCompleted(ByVal arg As Object)
        ' Not binds more loosely than Is, so this reads Not (handler Is Nothing). With no
        ' subscriber, the outcome is dropped silently, including any Error.
        If (Not (Me.SelectM066_RT_TICKET_LESS_SETTINGGatewayCompletedEvent) Is Nothing) Then
            ' arg is typed Object only because SendOrPostCallback takes Object; InvokeAsync
            ' supplies an InvokeCompletedEventArgs here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM066_RT_TICKET_LESS_SETTINGGatewayCompleted(Me, New SelectM066_RT_TICKET_LESS_SETTINGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding settings as the M066 call, but with its own SOAPAction, so the server routes on
    ''' this operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM067_RT_TICKET_SUP_SETTINGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM067_RT_TICKET_SUP_SETTINGGateway(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal APP_KBN As String, ByVal dsUser As System.Data.DataSet) As M067_RT_TICKET_SUP_SETTING_DataSet
        ' Four entries in signature order: RT_CD, COMMON_SUP_CD, APP_KBN, then dsUser. APP_KBN
        ' takes the place of the CARRIER_CD and CLASS_KBN pair that the M066 call sends.
        Dim results() As Object = Me.Invoke("SelectM067_RT_TICKET_SUP_SETTINGGateway", New Object() {RT_CD, COMMON_SUP_CD, APP_KBN, dsUser})
        ' The return type is shared with the JOIN_NM variant below, so code that consumes
        ' M067_RT_TICKET_SUP_SETTING_DataSet can take either result.
        Return CType(results(0),M067_RT_TICKET_SUP_SETTING_DataSet)
    End Function
    
    Public Overloads Sub SelectM067_RT_TICKET_SUP_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal APP_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Supplies Nothing as userState and otherwise passes the four arguments through in the
        ' same order.
        Me.SelectM067_RT_TICKET_SUP_SETTINGGatewayAsync(RT_CD, COMMON_SUP_CD, APP_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM067_RT_TICKET_SUP_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal APP_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Each operation has its own callback field. If two operations shared one field, replies
        ' would be raised on whichever event that delegate points at.
        If (Me.SelectM067_RT_TICKET_SUP_SETTINGGatewayOperationCompleted Is Nothing) Then
            Me.SelectM067_RT_TICKET_SUP_SETTINGGatewayOperationCompleted = AddressOf Me.OnSelectM067_RT_TICKET_SUP_SETTINGGatewayOperationCompleted
        End If
        ' The array here must match the one in the blocking call, since both are serialized
        ' against the same method's parameter list.
        Me.InvokeAsync("SelectM067_RT_TICKET_SUP_SETTINGGateway", New Object() {RT_CD, COMMON_SUP_CD, APP_KBN, dsUser}, Me.SelectM067_RT_TICKET_SUP_SETTINGGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM067_RT_TICKET_SUP_SETTINGGatewayOperationCompleted(ByVal arg As Object)
        ' The same subscriber check as above: a pending call still completes on the wire even when
        ' nobody listens, but its reply is discarded.
        If (Not (Me.SelectM067_RT_TICKET_SUP_SETTINGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM067_RT_TICKET_SUP_SETTINGGatewayCompleted(Me, New SelectM067_RT_TICKET_SUP_SETTINGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Keyed only by RT_CD, so the wrapper element carries two children instead of the four sent by
    ''' the keyed M067 call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_Gateway(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet) As M067_RT_TICKET_SUP_SETTING_DataSet
        ' Two entries, RT_CD then dsUser. The operation name string differs from the keyed call,
        ' and that string alone decides which server routine runs.
        Dim results() As Object = Me.Invoke("SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_Gateway", New Object() {RT_CD, dsUser})
        Return CType(results(0),M067_RT_TICKET_SUP_SETTING_DataSet)
    End Function
    
    Public Overloads Sub SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayAsync(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as userState. The two-argument and three-argument overloads differ
        ' only by that trailing parameter.
        Me.SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayAsync(RT_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayAsync(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback is lazily cached in a field separate from the keyed M067 call's field, even
        ' though both operations yield the same DataSet type.
        If (Me.SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayOperationCompleted = AddressOf Me.OnSelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_Gateway", New Object() {RT_CD, dsUser}, Me.SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The two M067 operations raise different events, so a handler attached to one never
            ' receives replies of the other despite the shared result type.
            RaiseEvent SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayCompleted(Me, New SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single-key lookup by DOMESTIC_AIRPORT_CD, plus dsUser as with every call here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM068_DOMESTIC_AIRPORTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM068_DOMESTIC_AIRPORTGateway(ByVal DOMESTIC_AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet) As M068_DOMESTIC_AIRPORT_DataSet
        ' Two entries in signature order. A Nothing code is still placed in the array and
        ' serialized, and the server decides how to treat it.
        Dim results() As Object = Me.Invoke("SelectM068_DOMESTIC_AIRPORTGateway", New Object() {DOMESTIC_AIRPORT_CD, dsUser})
        ' Returns the same typed DataSet as the prefecture lookup below, so results of both can be
        ' handled by the same code.
        Return CType(results(0),M068_DOMESTIC_AIRPORT_DataSet)
    End Function
    
    Public Overloads Sub SelectM068_DOMESTIC_AIRPORTGatewayAsync(ByVal DOMESTIC_AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM068_DOMESTIC_AIRPORTGatewayAsync(DOMESTIC_AIRPORT_CD, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same lazy-callback-then-InvokeAsync sequence. Both steps must stay in this order
    ''' so the field is set before it is passed on.
    ''' </summary>
    Public Overloads Sub SelectM068_DOMESTIC_AIRPORTGatewayAsync(ByVal DOMESTIC_AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM068_DOMESTIC_AIRPORTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM068_DOMESTIC_AIRPORTGatewayOperationCompleted = AddressOf Me.OnSelectM068_DOMESTIC_AIRPORTGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM068_DOMESTIC_AIRPORTGateway", New Object() {DOMESTIC_AIRPORT_CD, dsUser}, Me.SelectM068_DOMESTIC_AIRPORTGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the airport-code event only. The prefecture-based lookup has its own handler and
    ''' event.
    ''' </summary>
    Private Sub OnSelectM068_DOMESTIC_AIRPORTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM068_DOMESTIC_AIRPORTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM068_DOMESTIC_AIRPORTGatewayCompleted(Me, New SelectM068_DOMESTIC_AIRPORTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action string is split with &amp; _ only to wrap the source line. The joined value ends
    ''' in BY_PREFECTURE_CDGateway and must still match the server's action exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGate"& _ 
        "way", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGateway(ByVal PREFECTURE_CD As String, ByVal dsUser As System.Data.DataSet) As M068_DOMESTIC_AIRPORT_DataSet
        ' Same reply type as the airport-code lookup, but the filter argument is PREFECTURE_CD
        ' instead of DOMESTIC_AIRPORT_CD.
        Dim results() As Object = Me.Invoke("SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGateway", New Object() {PREFECTURE_CD, dsUser})
        Return CType(results(0),M068_DOMESTIC_AIRPORT_DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so concurrent calls made this way share the same state value in
    ''' their Completed arguments.
    ''' </summary>
    Public Overloads Sub SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayAsync(ByVal PREFECTURE_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayAsync(PREFECTURE_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayAsync(ByVal PREFECTURE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback for the prefecture lookup is cached separately from the plain airport
        ' lookup's callback.
        If (Me.SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayOperationCompleted Is Nothing) Then
            Me.SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayOperationCompleted = AddressOf Me.OnSelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGateway", New Object() {PREFECTURE_CD, dsUser}, Me.SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayOperationCompleted(ByVal arg As Object)
        ' When subscribers exist, the base-class outcome is wrapped into the prefecture-specific
        ' event arguments without changing it.
        If (Not (Me.SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayCompleted(Me, New SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lookup keyed by COMMON_SUP_CD and EMP_CD. The M070 call below adds USECASE_CD to this same
    ''' pair.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM069_COMMON_SUP_EMPGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM069_COMMON_SUP_EMPGateway(ByVal COMMON_SUP_CD As String, ByVal EMP_CD As String, ByVal dsUser As System.Data.DataSet) As M069_COMMON_SUP_EMP_DataSet
        ' Three entries: COMMON_SUP_CD, EMP_CD, dsUser. Reordering the first two in the signature
        ' without changing this array would send each value under the other's name.
        Dim results() As Object = Me.Invoke("SelectM069_COMMON_SUP_EMPGateway", New Object() {COMMON_SUP_CD, EMP_CD, dsUser})
        Return CType(results(0),M069_COMMON_SUP_EMP_DataSet)
    End Function
    
    Public Overloads Sub SelectM069_COMMON_SUP_EMPGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal EMP_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM069_COMMON_SUP_EMPGatewayAsync(COMMON_SUP_CD, EMP_CD, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both asynchronous overloads end up here. This one alone caches the callback and starts the
    ''' request.
    ''' </summary>
    Public Overloads Sub SelectM069_COMMON_SUP_EMPGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal EMP_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM069_COMMON_SUP_EMPGatewayOperationCompleted Is Nothing) Then
            Me.SelectM069_COMMON_SUP_EMPGatewayOperationCompleted = AddressOf Me.OnSelectM069_COMMON_SUP_EMPGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM069_COMMON_SUP_EMPGateway", New Object() {COMMON_SUP_CD, EMP_CD, dsUser}, Me.SelectM069_COMMON_SUP_EMPGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM069_COMMON_SUP_EMPGatewayOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, an Error carried in the outcome is never seen by the caller.
        If (Not (Me.SelectM069_COMMON_SUP_EMPGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM069_COMMON_SUP_EMPGatewayCompleted(Me, New SelectM069_COMMON_SUP_EMPGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Extends the M069 key with USECASE_CD, so the request carries four children.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM070_COMMON_SUP_EMP_USECASEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM070_COMMON_SUP_EMP_USECASEGateway(ByVal COMMON_SUP_CD As String, ByVal EMP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet) As M070_COMMON_SUP_EMP_USECASE_DataSet
        ' Array order: COMMON_SUP_CD, EMP_CD, USECASE_CD, dsUser, matching the signature exactly.
        Dim results() As Object = Me.Invoke("SelectM070_COMMON_SUP_EMP_USECASEGateway", New Object() {COMMON_SUP_CD, EMP_CD, USECASE_CD, dsUser})
        Return CType(results(0),M070_COMMON_SUP_EMP_USECASE_DataSet)
    End Function
    
    Public Overloads Sub SelectM070_COMMON_SUP_EMP_USECASEGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal EMP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM070_COMMON_SUP_EMP_USECASEGatewayAsync(COMMON_SUP_CD, EMP_CD, USECASE_CD, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState flows unchanged through InvokeAsync and is handed back in the Completed event
    ''' arguments for correlation.
    ''' </summary>
    Public Overloads Sub SelectM070_COMMON_SUP_EMP_USECASEGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal EMP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM070_COMMON_SUP_EMP_USECASEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM070_COMMON_SUP_EMP_USECASEGatewayOperationCompleted = AddressOf Me.OnSelectM070_COMMON_SUP_EMP_USECASEGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM070_COMMON_SUP_EMP_USECASEGateway", New Object() {COMMON_SUP_CD, EMP_CD, USECASE_CD, dsUser}, Me.SelectM070_COMMON_SUP_EMP_USECASEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM070_COMMON_SUP_EMP_USECASEGatewayOperationCompleted(ByVal arg As Object)
        ' Raises the event declared for this operation only. The M069 event is not raised even
        ' though the key overlaps.
        If (Not (Me.SelectM070_COMMON_SUP_EMP_USECASEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM070_COMMON_SUP_EMP_USECASEGatewayCompleted(Me, New SelectM070_COMMON_SUP_EMP_USECASEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lookup keyed by RT_CD and DEPARTMENT_CD, returning the typed M071 DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM071_RT_DEPARTMENTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM071_RT_DEPARTMENTGateway(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal dsUser As System.Data.DataSet) As M071_RT_DEPARTMENT_DataSet
        ' Three entries: RT_CD, DEPARTMENT_CD, dsUser.
        Dim results() As Object = Me.Invoke("SelectM071_RT_DEPARTMENTGateway", New Object() {RT_CD, DEPARTMENT_CD, dsUser})
        Return CType(results(0),M071_RT_DEPARTMENT_DataSet)
    End Function
    
    Public Overloads Sub SelectM071_RT_DEPARTMENTGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM071_RT_DEPARTMENTGatewayAsync(RT_CD, DEPARTMENT_CD, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback field for this operation is set once and then reused by every later call on
    ''' this proxy instance.
    ''' </summary>
    Public Overloads Sub SelectM071_RT_DEPARTMENTGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM071_RT_DEPARTMENTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM071_RT_DEPARTMENTGatewayOperationCompleted = AddressOf Me.OnSelectM071_RT_DEPARTMENTGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM071_RT_DEPARTMENTGateway", New Object() {RT_CD, DEPARTMENT_CD, dsUser}, Me.SelectM071_RT_DEPARTMENTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM071_RT_DEPARTMENTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM071_RT_DEPARTMENTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM071_RT_DEPARTMENTGatewayCompleted(Me, New SelectM071_RT_DEPARTMENTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the earlier operations, the reply is declared as a plain DataSet, so callers read its
    ''' tables and columns by name rather than through typed members.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM071_RT_DEPARTMENT_LISTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM071_RT_DEPARTMENT_LISTGateway(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' LANGUAGE_KBN goes in third position, between DEPARTMENT_CD and dsUser, in line with the
        ' signature.
        Dim results() As Object = Me.Invoke("SelectM071_RT_DEPARTMENT_LISTGateway", New Object() {RT_CD, DEPARTMENT_CD, LANGUAGE_KBN, dsUser})
        ' The cast targets System.Data.DataSet, so any table layout the server returns is accepted
        ' here without a shape check.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub SelectM071_RT_DEPARTMENT_LISTGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM071_RT_DEPARTMENT_LISTGatewayAsync(RT_CD, DEPARTMENT_CD, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' The sequence is the same as for the typed lookups; only the operation name, argument array
    ''' and event differ.
    ''' </summary>
    Public Overloads Sub SelectM071_RT_DEPARTMENT_LISTGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM071_RT_DEPARTMENT_LISTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM071_RT_DEPARTMENT_LISTGatewayOperationCompleted = AddressOf Me.OnSelectM071_RT_DEPARTMENT_LISTGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM071_RT_DEPARTMENT_LISTGateway", New Object() {RT_CD, DEPARTMENT_CD, LANGUAGE_KBN, dsUser}, Me.SelectM071_RT_DEPARTMENT_LISTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM071_RT_DEPARTMENT_LISTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM071_RT_DEPARTMENT_LISTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM071_RT_DEPARTMENT_LISTGatewayCompleted(Me, New SelectM071_RT_DEPARTMENT_LISTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same parameters and returns the same untyped DataSet as the LIST call above. Only
    ''' the operation name differs, and that name selects the server routine.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM071_RT_DEPARTMENT_LIST_WITH_CDGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM071_RT_DEPARTMENT_LIST_WITH_CDGateway(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Because the argument array matches the LIST call exactly, pointing this string at the
        ' wrong operation would still compile and run, just against the other routine.
        Dim results() As Object = Me.Invoke("SelectM071_RT_DEPARTMENT_LIST_WITH_CDGateway", New Object() {RT_CD, DEPARTMENT_CD, LANGUAGE_KBN, dsUser})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayAsync(RT_CD, DEPARTMENT_CD, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' This operation caches its callback in its own field, separate from the LIST call's field.
    ''' </summary>
    Public Overloads Sub SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayOperationCompleted Is Nothing) Then
            Me.SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayOperationCompleted = AddressOf Me.OnSelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM071_RT_DEPARTMENT_LIST_WITH_CDGateway", New Object() {RT_CD, DEPARTMENT_CD, LANGUAGE_KBN, dsUser}, Me.SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayOperationCompleted(ByVal arg As Object)
        ' Raises the WITH_CD event. Handlers attached to the LIST call's event do not fire for
        ' this operation.
        If (Not (Me.SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayCompleted(Me, New SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes RT_CD, DEP_PLACE_CD and ARR_PLACE_COUNTRY_CD and returns an untyped DataSet, like the
    ''' M071 list calls.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/GET_BASE_DEPARTMENTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GET_BASE_DEPARTMENTGateway(ByVal RT_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_COUNTRY_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Four entries in signature order, with dsUser last as in every call here.
        Dim results() As Object = Me.Invoke("GET_BASE_DEPARTMENTGateway", New Object() {RT_CD, DEP_PLACE_CD, ARR_PLACE_COUNTRY_CD, dsUser})
        ' The reply is returned as a plain DataSet, so callers get no typed access to its
        ' contents.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState to the five-argument overload of this operation, keeping the
    ''' four arguments in the same order.
    ''' </summary>
    Public Overloads Sub GET_BASE_DEPARTMENTGatewayAsync(ByVal RT_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_COUNTRY_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.GET_BASE_DEPARTMENTGatewayAsync(RT_CD, DEP_PLACE_CD, ARR_PLACE_COUNTRY_CD, dsUser, Nothing)
    End Sub
    
End Class
