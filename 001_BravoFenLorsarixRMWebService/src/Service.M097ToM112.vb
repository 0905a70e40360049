' Calls a remote SOAP service from the client side to fetch master-data lookups, returning each
' result as a DataSet. Each operation has three parts. A blocking function passes its arguments by
' position to Invoke and casts the first result. Two Async overloads start the same request
' through InvokeAsync. A private callback turns the finished call into a public Completed event.
' The async path uses one callback delegate field per operation, filled on first use and reused
' after that; every request also sends dsUser, a DataSet passed along with the lookup keys.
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
    ''' Runs when an asynchronous SelectM096_RT_EMP_DEPARTMENT_DTL_Gateway call finishes.
    ''' InvokeAsync hands the completion data in as a plain Object, so it is cast back before being
    ''' repackaged for subscribers.
    ''' </summary>
    Private Sub OnSelectM096_RT_EMP_DEPARTMENT_DTL_GatewayOperationCompleted(ByVal arg As Object)
        ' VB names an event's hidden backing field as the event name plus Event. That field is
        ' Nothing while no handler is attached, so this test skips building event arguments that
        ' nobody would receive.
        If (Not (Me.SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayCompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs to callbacks it was given through
            ' InvokeAsync, which is what this CType relies on.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the operation-specific
            ' arguments. Handlers therefore see the returned data, any failure, whether the call
            ' was cancelled, and the userState given when the call started.
            RaiseEvent SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayCompleted(Me, New SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM097_BLOCK_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM097_BLOCK_Gateway(ByVal CITY_CD As String, ByVal BLOCK_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As M097_BLOCK_DataSet
        ' Invoke finds this method by the name string and reads its SOAP attribute, then maps the
        ' array by position onto the method's parameters. The string must match the method name
        ' exactly and the array must follow the signature: here index 0 is CITY_CD, 1 BLOCK_CD, 2
        ' LANGUAGE_KBN and 3 dsUser. The call blocks until the response arrives and throws on a
        ' SOAP fault or transport error.
        Dim results() As Object = Me.Invoke("SelectM097_BLOCK_Gateway", New Object() {CITY_CD, BLOCK_CD, LANGUAGE_KBN, dsUser})
        ' Index 0 of the returned array holds the deserialized return value. CType throws
        ' InvalidCastException if it is some other type, and an empty return comes back as
        ' Nothing.
        Return CType(results(0),M097_BLOCK_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM097_BLOCK_GatewayAsync(ByVal CITY_CD As String, ByVal BLOCK_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with a Nothing userState, so the Completed event's UserState is Nothing and
        ' overlapping calls of this operation cannot be told apart by it.
        Me.SelectM097_BLOCK_GatewayAsync(CITY_CD, BLOCK_CD, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM097_BLOCK_GatewayAsync(ByVal CITY_CD As String, ByVal BLOCK_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback delegate is created on the first async call and stored in the field, so
        ' later calls reuse that one delegate instead of allocating a new one each time.
        If (Me.SelectM097_BLOCK_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM097_BLOCK_GatewayOperationCompleted = AddressOf Me.OnSelectM097_BLOCK_GatewayOperationCompleted
        End If
        ' Returns at once while the request runs in the background. When it ends, the base class
        ' posts the delegate above through the synchronization context captured by this call, so
        ' in a UI application the completion handler runs on the thread that started the request.
        Me.InvokeAsync("SelectM097_BLOCK_Gateway", New Object() {CITY_CD, BLOCK_CD, LANGUAGE_KBN, dsUser}, Me.SelectM097_BLOCK_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Connects the base-class completion of SelectM097_BLOCK_Gateway to its public Completed
    ''' event. The M097_BLOCK_DataSet result travels inside Results and is not cast here.
    ''' </summary>
    Private Sub OnSelectM097_BLOCK_GatewayOperationCompleted(ByVal arg As Object)
        ' With no subscriber the whole outcome, including any Error from a failed request, is
        ' discarded at this point.
        If (Not (Me.SelectM097_BLOCK_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM097_BLOCK_GatewayCompleted(Me, New SelectM097_BLOCK_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM097_BLOCK_DTL_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM097_BLOCK_DTL_Gateway(ByVal CITY_CD As String, ByVal BLOCK_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Follows the same positional rules as the BLOCK lookup above, but the result is an
        ' untyped DataSet. Callers reach its tables and columns by name rather than through typed
        ' members.
        Dim results() As Object = Me.Invoke("SelectM097_BLOCK_DTL_Gateway", New Object() {CITY_CD, BLOCK_CD, LANGUAGE_KBN, dsUser})
        ' The cast to DataSet also accepts any DataSet subclass the serializer produced.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM097_BLOCK_DTL_GatewayAsync(ByVal CITY_CD As String, ByVal BLOCK_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' The four-argument form delegates to the five-argument overload below, passing Nothing as
        ' userState.
        Me.SelectM097_BLOCK_DTL_GatewayAsync(CITY_CD, BLOCK_CD, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM097_BLOCK_DTL_GatewayAsync(ByVal CITY_CD As String, ByVal BLOCK_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Each operation has its own delegate field, so each callback stays bound to its own
        ' completion method and a BLOCK_DTL result never raises the BLOCK event.
        If (Me.SelectM097_BLOCK_DTL_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM097_BLOCK_DTL_GatewayOperationCompleted = AddressOf Me.OnSelectM097_BLOCK_DTL_GatewayOperationCompleted
        End If
        ' This argument array must mirror the synchronous Invoke call above element for element;
        ' if the two differ, sync and async callers send different requests.
        Me.InvokeAsync("SelectM097_BLOCK_DTL_Gateway", New Object() {CITY_CD, BLOCK_CD, LANGUAGE_KBN, dsUser}, Me.SelectM097_BLOCK_DTL_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handlers receive the outcome only through the SelectM097_BLOCK_DTL_GatewayCompletedEventArgs
    ''' built here, carrying Results, Error, Cancelled and UserState.
    ''' </summary>
    Private Sub OnSelectM097_BLOCK_DTL_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM097_BLOCK_DTL_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM097_BLOCK_DTL_GatewayCompleted(Me, New SelectM097_BLOCK_DTL_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM099_RT_MINIX_INFOGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM099_RT_MINIX_INFOGateway(ByVal CITY_CD As String, ByVal GOODS_KBN As String, ByVal dsUser As System.Data.DataSet) As M099_RT_MINIX_INFO_DataSet
        ' Only three values go over the wire: index 0 CITY_CD, 1 GOODS_KBN, 2 dsUser. With
        ' literal, wrapped parameters the XML element names come from the parameter names, so
        ' renaming a parameter changes the request the service receives.
        Dim results() As Object = Me.Invoke("SelectM099_RT_MINIX_INFOGateway", New Object() {CITY_CD, GOODS_KBN, dsUser})
        Return CType(results(0),M099_RT_MINIX_INFO_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM099_RT_MINIX_INFOGatewayAsync(ByVal CITY_CD As String, ByVal GOODS_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Supplies Nothing as userState; use the five-part overload to tag the call.
        Me.SelectM099_RT_MINIX_INFOGatewayAsync(CITY_CD, GOODS_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM099_RT_MINIX_INFOGatewayAsync(ByVal CITY_CD As String, ByVal GOODS_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM099_RT_MINIX_INFOGatewayOperationCompleted Is Nothing) Then
            Me.SelectM099_RT_MINIX_INFOGatewayOperationCompleted = AddressOf Me.OnSelectM099_RT_MINIX_INFOGatewayOperationCompleted
        End If
        ' Starts the request with the same three-element array as the blocking version and the
        ' lazily created callback.
        Me.InvokeAsync("SelectM099_RT_MINIX_INFOGateway", New Object() {CITY_CD, GOODS_KBN, dsUser}, Me.SelectM099_RT_MINIX_INFOGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SelectM099_RT_MINIX_INFOGatewayCompleted only when a handler is attached, passing
    ''' along the base-class results unchanged.
    ''' </summary>
    Private Sub OnSelectM099_RT_MINIX_INFOGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM099_RT_MINIX_INFOGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM099_RT_MINIX_INFOGatewayCompleted(Me, New SelectM099_RT_MINIX_INFOGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM100_RT_MINIX_DBINFO_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM100_RT_MINIX_DBINFO_Gateway(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet) As M100_RT_MINIX_DBINFO_DataSet
        ' This is the smallest request in the file: RT_CD at index 0 and dsUser at index 1. Both
        ' go inside one wrapper element named after the operation, in the request namespace set by
        ' the attribute.
        Dim results() As Object = Me.Invoke("SelectM100_RT_MINIX_DBINFO_Gateway", New Object() {RT_CD, dsUser})
        Return CType(results(0),M100_RT_MINIX_DBINFO_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM100_RT_MINIX_DBINFO_GatewayAsync(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Three-argument overload; the completed event will report a Nothing UserState.
        Me.SelectM100_RT_MINIX_DBINFO_GatewayAsync(RT_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM100_RT_MINIX_DBINFO_GatewayAsync(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM100_RT_MINIX_DBINFO_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM100_RT_MINIX_DBINFO_GatewayOperationCompleted = AddressOf Me.OnSelectM100_RT_MINIX_DBINFO_GatewayOperationCompleted
        End If
        ' The two-element array matches the synchronous call, so both paths send an identical
        ' body.
        Me.InvokeAsync("SelectM100_RT_MINIX_DBINFO_Gateway", New Object() {RT_CD, dsUser}, Me.SelectM100_RT_MINIX_DBINFO_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for the M100 call follows the same subscriber check and repackaging as the other
    ''' operations.
    ''' </summary>
    Private Sub OnSelectM100_RT_MINIX_DBINFO_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM100_RT_MINIX_DBINFO_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM100_RT_MINIX_DBINFO_GatewayCompleted(Me, New SelectM100_RT_MINIX_DBINFO_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM102_RT_PACKAGE_REPORT_MONEY_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM102_RT_PACKAGE_REPORT_MONEY_Gateway(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet) As M102_RT_PACKAGE_REPORT_MONEY_DataSet
        ' RT_CD and SEQ are both declared String, so a sequence number is sent as text in whatever
        ' format the caller gives; index 2 is dsUser.
        Dim results() As Object = Me.Invoke("SelectM102_RT_PACKAGE_REPORT_MONEY_Gateway", New Object() {RT_CD, SEQ, dsUser})
        Return CType(results(0),M102_RT_PACKAGE_REPORT_MONEY_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayAsync(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards to the userState overload with Nothing.
        Me.SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayAsync(RT_CD, SEQ, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayAsync(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayOperationCompleted = AddressOf Me.OnSelectM102_RT_PACKAGE_REPORT_MONEY_GatewayOperationCompleted
        End If
        ' Uses the M102 delegate field, so completion is routed to
        ' OnSelectM102_RT_PACKAGE_REPORT_MONEY_GatewayOperationCompleted.
        Me.InvokeAsync("SelectM102_RT_PACKAGE_REPORT_MONEY_Gateway", New Object() {RT_CD, SEQ, dsUser}, Me.SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Results from the M102 call are wrapped and raised, or dropped when nobody listens.
    ''' </summary>
    Private Sub OnSelectM102_RT_PACKAGE_REPORT_MONEY_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayCompleted(Me, New SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGateway(ByVal RT_CD As String, ByVal SITE_CD As String, ByVal PRICE As String, ByVal OF_DAY As String, ByVal FARE_KBN As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Six values travel, all as strings: index 0 RT_CD, 1 SITE_CD, 2 PRICE, 3 OF_DAY, 4
        ' FARE_KBN, 5 dsUser. For example, a price of 1200 must already be the text "1200",
        ' because this method performs no conversion or validation.
        Dim results() As Object = Me.Invoke("SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGateway", New Object() {RT_CD, SITE_CD, PRICE, OF_DAY, FARE_KBN, dsUser})
        ' Comes back as an untyped DataSet, unlike the typed M102 result of the operation above.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayAsync(ByVal RT_CD As String, ByVal SITE_CD As String, ByVal PRICE As String, ByVal OF_DAY As String, ByVal FARE_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Seven-argument overload reached with Nothing as the final userState.
        Me.SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayAsync(RT_CD, SITE_CD, PRICE, OF_DAY, FARE_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayAsync(ByVal RT_CD As String, ByVal SITE_CD As String, ByVal PRICE As String, ByVal OF_DAY As String, ByVal FARE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' This operation keeps its own delegate, separate from the plain M102 call, so the two
        ' events never cross.
        If (Me.SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayOperationCompleted Is Nothing) Then
            Me.SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayOperationCompleted = AddressOf Me.OnSelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayOperationCompleted
        End If
        ' The six-element array keeps the same order as the signature; swapping PRICE and OF_DAY
        ' here would silently send each value under the other's element.
        Me.InvokeAsync("SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGateway", New Object() {RT_CD, SITE_CD, PRICE, OF_DAY, FARE_KBN, dsUser}, Me.SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the FOR_WEB completed event with the raw Results array; handlers read the DataSet
    ''' from the event arguments.
    ''' </summary>
    Private Sub OnSelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayCompleted(Me, New SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM103_RT_ASSOCIATION_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM103_RT_ASSOCIATION_Gateway(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet) As M103_RT_ASSOCIATION_DataSet
        ' RT_CD at index 0, SEQ at index 1 and dsUser at index 2, the same shape as the M102 money
        ' request but sent to a different operation.
        Dim results() As Object = Me.Invoke("SelectM103_RT_ASSOCIATION_Gateway", New Object() {RT_CD, SEQ, dsUser})
        Return CType(results(0),M103_RT_ASSOCIATION_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM103_RT_ASSOCIATION_GatewayAsync(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet)
        ' Delegates with Nothing for userState.
        Me.SelectM103_RT_ASSOCIATION_GatewayAsync(RT_CD, SEQ, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM103_RT_ASSOCIATION_GatewayAsync(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM103_RT_ASSOCIATION_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM103_RT_ASSOCIATION_GatewayOperationCompleted = AddressOf Me.OnSelectM103_RT_ASSOCIATION_GatewayOperationCompleted
        End If
        ' Starts the M103 request in the background; this method never blocks on the network.
        Me.InvokeAsync("SelectM103_RT_ASSOCIATION_Gateway", New Object() {RT_CD, SEQ, dsUser}, Me.SelectM103_RT_ASSOCIATION_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the M103 outcome for subscribers; no cast of the result happens in this callback.
    ''' </summary>
    Private Sub OnSelectM103_RT_ASSOCIATION_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM103_RT_ASSOCIATION_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM103_RT_ASSOCIATION_GatewayCompleted(Me, New SelectM103_RT_ASSOCIATION_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM104_GDS_AREA_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM104_GDS_AREA_Gateway(ByVal GDS_KBN As String, ByVal AREA_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As M104_GDS_AREA_DataSet
        ' GDS_KBN comes first here, unlike the city- and RT_CD-keyed calls. The order is 0
        ' GDS_KBN, 1 AREA_CD, 2 LANGUAGE_KBN, 3 dsUser.
        Dim results() As Object = Me.Invoke("SelectM104_GDS_AREA_Gateway", New Object() {GDS_KBN, AREA_CD, LANGUAGE_KBN, dsUser})
        Return CType(results(0),M104_GDS_AREA_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM104_GDS_AREA_GatewayAsync(ByVal GDS_KBN As String, ByVal AREA_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Passes Nothing as userState to the overload below.
        Me.SelectM104_GDS_AREA_GatewayAsync(GDS_KBN, AREA_CD, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM104_GDS_AREA_GatewayAsync(ByVal GDS_KBN As String, ByVal AREA_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM104_GDS_AREA_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM104_GDS_AREA_GatewayOperationCompleted = AddressOf Me.OnSelectM104_GDS_AREA_GatewayOperationCompleted
        End If
        ' Reuses the M104 delegate created on the first async call.
        Me.InvokeAsync("SelectM104_GDS_AREA_Gateway", New Object() {GDS_KBN, AREA_CD, LANGUAGE_KBN, dsUser}, Me.SelectM104_GDS_AREA_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for M104 raises SelectM104_GDS_AREA_GatewayCompleted when a handler exists.
    ''' </summary>
    Private Sub OnSelectM104_GDS_AREA_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM104_GDS_AREA_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM104_GDS_AREA_GatewayCompleted(Me, New SelectM104_GDS_AREA_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM105_GDS_COUNTRY_BY_AREA_CD_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM105_GDS_COUNTRY_BY_AREA_CD_Gateway(ByVal GDS_KBN As String, ByVal COUNTRY_CD As String, ByVal LANGUAGE_KBN As String, ByVal AREA_CD As String, ByVal dsUser As System.Data.DataSet) As M105_GDS_COUNTRY_DataSet
        ' AREA_CD comes after LANGUAGE_KBN in both the signature and the array, so the wire order
        ' is GDS_KBN, COUNTRY_CD, LANGUAGE_KBN, AREA_CD, dsUser; keep both in step when editing.
        Dim results() As Object = Me.Invoke("SelectM105_GDS_COUNTRY_BY_AREA_CD_Gateway", New Object() {GDS_KBN, COUNTRY_CD, LANGUAGE_KBN, AREA_CD, dsUser})
        Return CType(results(0),M105_GDS_COUNTRY_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayAsync(ByVal GDS_KBN As String, ByVal COUNTRY_CD As String, ByVal LANGUAGE_KBN As String, ByVal AREA_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards all five lookup values unchanged plus Nothing as userState.
        Me.SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayAsync(GDS_KBN, COUNTRY_CD, LANGUAGE_KBN, AREA_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayAsync(ByVal GDS_KBN As String, ByVal COUNTRY_CD As String, ByVal LANGUAGE_KBN As String, ByVal AREA_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayOperationCompleted = AddressOf Me.OnSelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayOperationCompleted
        End If
        ' The five-element array mirrors the synchronous call, and the M105 delegate routes
        ' completion back to its own event.
        Me.InvokeAsync("SelectM105_GDS_COUNTRY_BY_AREA_CD_Gateway", New Object() {GDS_KBN, COUNTRY_CD, LANGUAGE_KBN, AREA_CD, dsUser}, Me.SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Copies the four completion values into
    ''' SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayCompletedEventArgs for subscribers.
    ''' </summary>
    Private Sub OnSelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayCompleted(Me, New SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_Gateway(ByVal GDS_KBN As String, ByVal CITY_CD As String, ByVal LANGUAGE_KBN As String, ByVal AREA_CD As String, ByVal COUNTRY_CD As String, ByVal dsUser As System.Data.DataSet) As M106_GDS_CITY_DataSet
        ' This is the widest GDS request: index 0 GDS_KBN, 1 CITY_CD, 2 LANGUAGE_KBN, 3 AREA_CD, 4
        ' COUNTRY_CD, 5 dsUser. The result is cast to M106_GDS_CITY_DataSet.
        Dim results() As Object = Me.Invoke("SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_Gateway", New Object() {GDS_KBN, CITY_CD, LANGUAGE_KBN, AREA_CD, COUNTRY_CD, dsUser})
        Return CType(results(0),M106_GDS_CITY_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayAsync(ByVal GDS_KBN As String, ByVal CITY_CD As String, ByVal LANGUAGE_KBN As String, ByVal AREA_CD As String, ByVal COUNTRY_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Delegates with Nothing as the seventh argument, userState.
        Me.SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayAsync(GDS_KBN, CITY_CD, LANGUAGE_KBN, AREA_CD, COUNTRY_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayAsync(ByVal GDS_KBN As String, ByVal CITY_CD As String, ByVal LANGUAGE_KBN As String, ByVal AREA_CD As String, ByVal COUNTRY_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted = AddressOf Me.OnSelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted
        End If
        ' Same six values and order as the blocking call, plus the callback and caller state.
        Me.InvokeAsync("SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_Gateway", New Object() {GDS_KBN, CITY_CD, LANGUAGE_KBN, AREA_CD, COUNTRY_CD, dsUser}, Me.SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the M106 completed event only for attached handlers; otherwise the result is dropped.
    ''' </summary>
    Private Sub OnSelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompleted(Me, New SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_Gateway(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal GDS_KBN As String, ByVal dsUser As System.Data.DataSet) As M112_RT_DEPARTMENT_GDS_DataSet
        ' Sends four values in order, RT_CD, DEPARTMENT_CD, GDS_KBN and dsUser, under the
        ' operation name given in the SOAP attribute, and casts index 0 to
        ' M112_RT_DEPARTMENT_GDS_DataSet.
        Dim results() As Object = Me.Invoke("SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_Gateway", New Object() {RT_CD, DEPARTMENT_CD, GDS_KBN, dsUser})
        Return CType(results(0),M112_RT_DEPARTMENT_GDS_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal GDS_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards all arguments with Nothing as userState to the overload that accepts one.
        Me.SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayAsync(RT_CD, DEPARTMENT_CD, GDS_KBN, dsUser, Nothing)
    End Sub
    
End Class
