' Client-side SOAP proxy calls for lookup operations on a remote web service, each sending one or
' two string keys plus a caller DataSet named dsUser. Most operations have a blocking function
' that calls Invoke and casts the first result to a typed DataSet, plus two async overloads. The
' short async overload forwards to the long one with a Nothing userState. The long overload caches
' a completion callback and calls InvokeAsync; the matching private handler later raises the
' completion event if any handler is attached.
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
    Public Overloads Sub SelectM030_COMMON_SUP_TELGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal TEL_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback delegate is built only on the first async call and then reused, so every
        ' later call for this operation hands InvokeAsync the same delegate instance.
        If (Me.SelectM030_COMMON_SUP_TELGatewayOperationCompleted Is Nothing) Then
            Me.SelectM030_COMMON_SUP_TELGatewayOperationCompleted = AddressOf Me.OnSelectM030_COMMON_SUP_TELGatewayOperationCompleted
        End If
        ' The argument array order must match this method's parameter order, because the framework
        ' maps array positions to the wrapped SOAP parameters by position. Faults are not thrown
        ' here; they arrive later in the Error of the completion arguments.
        Me.InvokeAsync("SelectM030_COMMON_SUP_TELGateway", New Object() {COMMON_SUP_CD, TEL_KBN, dsUser}, Me.SelectM030_COMMON_SUP_TELGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the InvokeAsync machinery when the request finishes, succeeds, fails or is
    ''' cancelled; under the event-based async pattern it runs on the synchronization context
    ''' captured when InvokeAsync was called.
    ''' </summary>
    Private Sub OnSelectM030_COMMON_SUP_TELGatewayOperationCompleted(ByVal arg As Object)
        ' With no handler attached the result, including any error, is dropped silently, so
        ' callers must subscribe before starting the call.
        If (Not (Me.SelectM030_COMMON_SUP_TELGatewayCompletedEvent) Is Nothing) Then
            ' The framework always passes an InvokeCompletedEventArgs here, so the cast does not
            ' fail for calls started by the method above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied field by field into the
            ' operation-specific arguments; UserState is the same object the caller gave, which
            ' lets one handler tell concurrent calls apart.
            RaiseEvent SelectM030_COMMON_SUP_TELGatewayCompleted(Me, New SelectM030_COMMON_SUP_TELGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM031_RT_APP_KBNGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM031_RT_APP_KBNGateway(ByVal RT_CD As String, ByVal APP_KBN As String, ByVal dsUser As System.Data.DataSet) As M031_RT_APP_KBN_DataSet
        ' Invoke finds the proxy method whose name equals this string and reads its
        ' SoapDocumentMethodAttribute, so the string must stay identical to the function name.
        ' Wrapped literal style sends one element named after the operation, with one child per
        ' parameter named after the parameter, so renaming RT_CD or APP_KBN changes the wire
        ' format.
        Dim results() As Object = Me.Invoke("SelectM031_RT_APP_KBNGateway", New Object() {RT_CD, APP_KBN, dsUser})
        ' results holds one entry for the return value, deserialized as the declared return type,
        ' so the cast matches; a Nothing in results(0) passes through the cast as Nothing instead
        ' of throwing.
        Return CType(results(0),M031_RT_APP_KBN_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM031_RT_APP_KBNGatewayAsync(ByVal RT_CD As String, ByVal APP_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Forwarding with Nothing means the completion event's UserState is Nothing, which gives
        ' no way to tell two calls apart.
        Me.SelectM031_RT_APP_KBNGatewayAsync(RT_CD, APP_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM031_RT_APP_KBNGatewayAsync(ByVal RT_CD As String, ByVal APP_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The same lazy setup as the other operations; the check makes the delegate creation
        ' happen once per proxy instance.
        If (Me.SelectM031_RT_APP_KBNGatewayOperationCompleted Is Nothing) Then
            Me.SelectM031_RT_APP_KBNGatewayOperationCompleted = AddressOf Me.OnSelectM031_RT_APP_KBNGatewayOperationCompleted
        End If
        ' RT_CD goes first, then APP_KBN, then dsUser, matching the synchronous version, so both
        ' paths put the same message on the wire.
        Me.InvokeAsync("SelectM031_RT_APP_KBNGateway", New Object() {RT_CD, APP_KBN, dsUser}, Me.SelectM031_RT_APP_KBNGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished async call to this operation and only repackages what the framework
    ''' reports.
    ''' </summary>
    Private Sub OnSelectM031_RT_APP_KBNGatewayOperationCompleted(ByVal arg As Object)
        ' Tests the compiler-generated backing field of the event; Nothing there means no
        ' subscriber.
        If (Not (Me.SelectM031_RT_APP_KBNGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed or cancelled call still raises the event, so handlers must check Error and
            ' Cancelled before they read the result.
            RaiseEvent SelectM031_RT_APP_KBNGatewayCompleted(Me, New SelectM031_RT_APP_KBNGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM032_DOMESTIC_AREAGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM032_DOMESTIC_AREAGateway(ByVal DOMESTIC_ARE As String, ByVal dsUser As System.Data.DataSet) As M032_DOMESTIC_AREA_DataSet
        ' The single key is sent under the element name DOMESTIC_ARE, taken from the parameter
        ' name, so the spelling must match what the service expects.
        Dim results() As Object = Me.Invoke("SelectM032_DOMESTIC_AREAGateway", New Object() {DOMESTIC_ARE, dsUser})
        ' A response typed as anything other than M032_DOMESTIC_AREA_DataSet cannot reach this
        ' line, because deserialization already uses that type.
        Return CType(results(0),M032_DOMESTIC_AREA_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM032_DOMESTIC_AREAGatewayAsync(ByVal DOMESTIC_ARE As String, ByVal dsUser As System.Data.DataSet)
        ' Same forwarding as the other short overloads, with a Nothing userState.
        Me.SelectM032_DOMESTIC_AREAGatewayAsync(DOMESTIC_ARE, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM032_DOMESTIC_AREAGatewayAsync(ByVal DOMESTIC_ARE As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The null check keeps one cached delegate; resetting the field would only cause a new
        ' delegate to be built on the next call.
        If (Me.SelectM032_DOMESTIC_AREAGatewayOperationCompleted Is Nothing) Then
            Me.SelectM032_DOMESTIC_AREAGatewayOperationCompleted = AddressOf Me.OnSelectM032_DOMESTIC_AREAGatewayOperationCompleted
        End If
        ' Two-element argument array: DOMESTIC_ARE, then dsUser.
        Me.InvokeAsync("SelectM032_DOMESTIC_AREAGateway", New Object() {DOMESTIC_ARE, dsUser}, Me.SelectM032_DOMESTIC_AREAGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM032_DOMESTIC_AREAGatewayOperationCompleted(ByVal arg As Object)
        ' Nothing to do when no one listens, so the completion is ignored.
        If (Not (Me.SelectM032_DOMESTIC_AREAGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments take the framework's Results array whole; reading the typed
            ' result is left to the event-args class.
            RaiseEvent SelectM032_DOMESTIC_AREAGatewayCompleted(Me, New SelectM032_DOMESTIC_AREAGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM033_PREFECTUREGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM033_PREFECTUREGateway(ByVal PREFECTURE_CD As String, ByVal dsUser As System.Data.DataSet) As M033_PREFECTURE_DataSet
        ' First of three operations that all return M033_PREFECTURE_DataSet; this one looks rows
        ' up by PREFECTURE_CD, the others by AREA_CD or AIRPORT_CD.
        Dim results() As Object = Me.Invoke("SelectM033_PREFECTUREGateway", New Object() {PREFECTURE_CD, dsUser})
        ' The cast to the shared M033 type is the same for all three M033 lookups, so their
        ' results can be handled by the same caller code.
        Return CType(results(0),M033_PREFECTURE_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM033_PREFECTUREGatewayAsync(ByVal PREFECTURE_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Nothing is passed as userState, so results of overlapping calls cannot be matched to
        ' their requests.
        Me.SelectM033_PREFECTUREGatewayAsync(PREFECTURE_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM033_PREFECTUREGatewayAsync(ByVal PREFECTURE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Each operation keeps its own cached callback field, so the M033 lookups never share a
        ' completion handler.
        If (Me.SelectM033_PREFECTUREGatewayOperationCompleted Is Nothing) Then
            Me.SelectM033_PREFECTUREGatewayOperationCompleted = AddressOf Me.OnSelectM033_PREFECTUREGatewayOperationCompleted
        End If
        ' Operation name and argument order must match the SelectM033_PREFECTUREGateway function
        ' exactly.
        Me.InvokeAsync("SelectM033_PREFECTUREGateway", New Object() {PREFECTURE_CD, dsUser}, Me.SelectM033_PREFECTUREGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM033_PREFECTUREGatewayOperationCompleted(ByVal arg As Object)
        ' The check stops RaiseEvent from being reached when the event has no handlers.
        If (Not (Me.SelectM033_PREFECTUREGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion is reported through the event only; nothing is returned to the code
            ' that started the call.
            RaiseEvent SelectM033_PREFECTUREGatewayCompleted(Me, New SelectM033_PREFECTUREGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM033_PREFECTURE_BY_AREA_CDGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM033_PREFECTURE_BY_AREA_CDGateway(ByVal AREA_CD As String, ByVal dsUser As System.Data.DataSet) As M033_PREFECTURE_DataSet
        ' Same return type as the PREFECTURE_CD lookup, but the wire parameter is named AREA_CD,
        ' so the service tells the two lookups apart by operation name.
        Dim results() As Object = Me.Invoke("SelectM033_PREFECTURE_BY_AREA_CDGateway", New Object() {AREA_CD, dsUser})
        ' Nothing in results(0) comes back as Nothing, so callers should check before they use the
        ' DataSet.
        Return CType(results(0),M033_PREFECTURE_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM033_PREFECTURE_BY_AREA_CDGatewayAsync(ByVal AREA_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Short overload; calling the long one with your own userState is the only way to
        ' correlate results.
        Me.SelectM033_PREFECTURE_BY_AREA_CDGatewayAsync(AREA_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM033_PREFECTURE_BY_AREA_CDGatewayAsync(ByVal AREA_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The lazy creation is not guarded by a lock; two threads racing here would each build an
        ' equivalent delegate and one would overwrite the other.
        If (Me.SelectM033_PREFECTURE_BY_AREA_CDGatewayOperationCompleted Is Nothing) Then
            Me.SelectM033_PREFECTURE_BY_AREA_CDGatewayOperationCompleted = AddressOf Me.OnSelectM033_PREFECTURE_BY_AREA_CDGatewayOperationCompleted
        End If
        ' AREA_CD then dsUser, matching the synchronous signature.
        Me.InvokeAsync("SelectM033_PREFECTURE_BY_AREA_CDGateway", New Object() {AREA_CD, dsUser}, Me.SelectM033_PREFECTURE_BY_AREA_CDGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM033_PREFECTURE_BY_AREA_CDGatewayOperationCompleted(ByVal arg As Object)
        ' The error and cancel flags only reach the caller through this event.
        If (Not (Me.SelectM033_PREFECTURE_BY_AREA_CDGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments type is specific to this operation even though the result type
            ' is shared with the other M033 lookups.
            RaiseEvent SelectM033_PREFECTURE_BY_AREA_CDGatewayCompleted(Me, New SelectM033_PREFECTURE_BY_AREA_CDGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM033_PREFECTURE_BY_AIRPORT_CDGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM033_PREFECTURE_BY_AIRPORT_CDGateway(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet) As M033_PREFECTURE_DataSet
        ' Third M033 lookup; the key is sent under the element name AIRPORT_CD.
        Dim results() As Object = Me.Invoke("SelectM033_PREFECTURE_BY_AIRPORT_CDGateway", New Object() {AIRPORT_CD, dsUser})
        ' Same cast and Nothing handling as the two M033 lookups above.
        Return CType(results(0),M033_PREFECTURE_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayAsync(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards to the userState overload below.
        Me.SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayAsync(AIRPORT_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayAsync(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Cached per operation, as with the other lookups.
        If (Me.SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayOperationCompleted Is Nothing) Then
            Me.SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayOperationCompleted = AddressOf Me.OnSelectM033_PREFECTURE_BY_AIRPORT_CDGatewayOperationCompleted
        End If
        ' AIRPORT_CD, then dsUser; the method name string selects the SOAP action from the
        ' attribute on SelectM033_PREFECTURE_BY_AIRPORT_CDGateway.
        Me.InvokeAsync("SelectM033_PREFECTURE_BY_AIRPORT_CDGateway", New Object() {AIRPORT_CD, dsUser}, Me.SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM033_PREFECTURE_BY_AIRPORT_CDGatewayOperationCompleted(ByVal arg As Object)
        ' A missing subscriber means the result of this call is lost.
        If (Not (Me.SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raised event carries this proxy as sender, so a handler shared by several
            ' proxies can tell which one finished.
            RaiseEvent SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayCompleted(Me, New SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM034_CITYGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM034_CITYGateway(ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet) As M034_CITY_DataSet
        ' Lookup by CITY_CD; returns M034_CITY_DataSet, a type shared with the lookup by
        ' PREFECTURE_CD below.
        Dim results() As Object = Me.Invoke("SelectM034_CITYGateway", New Object() {CITY_CD, dsUser})
        ' The first element is the only return slot, since the operation has no out or ByRef
        ' parameters.
        Return CType(results(0),M034_CITY_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM034_CITYGatewayAsync(ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Short overload with a Nothing userState.
        Me.SelectM034_CITYGatewayAsync(CITY_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM034_CITYGatewayAsync(ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' One delegate per proxy instance is built on first use.
        If (Me.SelectM034_CITYGatewayOperationCompleted Is Nothing) Then
            Me.SelectM034_CITYGatewayOperationCompleted = AddressOf Me.OnSelectM034_CITYGatewayOperationCompleted
        End If
        ' Arguments go in the order CITY_CD, dsUser.
        Me.InvokeAsync("SelectM034_CITYGateway", New Object() {CITY_CD, dsUser}, Me.SelectM034_CITYGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM034_CITYGatewayOperationCompleted(ByVal arg As Object)
        ' Handlers attached after the call finishes are not notified, because this check runs only
        ' once per completion.
        If (Not (Me.SelectM034_CITYGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancellation shows up as Cancelled set to True in the forwarded arguments, not as an
            ' exception.
            RaiseEvent SelectM034_CITYGatewayCompleted(Me, New SelectM034_CITYGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM034_CITY_BY_PREFECTURE_CDGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM034_CITY_BY_PREFECTURE_CDGateway(ByVal PREFECTURE_CD As String, ByVal dsUser As System.Data.DataSet) As M034_CITY_DataSet
        ' For example, calling this with a prefecture code and a DataSet sends the array of that
        ' code and the DataSet, wrapped under SelectM034_CITY_BY_PREFECTURE_CDGateway, with
        ' children PREFECTURE_CD and dsUser in the request namespace.
        Dim results() As Object = Me.Invoke("SelectM034_CITY_BY_PREFECTURE_CDGateway", New Object() {PREFECTURE_CD, dsUser})
        ' Same M034 type as the lookup by CITY_CD, so both can feed the same consumer.
        Return CType(results(0),M034_CITY_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM034_CITY_BY_PREFECTURE_CDGatewayAsync(ByVal PREFECTURE_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with userState Nothing.
        Me.SelectM034_CITY_BY_PREFECTURE_CDGatewayAsync(PREFECTURE_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM034_CITY_BY_PREFECTURE_CDGatewayAsync(ByVal PREFECTURE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Separate cached field from the CITY_CD lookup, so the two never share a handler.
        If (Me.SelectM034_CITY_BY_PREFECTURE_CDGatewayOperationCompleted Is Nothing) Then
            Me.SelectM034_CITY_BY_PREFECTURE_CDGatewayOperationCompleted = AddressOf Me.OnSelectM034_CITY_BY_PREFECTURE_CDGatewayOperationCompleted
        End If
        ' PREFECTURE_CD first, then dsUser.
        Me.InvokeAsync("SelectM034_CITY_BY_PREFECTURE_CDGateway", New Object() {PREFECTURE_CD, dsUser}, Me.SelectM034_CITY_BY_PREFECTURE_CDGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM034_CITY_BY_PREFECTURE_CDGatewayOperationCompleted(ByVal arg As Object)
        ' Tests whether any handler is attached.
        If (Not (Me.SelectM034_CITY_BY_PREFECTURE_CDGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results from the framework are passed unchanged to the operation-specific arguments.
            RaiseEvent SelectM034_CITY_BY_PREFECTURE_CDGatewayCompleted(Me, New SelectM034_CITY_BY_PREFECTURE_CDGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM035_SHIKANSEN_STATIONGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM035_SHIKANSEN_STATIONGateway(ByVal SHIKANSEN_STATION_CD As String, ByVal dsUser As System.Data.DataSet) As M035_SHIKANSEN_STATION_DataSet
        ' Lookup by SHIKANSEN_STATION_CD; returns M035_SHIKANSEN_STATION_DataSet, the same type as
        ' the lookup by route below.
        Dim results() As Object = Me.Invoke("SelectM035_SHIKANSEN_STATIONGateway", New Object() {SHIKANSEN_STATION_CD, dsUser})
        ' The cast succeeds for any value deserialized for this operation, including Nothing.
        Return CType(results(0),M035_SHIKANSEN_STATION_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM035_SHIKANSEN_STATIONGatewayAsync(ByVal SHIKANSEN_STATION_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Short overload without userState.
        Me.SelectM035_SHIKANSEN_STATIONGatewayAsync(SHIKANSEN_STATION_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM035_SHIKANSEN_STATIONGatewayAsync(ByVal SHIKANSEN_STATION_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Built once, then reused for every later call.
        If (Me.SelectM035_SHIKANSEN_STATIONGatewayOperationCompleted Is Nothing) Then
            Me.SelectM035_SHIKANSEN_STATIONGatewayOperationCompleted = AddressOf Me.OnSelectM035_SHIKANSEN_STATIONGatewayOperationCompleted
        End If
        ' SHIKANSEN_STATION_CD, then dsUser.
        Me.InvokeAsync("SelectM035_SHIKANSEN_STATIONGateway", New Object() {SHIKANSEN_STATION_CD, dsUser}, Me.SelectM035_SHIKANSEN_STATIONGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM035_SHIKANSEN_STATIONGatewayOperationCompleted(ByVal arg As Object)
        ' Drops the completion when there is no subscriber.
        If (Not (Me.SelectM035_SHIKANSEN_STATIONGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any exception from the async call.
            RaiseEvent SelectM035_SHIKANSEN_STATIONGatewayCompleted(Me, New SelectM035_SHIKANSEN_STATIONGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM035_SHIKANSEN_STATION_BY_ROUTEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM035_SHIKANSEN_STATION_BY_ROUTEGateway(ByVal SHIKANSEN_ROUTE_CD As String, ByVal dsUser As System.Data.DataSet) As M035_SHIKANSEN_STATION_DataSet
        ' Takes SHIKANSEN_ROUTE_CD like the M036 operation below, but returns station rows typed
        ' as M035_SHIKANSEN_STATION_DataSet.
        Dim results() As Object = Me.Invoke("SelectM035_SHIKANSEN_STATION_BY_ROUTEGateway", New Object() {SHIKANSEN_ROUTE_CD, dsUser})
        ' The cast type differs from the M036 route lookup even though both take the same key.
        Return CType(results(0),M035_SHIKANSEN_STATION_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayAsync(ByVal SHIKANSEN_ROUTE_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as userState.
        Me.SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayAsync(SHIKANSEN_ROUTE_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayAsync(ByVal SHIKANSEN_ROUTE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Has its own callback field, separate from the M035 station lookup by code.
        If (Me.SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayOperationCompleted = AddressOf Me.OnSelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayOperationCompleted
        End If
        ' SHIKANSEN_ROUTE_CD, then dsUser.
        Me.InvokeAsync("SelectM035_SHIKANSEN_STATION_BY_ROUTEGateway", New Object() {SHIKANSEN_ROUTE_CD, dsUser}, Me.SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayOperationCompleted(ByVal arg As Object)
        ' No handler means no notification.
        If (Not (Me.SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must check Error and Cancelled before they use the result.
            RaiseEvent SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayCompleted(Me, New SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM036_SHIKANSEN_ROUTEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM036_SHIKANSEN_ROUTEGateway(ByVal SHIKANSEN_ROUTE_CD As String, ByVal dsUser As System.Data.DataSet) As M036_SHIKANSEN_ROUTE_DataSet
        ' Same key as the station-by-route lookup, but returns M036_SHIKANSEN_ROUTE_DataSet.
        Dim results() As Object = Me.Invoke("SelectM036_SHIKANSEN_ROUTEGateway", New Object() {SHIKANSEN_ROUTE_CD, dsUser})
        ' Returns the single deserialized value cast to the M036 type.
        Return CType(results(0),M036_SHIKANSEN_ROUTE_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM036_SHIKANSEN_ROUTEGatewayAsync(ByVal SHIKANSEN_ROUTE_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Short overload; UserState arrives as Nothing.
        Me.SelectM036_SHIKANSEN_ROUTEGatewayAsync(SHIKANSEN_ROUTE_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM036_SHIKANSEN_ROUTEGatewayAsync(ByVal SHIKANSEN_ROUTE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The lazy init matches every other operation in this class.
        If (Me.SelectM036_SHIKANSEN_ROUTEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM036_SHIKANSEN_ROUTEGatewayOperationCompleted = AddressOf Me.OnSelectM036_SHIKANSEN_ROUTEGatewayOperationCompleted
        End If
        ' SHIKANSEN_ROUTE_CD, then dsUser.
        Me.InvokeAsync("SelectM036_SHIKANSEN_ROUTEGateway", New Object() {SHIKANSEN_ROUTE_CD, dsUser}, Me.SelectM036_SHIKANSEN_ROUTEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM036_SHIKANSEN_ROUTEGatewayOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.SelectM036_SHIKANSEN_ROUTEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards all four completion fields unchanged.
            RaiseEvent SelectM036_SHIKANSEN_ROUTEGatewayCompleted(Me, New SelectM036_SHIKANSEN_ROUTEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM037_SHIKANSEN_ROUTE_STATIONGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM037_SHIKANSEN_ROUTE_STATIONGateway(ByVal SHIKANSEN_ROUTE_CD As String, ByVal SHIKANSEN_STATION_CD As String, ByVal dsUser As System.Data.DataSet) As M037_SHIKANSEN_ROUTE_STATION_DataSet
        ' Two keys in the order route then station: for ("R1","S1",ds) the array is
        ' {"R1","S1",ds}, which becomes children SHIKANSEN_ROUTE_CD, SHIKANSEN_STATION_CD and
        ' dsUser in that order, so swapping the arguments sends each value under the wrong
        ' element.
        Dim results() As Object = Me.Invoke("SelectM037_SHIKANSEN_ROUTE_STATIONGateway", New Object() {SHIKANSEN_ROUTE_CD, SHIKANSEN_STATION_CD, dsUser})
        ' Result cast to M037_SHIKANSEN_ROUTE_STATION_DataSet.
        Return CType(results(0),M037_SHIKANSEN_ROUTE_STATION_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM037_SHIKANSEN_ROUTE_STATIONGatewayAsync(ByVal SHIKANSEN_ROUTE_CD As String, ByVal SHIKANSEN_STATION_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Keeps the route and station order and adds Nothing for userState.
        Me.SelectM037_SHIKANSEN_ROUTE_STATIONGatewayAsync(SHIKANSEN_ROUTE_CD, SHIKANSEN_STATION_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM037_SHIKANSEN_ROUTE_STATIONGatewayAsync(ByVal SHIKANSEN_ROUTE_CD As String, ByVal SHIKANSEN_STATION_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' One cached delegate per proxy instance.
        If (Me.SelectM037_SHIKANSEN_ROUTE_STATIONGatewayOperationCompleted Is Nothing) Then
            Me.SelectM037_SHIKANSEN_ROUTE_STATIONGatewayOperationCompleted = AddressOf Me.OnSelectM037_SHIKANSEN_ROUTE_STATIONGatewayOperationCompleted
        End If
        ' The argument order must match the synchronous call: route, station, dsUser.
        Me.InvokeAsync("SelectM037_SHIKANSEN_ROUTE_STATIONGateway", New Object() {SHIKANSEN_ROUTE_CD, SHIKANSEN_STATION_CD, dsUser}, Me.SelectM037_SHIKANSEN_ROUTE_STATIONGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM037_SHIKANSEN_ROUTE_STATIONGatewayOperationCompleted(ByVal arg As Object)
        ' The completion is ignored without a subscriber.
        If (Not (Me.SelectM037_SHIKANSEN_ROUTE_STATIONGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The last completion handler here; like the others, it wraps the framework arguments
            ' and raises the operation's event.
            RaiseEvent SelectM037_SHIKANSEN_ROUTE_STATIONGatewayCompleted(Me, New SelectM037_SHIKANSEN_ROUTE_STATIONGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
