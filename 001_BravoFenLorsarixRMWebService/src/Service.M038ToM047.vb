' Client-side SOAP calls for ten query operations, each sending a few key strings plus a
' caller-supplied DataSet named dsUser and receiving a typed DataSet. Each operation comes in
' three forms: a blocking function, a short Async overload and a full Async overload. The blocking
' function hands the argument array to Invoke and casts the first result. The short overload
' forwards Nothing as the user state, and the full one starts InvokeAsync with a cached completion
' delegate. On completion, a private On...OperationCompleted handler raises the operation's
' Completed event, so handlers must be attached before the response arrives.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM038_GOODSGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM038_GOODSGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal dsUser As System.Data.DataSet) As M038_GOODS_DataSet
        ' Invoke finds the SoapDocumentMethod attribute through the method name given as its first
        ' argument, so that string must stay equal to this function's name. The array is
        ' serialized positionally against the parameter list: index 0 is COMMON_SUP_CD and index 4
        ' is dsUser. A server fault comes back as a SoapException and a transport failure as a
        ' WebException, both thrown to the caller.
        Dim results() As Object = Me.Invoke("SelectM038_GOODSGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, dsUser})
        ' results(0) holds the response's return value. A Nothing result passes through CType as
        ' Nothing, while an object of another type raises InvalidCastException at run time, since
        ' results is typed Object.
        Return CType(results(0),M038_GOODS_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM038_GOODSGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Passing Nothing as userState means every call through this overload shares one state
        ' key. The protocol tracks pending calls by user state, so starting a second one before
        ' the first completes is rejected with an ArgumentException; overlapping requests need the
        ' userState overload with distinct values.
        Me.SelectM038_GOODSGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM038_GOODSGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback delegate is built only on the first asynchronous call and kept in the
        ' field, so later calls for this operation reuse it instead of creating a new one.
        If (Me.SelectM038_GOODSGatewayOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance's handler, so completion is reported back on the
            ' same proxy object that started the call.
            Me.SelectM038_GOODSGatewayOperationCompleted = AddressOf Me.OnSelectM038_GOODSGatewayOperationCompleted
        End If
        ' InvokeAsync returns at once and runs the request in the background. When the request
        ' succeeds, fails or is cancelled, the library calls the cached callback with an
        ' InvokeCompletedEventArgs. It hands userState back unchanged so the caller can tell
        ' overlapping requests apart.
        Me.InvokeAsync("SelectM038_GOODSGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, dsUser}, Me.SelectM038_GOODSGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs as the InvokeAsync completion callback; arg is typed Object only because of the
    ''' callback signature.
    ''' </summary>
    Private Sub OnSelectM038_GOODSGatewayOperationCompleted(ByVal arg As Object)
        ' SelectM038_GOODSGatewayCompletedEvent is the hidden backing field Visual Basic creates
        ' for the event. When no handler is attached, the test is false and the response,
        ' including any error, is dropped without building event arguments.
        If (Not (Me.SelectM038_GOODSGatewayCompletedEvent) Is Nothing) Then
            ' The library passes an InvokeCompletedEventArgs here, so the narrowing cast succeeds
            ' for the calls started above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied, in that order, into the
            ' operation-specific arguments object, with Me as the sender.
            RaiseEvent SelectM038_GOODSGatewayCompleted(Me, New SelectM038_GOODSGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM039_GOODS_SALE_FLGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM039_GOODS_SALE_FLGGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal GOODS_SALE_KBN As String, ByVal dsUser As System.Data.DataSet) As M039_GOODS_SALE_FLG_DataSet
        ' Six elements go out: the same four keys as the M038 call, then GOODS_SALE_KBN at index 4
        ' and dsUser at index 5. Inserting or reordering a parameter without changing this array
        ' would send values under the wrong element names.
        Dim results() As Object = Me.Invoke("SelectM039_GOODS_SALE_FLGGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, GOODS_SALE_KBN, dsUser})
        Return CType(results(0),M039_GOODS_SALE_FLG_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM039_GOODS_SALE_FLGGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal GOODS_SALE_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards to the seven-argument overload with a Nothing state, so this form is limited to
        ' one pending call at a time.
        Me.SelectM039_GOODS_SALE_FLGGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, GOODS_SALE_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM039_GOODS_SALE_FLGGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal GOODS_SALE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The check-then-assign pair has no lock; if two threads race, the later assignment wins
        ' and both delegates target the same handler.
        If (Me.SelectM039_GOODS_SALE_FLGGatewayOperationCompleted Is Nothing) Then
            Me.SelectM039_GOODS_SALE_FLGGatewayOperationCompleted = AddressOf Me.OnSelectM039_GOODS_SALE_FLGGatewayOperationCompleted
        End If
        ' The array must match the synchronous call exactly, because the asynchronous path
        ' serializes the request against the same method metadata found by name.
        Me.InvokeAsync("SelectM039_GOODS_SALE_FLGGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, GOODS_SALE_KBN, dsUser}, Me.SelectM039_GOODS_SALE_FLGGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Private, so it is reached only through the delegate cached by the Async overload above.
    ''' </summary>
    Private Sub OnSelectM039_GOODS_SALE_FLGGatewayOperationCompleted(ByVal arg As Object)
        ' Is binds tighter than Not in Visual Basic, so this reads as Not (field Is Nothing): true
        ' when at least one handler is attached.
        If (Not (Me.SelectM039_GOODS_SALE_FLGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' When Error is set or Cancelled is true, the Results array may not hold a dataset. It
            ' is forwarded anyway, and reading it is left to the arguments type.
            RaiseEvent SelectM039_GOODS_SALE_FLGGatewayCompleted(Me, New SelectM039_GOODS_SALE_FLGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM040_RT_COMMON_TICKET_SETTINGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM040_RT_COMMON_TICKET_SETTINGGateway(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet) As M040_RT_COMMON_TICKET_SETTING_DataSet
        ' Unlike the goods queries, this one keys only on RT_CD, so the array has two elements:
        ' RT_CD at index 0, dsUser at index 1.
        Dim results() As Object = Me.Invoke("SelectM040_RT_COMMON_TICKET_SETTINGGateway", New Object() {RT_CD, dsUser})
        ' The cast target here is the ticket-setting dataset type, different from every other
        ' operation in this class.
        Return CType(results(0),M040_RT_COMMON_TICKET_SETTING_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM040_RT_COMMON_TICKET_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM040_RT_COMMON_TICKET_SETTINGGatewayAsync(RT_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM040_RT_COMMON_TICKET_SETTINGGatewayAsync(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' This field belongs to this operation alone, so its callback is independent of the other
        ' nine operations' callbacks.
        If (Me.SelectM040_RT_COMMON_TICKET_SETTINGGatewayOperationCompleted Is Nothing) Then
            Me.SelectM040_RT_COMMON_TICKET_SETTINGGatewayOperationCompleted = AddressOf Me.OnSelectM040_RT_COMMON_TICKET_SETTINGGatewayOperationCompleted
        End If
        ' The same userState is the key that CancelAsync on the protocol base class accepts to
        ' abandon this pending request; a cancelled request completes with Cancelled set to True.
        Me.InvokeAsync("SelectM040_RT_COMMON_TICKET_SETTINGGateway", New Object() {RT_CD, dsUser}, Me.SelectM040_RT_COMMON_TICKET_SETTINGGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync captures an AsyncOperation when the call starts, so this handler, and the event
    ''' it raises, runs through the synchronization context current at that moment, such as a UI
    ''' thread when started from one.
    ''' </summary>
    Private Sub OnSelectM040_RT_COMMON_TICKET_SETTINGGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM040_RT_COMMON_TICKET_SETTINGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM040_RT_COMMON_TICKET_SETTINGGatewayCompleted(Me, New SelectM040_RT_COMMON_TICKET_SETTINGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM041_TICKETGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM041_TICKETGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal dsUser As System.Data.DataSet) As M041_TICKET_DataSet
        ' Sends exactly the four keys of the M038 call in the same order. Only the operation name,
        ' and hence the SOAP action and the dataset type returned, differ.
        Dim results() As Object = Me.Invoke("SelectM041_TICKETGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, dsUser})
        Return CType(results(0),M041_TICKET_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM041_TICKETGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM041_TICKETGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM041_TICKETGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM041_TICKETGatewayOperationCompleted Is Nothing) Then
            Me.SelectM041_TICKETGatewayOperationCompleted = AddressOf Me.OnSelectM041_TICKETGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM041_TICKETGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, dsUser}, Me.SelectM041_TICKETGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM041_TICKETGatewayOperationCompleted(ByVal arg As Object)
        ' Subscribers attached after the response has arrived miss it; the check happens only
        ' once, at completion.
        If (Not (Me.SelectM041_TICKETGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM041_TICKETGatewayCompleted(Me, New SelectM041_TICKETGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM042_TICKET_GOING_CITYGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM042_TICKET_GOING_CITYGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet) As M042_TICKET_GOING_CITY_DataSet
        ' CITY_CD sits at index 4 between GOODS_CD and dsUser. For example, keys A, B, C, D and
        ' city E produce the array {A, B, C, D, E, dsUser}.
        Dim results() As Object = Me.Invoke("SelectM042_TICKET_GOING_CITYGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, dsUser})
        Return CType(results(0),M042_TICKET_GOING_CITY_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM042_TICKET_GOING_CITYGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM042_TICKET_GOING_CITYGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM042_TICKET_GOING_CITYGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM042_TICKET_GOING_CITYGatewayOperationCompleted Is Nothing) Then
            Me.SelectM042_TICKET_GOING_CITYGatewayOperationCompleted = AddressOf Me.OnSelectM042_TICKET_GOING_CITYGatewayOperationCompleted
        End If
        ' Carries the same six values as the blocking call so both paths build an identical
        ' request.
        Me.InvokeAsync("SelectM042_TICKET_GOING_CITYGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, dsUser}, Me.SelectM042_TICKET_GOING_CITYGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM042_TICKET_GOING_CITYGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM042_TICKET_GOING_CITYGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM042_TICKET_GOING_CITYGatewayCompleted(Me, New SelectM042_TICKET_GOING_CITYGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM043_TICKET_RETURN_CITYGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM043_TICKET_RETURN_CITYGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet) As M043_TICKET_RETURN_CITY_DataSet
        ' The array is identical in shape to the M042 call; the server tells the two apart only by
        ' the operation name and SOAP action.
        Dim results() As Object = Me.Invoke("SelectM043_TICKET_RETURN_CITYGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, dsUser})
        Return CType(results(0),M043_TICKET_RETURN_CITY_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM043_TICKET_RETURN_CITYGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM043_TICKET_RETURN_CITYGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM043_TICKET_RETURN_CITYGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM043_TICKET_RETURN_CITYGatewayOperationCompleted Is Nothing) Then
            Me.SelectM043_TICKET_RETURN_CITYGatewayOperationCompleted = AddressOf Me.OnSelectM043_TICKET_RETURN_CITYGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM043_TICKET_RETURN_CITYGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, dsUser}, Me.SelectM043_TICKET_RETURN_CITYGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises this operation's own event, so a handler for the M042 completion is not notified
    ''' here.
    ''' </summary>
    Private Sub OnSelectM043_TICKET_RETURN_CITYGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM043_TICKET_RETURN_CITYGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM043_TICKET_RETURN_CITYGatewayCompleted(Me, New SelectM043_TICKET_RETURN_CITYGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM044_TICKET_GOING_FLIGHTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM044_TICKET_GOING_FLIGHTGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal FLIGHT As String, ByVal dsUser As System.Data.DataSet) As M044_TICKET_GOING_FLIGHT_DataSet
        ' Seven elements: the four keys, CITY_CD at index 4, FLIGHT at index 5 and dsUser at index
        ' 6. Omitting FLIGHT would shift dsUser into the FLIGHT slot on the wire.
        Dim results() As Object = Me.Invoke("SelectM044_TICKET_GOING_FLIGHTGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, FLIGHT, dsUser})
        Return CType(results(0),M044_TICKET_GOING_FLIGHT_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM044_TICKET_GOING_FLIGHTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal FLIGHT As String, ByVal dsUser As System.Data.DataSet)
        ' Nothing becomes the user state, which the completion handler later passes through to
        ' subscribers unchanged.
        Me.SelectM044_TICKET_GOING_FLIGHTGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, FLIGHT, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM044_TICKET_GOING_FLIGHTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal FLIGHT As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM044_TICKET_GOING_FLIGHTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM044_TICKET_GOING_FLIGHTGatewayOperationCompleted = AddressOf Me.OnSelectM044_TICKET_GOING_FLIGHTGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM044_TICKET_GOING_FLIGHTGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, FLIGHT, dsUser}, Me.SelectM044_TICKET_GOING_FLIGHTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM044_TICKET_GOING_FLIGHTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM044_TICKET_GOING_FLIGHTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM044_TICKET_GOING_FLIGHTGatewayCompleted(Me, New SelectM044_TICKET_GOING_FLIGHTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM045_TICKET_RETURN_FLIGHTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM045_TICKET_RETURN_FLIGHTGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal FLIGHT As String, ByVal dsUser As System.Data.DataSet) As M045_TICKET_RETURN_FLIGHT_DataSet
        ' Same seven-element layout as the M044 call, with FLIGHT again at index 5; only the
        ' operation name and result type change.
        Dim results() As Object = Me.Invoke("SelectM045_TICKET_RETURN_FLIGHTGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, FLIGHT, dsUser})
        Return CType(results(0),M045_TICKET_RETURN_FLIGHT_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM045_TICKET_RETURN_FLIGHTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal FLIGHT As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM045_TICKET_RETURN_FLIGHTGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, FLIGHT, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM045_TICKET_RETURN_FLIGHTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal FLIGHT As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM045_TICKET_RETURN_FLIGHTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM045_TICKET_RETURN_FLIGHTGatewayOperationCompleted = AddressOf Me.OnSelectM045_TICKET_RETURN_FLIGHTGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM045_TICKET_RETURN_FLIGHTGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, FLIGHT, dsUser}, Me.SelectM045_TICKET_RETURN_FLIGHTGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles only completions started by the M045 Async overload, since only that overload passes
    ''' this handler's delegate.
    ''' </summary>
    Private Sub OnSelectM045_TICKET_RETURN_FLIGHTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM045_TICKET_RETURN_FLIGHTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM045_TICKET_RETURN_FLIGHTGatewayCompleted(Me, New SelectM045_TICKET_RETURN_FLIGHTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM046_TICKET_GOING_GATEWAY_CITYGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM046_TICKET_GOING_GATEWAY_CITYGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal GATAWAY As String, ByVal dsUser As System.Data.DataSet) As M046_TICKET_GOING_GATEWAY_CITY_DataSet
        ' GATAWAY takes index 5, in the slot FLIGHT holds for the M044 and M045 calls. With
        ' wrapped literal binding, the parameter name becomes the XML element name in the request,
        ' so renaming GATAWAY changes what the server receives.
        Dim results() As Object = Me.Invoke("SelectM046_TICKET_GOING_GATEWAY_CITYGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, GATAWAY, dsUser})
        Return CType(results(0),M046_TICKET_GOING_GATEWAY_CITY_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM046_TICKET_GOING_GATEWAY_CITYGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal GATAWAY As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM046_TICKET_GOING_GATEWAY_CITYGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, GATAWAY, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM046_TICKET_GOING_GATEWAY_CITYGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal GATAWAY As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM046_TICKET_GOING_GATEWAY_CITYGatewayOperationCompleted Is Nothing) Then
            Me.SelectM046_TICKET_GOING_GATEWAY_CITYGatewayOperationCompleted = AddressOf Me.OnSelectM046_TICKET_GOING_GATEWAY_CITYGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM046_TICKET_GOING_GATEWAY_CITYGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, GATAWAY, dsUser}, Me.SelectM046_TICKET_GOING_GATEWAY_CITYGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM046_TICKET_GOING_GATEWAY_CITYGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM046_TICKET_GOING_GATEWAY_CITYGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM046_TICKET_GOING_GATEWAY_CITYGatewayCompleted(Me, New SelectM046_TICKET_GOING_GATEWAY_CITYGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM047_TICKET_RETURN_GATEWAY_CITYGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM047_TICKET_RETURN_GATEWAY_CITYGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal GATAWAY As String, ByVal dsUser As System.Data.DataSet) As M047_TICKET_RETURN_GATEWAY_CITY_DataSet
        ' Mirrors the M046 layout: CITY_CD at index 4, GATAWAY at index 5, dsUser last at index 6.
        Dim results() As Object = Me.Invoke("SelectM047_TICKET_RETURN_GATEWAY_CITYGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, GATAWAY, dsUser})
        Return CType(results(0),M047_TICKET_RETURN_GATEWAY_CITY_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal GATAWAY As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, GATAWAY, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CITY_CD As String, ByVal GATAWAY As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayOperationCompleted Is Nothing) Then
            Me.SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayOperationCompleted = AddressOf Me.OnSelectM047_TICKET_RETURN_GATEWAY_CITYGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM047_TICKET_RETURN_GATEWAY_CITYGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CITY_CD, GATAWAY, dsUser}, Me.SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM047_TICKET_RETURN_GATEWAY_CITYGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is Me, so a handler shared across several proxy instances can tell which
            ' one completed, while UserState separates requests on the same instance.
            RaiseEvent SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayCompleted(Me, New SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
