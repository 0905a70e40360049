' Client-side SOAP proxy operations for nine remote lookup gateways, M056 through M065, each
' exposed three ways on the shared Service proxy. The blocking function packs its arguments into
' an object array in declaration order, passes it with the operation name to the inherited Invoke,
' and casts the first returned value to that operation's typed DataSet. The two Async overloads
' both reach one overload that creates and caches a completion delegate on first use and then
' calls InvokeAsync. When that call finishes, the private handler copies the framework's
' completion data into operation-specific event arguments and raises the matching Completed event,
' but only if a handler is attached. Every operation sends the caller's dsUser DataSet as its last
' wire argument.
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
    ''' The server matches the request on this SOAP action URI and on these namespaces. With Literal
    ''' use and Wrapped style, the request body is one element named after the operation, and each
    ''' parameter is a child element named after it. Renaming a parameter therefore changes what
    ''' goes on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM056_TICKET_LIMITGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM056_TICKET_LIMITGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal FROM_BASE_DAYS As String, ByVal TO_BASE_DAYS As String, ByVal dsUser As System.Data.DataSet) As M056_TICKET_LIMIT_DataSet
        ' Invoke finds this method by the name string in order to read its SOAP attribute, so the
        ' string must match the function name exactly. The array must list the arguments in the
        ' signature's order, because they are serialized by position against it. The date and
        ' base-day bounds travel as unparsed strings. A SOAP fault or a transport failure surfaces
        ' as an exception thrown from this call.
        Dim results() As Object = Me.Invoke("SelectM056_TICKET_LIMITGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, FROM_BASE_DAYS, TO_BASE_DAYS, dsUser})
        ' Element 0 of the results array holds the operation's return value. CType throws
        ' InvalidCastException if the deserialized object is not an M056_TICKET_LIMIT_DataSet, and
        ' a Nothing result is returned as Nothing.
        Return CType(results(0),M056_TICKET_LIMIT_DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the call without a correlation token, so the Completed event reports Nothing as its
    ''' UserState.
    ''' </summary>
    Public Overloads Sub SelectM056_TICKET_LIMITGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal FROM_BASE_DAYS As String, ByVal TO_BASE_DAYS As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM056_TICKET_LIMITGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, FROM_BASE_DAYS, TO_BASE_DAYS, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once, and the result arrives only through the
    ''' SelectM056_TICKET_LIMITGatewayCompleted event, so subscribe before calling. userState is
    ''' carried unchanged to that event and lets a caller tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub SelectM056_TICKET_LIMITGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal FROM_BASE_DAYS As String, ByVal TO_BASE_DAYS As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The completion delegate is built on first use and kept in this field, so every later
        ' call reuses the same instance.
        If (Me.SelectM056_TICKET_LIMITGatewayOperationCompleted Is Nothing) Then
            Me.SelectM056_TICKET_LIMITGatewayOperationCompleted = AddressOf Me.OnSelectM056_TICKET_LIMITGatewayOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking function. InvokeAsync
        ' posts the callback through the synchronization context captured when the call starts, so
        ' in a UI application the handler runs on the thread that started the call.
        Me.InvokeAsync("SelectM056_TICKET_LIMITGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, FROM_BASE_DAYS, TO_BASE_DAYS, dsUser}, Me.SelectM056_TICKET_LIMITGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished M056 call and turns the framework's generic completion data into
    ''' the operation-specific event arguments.
    ''' </summary>
    Private Sub OnSelectM056_TICKET_LIMITGatewayOperationCompleted(ByVal arg As Object)
        ' The compiler-generated backing field of the event is Nothing while no handler is
        ' attached. In that case the outcome, including any error, is discarded without notice.
        If (Not (Me.SelectM056_TICKET_LIMITGatewayCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync handing an InvokeCompletedEventArgs to this callback.
            ' Any other object would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged. A failed call is
            ' therefore reported through Error on the event rather than thrown from the Async
            ' method.
            RaiseEvent SelectM056_TICKET_LIMITGatewayCompleted(Me, New SelectM056_TICKET_LIMITGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same Literal and Wrapped binding as M056 but its own action URI. The server tells
    ''' the operations apart by this URI and by the wrapper element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM057_TICKET_BLACKOUTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM057_TICKET_BLACKOUTGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal RET_DATE As String, ByVal dsUser As System.Data.DataSet) As M057_TICKET_BLACKOUT_DataSet
        ' Sends six wire values: four selection codes, then RET_DATE as an unparsed string, then
        ' dsUser. Their order must mirror the signature.
        Dim results() As Object = Me.Invoke("SelectM057_TICKET_BLACKOUTGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, RET_DATE, dsUser})
        ' Casts the first result to M057_TICKET_BLACKOUT_DataSet. A type mismatch throws rather
        ' than yielding Nothing.
        Return CType(results(0),M057_TICKET_BLACKOUT_DataSet)
    End Function
    
    Public Overloads Sub SelectM057_TICKET_BLACKOUTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal RET_DATE As String, ByVal dsUser As System.Data.DataSet)
        ' Passes Nothing as userState, so calls started through this overload cannot be told apart
        ' in the Completed event.
        Me.SelectM057_TICKET_BLACKOUTGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, RET_DATE, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM057_TICKET_BLACKOUTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal RET_DATE As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Creates the cached M057 completion callback once and keeps it for reuse.
        If (Me.SelectM057_TICKET_BLACKOUTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM057_TICKET_BLACKOUTGatewayOperationCompleted = AddressOf Me.OnSelectM057_TICKET_BLACKOUTGatewayOperationCompleted
        End If
        ' The array here must stay identical in content and order to the one in the blocking M057
        ' function.
        Me.InvokeAsync("SelectM057_TICKET_BLACKOUTGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, RET_DATE, dsUser}, Me.SelectM057_TICKET_BLACKOUTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM057_TICKET_BLACKOUTGatewayOperationCompleted(ByVal arg As Object)
        ' Builds no event arguments when nothing listens to the M057 Completed event.
        If (Not (Me.SelectM057_TICKET_BLACKOUTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw Results array. Extracting the typed DataSet from it is left to the
            ' event-args class.
            RaiseEvent SelectM057_TICKET_BLACKOUTGatewayCompleted(Me, New SelectM057_TICKET_BLACKOUTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The largest request in this file: twelve filter strings plus dsUser, each mapped by
    ''' parameter name into the wrapped request element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM058_TICKET_DOMESTIC_LINEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM058_TICKET_DOMESTIC_LINEGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal APPLY_WEEK As String, ByVal CONNECT_CARRIER_CD As String, ByVal FLIGHT_NO_FROM As String, ByVal FLIGHT_NO_TO As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal dsUser As System.Data.DataSet) As M058_TICKET_DOMESTIC_LINE_DataSet
        ' APPLY_WEEK, CONNECT_CARRIER_CD, and the FLIGHT_NO_FROM/FLIGHT_NO_TO and
        ' DEP_PLACE/ARR_PLACE pairs are forwarded as given. Adding or reordering a parameter means
        ' changing the signature, this array and the async array the same way. Otherwise values
        ' land in the wrong elements.
        Dim results() As Object = Me.Invoke("SelectM058_TICKET_DOMESTIC_LINEGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, APPLY_WEEK, CONNECT_CARRIER_CD, FLIGHT_NO_FROM, FLIGHT_NO_TO, DEP_PLACE, ARR_PLACE, dsUser})
        ' Casts the first result to M058_TICKET_DOMESTIC_LINE_DataSet. A mismatch throws
        ' InvalidCastException.
        Return CType(results(0),M058_TICKET_DOMESTIC_LINE_DataSet)
    End Function
    
    Public Overloads Sub SelectM058_TICKET_DOMESTIC_LINEGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal APPLY_WEEK As String, ByVal CONNECT_CARRIER_CD As String, ByVal FLIGHT_NO_FROM As String, ByVal FLIGHT_NO_TO As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards all twelve filters and dsUser with a Nothing userState.
        Me.SelectM058_TICKET_DOMESTIC_LINEGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, APPLY_WEEK, CONNECT_CARRIER_CD, FLIGHT_NO_FROM, FLIGHT_NO_TO, DEP_PLACE, ARR_PLACE, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM058_TICKET_DOMESTIC_LINEGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal APPLY_WEEK As String, ByVal CONNECT_CARRIER_CD As String, ByVal FLIGHT_NO_FROM As String, ByVal FLIGHT_NO_TO As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The M058 callback is created only on the first asynchronous call.
        If (Me.SelectM058_TICKET_DOMESTIC_LINEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM058_TICKET_DOMESTIC_LINEGatewayOperationCompleted = AddressOf Me.OnSelectM058_TICKET_DOMESTIC_LINEGatewayOperationCompleted
        End If
        ' Must list the same thirteen values, in the same order, as the blocking M058 call.
        Me.InvokeAsync("SelectM058_TICKET_DOMESTIC_LINEGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, APPLY_WEEK, CONNECT_CARRIER_CD, FLIGHT_NO_FROM, FLIGHT_NO_TO, DEP_PLACE, ARR_PLACE, dsUser}, Me.SelectM058_TICKET_DOMESTIC_LINEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM058_TICKET_DOMESTIC_LINEGatewayOperationCompleted(ByVal arg As Object)
        ' Skips the event entirely when no M058 handler is subscribed.
        If (Not (Me.SelectM058_TICKET_DOMESTIC_LINEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' An error or a cancellation reaches subscribers only through these arguments.
            RaiseEvent SelectM058_TICKET_DOMESTIC_LINEGatewayCompleted(Me, New SelectM058_TICKET_DOMESTIC_LINEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' M059 takes the same four leading codes as M056 and M057, plus TITLE.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM059_TICKET_CONDITION_NEWGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM059_TICKET_CONDITION_NEWGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal TITLE As String, ByVal dsUser As System.Data.DataSet) As M059_TICKET_CONDITION_NEW_DataSet
        ' TITLE goes between GOODS_CD and dsUser, matching the signature's position for it.
        Dim results() As Object = Me.Invoke("SelectM059_TICKET_CONDITION_NEWGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, TITLE, dsUser})
        ' Casts the first result to M059_TICKET_CONDITION_NEW_DataSet. A Nothing result stays
        ' Nothing.
        Return CType(results(0),M059_TICKET_CONDITION_NEW_DataSet)
    End Function
    
    Public Overloads Sub SelectM059_TICKET_CONDITION_NEWGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal TITLE As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM059_TICKET_CONDITION_NEWGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, TITLE, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM059_TICKET_CONDITION_NEWGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal TITLE As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' One-time lazy creation of the M059 completion callback.
        If (Me.SelectM059_TICKET_CONDITION_NEWGatewayOperationCompleted Is Nothing) Then
            Me.SelectM059_TICKET_CONDITION_NEWGatewayOperationCompleted = AddressOf Me.OnSelectM059_TICKET_CONDITION_NEWGatewayOperationCompleted
        End If
        ' The async M059 request carries the same six values as the blocking one.
        Me.InvokeAsync("SelectM059_TICKET_CONDITION_NEWGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, TITLE, dsUser}, Me.SelectM059_TICKET_CONDITION_NEWGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM059_TICKET_CONDITION_NEWGatewayOperationCompleted(ByVal arg As Object)
        ' A missing subscriber means the finished M059 call is dropped.
        If (Not (Me.SelectM059_TICKET_CONDITION_NEWGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM059_TICKET_CONDITION_NEWGatewayCompleted(Me, New SelectM059_TICKET_CONDITION_NEWGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' These RT operations lead with RT_CD rather than COMMON_SUP_CD, so code that builds arguments
    ''' for the seasonality-keyed operations above cannot be reused here unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM060_RT_TICKET_REGULATION_SETTINGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM060_RT_TICKET_REGULATION_SETTINGGateway(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal FARE_TYPE As String, ByVal CLASS_KBN As String, ByVal TITLE As String, ByVal dsUser As System.Data.DataSet) As M060_RT_TICKET_REGULATION_SETTING_DataSet
        ' Seven wire values in signature order, from RT_CD through TITLE and then dsUser.
        Dim results() As Object = Me.Invoke("SelectM060_RT_TICKET_REGULATION_SETTINGGateway", New Object() {RT_CD, COMMON_SUP_CD, CARRIER_CD, FARE_TYPE, CLASS_KBN, TITLE, dsUser})
        ' Casts the first result to M060_RT_TICKET_REGULATION_SETTING_DataSet. A mismatch throws.
        Return CType(results(0),M060_RT_TICKET_REGULATION_SETTING_DataSet)
    End Function
    
    Public Overloads Sub SelectM060_RT_TICKET_REGULATION_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal FARE_TYPE As String, ByVal CLASS_KBN As String, ByVal TITLE As String, ByVal dsUser As System.Data.DataSet)
        ' Same seven values, with no userState.
        Me.SelectM060_RT_TICKET_REGULATION_SETTINGGatewayAsync(RT_CD, COMMON_SUP_CD, CARRIER_CD, FARE_TYPE, CLASS_KBN, TITLE, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM060_RT_TICKET_REGULATION_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal FARE_TYPE As String, ByVal CLASS_KBN As String, ByVal TITLE As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The M060 callback is cached after its first creation.
        If (Me.SelectM060_RT_TICKET_REGULATION_SETTINGGatewayOperationCompleted Is Nothing) Then
            Me.SelectM060_RT_TICKET_REGULATION_SETTINGGatewayOperationCompleted = AddressOf Me.OnSelectM060_RT_TICKET_REGULATION_SETTINGGatewayOperationCompleted
        End If
        ' Keeps the M060 argument order identical to the blocking call.
        Me.InvokeAsync("SelectM060_RT_TICKET_REGULATION_SETTINGGateway", New Object() {RT_CD, COMMON_SUP_CD, CARRIER_CD, FARE_TYPE, CLASS_KBN, TITLE, dsUser}, Me.SelectM060_RT_TICKET_REGULATION_SETTINGGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM060_RT_TICKET_REGULATION_SETTINGGatewayOperationCompleted(ByVal arg As Object)
        ' No M060 subscriber means no event-args object is built.
        If (Not (Me.SelectM060_RT_TICKET_REGULATION_SETTINGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM060_RT_TICKET_REGULATION_SETTINGGatewayCompleted(Me, New SelectM060_RT_TICKET_REGULATION_SETTINGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The smallest request in this file: RT_CD, COMMON_SUP_CD and FARE_TYPE, then dsUser.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM062_RT_TICKET_ADD_PRICE_SETTINGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM062_RT_TICKET_ADD_PRICE_SETTINGGateway(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal FARE_TYPE As String, ByVal dsUser As System.Data.DataSet) As M062_RT_TICKET_ADD_PRICE_SETTING_DataSet
        ' Four wire values, matched by position to the signature.
        Dim results() As Object = Me.Invoke("SelectM062_RT_TICKET_ADD_PRICE_SETTINGGateway", New Object() {RT_CD, COMMON_SUP_CD, FARE_TYPE, dsUser})
        ' Casts the first result to M062_RT_TICKET_ADD_PRICE_SETTING_DataSet.
        Return CType(results(0),M062_RT_TICKET_ADD_PRICE_SETTING_DataSet)
    End Function
    
    Public Overloads Sub SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal FARE_TYPE As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards the four values with a Nothing userState.
        Me.SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayAsync(RT_CD, COMMON_SUP_CD, FARE_TYPE, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal FARE_TYPE As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Creates the M062 completion callback once and reuses it.
        If (Me.SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayOperationCompleted Is Nothing) Then
            Me.SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayOperationCompleted = AddressOf Me.OnSelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayOperationCompleted
        End If
        ' Uses the same M062 operation name and argument order as the blocking call.
        Me.InvokeAsync("SelectM062_RT_TICKET_ADD_PRICE_SETTINGGateway", New Object() {RT_CD, COMMON_SUP_CD, FARE_TYPE, dsUser}, Me.SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayOperationCompleted(ByVal arg As Object)
        ' The finished M062 call is ignored when no handler is attached.
        If (Not (Me.SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayCompleted(Me, New SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' M063 and M064 have identical parameter lists. Only the operation name string, the SOAP
    ''' attribute and the result type tell them apart, so code copied between them must update all
    ''' three.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM063_RT_TICKET_PEX_SETTINGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM063_RT_TICKET_PEX_SETTINGGateway(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal CLASS_KBN As String, ByVal dsUser As System.Data.DataSet) As M063_RT_TICKET_PEX_SETTING_DataSet
        ' Sends RT_CD, COMMON_SUP_CD, CARRIER_CD, CLASS_KBN and then dsUser.
        Dim results() As Object = Me.Invoke("SelectM063_RT_TICKET_PEX_SETTINGGateway", New Object() {RT_CD, COMMON_SUP_CD, CARRIER_CD, CLASS_KBN, dsUser})
        ' Casts the first result to M063_RT_TICKET_PEX_SETTING_DataSet. The cast throws if the
        ' server answered with another type.
        Return CType(results(0),M063_RT_TICKET_PEX_SETTING_DataSet)
    End Function
    
    Public Overloads Sub SelectM063_RT_TICKET_PEX_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal CLASS_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Starts M063 with no correlation token.
        Me.SelectM063_RT_TICKET_PEX_SETTINGGatewayAsync(RT_CD, COMMON_SUP_CD, CARRIER_CD, CLASS_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM063_RT_TICKET_PEX_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal CLASS_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily caches the M063 callback.
        If (Me.SelectM063_RT_TICKET_PEX_SETTINGGatewayOperationCompleted Is Nothing) Then
            Me.SelectM063_RT_TICKET_PEX_SETTINGGatewayOperationCompleted = AddressOf Me.OnSelectM063_RT_TICKET_PEX_SETTINGGatewayOperationCompleted
        End If
        ' The operation name here selects M063. The argument array is the same as the one M064
        ' sends.
        Me.InvokeAsync("SelectM063_RT_TICKET_PEX_SETTINGGateway", New Object() {RT_CD, COMMON_SUP_CD, CARRIER_CD, CLASS_KBN, dsUser}, Me.SelectM063_RT_TICKET_PEX_SETTINGGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM063_RT_TICKET_PEX_SETTINGGatewayOperationCompleted(ByVal arg As Object)
        ' Raises nothing when no M063 listener exists.
        If (Not (Me.SelectM063_RT_TICKET_PEX_SETTINGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM063_RT_TICKET_PEX_SETTINGGatewayCompleted(Me, New SelectM063_RT_TICKET_PEX_SETTINGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as M063 but bound to the M064 action URI and wrapper element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM064_RT_TICKET_IT_SETTINGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM064_RT_TICKET_IT_SETTINGGateway(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal CLASS_KBN As String, ByVal dsUser As System.Data.DataSet) As M064_RT_TICKET_IT_SETTING_DataSet
        ' Argument order matches M063 exactly. Only the operation name differs.
        Dim results() As Object = Me.Invoke("SelectM064_RT_TICKET_IT_SETTINGGateway", New Object() {RT_CD, COMMON_SUP_CD, CARRIER_CD, CLASS_KBN, dsUser})
        ' Casts the first result to M064_RT_TICKET_IT_SETTING_DataSet.
        Return CType(results(0),M064_RT_TICKET_IT_SETTING_DataSet)
    End Function
    
    Public Overloads Sub SelectM064_RT_TICKET_IT_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal CLASS_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards to the overload that takes userState, passing Nothing.
        Me.SelectM064_RT_TICKET_IT_SETTINGGatewayAsync(RT_CD, COMMON_SUP_CD, CARRIER_CD, CLASS_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM064_RT_TICKET_IT_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal CLASS_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Creates the M064 callback on first use only.
        If (Me.SelectM064_RT_TICKET_IT_SETTINGGatewayOperationCompleted Is Nothing) Then
            Me.SelectM064_RT_TICKET_IT_SETTINGGatewayOperationCompleted = AddressOf Me.OnSelectM064_RT_TICKET_IT_SETTINGGatewayOperationCompleted
        End If
        ' Uses the M064 operation name with the same five values as the blocking call.
        Me.InvokeAsync("SelectM064_RT_TICKET_IT_SETTINGGateway", New Object() {RT_CD, COMMON_SUP_CD, CARRIER_CD, CLASS_KBN, dsUser}, Me.SelectM064_RT_TICKET_IT_SETTINGGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM064_RT_TICKET_IT_SETTINGGatewayOperationCompleted(ByVal arg As Object)
        ' Skipped when nothing is subscribed to the M064 Completed event.
        If (Not (Me.SelectM064_RT_TICKET_IT_SETTINGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM064_RT_TICKET_IT_SETTINGGatewayCompleted(Me, New SelectM064_RT_TICKET_IT_SETTINGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' M065 returns to the seasonality-keyed parameter set, adding a connecting carrier and a
    ''' flight range.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM065_TICKET_RETURN_CONNECT_FLIGHTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM065_TICKET_RETURN_CONNECT_FLIGHTGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CONNECT_CARRIER_CD As String, ByVal CONNECT_FLIGHT_FROM As String, ByVal CONNECT_FLIGHT_TO As String, ByVal dsUser As System.Data.DataSet) As M065_TICKET_RETURN_CONNECT_FLIGHT_DataSet
        ' CONNECT_FLIGHT_FROM and CONNECT_FLIGHT_TO go as plain strings, so no range check is made
        ' here. The eight values follow the signature's order.
        Dim results() As Object = Me.Invoke("SelectM065_TICKET_RETURN_CONNECT_FLIGHTGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CONNECT_CARRIER_CD, CONNECT_FLIGHT_FROM, CONNECT_FLIGHT_TO, dsUser})
        ' Casts the first result to M065_TICKET_RETURN_CONNECT_FLIGHT_DataSet. A mismatch throws
        ' InvalidCastException.
        Return CType(results(0),M065_TICKET_RETURN_CONNECT_FLIGHT_DataSet)
    End Function
    
    Public Overloads Sub SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CONNECT_CARRIER_CD As String, ByVal CONNECT_FLIGHT_FROM As String, ByVal CONNECT_FLIGHT_TO As String, ByVal dsUser As System.Data.DataSet)
        ' Starts M065 with a Nothing userState.
        Me.SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CONNECT_CARRIER_CD, CONNECT_FLIGHT_FROM, CONNECT_FLIGHT_TO, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CONNECT_CARRIER_CD As String, ByVal CONNECT_FLIGHT_FROM As String, ByVal CONNECT_FLIGHT_TO As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The M065 callback is built once and cached in its field.
        If (Me.SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayOperationCompleted = AddressOf Me.OnSelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayOperationCompleted
        End If
        ' Must keep the same eight values and order as the blocking M065 call.
        Me.InvokeAsync("SelectM065_TICKET_RETURN_CONNECT_FLIGHTGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CONNECT_CARRIER_CD, CONNECT_FLIGHT_FROM, CONNECT_FLIGHT_TO, dsUser}, Me.SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayOperationCompleted(ByVal arg As Object)
        ' The finished M065 call is dropped when the event has no handlers.
        If (Not (Me.SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies results, error, cancellation flag and userState into the M065-specific event
            ' arguments.
            RaiseEvent SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayCompleted(Me, New SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
