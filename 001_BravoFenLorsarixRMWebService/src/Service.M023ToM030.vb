' Client-side SOAP proxy calls for a group of lookup operations, each sending its string keys plus
' the dsUser DataSet to the remote service and getting back a typed DataSet. Most operations
' follow one pattern: a blocking function that packs the arguments into an object array and calls
' Invoke, an overload that forwards to the async variant with no user state, an async variant that
' lazily stores a completion callback in an instance field and calls InvokeAsync, and a private
' handler that turns the framework's completion arguments into a typed Completed event. The
' argument arrays must list values in the same order as the method parameters, because the base
' protocol matches them by position against the method's signature. In every call shown, dsUser is
' the last argument.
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
    ''' Starts SelectM023_COMMON_SUP_BY_RT_CDGateway without blocking; userState is handed to
    ''' InvokeAsync and comes back untouched as UserState in the Completed event, so a caller can
    ''' match results to requests when several calls are pending on one proxy.
    ''' </summary>
    Public Overloads Sub SelectM023_COMMON_SUP_BY_RT_CDGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback delegate is created on first use and then kept in this field, so later
        ' calls on the same proxy instance reuse one delegate instead of binding a new one each
        ' time.
        If (Me.SelectM023_COMMON_SUP_BY_RT_CDGatewayOperationCompleted Is Nothing) Then
            Me.SelectM023_COMMON_SUP_BY_RT_CDGatewayOperationCompleted = AddressOf Me.OnSelectM023_COMMON_SUP_BY_RT_CDGatewayOperationCompleted
        End If
        ' InvokeAsync returns at once; when the reply, a fault or a cancellation arrives, the base
        ' class posts the stored callback through the async operation captured at call time, so a
        ' caller on a UI thread gets the handler back on that thread.
        Me.InvokeAsync("SelectM023_COMMON_SUP_BY_RT_CDGateway", New Object() {COMMON_SUP_CD, RT_CD, dsUser}, Me.SelectM023_COMMON_SUP_BY_RT_CDGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler shared by every async M023 call on this instance; arg is the
    ''' InvokeCompletedEventArgs built by the base protocol.
    ''' </summary>
    Private Sub OnSelectM023_COMMON_SUP_BY_RT_CDGatewayOperationCompleted(ByVal arg As Object)
        ' SelectM023_COMMON_SUP_BY_RT_CDGatewayCompletedEvent is the backing delegate Visual Basic
        ' generates for the event; if no handler is attached, the event args are not built and the
        ' result of the call is dropped.
        If (Not (Me.SelectM023_COMMON_SUP_BY_RT_CDGatewayCompletedEvent) Is Nothing) Then
            ' The base protocol passes InvokeCompletedEventArgs to this callback, carrying
            ' Results, Error, Cancelled and UserState together.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values are copied into the typed args; on a faulted or cancelled call
            ' Results may be Nothing, so subscribers need to check Error and Cancelled before
            ' reading the result.
            RaiseEvent SelectM023_COMMON_SUP_BY_RT_CDGatewayCompleted(Me, New SelectM023_COMMON_SUP_BY_RT_CDGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds the call to a document/literal wrapped SOAP operation: the request is one element
    ''' named after the operation, with each parameter as a child element in the service namespace,
    ''' and the first argument is the SOAPAction value the server routes on. This blocking form
    ''' sends COMMON_SUP_CD, RT_CD, four flag strings and dsUser, and returns the typed M023
    ''' DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM023_COMMON_SUP_BY_RT_CD_B2BGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM023_COMMON_SUP_BY_RT_CD_B2BGateway(ByVal COMMON_SUP_CD As String, ByVal RT_CD As String, ByVal TICKET_FLG As String, ByVal INFINI_B2B_FLG As String, ByVal OPTION_FLG As String, ByVal HOTEL_FLG As String, ByVal dsUser As System.Data.DataSet) As M023_COMMON_SUP_DataSet
        ' Invoke blocks until the reply arrives and throws on a SOAP fault or transport error; the
        ' seven values must stay in parameter order, because a flag moved to another slot would
        ' still compile but be sent under another element name.
        Dim results() As Object = Me.Invoke("SelectM023_COMMON_SUP_BY_RT_CD_B2BGateway", New Object() {COMMON_SUP_CD, RT_CD, TICKET_FLG, INFINI_B2B_FLG, OPTION_FLG, HOTEL_FLG, dsUser})
        ' With no ByRef parameters the reply array holds only the return value, so index 0 is the
        ' deserialized DataSet; if it is Nothing, CType yields Nothing rather than throwing.
        Return CType(results(0),M023_COMMON_SUP_DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload for callers that do not need to correlate results; the Completed
    ''' event's UserState will be Nothing.
    ''' </summary>
    Public Overloads Sub SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal RT_CD As String, ByVal TICKET_FLG As String, ByVal INFINI_B2B_FLG As String, ByVal OPTION_FLG As String, ByVal HOTEL_FLG As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayAsync(COMMON_SUP_CD, RT_CD, TICKET_FLG, INFINI_B2B_FLG, OPTION_FLG, HOTEL_FLG, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form of the B2B lookup; its seven-element array mirrors the one built by the blocking
    ''' function, so both paths send the same request.
    ''' </summary>
    Public Overloads Sub SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal RT_CD As String, ByVal TICKET_FLG As String, ByVal INFINI_B2B_FLG As String, ByVal OPTION_FLG As String, ByVal HOTEL_FLG As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Each operation has its own callback field and event, so completions of this call never
        ' raise the plain M023 event and vice versa.
        If (Me.SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayOperationCompleted Is Nothing) Then
            Me.SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayOperationCompleted = AddressOf Me.OnSelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayOperationCompleted
        End If
        ' The operation name string must match the name of the blocking function, which is how the
        ' base protocol finds the SOAP binding attribute and parameter list to serialize.
        Me.InvokeAsync("SelectM023_COMMON_SUP_BY_RT_CD_B2BGateway", New Object() {COMMON_SUP_CD, RT_CD, TICKET_FLG, INFINI_B2B_FLG, OPTION_FLG, HOTEL_FLG, dsUser}, Me.SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayOperationCompleted(ByVal arg As Object)
        ' The typed args receive the whole Results array rather than only element 0.
        If (Not (Me.SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayCompleted(Me, New SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking lookup by RT_CD and GDS_KBN plus dsUser, returning M024_COMMON_SUP_GDS_DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM024_COMMON_SUP_GDSGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM024_COMMON_SUP_GDSGateway(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal dsUser As System.Data.DataSet) As M024_COMMON_SUP_GDS_DataSet
        ' Example: RT_CD "X" and GDS_KBN "Y" produce {"X", "Y", dsUser}, three elements for the
        ' three parameters, each written as its own child element of the request.
        Dim results() As Object = Me.Invoke("SelectM024_COMMON_SUP_GDSGateway", New Object() {RT_CD, GDS_KBN, dsUser})
        ' If the reply deserializes to another type, CType throws InvalidCastException here rather
        ' than returning a partly filled DataSet.
        Return CType(results(0),M024_COMMON_SUP_GDS_DataSet)
    End Function
    
    Public Overloads Sub SelectM024_COMMON_SUP_GDSGatewayAsync(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as userState to the four-argument overload below.
        Me.SelectM024_COMMON_SUP_GDSGatewayAsync(RT_CD, GDS_KBN, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Unlike the blocking call, a remote fault does not throw to the caller here; it arrives later
    ''' as Error in the Completed event.
    ''' </summary>
    Public Overloads Sub SelectM024_COMMON_SUP_GDSGatewayAsync(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM024_COMMON_SUP_GDSGatewayOperationCompleted Is Nothing) Then
            Me.SelectM024_COMMON_SUP_GDSGatewayOperationCompleted = AddressOf Me.OnSelectM024_COMMON_SUP_GDSGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM024_COMMON_SUP_GDSGateway", New Object() {RT_CD, GDS_KBN, dsUser}, Me.SelectM024_COMMON_SUP_GDSGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM024_COMMON_SUP_GDSGatewayOperationCompleted(ByVal arg As Object)
        ' Only raises SelectM024_COMMON_SUP_GDSGatewayCompleted when a handler is attached;
        ' otherwise the completion is ignored.
        If (Not (Me.SelectM024_COMMON_SUP_GDSGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM024_COMMON_SUP_GDSGatewayCompleted(Me, New SelectM024_COMMON_SUP_GDSGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking M025 lookup; TEL_NO_SORT is sent as a string like the other keys, placed between
    ''' GDS_KBN and dsUser in the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM025_COMMON_SUP_GDS_TEL_NOGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM025_COMMON_SUP_GDS_TEL_NOGateway(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal TEL_NO_SORT As String, ByVal dsUser As System.Data.DataSet) As M025_COMMON_SUP_GDS_TEL_NO_DataSet
        Dim results() As Object = Me.Invoke("SelectM025_COMMON_SUP_GDS_TEL_NOGateway", New Object() {RT_CD, GDS_KBN, TEL_NO_SORT, dsUser})
        ' Same return type as the FOR_WEB variant below, so a caller can process both results with
        ' one code path.
        Return CType(results(0),M025_COMMON_SUP_GDS_TEL_NO_DataSet)
    End Function
    
    Public Overloads Sub SelectM025_COMMON_SUP_GDS_TEL_NOGatewayAsync(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal TEL_NO_SORT As String, ByVal dsUser As System.Data.DataSet)
        ' Passes Nothing as userState; the result is reported through
        ' SelectM025_COMMON_SUP_GDS_TEL_NOGatewayCompleted.
        Me.SelectM025_COMMON_SUP_GDS_TEL_NOGatewayAsync(RT_CD, GDS_KBN, TEL_NO_SORT, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM025_COMMON_SUP_GDS_TEL_NOGatewayAsync(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal TEL_NO_SORT As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM025_COMMON_SUP_GDS_TEL_NOGatewayOperationCompleted Is Nothing) Then
            Me.SelectM025_COMMON_SUP_GDS_TEL_NOGatewayOperationCompleted = AddressOf Me.OnSelectM025_COMMON_SUP_GDS_TEL_NOGatewayOperationCompleted
        End If
        ' Four values in parameter order: RT_CD, GDS_KBN, TEL_NO_SORT, dsUser.
        Me.InvokeAsync("SelectM025_COMMON_SUP_GDS_TEL_NOGateway", New Object() {RT_CD, GDS_KBN, TEL_NO_SORT, dsUser}, Me.SelectM025_COMMON_SUP_GDS_TEL_NOGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM025_COMMON_SUP_GDS_TEL_NOGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM025_COMMON_SUP_GDS_TEL_NOGatewayCompletedEvent) Is Nothing) Then
            ' The cast relies on the callback being registered only through InvokeAsync above,
            ' which supplies InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM025_COMMON_SUP_GDS_TEL_NOGatewayCompleted(Me, New SelectM025_COMMON_SUP_GDS_TEL_NOGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Variant of the M025 lookup filtered by CARRIER_CD, DEP_PLACE_CD and ARR_PLACE_CD instead of
    ''' a sort key, returning the same M025_COMMON_SUP_GDS_TEL_NO_DataSet type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGateway(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal CARRIER_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_CD As String, ByVal dsUser As System.Data.DataSet) As M025_COMMON_SUP_GDS_TEL_NO_DataSet
        ' Six values: RT_CD, GDS_KBN, the carrier and two place codes, then dsUser; DEP_PLACE_CD
        ' and ARR_PLACE_CD are adjacent strings, so swapping them would compile and send each
        ' value under the other's element name.
        Dim results() As Object = Me.Invoke("SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGateway", New Object() {RT_CD, GDS_KBN, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, dsUser})
        Return CType(results(0),M025_COMMON_SUP_GDS_TEL_NO_DataSet)
    End Function
    
    Public Overloads Sub SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayAsync(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal CARRIER_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards all six arguments with Nothing as userState.
        Me.SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayAsync(RT_CD, GDS_KBN, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayAsync(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal CARRIER_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayOperationCompleted Is Nothing) Then
            Me.SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayOperationCompleted = AddressOf Me.OnSelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGateway", New Object() {RT_CD, GDS_KBN, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, dsUser}, Me.SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the FOR_WEB event, separate from the plain M025 event, so handlers must
            ' subscribe to the variant they call.
            RaiseEvent SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayCompleted(Me, New SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking M026 lookup keyed by COMMON_SUP_CD and APP_KBN plus dsUser.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM026_COMMON_SUP_APP_KBNGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM026_COMMON_SUP_APP_KBNGateway(ByVal COMMON_SUP_CD As String, ByVal APP_KBN As String, ByVal dsUser As System.Data.DataSet) As M026_COMMON_SUP_APP_KBN_DataSet
        ' Three values in parameter order; index 0 of the reply is cast to
        ' M026_COMMON_SUP_APP_KBN_DataSet.
        Dim results() As Object = Me.Invoke("SelectM026_COMMON_SUP_APP_KBNGateway", New Object() {COMMON_SUP_CD, APP_KBN, dsUser})
        Return CType(results(0),M026_COMMON_SUP_APP_KBN_DataSet)
    End Function
    
    Public Overloads Sub SelectM026_COMMON_SUP_APP_KBNGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal APP_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM026_COMMON_SUP_APP_KBNGatewayAsync(COMMON_SUP_CD, APP_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM026_COMMON_SUP_APP_KBNGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal APP_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM026_COMMON_SUP_APP_KBNGatewayOperationCompleted Is Nothing) Then
            Me.SelectM026_COMMON_SUP_APP_KBNGatewayOperationCompleted = AddressOf Me.OnSelectM026_COMMON_SUP_APP_KBNGatewayOperationCompleted
        End If
        ' Starts the M026 call; the shared callback created above routes the completion to the
        ' M026 handler.
        Me.InvokeAsync("SelectM026_COMMON_SUP_APP_KBNGateway", New Object() {COMMON_SUP_CD, APP_KBN, dsUser}, Me.SelectM026_COMMON_SUP_APP_KBNGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM026_COMMON_SUP_APP_KBNGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM026_COMMON_SUP_APP_KBNGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion into SelectM026_COMMON_SUP_APP_KBNGatewayCompletedEventArgs for
            ' subscribers.
            RaiseEvent SelectM026_COMMON_SUP_APP_KBNGatewayCompleted(Me, New SelectM026_COMMON_SUP_APP_KBNGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking M027 lookup keyed by COMMON_SUP_CD, QUE_KBN and SEQ; SEQ is a string parameter, so
    ''' any numeric value must be formatted by the caller before the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM027_COMMON_SUP_QUEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM027_COMMON_SUP_QUEGateway(ByVal COMMON_SUP_CD As String, ByVal QUE_KBN As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet) As M027_COMMON_SUP_QUE_DataSet
        ' Four values: COMMON_SUP_CD, QUE_KBN, SEQ, dsUser.
        Dim results() As Object = Me.Invoke("SelectM027_COMMON_SUP_QUEGateway", New Object() {COMMON_SUP_CD, QUE_KBN, SEQ, dsUser})
        Return CType(results(0),M027_COMMON_SUP_QUE_DataSet)
    End Function
    
    Public Overloads Sub SelectM027_COMMON_SUP_QUEGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal QUE_KBN As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM027_COMMON_SUP_QUEGatewayAsync(COMMON_SUP_CD, QUE_KBN, SEQ, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM027_COMMON_SUP_QUEGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal QUE_KBN As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM027_COMMON_SUP_QUEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM027_COMMON_SUP_QUEGatewayOperationCompleted = AddressOf Me.OnSelectM027_COMMON_SUP_QUEGatewayOperationCompleted
        End If
        ' Same four-value array as the blocking call, plus the callback and userState for the
        ' completion.
        Me.InvokeAsync("SelectM027_COMMON_SUP_QUEGateway", New Object() {COMMON_SUP_CD, QUE_KBN, SEQ, dsUser}, Me.SelectM027_COMMON_SUP_QUEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM027_COMMON_SUP_QUEGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM027_COMMON_SUP_QUEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises SelectM027_COMMON_SUP_QUEGatewayCompleted only when a handler is attached.
            RaiseEvent SelectM027_COMMON_SUP_QUEGatewayCompleted(Me, New SelectM027_COMMON_SUP_QUEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' FOR_WEB variant of the M027 lookup, filtered by carrier and departure and arrival codes like
    ''' the M025 FOR_WEB call but keyed by COMMON_SUP_CD instead of RT_CD; returns the same
    ''' M027_COMMON_SUP_QUE_DataSet type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM027_COMMON_SUP_QUE_FOR_WEBGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM027_COMMON_SUP_QUE_FOR_WEBGateway(ByVal COMMON_SUP_CD As String, ByVal QUE_KBN As String, ByVal CARRIER_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_CD As String, ByVal dsUser As System.Data.DataSet) As M027_COMMON_SUP_QUE_DataSet
        ' Six values in parameter order, with dsUser last.
        Dim results() As Object = Me.Invoke("SelectM027_COMMON_SUP_QUE_FOR_WEBGateway", New Object() {COMMON_SUP_CD, QUE_KBN, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, dsUser})
        Return CType(results(0),M027_COMMON_SUP_QUE_DataSet)
    End Function
    
    Public Overloads Sub SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal QUE_KBN As String, ByVal CARRIER_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayAsync(COMMON_SUP_CD, QUE_KBN, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal QUE_KBN As String, ByVal CARRIER_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayOperationCompleted Is Nothing) Then
            Me.SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayOperationCompleted = AddressOf Me.OnSelectM027_COMMON_SUP_QUE_FOR_WEBGatewayOperationCompleted
        End If
        ' The async array must stay identical in order to the blocking array above.
        Me.InvokeAsync("SelectM027_COMMON_SUP_QUE_FOR_WEBGateway", New Object() {COMMON_SUP_CD, QUE_KBN, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, dsUser}, Me.SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM027_COMMON_SUP_QUE_FOR_WEBGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Separate event from the plain M027 lookup, even though both carry the same DataSet
            ' type.
            RaiseEvent SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayCompleted(Me, New SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking M028 lookup keyed by COMMON_SUP_CD and SYS_CTRL_KBN plus dsUser.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM028_COMMON_SUP_SYS_CTRL_FLGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM028_COMMON_SUP_SYS_CTRL_FLGGateway(ByVal COMMON_SUP_CD As String, ByVal SYS_CTRL_KBN As String, ByVal dsUser As System.Data.DataSet) As M028_COMMON_SUP_SYS_CTRL_FLG_DataSet
        Dim results() As Object = Me.Invoke("SelectM028_COMMON_SUP_SYS_CTRL_FLGGateway", New Object() {COMMON_SUP_CD, SYS_CTRL_KBN, dsUser})
        ' Index 0 of the reply is cast to M028_COMMON_SUP_SYS_CTRL_FLG_DataSet.
        Return CType(results(0),M028_COMMON_SUP_SYS_CTRL_FLG_DataSet)
    End Function
    
    Public Overloads Sub SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SYS_CTRL_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayAsync(COMMON_SUP_CD, SYS_CTRL_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SYS_CTRL_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayOperationCompleted Is Nothing) Then
            Me.SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayOperationCompleted = AddressOf Me.OnSelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayOperationCompleted
        End If
        ' Starts the M028 call; results come back through
        ' SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayCompleted.
        Me.InvokeAsync("SelectM028_COMMON_SUP_SYS_CTRL_FLGGateway", New Object() {COMMON_SUP_CD, SYS_CTRL_KBN, dsUser}, Me.SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the four completion values into the typed M028 args.
            RaiseEvent SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayCompleted(Me, New SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking M029 lookup keyed by COMMON_SUP_CD and MAIL_KBN plus dsUser.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM029_COMMON_SUP_MAILGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM029_COMMON_SUP_MAILGateway(ByVal COMMON_SUP_CD As String, ByVal MAIL_KBN As String, ByVal dsUser As System.Data.DataSet) As M029_COMMON_SUP_MAIL_DataSet
        ' Three values in parameter order; Invoke throws on a SOAP fault instead of returning an
        ' empty DataSet.
        Dim results() As Object = Me.Invoke("SelectM029_COMMON_SUP_MAILGateway", New Object() {COMMON_SUP_CD, MAIL_KBN, dsUser})
        Return CType(results(0),M029_COMMON_SUP_MAIL_DataSet)
    End Function
    
    Public Overloads Sub SelectM029_COMMON_SUP_MAILGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal MAIL_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM029_COMMON_SUP_MAILGatewayAsync(COMMON_SUP_CD, MAIL_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM029_COMMON_SUP_MAILGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal MAIL_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM029_COMMON_SUP_MAILGatewayOperationCompleted Is Nothing) Then
            Me.SelectM029_COMMON_SUP_MAILGatewayOperationCompleted = AddressOf Me.OnSelectM029_COMMON_SUP_MAILGatewayOperationCompleted
        End If
        ' Starts the M029 call with the lazily created callback.
        Me.InvokeAsync("SelectM029_COMMON_SUP_MAILGateway", New Object() {COMMON_SUP_CD, MAIL_KBN, dsUser}, Me.SelectM029_COMMON_SUP_MAILGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM029_COMMON_SUP_MAILGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM029_COMMON_SUP_MAILGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises SelectM029_COMMON_SUP_MAILGatewayCompleted only when a handler is attached.
            RaiseEvent SelectM029_COMMON_SUP_MAILGatewayCompleted(Me, New SelectM029_COMMON_SUP_MAILGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking M030 lookup keyed by COMMON_SUP_CD and TEL_KBN plus dsUser, returning
    ''' M030_COMMON_SUP_TEL_DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM030_COMMON_SUP_TELGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM030_COMMON_SUP_TELGateway(ByVal COMMON_SUP_CD As String, ByVal TEL_KBN As String, ByVal dsUser As System.Data.DataSet) As M030_COMMON_SUP_TEL_DataSet
        ' Three values: COMMON_SUP_CD, TEL_KBN, dsUser.
        Dim results() As Object = Me.Invoke("SelectM030_COMMON_SUP_TELGateway", New Object() {COMMON_SUP_CD, TEL_KBN, dsUser})
        Return CType(results(0),M030_COMMON_SUP_TEL_DataSet)
    End Function
    
    Public Overloads Sub SelectM030_COMMON_SUP_TELGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal TEL_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as userState to the overload that takes a user state.
        Me.SelectM030_COMMON_SUP_TELGatewayAsync(COMMON_SUP_CD, TEL_KBN, dsUser, Nothing)
    End Sub
    
End Class
