' A SOAP client proxy in which each remote lookup operation is reached in two ways: a blocking
' function that sends its arguments through Invoke and casts the first returned value to a typed
' DataSet, and an Async pair whose short overload forwards to the long one with a Nothing user
' state. The long overload creates that operation's completion delegate on first use, stores it in
' a per-operation field, and passes it to InvokeAsync. When the call ends, the framework runs the
' matching private handler, which repackages the outcome and raises the operation's Completed
' event. Pending async calls are cancelled by the user state they were started with. A helper
' reports whether a service URL is localhost on a port of 1024 or higher.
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
    ''' Completion callback for the asynchronous M084 interview lookup. InvokeAsync calls it once
    ''' per finished, failed or cancelled call, on the synchronization context captured when the
    ''' call started.
    ''' </summary>
    Private Sub OnSelectM084_RT_INTERVIEWGatewayOperationCompleted(ByVal arg As Object)
        ' The Event-suffixed field is the delegate VB keeps behind the event and is Nothing while
        ' no handler is attached. Checking it first skips building the event args, so the outcome
        ' is silently dropped when nobody listens.
        If (Not (Me.SelectM084_RT_INTERVIEWGatewayCompletedEvent) Is Nothing) Then
            ' The callback receives an InvokeCompletedEventArgs from the protocol base class, so
            ' this cast holds for every call routed through InvokeAsync with this delegate.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a server fault
            ' or cancellation reaches subscribers through Error or Cancelled rather than as a
            ' thrown exception.
            RaiseEvent SelectM084_RT_INTERVIEWGatewayCompleted(Me, New SelectM084_RT_INTERVIEWGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' With literal use and wrapped style, the request body is one element named after the
    ''' operation, and each argument becomes a child element in declaration order. The action and
    ''' namespaces here must match the service's contract, or the server rejects or misroutes the
    ''' message.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM084_RT_INTERVIEW_ZENBETO_TOPGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM084_RT_INTERVIEW_ZENBETO_TOPGateway(ByVal dsUser As System.Data.DataSet) As M084_RT_INTERVIEW_DataSet
        ' Invoke looks up this method's SOAP metadata by the name string, so the string must stay
        ' identical to the method name. It blocks until the reply arrives and throws on transport
        ' errors or SOAP faults.
        Dim results() As Object = Me.Invoke("SelectM084_RT_INTERVIEW_ZENBETO_TOPGateway", New Object() {dsUser})
        ' The first element of the results array holds the operation's return value. If the server
        ' sends nothing, CType yields Nothing; if it is some other type, the cast throws
        ' InvalidCastException.
        Return CType(results(0),M084_RT_INTERVIEW_DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload with no user state. A call started this way cannot be singled out later
    ''' through CancelAsync(userState).
    ''' </summary>
    Public Overloads Sub SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayAsync(ByVal dsUser As System.Data.DataSet)
        Me.SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayAsync(dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request without blocking, and completion is reported only through the Completed
    ''' event. userState comes back in the event args and is the key CancelAsync uses to find this
    ''' call.
    ''' </summary>
    Public Overloads Sub SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayAsync(ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The delegate is created on first use and kept in the field, so repeated calls reuse one
        ' callback instance instead of allocating a new one each time.
        If (Me.SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayOperationCompleted Is Nothing) Then
            Me.SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayOperationCompleted = AddressOf Me.OnSelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayOperationCompleted
        End If
        ' InvokeAsync returns at once. The argument array must be in the same order as the
        ' synchronous method's parameters, because both share the metadata found by the operation
        ' name.
        Me.InvokeAsync("SelectM084_RT_INTERVIEW_ZENBETO_TOPGateway", New Object() {dsUser}, Me.SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the asynchronous M084 ZENBETO_TOP call, wired up in the long Async
    ''' overload above. It fires only when someone subscribes to the matching Completed event.
    ''' </summary>
    Private Sub OnSelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayCompleted(Me, New SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches an M085 dataset filtered by city, prefecture and airport codes, plus the caller's
    ''' user DataSet. The codes are plain strings sent as-is, with no checks or trimming on this
    ''' side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM085_DOME_CITY_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM085_DOME_CITY_Gateway(ByVal CITY_CD As String, ByVal PREFECTURE_CD As String, ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet) As M085_DOME_CITY_DataSet
        ' The positions in this array map to the wrapped child elements. Swapping CITY_CD and
        ' AIRPORT_CD here would send each value under the other element name.
        Dim results() As Object = Me.Invoke("SelectM085_DOME_CITY_Gateway", New Object() {CITY_CD, PREFECTURE_CD, AIRPORT_CD, dsUser})
        Return CType(results(0),M085_DOME_CITY_DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards to the five-argument overload, so both overloads share one delegate field and one
    ''' completion path.
    ''' </summary>
    Public Overloads Sub SelectM085_DOME_CITY_GatewayAsync(ByVal CITY_CD As String, ByVal PREFECTURE_CD As String, ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM085_DOME_CITY_GatewayAsync(CITY_CD, PREFECTURE_CD, AIRPORT_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM085_DOME_CITY_GatewayAsync(ByVal CITY_CD As String, ByVal PREFECTURE_CD As String, ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazy one-time wiring of the M085 completion delegate. Later calls find it already set.
        If (Me.SelectM085_DOME_CITY_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM085_DOME_CITY_GatewayOperationCompleted = AddressOf Me.OnSelectM085_DOME_CITY_GatewayOperationCompleted
        End If
        ' The same four arguments and order as the blocking call, with the completion delegate and
        ' userState added.
        Me.InvokeAsync("SelectM085_DOME_CITY_Gateway", New Object() {CITY_CD, PREFECTURE_CD, AIRPORT_CD, dsUser}, Me.SelectM085_DOME_CITY_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The M085 completion handler raises the event with the same four outcome fields that
    ''' InvokeAsync supplied.
    ''' </summary>
    Private Sub OnSelectM085_DOME_CITY_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM085_DOME_CITY_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM085_DOME_CITY_GatewayCompleted(Me, New SelectM085_DOME_CITY_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up M086 rows by RT_CD and SEQ. SEQ travels as a string, so the server, not this proxy,
    ''' decides how it is parsed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM086_RT_EN_INFO_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM086_RT_EN_INFO_Gateway(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet) As M086_RT_EN_INFO_DataSet
        ' A two-key lookup. The user DataSet always goes last, after the key values, as in every
        ' operation here.
        Dim results() As Object = Me.Invoke("SelectM086_RT_EN_INFO_Gateway", New Object() {RT_CD, SEQ, dsUser})
        Return CType(results(0),M086_RT_EN_INFO_DataSet)
    End Function
    
    ''' <summary>
    ''' Parameterless-state variant for the M086 lookup.
    ''' </summary>
    Public Overloads Sub SelectM086_RT_EN_INFO_GatewayAsync(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM086_RT_EN_INFO_GatewayAsync(RT_CD, SEQ, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM086_RT_EN_INFO_GatewayAsync(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The M086 delegate field is filled on the first asynchronous call and kept for the
        ' proxy's lifetime.
        If (Me.SelectM086_RT_EN_INFO_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM086_RT_EN_INFO_GatewayOperationCompleted = AddressOf Me.OnSelectM086_RT_EN_INFO_GatewayOperationCompleted
        End If
        ' Runs the M086 lookup in the background. The result or fault comes back through
        ' OnSelectM086_RT_EN_INFO_GatewayOperationCompleted.
        Me.InvokeAsync("SelectM086_RT_EN_INFO_Gateway", New Object() {RT_CD, SEQ, dsUser}, Me.SelectM086_RT_EN_INFO_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Repackages the M086 outcome into its own typed event args before raising the event.
    ''' </summary>
    Private Sub OnSelectM086_RT_EN_INFO_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM086_RT_EN_INFO_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM086_RT_EN_INFO_GatewayCompleted(Me, New SelectM086_RT_EN_INFO_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Name lookup for a carrier. CARRIER_CD and LANGUAGE_KBN pick the row, following the same
    ''' code-plus-language pattern as the country, city and airport name lookups below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM087_CARRIER_NMGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM087_CARRIER_NMGateway(ByVal CARRIER_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As M087_CARRIER_NM_DataSet
        ' Order is carrier code, then language, then user DataSet.
        Dim results() As Object = Me.Invoke("SelectM087_CARRIER_NMGateway", New Object() {CARRIER_CD, LANGUAGE_KBN, dsUser})
        Return CType(results(0),M087_CARRIER_NM_DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Overloads Sub SelectM087_CARRIER_NMGatewayAsync(ByVal CARRIER_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM087_CARRIER_NMGatewayAsync(CARRIER_CD, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM087_CARRIER_NMGatewayAsync(ByVal CARRIER_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Creates the M087 completion delegate on first use.
        If (Me.SelectM087_CARRIER_NMGatewayOperationCompleted Is Nothing) Then
            Me.SelectM087_CARRIER_NMGatewayOperationCompleted = AddressOf Me.OnSelectM087_CARRIER_NMGatewayOperationCompleted
        End If
        ' Background M087 request. An exception during the call lands in the event args' Error
        ' instead of being thrown here.
        Me.InvokeAsync("SelectM087_CARRIER_NMGateway", New Object() {CARRIER_CD, LANGUAGE_KBN, dsUser}, Me.SelectM087_CARRIER_NMGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The M087 completion handler does nothing when no Completed handler is attached.
    ''' </summary>
    Private Sub OnSelectM087_CARRIER_NMGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM087_CARRIER_NMGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM087_CARRIER_NMGatewayCompleted(Me, New SelectM087_CARRIER_NMGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Country name lookup keyed by COUNTRY_CD and LANGUAGE_KBN, returning a typed M088 dataset.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM088_COUNTRY_NMGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM088_COUNTRY_NMGateway(ByVal COUNTRY_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As M088_COUNTRY_NM_DataSet
        ' The operation name string must match both the method name and the SOAP metadata, or
        ' Invoke fails to find the method.
        Dim results() As Object = Me.Invoke("SelectM088_COUNTRY_NMGateway", New Object() {COUNTRY_CD, LANGUAGE_KBN, dsUser})
        Return CType(results(0),M088_COUNTRY_NM_DataSet)
    End Function
    
    ''' <summary>
    ''' Short overload for the country name lookup.
    ''' </summary>
    Public Overloads Sub SelectM088_COUNTRY_NMGatewayAsync(ByVal COUNTRY_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM088_COUNTRY_NMGatewayAsync(COUNTRY_CD, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM088_COUNTRY_NMGatewayAsync(ByVal COUNTRY_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' One-time creation of the M088 delegate field.
        If (Me.SelectM088_COUNTRY_NMGatewayOperationCompleted Is Nothing) Then
            Me.SelectM088_COUNTRY_NMGatewayOperationCompleted = AddressOf Me.OnSelectM088_COUNTRY_NMGatewayOperationCompleted
        End If
        ' Same argument order as the blocking country lookup, plus the callback and userState.
        Me.InvokeAsync("SelectM088_COUNTRY_NMGateway", New Object() {COUNTRY_CD, LANGUAGE_KBN, dsUser}, Me.SelectM088_COUNTRY_NMGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the M088 Completed event with the outcome of the finished call.
    ''' </summary>
    Private Sub OnSelectM088_COUNTRY_NMGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM088_COUNTRY_NMGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM088_COUNTRY_NMGatewayCompleted(Me, New SelectM088_COUNTRY_NMGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' City name lookup. It takes CITY_CD like M085, but pairs it with a language code instead of
    ''' prefecture and airport codes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM089_CITY_NMGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM089_CITY_NMGateway(ByVal CITY_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As M089_CITY_NM_DataSet
        ' The blocking city name request returns after the full response is deserialized.
        Dim results() As Object = Me.Invoke("SelectM089_CITY_NMGateway", New Object() {CITY_CD, LANGUAGE_KBN, dsUser})
        Return CType(results(0),M089_CITY_NM_DataSet)
    End Function
    
    ''' <summary>
    ''' Short overload with no user state.
    ''' </summary>
    Public Overloads Sub SelectM089_CITY_NMGatewayAsync(ByVal CITY_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM089_CITY_NMGatewayAsync(CITY_CD, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM089_CITY_NMGatewayAsync(ByVal CITY_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily wires the M089 completion delegate.
        If (Me.SelectM089_CITY_NMGatewayOperationCompleted Is Nothing) Then
            Me.SelectM089_CITY_NMGatewayOperationCompleted = AddressOf Me.OnSelectM089_CITY_NMGatewayOperationCompleted
        End If
        ' Asynchronous city name request.
        Me.InvokeAsync("SelectM089_CITY_NMGateway", New Object() {CITY_CD, LANGUAGE_KBN, dsUser}, Me.SelectM089_CITY_NMGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The M089 completion handler builds typed args from the framework's InvokeCompletedEventArgs.
    ''' </summary>
    Private Sub OnSelectM089_CITY_NMGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM089_CITY_NMGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM089_CITY_NMGatewayCompleted(Me, New SelectM089_CITY_NMGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Airport name lookup by AIRPORT_CD and LANGUAGE_KBN.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM090_AIRPORT_NMGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM090_AIRPORT_NMGateway(ByVal AIRPORT_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As M090_AIRPORT_NM_DataSet
        ' The argument array mirrors the parameter list, ending with the user DataSet.
        Dim results() As Object = Me.Invoke("SelectM090_AIRPORT_NMGateway", New Object() {AIRPORT_CD, LANGUAGE_KBN, dsUser})
        Return CType(results(0),M090_AIRPORT_NM_DataSet)
    End Function
    
    ''' <summary>
    ''' Short overload that sends Nothing as userState.
    ''' </summary>
    Public Overloads Sub SelectM090_AIRPORT_NMGatewayAsync(ByVal AIRPORT_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM090_AIRPORT_NMGatewayAsync(AIRPORT_CD, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM090_AIRPORT_NMGatewayAsync(ByVal AIRPORT_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' One-time creation of the M090 delegate.
        If (Me.SelectM090_AIRPORT_NMGatewayOperationCompleted Is Nothing) Then
            Me.SelectM090_AIRPORT_NMGatewayOperationCompleted = AddressOf Me.OnSelectM090_AIRPORT_NMGatewayOperationCompleted
        End If
        ' Asynchronous airport name request. The result arrives through the M090 Completed event.
        Me.InvokeAsync("SelectM090_AIRPORT_NMGateway", New Object() {AIRPORT_CD, LANGUAGE_KBN, dsUser}, Me.SelectM090_AIRPORT_NMGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the M090 Completed event only when a handler exists.
    ''' </summary>
    Private Sub OnSelectM090_AIRPORT_NMGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM090_AIRPORT_NMGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM090_AIRPORT_NMGatewayCompleted(Me, New SelectM090_AIRPORT_NMGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first of two M091 operations. Both return M091_RT_DEPARTMENT_GDS_TEL_NO_DataSet, but
    ''' they differ in filter parameters and SOAP action, so callers must pick the overload matching
    ''' the filters they hold.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM091_RT_DEPARTMENT_GDS_TEL_NO_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM091_RT_DEPARTMENT_GDS_TEL_NO_Gateway( _
                ByVal RT_CD As String,  _
                ByVal DEPARTMENT_CD As String,  _
                ByVal APP_KBN As String,  _
                ByVal TEL_NO_SEQ As String,  _
                ByVal dsUser As System.Data.DataSet) As M091_RT_DEPARTMENT_GDS_TEL_NO_DataSet
        ' Filters by RT_CD, DEPARTMENT_CD, APP_KBN and TEL_NO_SEQ, in that order, followed by the
        ' user DataSet.
        Dim results() As Object = Me.Invoke("SelectM091_RT_DEPARTMENT_GDS_TEL_NO_Gateway", New Object() {RT_CD, DEPARTMENT_CD, APP_KBN, TEL_NO_SEQ, dsUser})
        Return CType(results(0),M091_RT_DEPARTMENT_GDS_TEL_NO_DataSet)
    End Function
    
    ''' <summary>
    ''' Short overload for the four-filter M091 lookup.
    ''' </summary>
    Public Overloads Sub SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayAsync( _
                ByVal RT_CD As String,  _
                ByVal DEPARTMENT_CD As String,  _
                ByVal APP_KBN As String,  _
                ByVal TEL_NO_SEQ As String,  _
                ByVal dsUser As System.Data.DataSet)
        Me.SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayAsync(RT_CD, DEPARTMENT_CD, APP_KBN, TEL_NO_SEQ, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form of the four-filter M091 lookup. Its delegate field and event are separate from
    ''' the FOR_WEB variant's, so the two can run side by side without mixing callbacks.
    ''' </summary>
    Public Overloads Sub SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal APP_KBN As String, ByVal TEL_NO_SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Creates the M091 completion delegate on first use.
        If (Me.SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayOperationCompleted = AddressOf Me.OnSelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayOperationCompleted
        End If
        ' The positional order must match the blocking variant above exactly.
        Me.InvokeAsync("SelectM091_RT_DEPARTMENT_GDS_TEL_NO_Gateway", New Object() {RT_CD, DEPARTMENT_CD, APP_KBN, TEL_NO_SEQ, dsUser}, Me.SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the four-filter M091 call only. FOR_WEB results go through their own
    ''' handler below.
    ''' </summary>
    Private Sub OnSelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayCompleted(Me, New SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The second M091 operation returns the same dataset type, selected by RT_CD, DEPARTMENT_CD,
    ''' GDS_KBN, CARRIER_CD and departure and arrival place codes instead of APP_KBN and TEL_NO_SEQ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGateway( _
                ByVal RT_CD As String,  _
                ByVal DEPARTMENT_CD As String,  _
                ByVal GDS_KBN As String,  _
                ByVal CARRIER_CD As String,  _
                ByVal DEP_PLACE_CD As String,  _
                ByVal ARR_PLACE_CD As String,  _
                ByVal dsUser As System.Data.DataSet) As M091_RT_DEPARTMENT_GDS_TEL_NO_DataSet
        ' Seven positional arguments. DEP_PLACE_CD and ARR_PLACE_CD share a type, so swapping them
        ' compiles cleanly but sends reversed values.
        Dim results() As Object = Me.Invoke("SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGateway", New Object() {RT_CD, DEPARTMENT_CD, GDS_KBN, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, dsUser})
        Return CType(results(0),M091_RT_DEPARTMENT_GDS_TEL_NO_DataSet)
    End Function
    
    ''' <summary>
    ''' Short overload for the FOR_WEB lookup.
    ''' </summary>
    Public Overloads Sub SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayAsync( _
                ByVal RT_CD As String,  _
                ByVal DEPARTMENT_CD As String,  _
                ByVal GDS_KBN As String,  _
                ByVal CARRIER_CD As String,  _
                ByVal DEP_PLACE_CD As String,  _
                ByVal ARR_PLACE_CD As String,  _
                ByVal dsUser As System.Data.DataSet)
        ' Forwards all six filters and the user DataSet, with a Nothing user state.
        Me.SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayAsync(RT_CD, DEPARTMENT_CD, GDS_KBN, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal GDS_KBN As String, ByVal CARRIER_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazy creation of the FOR_WEB delegate field.
        If (Me.SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayOperationCompleted Is Nothing) Then
            Me.SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayOperationCompleted = AddressOf Me.OnSelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayOperationCompleted
        End If
        ' Asynchronous FOR_WEB request, in the same argument order as the blocking call.
        Me.InvokeAsync("SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGateway", New Object() {RT_CD, DEPARTMENT_CD, GDS_KBN, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, dsUser}, Me.SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The FOR_WEB completion handler raises its own Completed event, distinct from the plain M091
    ''' one.
    ''' </summary>
    Private Sub OnSelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayCompleted(Me, New SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Queue lookup keyed by RT_CD, DEPARTMENT_CD, QUE_KBN and SEQ, returning a typed M092 dataset.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM092_RT_DEPARTMENT_QUE_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM092_RT_DEPARTMENT_QUE_Gateway(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal QUE_KBN As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet) As M092_RT_DEPARTMENT_QUE_DataSet
        ' SEQ is sent as a string, like M086's SEQ.
        Dim results() As Object = Me.Invoke("SelectM092_RT_DEPARTMENT_QUE_Gateway", New Object() {RT_CD, DEPARTMENT_CD, QUE_KBN, SEQ, dsUser})
        Return CType(results(0),M092_RT_DEPARTMENT_QUE_DataSet)
    End Function
    
    ''' <summary>
    ''' Short overload for the M092 lookup.
    ''' </summary>
    Public Overloads Sub SelectM092_RT_DEPARTMENT_QUE_GatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal QUE_KBN As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM092_RT_DEPARTMENT_QUE_GatewayAsync(RT_CD, DEPARTMENT_CD, QUE_KBN, SEQ, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM092_RT_DEPARTMENT_QUE_GatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal QUE_KBN As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' One-time creation of the M092 completion delegate.
        If (Me.SelectM092_RT_DEPARTMENT_QUE_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM092_RT_DEPARTMENT_QUE_GatewayOperationCompleted = AddressOf Me.OnSelectM092_RT_DEPARTMENT_QUE_GatewayOperationCompleted
        End If
        ' Background M092 request.
        Me.InvokeAsync("SelectM092_RT_DEPARTMENT_QUE_Gateway", New Object() {RT_CD, DEPARTMENT_CD, QUE_KBN, SEQ, dsUser}, Me.SelectM092_RT_DEPARTMENT_QUE_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the M092 Completed event when a handler is attached.
    ''' </summary>
    Private Sub OnSelectM092_RT_DEPARTMENT_QUE_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM092_RT_DEPARTMENT_QUE_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM092_RT_DEPARTMENT_QUE_GatewayCompleted(Me, New SelectM092_RT_DEPARTMENT_QUE_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Cancels the pending asynchronous call started with the same userState. The cancelled call
    ''' still runs its completion handler, with Cancelled set in the event args.
    ''' </summary>
    Public Overloads Sub CancelAsync(ByVal userState As Object)
        ' Delegates to the protocol base class, which tracks pending calls by their user state.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Returns True only for a URL whose host is localhost, compared without case, and whose port
    ''' is 1024 or higher.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing or empty input returns False before parsing, so it never reaches the Uri
        ' constructor.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' A relative or malformed URL makes this constructor throw UriFormatException instead of
        ' returning False.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' Example: host LocalHost on port 8080 passes both tests and returns True. An http URL
        ' with no explicit port gets port 80 and returns False. A loopback IP address also returns
        ' False, because only the host name is compared.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class
