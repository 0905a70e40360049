' Sends SOAP requests over HTTP for a series of lookup operations, each taking code strings and,
' in most cases, a dsUser DataSet, and getting a DataSet back. Most operations come as a blocking
' function that calls Invoke and casts the first result, a pair of async overloads that call
' InvokeAsync, and a private callback that turns the framework's completion notice into a raised
' event. The state shared across calls is one lazily created completion delegate per operation
' plus each event's handler list. A caller of an async overload must subscribe to the matching
' completed event before starting the call, because the callback raises nothing when no handler is
' attached.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub GET_BASE_DEPARTMENTGatewayAsync(ByVal RT_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_COUNTRY_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The completion delegate is created only on the first async call of this operation and
        ' then kept in its field, so later calls reuse it instead of building a new one each time.
        If (Me.GET_BASE_DEPARTMENTGatewayOperationCompleted Is Nothing) Then
            Me.GET_BASE_DEPARTMENTGatewayOperationCompleted = AddressOf Me.OnGET_BASE_DEPARTMENTGatewayOperationCompleted
        End If
        ' The array must list the arguments in the same order as the parameters. InvokeAsync
        ' returns at once, and the delegate runs when the response arrives, with userState handed
        ' back unchanged.
        Me.InvokeAsync("GET_BASE_DEPARTMENTGateway", New Object() {RT_CD, DEP_PLACE_CD, ARR_PLACE_COUNTRY_CD, dsUser}, Me.GET_BASE_DEPARTMENTGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Takes Object because InvokeAsync's callback is a SendOrPostCallback. It converts the notice
    ''' to this operation's typed args and raises the matching event.
    ''' </summary>
    Private Sub OnGET_BASE_DEPARTMENTGatewayOperationCompleted(ByVal arg As Object)
        ' The hidden Event field is Nothing while no handler is subscribed. A call started before
        ' anyone subscribes therefore completes silently, and its result is lost.
        If (Not (Me.GET_BASE_DEPARTMENTGatewayCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this callback an InvokeCompletedEventArgs, which carries Results,
            ' Error, Cancelled and UserState for the finished call.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A server fault or transport failure is not thrown here but travels in Error.
            ' Cancelled is set for a cancelled call, so handlers should check both before reading
            ' the result.
            RaiseEvent GET_BASE_DEPARTMENTGatewayCompleted(Me, New GET_BASE_DEPARTMENTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/GET_BASE_DEPARTMENT_SITE_CDGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GET_BASE_DEPARTMENT_SITE_CDGateway(ByVal RT_CD As String, ByVal SITE_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_COUNTRY_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Invoke blocks until the response arrives and finds this method's SOAP metadata by the
        ' string name. The string must stay equal to the method name. A server fault surfaces as a
        ' SoapException thrown to the caller.
        Dim results() As Object = Me.Invoke("GET_BASE_DEPARTMENT_SITE_CDGateway", New Object() {RT_CD, SITE_CD, DEP_PLACE_CD, ARR_PLACE_COUNTRY_CD, dsUser})
        ' results(0) holds the deserialized return value. If the response carries no value, CType
        ' yields Nothing, so callers must handle a Nothing DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GET_BASE_DEPARTMENT_SITE_CDGatewayAsync(ByVal RT_CD As String, ByVal SITE_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_COUNTRY_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Passes Nothing as userState, so a handler of the completed event cannot tell this call
        ' apart from others started through this overload.
        Me.GET_BASE_DEPARTMENT_SITE_CDGatewayAsync(RT_CD, SITE_CD, DEP_PLACE_CD, ARR_PLACE_COUNTRY_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GET_BASE_DEPARTMENT_SITE_CDGatewayAsync(ByVal RT_CD As String, ByVal SITE_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_COUNTRY_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' This delegate field belongs to this operation alone, which keeps its completions routed
        ' to its own callback rather than another operation's.
        If (Me.GET_BASE_DEPARTMENT_SITE_CDGatewayOperationCompleted Is Nothing) Then
            Me.GET_BASE_DEPARTMENT_SITE_CDGatewayOperationCompleted = AddressOf Me.OnGET_BASE_DEPARTMENT_SITE_CDGatewayOperationCompleted
        End If
        ' Five values are sent here, with SITE_CD second, matching the parameter order of the
        ' blocking function above.
        Me.InvokeAsync("GET_BASE_DEPARTMENT_SITE_CDGateway", New Object() {RT_CD, SITE_CD, DEP_PLACE_CD, ARR_PLACE_COUNTRY_CD, dsUser}, Me.GET_BASE_DEPARTMENT_SITE_CDGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Mirrors the other callbacks but builds this operation's own event args type, so handlers
    ''' receive a result typed for this call.
    ''' </summary>
    Private Sub OnGET_BASE_DEPARTMENT_SITE_CDGatewayOperationCompleted(ByVal arg As Object)
        ' Testing the hidden event field avoids constructing event args nobody will read.
        If (Not (Me.GET_BASE_DEPARTMENT_SITE_CDGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is passed through from the InvokeAsync call, letting a handler match this
            ' completion to the request that started it.
            RaiseEvent GET_BASE_DEPARTMENT_SITE_CDGatewayCompleted(Me, New GET_BASE_DEPARTMENT_SITE_CDGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM072_RT_DEPARTMENT_MAILGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM072_RT_DEPARTMENT_MAILGateway(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal MAIL_KBN As String, ByVal dsUser As System.Data.DataSet) As M072_RT_DEPARTMENT_MAIL_DataSet
        ' With Wrapped parameter style and Literal use, each parameter name becomes a child
        ' element of a request element named after the operation. Renaming RT_CD, DEPARTMENT_CD,
        ' MAIL_KBN or dsUser therefore changes the XML the server receives.
        Dim results() As Object = Me.Invoke("SelectM072_RT_DEPARTMENT_MAILGateway", New Object() {RT_CD, DEPARTMENT_CD, MAIL_KBN, dsUser})
        ' Casts to a generated typed DataSet rather than a plain one. If the deserialized value is
        ' of another type, CType throws InvalidCastException.
        Return CType(results(0),M072_RT_DEPARTMENT_MAIL_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM072_RT_DEPARTMENT_MAILGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal MAIL_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards to the overload that takes a userState, supplying Nothing.
        Me.SelectM072_RT_DEPARTMENT_MAILGatewayAsync(RT_CD, DEPARTMENT_CD, MAIL_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM072_RT_DEPARTMENT_MAILGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal MAIL_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazy setup: the first async call assigns the field and every later one skips this
        ' branch.
        If (Me.SelectM072_RT_DEPARTMENT_MAILGatewayOperationCompleted Is Nothing) Then
            Me.SelectM072_RT_DEPARTMENT_MAILGatewayOperationCompleted = AddressOf Me.OnSelectM072_RT_DEPARTMENT_MAILGatewayOperationCompleted
        End If
        ' The operation name string here must match the one used by the blocking function, since
        ' both resolve the same SOAP metadata.
        Me.InvokeAsync("SelectM072_RT_DEPARTMENT_MAILGateway", New Object() {RT_CD, DEPARTMENT_CD, MAIL_KBN, dsUser}, Me.SelectM072_RT_DEPARTMENT_MAILGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM072_RT_DEPARTMENT_MAILGatewayOperationCompleted(ByVal arg As Object)
        ' No handler means no event and no error; the finished call is simply dropped.
        If (Not (Me.SelectM072_RT_DEPARTMENT_MAILGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are copied as they are, so a failed call still raises this
            ' event, with Error set.
            RaiseEvent SelectM072_RT_DEPARTMENT_MAILGatewayCompleted(Me, New SelectM072_RT_DEPARTMENT_MAILGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM073_RT_DEPARTMENT_TELGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM073_RT_DEPARTMENT_TELGateway(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal TEL_KBN As String, ByVal dsUser As System.Data.DataSet) As M073_RT_DEPARTMENT_TEL_DataSet
        ' dsUser is serialized into the request like any other argument, so its whole contents go
        ' over the wire on every call.
        Dim results() As Object = Me.Invoke("SelectM073_RT_DEPARTMENT_TELGateway", New Object() {RT_CD, DEPARTMENT_CD, TEL_KBN, dsUser})
        ' Returns Nothing when the response holds no value; an InvalidCastException means the
        ' response deserialized to another type.
        Return CType(results(0),M073_RT_DEPARTMENT_TEL_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM073_RT_DEPARTMENT_TELGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal TEL_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Same forwarding as the other short overloads; only the argument list differs.
        Me.SelectM073_RT_DEPARTMENT_TELGatewayAsync(RT_CD, DEPARTMENT_CD, TEL_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM073_RT_DEPARTMENT_TELGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal TEL_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The assignment happens on the calling thread before InvokeAsync, so the delegate exists
        ' before any completion can try to use it.
        If (Me.SelectM073_RT_DEPARTMENT_TELGatewayOperationCompleted Is Nothing) Then
            Me.SelectM073_RT_DEPARTMENT_TELGatewayOperationCompleted = AddressOf Me.OnSelectM073_RT_DEPARTMENT_TELGatewayOperationCompleted
        End If
        ' TEL_KBN takes the third slot, the place MAIL_KBN holds in the mail operation.
        Me.InvokeAsync("SelectM073_RT_DEPARTMENT_TELGateway", New Object() {RT_CD, DEPARTMENT_CD, TEL_KBN, dsUser}, Me.SelectM073_RT_DEPARTMENT_TELGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM073_RT_DEPARTMENT_TELGatewayOperationCompleted(ByVal arg As Object)
        ' Subscribe before calling the async overload, or this check finds no handler and the
        ' result is discarded.
        If (Not (Me.SelectM073_RT_DEPARTMENT_TELGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds this operation's own event args from the four values the framework reports.
            RaiseEvent SelectM073_RT_DEPARTMENT_TELGatewayCompleted(Me, New SelectM073_RT_DEPARTMENT_TELGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM074_RT_DEPARTMENT_ACCOUNTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM074_RT_DEPARTMENT_ACCOUNTGateway(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal ACCOUNT_CD As String, ByVal dsUser As System.Data.DataSet) As M074_RT_DEPARTMENT_ACCOUNT_DataSet
        ' ACCOUNT_CD is sent as a plain string; its format is checked by the server, not here.
        Dim results() As Object = Me.Invoke("SelectM074_RT_DEPARTMENT_ACCOUNTGateway", New Object() {RT_CD, DEPARTMENT_CD, ACCOUNT_CD, dsUser})
        ' The typed variant of the account lookup; the LIST variant below returns an untyped
        ' DataSet for the same inputs.
        Return CType(results(0),M074_RT_DEPARTMENT_ACCOUNT_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM074_RT_DEPARTMENT_ACCOUNTGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal ACCOUNT_CD As String, ByVal dsUser As System.Data.DataSet)
        ' userState defaults to Nothing here.
        Me.SelectM074_RT_DEPARTMENT_ACCOUNTGatewayAsync(RT_CD, DEPARTMENT_CD, ACCOUNT_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM074_RT_DEPARTMENT_ACCOUNTGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal ACCOUNT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Each operation keeps its own completion delegate, so this one cannot be shared with the
        ' LIST variant even though the arguments match.
        If (Me.SelectM074_RT_DEPARTMENT_ACCOUNTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM074_RT_DEPARTMENT_ACCOUNTGatewayOperationCompleted = AddressOf Me.OnSelectM074_RT_DEPARTMENT_ACCOUNTGatewayOperationCompleted
        End If
        ' The argument order matches the blocking SelectM074_RT_DEPARTMENT_ACCOUNTGateway.
        Me.InvokeAsync("SelectM074_RT_DEPARTMENT_ACCOUNTGateway", New Object() {RT_CD, DEPARTMENT_CD, ACCOUNT_CD, dsUser}, Me.SelectM074_RT_DEPARTMENT_ACCOUNTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM074_RT_DEPARTMENT_ACCOUNTGatewayOperationCompleted(ByVal arg As Object)
        ' Same guard as elsewhere: no subscriber, no event.
        If (Not (Me.SelectM074_RT_DEPARTMENT_ACCOUNTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM074_RT_DEPARTMENT_ACCOUNTGatewayCompleted(Me, New SelectM074_RT_DEPARTMENT_ACCOUNTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGateway(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal ACCOUNT_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Takes the same four arguments as the typed account lookup but calls a different SOAP
        ' operation.
        Dim results() As Object = Me.Invoke("SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGateway", New Object() {RT_CD, DEPARTMENT_CD, ACCOUNT_CD, dsUser})
        ' A plain DataSet is returned, so callers must find its tables by name or index, with no
        ' typed columns to rely on.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal ACCOUNT_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as userState.
        Me.SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayAsync(RT_CD, DEPARTMENT_CD, ACCOUNT_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal ACCOUNT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily assigns this LIST operation's own completion delegate.
        If (Me.SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayOperationCompleted = AddressOf Me.OnSelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayOperationCompleted
        End If
        ' The operation name string must match the one in the blocking LIST function.
        Me.InvokeAsync("SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGateway", New Object() {RT_CD, DEPARTMENT_CD, ACCOUNT_CD, dsUser}, Me.SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the LIST operation's event with its own args type.
            RaiseEvent SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayCompleted(Me, New SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM075_TRPR_VERSIONGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM075_TRPR_VERSIONGateway(ByVal VERSION As String) As M075_TRPR_VERSION_DataSet
        ' This operation sends a single argument and no dsUser, so the array holds only VERSION.
        Dim results() As Object = Me.Invoke("SelectM075_TRPR_VERSIONGateway", New Object() {VERSION})
        ' Returns Nothing if the response carries no value.
        Return CType(results(0),M075_TRPR_VERSION_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM075_TRPR_VERSIONGatewayAsync(ByVal VERSION As String)
        ' Supplies Nothing for userState, as the other short overloads do.
        Me.SelectM075_TRPR_VERSIONGatewayAsync(VERSION, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM075_TRPR_VERSIONGatewayAsync(ByVal VERSION As String, ByVal userState As Object)
        ' First use creates the delegate; later calls reuse it.
        If (Me.SelectM075_TRPR_VERSIONGatewayOperationCompleted Is Nothing) Then
            Me.SelectM075_TRPR_VERSIONGatewayOperationCompleted = AddressOf Me.OnSelectM075_TRPR_VERSIONGatewayOperationCompleted
        End If
        ' A one-element argument array, matching the single parameter.
        Me.InvokeAsync("SelectM075_TRPR_VERSIONGateway", New Object() {VERSION}, Me.SelectM075_TRPR_VERSIONGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM075_TRPR_VERSIONGatewayOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the result of this call is lost.
        If (Not (Me.SelectM075_TRPR_VERSIONGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM075_TRPR_VERSIONGatewayCompleted(Me, New SelectM075_TRPR_VERSIONGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM076_COMMON_SUP_USECASEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM076_COMMON_SUP_USECASEGateway(ByVal COMMON_SUP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet) As M076_COMMON_SUP_USECASE_DataSet
        ' Three arguments are sent, keyed by COMMON_SUP_CD and USECASE_CD rather than RT_CD.
        Dim results() As Object = Me.Invoke("SelectM076_COMMON_SUP_USECASEGateway", New Object() {COMMON_SUP_CD, USECASE_CD, dsUser})
        ' Casts to the typed DataSet for this operation; a Nothing response becomes Nothing.
        Return CType(results(0),M076_COMMON_SUP_USECASE_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM076_COMMON_SUP_USECASEGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with userState set to Nothing.
        Me.SelectM076_COMMON_SUP_USECASEGatewayAsync(COMMON_SUP_CD, USECASE_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM076_COMMON_SUP_USECASEGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' This operation's own delegate field, set once and reused.
        If (Me.SelectM076_COMMON_SUP_USECASEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM076_COMMON_SUP_USECASEGatewayOperationCompleted = AddressOf Me.OnSelectM076_COMMON_SUP_USECASEGatewayOperationCompleted
        End If
        ' Argument order follows the parameter order of the blocking function.
        Me.InvokeAsync("SelectM076_COMMON_SUP_USECASEGateway", New Object() {COMMON_SUP_CD, USECASE_CD, dsUser}, Me.SelectM076_COMMON_SUP_USECASEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM076_COMMON_SUP_USECASEGatewayOperationCompleted(ByVal arg As Object)
        ' No handler, no event.
        If (Not (Me.SelectM076_COMMON_SUP_USECASEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM076_COMMON_SUP_USECASEGatewayCompleted(Me, New SelectM076_COMMON_SUP_USECASEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM076_COMMON_SUP_USECASE_LISTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM076_COMMON_SUP_USECASE_LISTGateway(ByVal COMMON_SUP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' The LIST form of the previous operation: same inputs, a different SOAP action, and an
        ' untyped DataSet result.
        Dim results() As Object = Me.Invoke("SelectM076_COMMON_SUP_USECASE_LISTGateway", New Object() {COMMON_SUP_CD, USECASE_CD, dsUser})
        ' An untyped cast, so any DataSet in the response is accepted.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM076_COMMON_SUP_USECASE_LISTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as userState.
        Me.SelectM076_COMMON_SUP_USECASE_LISTGatewayAsync(COMMON_SUP_CD, USECASE_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM076_COMMON_SUP_USECASE_LISTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM076_COMMON_SUP_USECASE_LISTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM076_COMMON_SUP_USECASE_LISTGatewayOperationCompleted = AddressOf Me.OnSelectM076_COMMON_SUP_USECASE_LISTGatewayOperationCompleted
        End If
        ' The name here must stay equal to the LIST function's name for the metadata lookup to
        ' succeed.
        Me.InvokeAsync("SelectM076_COMMON_SUP_USECASE_LISTGateway", New Object() {COMMON_SUP_CD, USECASE_CD, dsUser}, Me.SelectM076_COMMON_SUP_USECASE_LISTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM076_COMMON_SUP_USECASE_LISTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM076_COMMON_SUP_USECASE_LISTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the LIST-specific event with the four reported values.
            RaiseEvent SelectM076_COMMON_SUP_USECASE_LISTGatewayCompleted(Me, New SelectM076_COMMON_SUP_USECASE_LISTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM077_RT_CARD_KBNGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM077_RT_CARD_KBNGateway(ByVal RT_CD As String, ByVal CARD_KBN As String, ByVal dsUser As System.Data.DataSet) As M077_RT_CARD_KBN_DataSet
        ' RT_CD and CARD_KBN go in that order, followed by dsUser.
        Dim results() As Object = Me.Invoke("SelectM077_RT_CARD_KBNGateway", New Object() {RT_CD, CARD_KBN, dsUser})
        ' A Nothing response yields Nothing; a DataSet of another type throws
        ' InvalidCastException.
        Return CType(results(0),M077_RT_CARD_KBN_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM077_RT_CARD_KBNGatewayAsync(ByVal RT_CD As String, ByVal CARD_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' userState is Nothing for calls made through this overload.
        Me.SelectM077_RT_CARD_KBNGatewayAsync(RT_CD, CARD_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM077_RT_CARD_KBNGatewayAsync(ByVal RT_CD As String, ByVal CARD_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The delegate is created once per proxy instance for this operation.
        If (Me.SelectM077_RT_CARD_KBNGatewayOperationCompleted Is Nothing) Then
            Me.SelectM077_RT_CARD_KBNGatewayOperationCompleted = AddressOf Me.OnSelectM077_RT_CARD_KBNGatewayOperationCompleted
        End If
        ' The completion returns on the delegate set just above, together with the caller's
        ' userState.
        Me.InvokeAsync("SelectM077_RT_CARD_KBNGateway", New Object() {RT_CD, CARD_KBN, dsUser}, Me.SelectM077_RT_CARD_KBNGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM077_RT_CARD_KBNGatewayOperationCompleted(ByVal arg As Object)
        ' A call started before subscribing finishes with no notice.
        If (Not (Me.SelectM077_RT_CARD_KBNGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM077_RT_CARD_KBNGatewayCompleted(Me, New SelectM077_RT_CARD_KBNGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM078_COMMON_SUP_CARD_KBNGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM078_COMMON_SUP_CARD_KBNGateway(ByVal COMMON_SUP_CD As String, ByVal CARD_KBN As String, ByVal dsUser As System.Data.DataSet) As M078_COMMON_SUP_CARD_KBN_DataSet
        ' The same CARD_KBN lookup keyed by COMMON_SUP_CD instead of RT_CD, sent as a separate
        ' SOAP operation.
        Dim results() As Object = Me.Invoke("SelectM078_COMMON_SUP_CARD_KBNGateway", New Object() {COMMON_SUP_CD, CARD_KBN, dsUser})
        ' Casts to this operation's typed DataSet.
        Return CType(results(0),M078_COMMON_SUP_CARD_KBN_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM078_COMMON_SUP_CARD_KBNGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal CARD_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as userState.
        Me.SelectM078_COMMON_SUP_CARD_KBNGatewayAsync(COMMON_SUP_CD, CARD_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM078_COMMON_SUP_CARD_KBNGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal CARD_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily assigns this operation's completion delegate.
        If (Me.SelectM078_COMMON_SUP_CARD_KBNGatewayOperationCompleted Is Nothing) Then
            Me.SelectM078_COMMON_SUP_CARD_KBNGatewayOperationCompleted = AddressOf Me.OnSelectM078_COMMON_SUP_CARD_KBNGatewayOperationCompleted
        End If
        ' Three values, in the blocking function's parameter order.
        Me.InvokeAsync("SelectM078_COMMON_SUP_CARD_KBNGateway", New Object() {COMMON_SUP_CD, CARD_KBN, dsUser}, Me.SelectM078_COMMON_SUP_CARD_KBNGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM078_COMMON_SUP_CARD_KBNGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM078_COMMON_SUP_CARD_KBNGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled pass through, so handlers see failures as well as results.
            RaiseEvent SelectM078_COMMON_SUP_CARD_KBNGatewayCompleted(Me, New SelectM078_COMMON_SUP_CARD_KBNGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM080_HOTELGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM080_HOTELGateway(ByVal CITY_CD As String, ByVal GOODS_CD As String, ByVal dsUser As System.Data.DataSet) As M080_HOTEL_DataSet
        ' CITY_CD and GOODS_CD are sent along with dsUser to the hotel operation.
        Dim results() As Object = Me.Invoke("SelectM080_HOTELGateway", New Object() {CITY_CD, GOODS_CD, dsUser})
        ' Returns the typed hotel DataSet, or Nothing when the response holds no value.
        Return CType(results(0),M080_HOTEL_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM080_HOTELGatewayAsync(ByVal CITY_CD As String, ByVal GOODS_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Passes Nothing as userState to the overload that takes one, so completions from this
        ' overload carry no caller state.
        Me.SelectM080_HOTELGatewayAsync(CITY_CD, GOODS_CD, dsUser, Nothing)
    End Sub
    
End Class
