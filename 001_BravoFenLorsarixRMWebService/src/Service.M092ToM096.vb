' Client-side SOAP proxy calls for remote operations that return department and
' employee-department data sets, each offered in a blocking form and an event-based asynchronous
' form. The blocking functions pack their arguments into an object array, send it through the
' inherited Invoke, and cast the first element of the reply. The async subs pass the same array to
' InvokeAsync along with a per-operation callback that is stored in a delegate field. Each field
' is created on first async use and reused after that, and the callback forwards the outcome to a
' completion event only when a handler is attached. Option Strict Off relaxes compile-time checks
' on implicit narrowing conversions and late binding across the whole file.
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
    ''' The action URI and namespaces must match what the server publishes. Literal use with Wrapped
    ''' style sends each argument as a child element named after its parameter, inside one element
    ''' named after the operation, so renaming a parameter changes what the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGateway(RT_CD As String, DEPARTMENT_CD As String, QUE_KBN As String, CARRIER_CD As String, DEP_PLACE_CD As String, ARR_PLACE_CD As String, ByVal dsUser As System.Data.DataSet) As M092_RT_DEPARTMENT_QUE_DataSet
        ' Invoke finds this method's metadata by the name given, so the string must equal the
        ' function name. The array must list arguments in declared order: seven items, from index
        ' 0 (RT_CD) to index 6 (dsUser). The call blocks until the reply arrives and throws a
        ' SoapException on a server fault.
        Dim results() As Object = Me.Invoke("SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGateway", New Object() {RT_CD, DEPARTMENT_CD, QUE_KBN, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, dsUser})
        ' Element 0 of the reply array holds the return value. CType throws InvalidCastException
        ' if the deserialized object is of another type, and a Nothing reply comes back as
        ' Nothing.
        Return CType(results(0),M092_RT_DEPARTMENT_QUE_DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so completion handlers cannot tell concurrent calls apart by
    ''' their state.
    ''' </summary>
    Public Overloads Sub SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayAsync(RT_CD As String, DEPARTMENT_CD As String, QUE_KBN As String, CARRIER_CD As String, DEP_PLACE_CD As String, ARR_PLACE_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayAsync(RT_CD, DEPARTMENT_CD, QUE_KBN, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once without waiting; the result arrives later through the completed event, which
    ''' carries userState back unchanged.
    ''' </summary>
    Public Overloads Sub SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayAsync(RT_CD As String, DEPARTMENT_CD As String, QUE_KBN As String, CARRIER_CD As String, DEP_PLACE_CD As String, ARR_PLACE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback delegate is created lazily on the first async call and kept in the field,
        ' so later calls reuse one instance.
        If (Me.SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayOperationCompleted Is Nothing) Then
            Me.SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayOperationCompleted = AddressOf Me.OnSelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayOperationCompleted
        End If
        ' InvokeAsync sends the request in the background. When it finishes, InvokeAsync calls the
        ' stored delegate through the synchronization context captured here, so a caller on a UI
        ' thread receives its event on that thread.
        Me.InvokeAsync("SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGateway", New Object() {RT_CD, DEPARTMENT_CD, QUE_KBN, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, dsUser}, Me.SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the generic completion data from InvokeAsync into this operation's typed event.
    ''' </summary>
    Private Sub OnSelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayOperationCompleted(ByVal arg As Object)
        ' The field ending in CompletedEvent is the backing field Visual Basic generates for the
        ' event. When no handler is attached, the result, including any error, is dropped without
        ' notice.
        If (Not (Me.SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes an InvokeCompletedEventArgs here; any other object would make
            ' this cast throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the whole reply array, not just element 0. Error holds any exception from
            ' the call and Cancelled reports cancellation; both reach handlers instead of being
            ' thrown.
            RaiseEvent SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayCompleted(Me, New SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same pattern as the operation above, with four arguments instead of seven.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM093_RT_DEPARTMENT_APP_KBN_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM093_RT_DEPARTMENT_APP_KBN_Gateway(RT_CD As String, DEPARTMENT_CD As String, APP_KBN As String, ByVal dsUser As System.Data.DataSet) As M093_RT_DEPARTMENT_APP_KBN_DataSet
        ' The array {RT_CD, DEPARTMENT_CD, APP_KBN, dsUser} is matched to element names by
        ' position. Swapping two string entries still compiles but sends each value under the
        ' other's name.
        Dim results() As Object = Me.Invoke("SelectM093_RT_DEPARTMENT_APP_KBN_Gateway", New Object() {RT_CD, DEPARTMENT_CD, APP_KBN, dsUser})
        ' Same cast rules as the first operation: a reply of another type throws, and Nothing
        ' passes through.
        Return CType(results(0),M093_RT_DEPARTMENT_APP_KBN_DataSet)
    End Function
    
    Public Overloads Sub SelectM093_RT_DEPARTMENT_APP_KBN_GatewayAsync(RT_CD As String, DEPARTMENT_CD As String, APP_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM093_RT_DEPARTMENT_APP_KBN_GatewayAsync(RT_CD, DEPARTMENT_CD, APP_KBN, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' The stored delegate is shared by all calls to this operation; only userState tells one
    ''' outstanding request from another.
    ''' </summary>
    Public Overloads Sub SelectM093_RT_DEPARTMENT_APP_KBN_GatewayAsync(RT_CD As String, DEPARTMENT_CD As String, APP_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM093_RT_DEPARTMENT_APP_KBN_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM093_RT_DEPARTMENT_APP_KBN_GatewayOperationCompleted = AddressOf Me.OnSelectM093_RT_DEPARTMENT_APP_KBN_GatewayOperationCompleted
        End If
        ' The argument array must stay identical in order to the blocking form's array.
        Me.InvokeAsync("SelectM093_RT_DEPARTMENT_APP_KBN_Gateway", New Object() {RT_CD, DEPARTMENT_CD, APP_KBN, dsUser}, Me.SelectM093_RT_DEPARTMENT_APP_KBN_GatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM093_RT_DEPARTMENT_APP_KBN_GatewayOperationCompleted(ByVal arg As Object)
        ' As above, a completion with no attached handler is discarded, errors included.
        If (Not (Me.SelectM093_RT_DEPARTMENT_APP_KBN_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM093_RT_DEPARTMENT_APP_KBN_GatewayCompleted(Me, New SelectM093_RT_DEPARTMENT_APP_KBN_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same signature shape as the M093 call, with GOODS_SALE_KBN sent third, but the action URI
    ''' routes the request to a different server operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM095_RT_DEPARTMENT_PORTAL_SETTING_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM095_RT_DEPARTMENT_PORTAL_SETTING_Gateway(RT_CD As String, DEPARTMENT_CD As String, GOODS_SALE_KBN As String, ByVal dsUser As System.Data.DataSet) As M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet
        ' Four arguments, indexed 0 to 3, with dsUser last.
        Dim results() As Object = Me.Invoke("SelectM095_RT_DEPARTMENT_PORTAL_SETTING_Gateway", New Object() {RT_CD, DEPARTMENT_CD, GOODS_SALE_KBN, dsUser})
        Return CType(results(0),M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet)
    End Function
    
    ''' <summary>
    ''' Nothing for userState, as in the other short overloads.
    ''' </summary>
    Public Overloads Sub SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayAsync(RT_CD As String, DEPARTMENT_CD As String, GOODS_SALE_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayAsync(RT_CD, DEPARTMENT_CD, GOODS_SALE_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayAsync(RT_CD As String, DEPARTMENT_CD As String, GOODS_SALE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayOperationCompleted = AddressOf Me.OnSelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayOperationCompleted
        End If
        ' Reuses the lazily created callback, so its completion handler below runs for every async
        ' call of this operation.
        Me.InvokeAsync("SelectM095_RT_DEPARTMENT_PORTAL_SETTING_Gateway", New Object() {RT_CD, DEPARTMENT_CD, GOODS_SALE_KBN, dsUser}, Me.SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when nothing is subscribed.
        If (Not (Me.SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayCompleted(Me, New SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the same arguments as the previous operation to a separate one and returns an untyped
    ''' DataSet, so its tables and columns are whatever the reply contains at run time.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_Gateway(RT_CD As String, DEPARTMENT_CD As String, GOODS_SALE_KBN As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_Gateway", New Object() {RT_CD, DEPARTMENT_CD, GOODS_SALE_KBN, dsUser})
        ' The cast is to the base DataSet, so the client checks no schema; callers must look up
        ' tables and columns by name.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Delegates to the five-argument overload with a Nothing userState.
    ''' </summary>
    Public Overloads Sub SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayAsync(RT_CD As String, DEPARTMENT_CD As String, GOODS_SALE_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayAsync(RT_CD, DEPARTMENT_CD, GOODS_SALE_KBN, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own delegate field, separate from the non-DTL operation, so the two completions
    ''' never share a handler.
    ''' </summary>
    Public Overloads Sub SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayAsync(RT_CD As String, DEPARTMENT_CD As String, GOODS_SALE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayOperationCompleted = AddressOf Me.OnSelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayOperationCompleted
        End If
        ' The operation name string selects both the server action and the method metadata; it
        ' must match the blocking function above.
        Me.InvokeAsync("SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_Gateway", New Object() {RT_CD, DEPARTMENT_CD, GOODS_SALE_KBN, dsUser}, Me.SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises this operation's own typed event, not the one for the non-DTL call.
    ''' </summary>
    Private Sub OnSelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the untyped result from the Results array passed here.
            RaiseEvent SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayCompleted(Me, New SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' EMP_CD comes second, between RT_CD and DEPARTMENT_CD. Elsewhere in this file DEPARTMENT_CD
    ''' follows RT_CD directly, so positional callers must keep this order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM096_RT_EMP_DEPARTMENT_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM096_RT_EMP_DEPARTMENT_Gateway(RT_CD As String, EMP_CD As String, DEPARTMENT_CD As String, ByVal dsUser As System.Data.DataSet) As M096_RT_EMP_DEPARTMENT_DataSet
        ' The array order {RT_CD, EMP_CD, DEPARTMENT_CD, dsUser} matches the signature; index 1 is
        ' EMP_CD.
        Dim results() As Object = Me.Invoke("SelectM096_RT_EMP_DEPARTMENT_Gateway", New Object() {RT_CD, EMP_CD, DEPARTMENT_CD, dsUser})
        Return CType(results(0),M096_RT_EMP_DEPARTMENT_DataSet)
    End Function
    
    Public Overloads Sub SelectM096_RT_EMP_DEPARTMENT_GatewayAsync(RT_CD As String, EMP_CD As String, DEPARTMENT_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM096_RT_EMP_DEPARTMENT_GatewayAsync(RT_CD, EMP_CD, DEPARTMENT_CD, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request and returns immediately; completion arrives through the event with
    ''' userState echoed back.
    ''' </summary>
    Public Overloads Sub SelectM096_RT_EMP_DEPARTMENT_GatewayAsync(RT_CD As String, EMP_CD As String, DEPARTMENT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM096_RT_EMP_DEPARTMENT_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM096_RT_EMP_DEPARTMENT_GatewayOperationCompleted = AddressOf Me.OnSelectM096_RT_EMP_DEPARTMENT_GatewayOperationCompleted
        End If
        ' The same array order as the blocking call; changing one without the other misnames
        ' values on the wire.
        Me.InvokeAsync("SelectM096_RT_EMP_DEPARTMENT_Gateway", New Object() {RT_CD, EMP_CD, DEPARTMENT_CD, dsUser}, Me.SelectM096_RT_EMP_DEPARTMENT_GatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM096_RT_EMP_DEPARTMENT_GatewayOperationCompleted(ByVal arg As Object)
        ' No handler means the outcome, including any exception, is dropped.
        If (Not (Me.SelectM096_RT_EMP_DEPARTMENT_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM096_RT_EMP_DEPARTMENT_GatewayCompleted(Me, New SelectM096_RT_EMP_DEPARTMENT_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same three keys in the same order as the previous operation but returns an untyped
    ''' DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM096_RT_EMP_DEPARTMENT_DTL_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM096_RT_EMP_DEPARTMENT_DTL_Gateway(RT_CD As String, EMP_CD As String, DEPARTMENT_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("SelectM096_RT_EMP_DEPARTMENT_DTL_Gateway", New Object() {RT_CD, EMP_CD, DEPARTMENT_CD, dsUser})
        ' No typed schema is enforced; any DataSet the reply deserializes to is returned as is.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayAsync(RT_CD As String, EMP_CD As String, DEPARTMENT_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayAsync(RT_CD, EMP_CD, DEPARTMENT_CD, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same lazy delegate setup as the other async operations, with its own field.
    ''' </summary>
    Public Overloads Sub SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayAsync(RT_CD As String, EMP_CD As String, DEPARTMENT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayOperationCompleted = AddressOf Me.OnSelectM096_RT_EMP_DEPARTMENT_DTL_GatewayOperationCompleted
        End If
        ' The same four-element array as the blocking DTL call, followed by the stored callback
        ' and the caller's userState.
        Me.InvokeAsync("SelectM096_RT_EMP_DEPARTMENT_DTL_Gateway", New Object() {RT_CD, EMP_CD, DEPARTMENT_CD, dsUser}, Me.SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayOperationCompleted, userState)
    End Sub
    
End Class
