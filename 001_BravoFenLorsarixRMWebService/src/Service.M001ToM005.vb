' Client-side SOAP proxy for one web service whose operations return DLL lists, an account list,
' postal-code lookups, and carrier, country, area, city and airport records, plus string checks on
' city and airport values. Most operations have three parts. A blocking function sends the
' arguments through Invoke and casts the first result. A short async overload passes Nothing as
' the user state to a long overload. The long overload creates a per-operation completion delegate
' the first time it is needed, then starts InvokeAsync. The completion method unwraps the
' protocol's arguments and raises that operation's typed event, but only when a handler is
' attached.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/getDllList", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getDllList(ByVal dsDLL_LIST As System.Data.DataSet) As System.Data.DataSet
        ' Blocks until the service replies. The literal must equal this function's name, because
        ' Invoke looks up the SOAP metadata for the method by that name. A SOAP fault surfaces as
        ' a SoapException and a transport failure as a WebException.
        Dim results() As Object = Me.Invoke("getDllList", New Object() {dsDLL_LIST})
        ' Index 0 holds the operation's return value. The cast throws InvalidCastException if the
        ' deserialized object is not a DataSet, and yields Nothing when the reply carries no
        ' value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDllListAsync(ByVal dsDLL_LIST As System.Data.DataSet)
        ' Passing Nothing means completion handlers receive a UserState of Nothing, so they cannot
        ' tell this call apart from others. Overlapping calls on one instance need distinct
        ' userState values through the other overload.
        Me.getDllListAsync(dsDLL_LIST, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDllListAsync(ByVal dsDLL_LIST As System.Data.DataSet, ByVal userState As Object)
        ' The delegate is built on the first async call only and stored in the field, so every
        ' later getDllList call on this instance reuses the same callback object.
        If (Me.getDllListOperationCompleted Is Nothing) Then
            Me.getDllListOperationCompleted = AddressOf Me.OngetDllListOperationCompleted
        End If
        ' Returns at once without waiting for the reply. The protocol captures the caller's
        ' synchronization context here, so the callback below runs on that context, for example a
        ' form's UI thread.
        Me.InvokeAsync("getDllList", New Object() {dsDLL_LIST}, Me.getDllListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion data that InvokeAsync hands to the stored delegate. It runs once per
    ''' finished call, whether the call succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OngetDllListOperationCompleted(ByVal arg As Object)
        ' The backing field of the event is Nothing until someone subscribes. Testing it first
        ' skips the cast and the allocation of event arguments when no one would receive them.
        If (Not (Me.getDllListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array, the Error, the Cancelled flag and the caller's UserState
            ' are copied into the typed arguments, so handlers see failures through Error rather
            ' than through a thrown exception on this thread.
            RaiseEvent getDllListCompleted(Me, New getDllListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/getDllListJhc", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getDllListJhc(ByVal dsDLL_LIST As System.Data.DataSet) As System.Data.DataSet
        ' Same request shape as getDllList, one DataSet wrapped as the only parameter, but it
        ' targets a separate service operation, so the two can return different data for the same
        ' input.
        Dim results() As Object = Me.Invoke("getDllListJhc", New Object() {dsDLL_LIST})
        ' A cast failure here means the service returned something other than a DataSet; a missing
        ' return element gives Nothing rather than an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDllListJhcAsync(ByVal dsDLL_LIST As System.Data.DataSet)
        ' Forwards with no user state. Use the four-argument form of the call when several
        ' getDllListJhc requests may be pending at once.
        Me.getDllListJhcAsync(dsDLL_LIST, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getDllListJhcAsync(ByVal dsDLL_LIST As System.Data.DataSet, ByVal userState As Object)
        ' This operation has its own delegate field, independent of getDllList's, so initializing
        ' one does not initialize the other.
        If (Me.getDllListJhcOperationCompleted Is Nothing) Then
            Me.getDllListJhcOperationCompleted = AddressOf Me.OngetDllListJhcOperationCompleted
        End If
        ' The object array must keep the same order and count as the function's parameters,
        ' because it is serialized positionally into the wrapped request element.
        Me.InvokeAsync("getDllListJhc", New Object() {dsDLL_LIST}, Me.getDllListJhcOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked on the captured context when the getDllListJhc request completes.
    ''' </summary>
    Private Sub OngetDllListJhcOperationCompleted(ByVal arg As Object)
        ' Same guard as the other completion methods. Without a subscriber the result of an async
        ' call is discarded silently.
        If (Not (Me.getDllListJhcCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Callers reading the result from these arguments get it from invokeArgs.Results,
            ' which the typed event argument class wraps.
            RaiseEvent getDllListJhcCompleted(Me, New getDllListJhcCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGateway(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal ACCOUNT_KBN As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' All four arguments are strings or a DataSet, so swapping RT_CD and DEPARTMENT_CD still
        ' compiles but sends each value under the wrong element. In wrapped literal style, each
        ' parameter name becomes the XML element name, so renaming a parameter changes what the
        ' service receives.
        Dim results() As Object = Me.Invoke("GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGateway", New Object() {RT_CD, DEPARTMENT_CD, ACCOUNT_KBN, dsUser})
        ' The first result is the DataSet returned by the service; Nothing is returned unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal ACCOUNT_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Short overload for callers that run one request at a time and need no state back in the
        ' handler.
        Me.GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayAsync(RT_CD, DEPARTMENT_CD, ACCOUNT_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal ACCOUNT_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazy, one-time creation of the callback for this operation; after the first call the If
        ' is skipped.
        If (Me.GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayOperationCompleted Is Nothing) Then
            Me.GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayOperationCompleted = AddressOf Me.OnGET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayOperationCompleted
        End If
        ' The argument array mirrors the synchronous call exactly, so both paths send an identical
        ' request body.
        Me.InvokeAsync("GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGateway", New Object() {RT_CD, DEPARTMENT_CD, ACCOUNT_KBN, dsUser}, Me.GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for the account-list request started above.
    ''' </summary>
    Private Sub OnGET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayOperationCompleted(ByVal arg As Object)
        ' Raising is skipped when no handler is attached, which also avoids the cast on the next
        ' line.
        If (Not (Me.GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a handler match this result to the call that passed the same object
            ' into the five-argument overload.
            RaiseEvent GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayCompleted(Me, New GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/Zip", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Zip(ByVal ZIPCODE As String) As xmlClass()
        ' The reply is deserialized into an array of xmlClass objects, one per element the service
        ' sends back.
        Dim results() As Object = Me.Invoke("Zip", New Object() {ZIPCODE})
        ' A reply with no items can arrive as Nothing or as a zero-length array depending on what
        ' the service serializes, so callers should handle both before indexing.
        Return CType(results(0),xmlClass())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ZipAsync(ByVal ZIPCODE As String)
        ' Delegates to the two-argument overload with no user state.
        Me.ZipAsync(ZIPCODE, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ZipAsync(ByVal ZIPCODE As String, ByVal userState As Object)
        ' The Zip callback is created once per proxy instance and then shared by all Zip calls.
        If (Me.ZipOperationCompleted Is Nothing) Then
            Me.ZipOperationCompleted = AddressOf Me.OnZipOperationCompleted
        End If
        ' The postal code goes out as the single wrapped parameter, unchanged and unvalidated on
        ' the client side.
        Me.InvokeAsync("Zip", New Object() {ZIPCODE}, Me.ZipOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an asynchronous Zip call finishes, successfully or not.
    ''' </summary>
    Private Sub OnZipOperationCompleted(ByVal arg As Object)
        If (Not (Me.ZipCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments receive the raw Results array; the handler obtains the xmlClass
            ' array from them.
            RaiseEvent ZipCompleted(Me, New ZipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM001_CARRIERGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM001_CARRIERGateway(ByVal CARRIER_CD As String, ByVal dsUser As System.Data.DataSet) As M001_CARRIER_DataSet
        ' Sends the carrier code together with dsUser as two wrapped parameters. dsUser is
        ' serialized as-is with every request, so its content travels on each call.
        Dim results() As Object = Me.Invoke("SelectM001_CARRIERGateway", New Object() {CARRIER_CD, dsUser})
        ' The cast targets the typed carrier DataSet. The reply must deserialize to that class,
        ' not to a plain DataSet, or InvalidCastException is thrown.
        Return CType(results(0),M001_CARRIER_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM001_CARRIERGatewayAsync(ByVal CARRIER_CD As String, ByVal dsUser As System.Data.DataSet)
        ' No user state is attached, so concurrent carrier lookups should go through the
        ' three-argument overload.
        Me.SelectM001_CARRIERGatewayAsync(CARRIER_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM001_CARRIERGatewayAsync(ByVal CARRIER_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Each Select operation keeps its own OperationCompleted field; this one is created on
        ' first use.
        If (Me.SelectM001_CARRIERGatewayOperationCompleted Is Nothing) Then
            Me.SelectM001_CARRIERGatewayOperationCompleted = AddressOf Me.OnSelectM001_CARRIERGatewayOperationCompleted
        End If
        ' Argument order is code first, then dsUser, matching the function signature and the
        ' wrapped request layout.
        Me.InvokeAsync("SelectM001_CARRIERGateway", New Object() {CARRIER_CD, dsUser}, Me.SelectM001_CARRIERGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the asynchronous carrier lookup.
    ''' </summary>
    Private Sub OnSelectM001_CARRIERGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM001_CARRIERGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Event arguments are created only when a subscriber exists, per the guard above.
            RaiseEvent SelectM001_CARRIERGatewayCompleted(Me, New SelectM001_CARRIERGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM002_COUNTRYGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM002_COUNTRYGateway(ByVal COUNTRY_CD As String, ByVal dsUser As System.Data.DataSet) As M002_COUNTRY_DataSet
        ' Same two-parameter pattern as the carrier lookup, sent to the country operation.
        Dim results() As Object = Me.Invoke("SelectM002_COUNTRYGateway", New Object() {COUNTRY_CD, dsUser})
        ' The result is cast to the typed country DataSet; a null reply returns Nothing.
        Return CType(results(0),M002_COUNTRY_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM002_COUNTRYGatewayAsync(ByVal COUNTRY_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with a userState of Nothing.
        Me.SelectM002_COUNTRYGatewayAsync(COUNTRY_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM002_COUNTRYGatewayAsync(ByVal COUNTRY_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' One-time delegate initialization for the country operation.
        If (Me.SelectM002_COUNTRYGatewayOperationCompleted Is Nothing) Then
            Me.SelectM002_COUNTRYGatewayOperationCompleted = AddressOf Me.OnSelectM002_COUNTRYGatewayOperationCompleted
        End If
        ' Code then dsUser, in signature order.
        Me.InvokeAsync("SelectM002_COUNTRYGateway", New Object() {COUNTRY_CD, dsUser}, Me.SelectM002_COUNTRYGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the caller's captured context when the country request ends.
    ''' </summary>
    Private Sub OnSelectM002_COUNTRYGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM002_COUNTRYGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Error and Cancelled through so handlers can check them before using the
            ' result.
            RaiseEvent SelectM002_COUNTRYGatewayCompleted(Me, New SelectM002_COUNTRYGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM003_AREAGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM003_AREAGateway(ByVal AREA_CD As String, ByVal dsUser As System.Data.DataSet) As M003_AREA_DataSet
        ' Area lookup. It blocks the caller, so UI code should prefer the Async overloads.
        Dim results() As Object = Me.Invoke("SelectM003_AREAGateway", New Object() {AREA_CD, dsUser})
        ' Cast to the typed area DataSet; any other type throws.
        Return CType(results(0),M003_AREA_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM003_AREAGatewayAsync(ByVal AREA_CD As String, ByVal dsUser As System.Data.DataSet)
        ' No user state is supplied.
        Me.SelectM003_AREAGatewayAsync(AREA_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM003_AREAGatewayAsync(ByVal AREA_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily assigned callback, reused across area requests.
        If (Me.SelectM003_AREAGatewayOperationCompleted Is Nothing) Then
            Me.SelectM003_AREAGatewayOperationCompleted = AddressOf Me.OnSelectM003_AREAGatewayOperationCompleted
        End If
        ' Starts the area request and returns immediately.
        Me.InvokeAsync("SelectM003_AREAGateway", New Object() {AREA_CD, dsUser}, Me.SelectM003_AREAGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for the area request.
    ''' </summary>
    Private Sub OnSelectM003_AREAGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM003_AREAGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only with subscribers present.
            RaiseEvent SelectM003_AREAGatewayCompleted(Me, New SelectM003_AREAGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM004_CITYGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM004_CITYGateway(ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet) As M004_CITY_DataSet
        ' City lookup, using the same code-plus-dsUser request shape as the other Select
        ' operations.
        Dim results() As Object = Me.Invoke("SelectM004_CITYGateway", New Object() {CITY_CD, dsUser})
        ' The reply must be the typed city DataSet.
        Return CType(results(0),M004_CITY_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM004_CITYGatewayAsync(ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as state.
        Me.SelectM004_CITYGatewayAsync(CITY_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM004_CITYGatewayAsync(ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Creates the city callback once per instance.
        If (Me.SelectM004_CITYGatewayOperationCompleted Is Nothing) Then
            Me.SelectM004_CITYGatewayOperationCompleted = AddressOf Me.OnSelectM004_CITYGatewayOperationCompleted
        End If
        ' Arguments are in signature order.
        Me.InvokeAsync("SelectM004_CITYGateway", New Object() {CITY_CD, dsUser}, Me.SelectM004_CITYGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles completion of the city request.
    ''' </summary>
    Private Sub OnSelectM004_CITYGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM004_CITYGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the protocol's results for typed access in the handler.
            RaiseEvent SelectM004_CITYGatewayCompleted(Me, New SelectM004_CITYGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/CheckCitys", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckCitys(ByVal CITYS As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As String
        ' Three wrapped parameters: the CITYS text, LANGUAGE_KBN and dsUser. The client passes
        ' CITYS through untouched, so any splitting or validation of its content is done by the
        ' service.
        Dim results() As Object = Me.Invoke("CheckCitys", New Object() {CITYS, LANGUAGE_KBN, dsUser})
        ' The reply is a single string; the cast yields Nothing if the service returns no value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CheckCitysAsync(ByVal CITYS As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Short overload without user state.
        Me.CheckCitysAsync(CITYS, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CheckCitysAsync(ByVal CITYS As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' One-time setup of the CheckCitys callback.
        If (Me.CheckCitysOperationCompleted Is Nothing) Then
            Me.CheckCitysOperationCompleted = AddressOf Me.OnCheckCitysOperationCompleted
        End If
        ' Same three-element argument order as the synchronous CheckCitys.
        Me.InvokeAsync("CheckCitys", New Object() {CITYS, LANGUAGE_KBN, dsUser}, Me.CheckCitysOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion method for CheckCitys.
    ''' </summary>
    Private Sub OnCheckCitysOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckCitysCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The string result reaches handlers through the typed arguments built from Results.
            RaiseEvent CheckCitysCompleted(Me, New CheckCitysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/CheckCityAirports", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckCityAirports(ByVal CITYS As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As String
        ' Same parameter layout as CheckCitys, sent to a different operation, so the two can
        ' answer differently for the same CITYS text.
        Dim results() As Object = Me.Invoke("CheckCityAirports", New Object() {CITYS, LANGUAGE_KBN, dsUser})
        ' String result; Nothing when absent.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CheckCityAirportsAsync(ByVal CITYS As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with a userState of Nothing.
        Me.CheckCityAirportsAsync(CITYS, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CheckCityAirportsAsync(ByVal CITYS As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily assigned callback for CheckCityAirports.
        If (Me.CheckCityAirportsOperationCompleted Is Nothing) Then
            Me.CheckCityAirportsOperationCompleted = AddressOf Me.OnCheckCityAirportsOperationCompleted
        End If
        ' Starts the check without blocking.
        Me.InvokeAsync("CheckCityAirports", New Object() {CITYS, LANGUAGE_KBN, dsUser}, Me.CheckCityAirportsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when CheckCityAirports finishes.
    ''' </summary>
    Private Sub OnCheckCityAirportsOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckCityAirportsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only if a handler is subscribed.
            RaiseEvent CheckCityAirportsCompleted(Me, New CheckCityAirportsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/CheckAirports", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckAirports(ByVal AIRPORTS As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As String
        ' AIRPORTS replaces CITYS as the first wrapped element; the element name follows the
        ' parameter name, so the service must expect AIRPORTS.
        Dim results() As Object = Me.Invoke("CheckAirports", New Object() {AIRPORTS, LANGUAGE_KBN, dsUser})
        ' Returns the service's string reply as-is.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CheckAirportsAsync(ByVal AIRPORTS As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' No user state is passed.
        Me.CheckAirportsAsync(AIRPORTS, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CheckAirportsAsync(ByVal AIRPORTS As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The CheckAirports callback is created once and kept.
        If (Me.CheckAirportsOperationCompleted Is Nothing) Then
            Me.CheckAirportsOperationCompleted = AddressOf Me.OnCheckAirportsOperationCompleted
        End If
        ' Arguments in signature order.
        Me.InvokeAsync("CheckAirports", New Object() {AIRPORTS, LANGUAGE_KBN, dsUser}, Me.CheckAirportsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for CheckAirports.
    ''' </summary>
    Private Sub OnCheckAirportsOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckAirportsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded for the handler to inspect.
            RaiseEvent CheckAirportsCompleted(Me, New CheckAirportsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM005_AIRPORTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM005_AIRPORTGateway(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet) As M005_AIRPORT_DataSet
        ' Airport lookup by code, with dsUser as the second wrapped parameter.
        Dim results() As Object = Me.Invoke("SelectM005_AIRPORTGateway", New Object() {AIRPORT_CD, dsUser})
        ' The cast targets the typed airport DataSet.
        Return CType(results(0),M005_AIRPORT_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM005_AIRPORTGatewayAsync(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as state.
        Me.SelectM005_AIRPORTGatewayAsync(AIRPORT_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM005_AIRPORTGatewayAsync(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' One-time callback setup for the airport lookup.
        If (Me.SelectM005_AIRPORTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM005_AIRPORTGatewayOperationCompleted = AddressOf Me.OnSelectM005_AIRPORTGatewayOperationCompleted
        End If
        ' Starts the airport request asynchronously.
        Me.InvokeAsync("SelectM005_AIRPORTGateway", New Object() {AIRPORT_CD, dsUser}, Me.SelectM005_AIRPORTGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles completion of the airport request.
    ''' </summary>
    Private Sub OnSelectM005_AIRPORTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM005_AIRPORTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only with subscribers present.
            RaiseEvent SelectM005_AIRPORTGatewayCompleted(Me, New SelectM005_AIRPORTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM005_NUM_OF_AIRPORT_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM005_NUM_OF_AIRPORT_Gateway(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Takes the same inputs as SelectM005_AIRPORTGateway but returns a plain DataSet rather
        ' than the typed airport DataSet, so callers read its tables and columns by name.
        Dim results() As Object = Me.Invoke("SelectM005_NUM_OF_AIRPORT_Gateway", New Object() {AIRPORT_CD, dsUser})
        ' An untyped DataSet cast; any DataSet the service sends passes.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM005_NUM_OF_AIRPORT_GatewayAsync(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet)
        ' No user state is attached.
        Me.SelectM005_NUM_OF_AIRPORT_GatewayAsync(AIRPORT_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM005_NUM_OF_AIRPORT_GatewayAsync(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' This operation has a separate delegate field, created on the first call.
        If (Me.SelectM005_NUM_OF_AIRPORT_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM005_NUM_OF_AIRPORT_GatewayOperationCompleted = AddressOf Me.OnSelectM005_NUM_OF_AIRPORT_GatewayOperationCompleted
        End If
        ' Same two-element argument array as the synchronous form.
        Me.InvokeAsync("SelectM005_NUM_OF_AIRPORT_Gateway", New Object() {AIRPORT_CD, dsUser}, Me.SelectM005_NUM_OF_AIRPORT_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for the airport count request.
    ''' </summary>
    Private Sub OnSelectM005_NUM_OF_AIRPORT_GatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM005_NUM_OF_AIRPORT_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the protocol results in this operation's own event arguments.
            RaiseEvent SelectM005_NUM_OF_AIRPORT_GatewayCompleted(Me, New SelectM005_NUM_OF_AIRPORT_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM005_AIRPORT_CITYGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM005_AIRPORT_CITYGateway(ByVal AIRPORT_CITY_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' The first wrapped parameter is AIRPORT_CITY_CD, so the request element carries that name
        ' rather than AIRPORT_CD.
        Dim results() As Object = Me.Invoke("SelectM005_AIRPORT_CITYGateway", New Object() {AIRPORT_CITY_CD, dsUser})
        ' The result is a plain DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM005_AIRPORT_CITYGatewayAsync(ByVal AIRPORT_CITY_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with a userState of Nothing.
        Me.SelectM005_AIRPORT_CITYGatewayAsync(AIRPORT_CITY_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM005_AIRPORT_CITYGatewayAsync(ByVal AIRPORT_CITY_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily created callback for this operation.
        If (Me.SelectM005_AIRPORT_CITYGatewayOperationCompleted Is Nothing) Then
            Me.SelectM005_AIRPORT_CITYGatewayOperationCompleted = AddressOf Me.OnSelectM005_AIRPORT_CITYGatewayOperationCompleted
        End If
        ' Starts the request and returns immediately.
        Me.InvokeAsync("SelectM005_AIRPORT_CITYGateway", New Object() {AIRPORT_CITY_CD, dsUser}, Me.SelectM005_AIRPORT_CITYGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the airport-city request completes.
    ''' </summary>
    Private Sub OnSelectM005_AIRPORT_CITYGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM005_AIRPORT_CITYGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a handler is attached.
            RaiseEvent SelectM005_AIRPORT_CITYGatewayCompleted(Me, New SelectM005_AIRPORT_CITYGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM005_JP_AIRPORTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM005_JP_AIRPORTGateway(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet) As M005_AIRPORT_DataSet
        ' Sends the same inputs as the airport lookup to a different operation, but the reply uses
        ' the same typed airport DataSet class.
        Dim results() As Object = Me.Invoke("SelectM005_JP_AIRPORTGateway", New Object() {AIRPORT_CD, dsUser})
        ' The cast throws if the reply does not deserialize to the typed airport DataSet; a
        ' missing value returns Nothing.
        Return CType(results(0),M005_AIRPORT_DataSet)
    End Function
    
End Class
