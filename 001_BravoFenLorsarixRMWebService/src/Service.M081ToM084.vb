' Sends SOAP requests for a set of remote select operations, each taking string keys and a DataSet
' and returning a typed or plain DataSet. An operation has up to four members that work together:
' a blocking function that calls Invoke and casts the first result, a short async overload that
' forwards with a Nothing state, a full async overload that caches a completion callback in a
' field and calls InvokeAsync, and a private handler that turns the framework's completion data
' into an event for that operation. On the async path the result reaches the caller only through
' that event, so listeners must be attached before the call completes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub SelectM080_HOTELGatewayAsync(ByVal CITY_CD As String, ByVal GOODS_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback is built on the first async call and kept in the field, so later calls
        ' reuse one delegate instead of allocating a new one each time.
        If (Me.SelectM080_HOTELGatewayOperationCompleted Is Nothing) Then
            Me.SelectM080_HOTELGatewayOperationCompleted = AddressOf Me.OnSelectM080_HOTELGatewayOperationCompleted
        End If
        ' The name string must match a method of this class that carries the SOAP method
        ' attribute, because the framework looks up that method's metadata by name. The three
        ' values are serialized by position against that method's parameters. A non-Nothing
        ' userState must differ from the state of every call still running on this instance, or
        ' the framework throws InvalidOperationException.
        Me.InvokeAsync("SelectM080_HOTELGateway", New Object() {CITY_CD, GOODS_CD, dsUser}, Me.SelectM080_HOTELGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the framework when the request ends, on the synchronization context captured when
    ''' InvokeAsync started, so in a UI application listeners run on the thread that began the call.
    ''' </summary>
    Private Sub OnSelectM080_HOTELGatewayOperationCompleted(ByVal arg As Object)
        ' The hidden backing field of the event is Nothing when no handler is attached, and in
        ' that case the completion, including any error, is dropped without building event args.
        If (Not (Me.SelectM080_HOTELGatewayCompletedEvent) Is Nothing) Then
            ' Results holds the same array that Invoke would have returned, and Error carries any
            ' fault instead of it being thrown.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values are handed over unchanged, so a listener can match this completion
            ' to its call through the userState it supplied.
            RaiseEvent SelectM080_HOTELGatewayCompleted(Me, New SelectM080_HOTELGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM081_RT_CONTENTSGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM081_RT_CONTENTSGateway(ByVal RT_CD As String, ByVal SITE_CD As String, ByVal CONTENTS_KBN As String, ByVal dsUser As System.Data.DataSet) As M081_RT_CONTENTS_DataSet
        ' Blocks until the response arrives. A server fault surfaces here as an exception, not as
        ' a return value. The four values go out as child elements of a wrapper element named
        ' after the operation, in the request namespace given by the attribute above.
        Dim results() As Object = Me.Invoke("SelectM081_RT_CONTENTSGateway", New Object() {RT_CD, SITE_CD, CONTENTS_KBN, dsUser})
        ' Element 0 is the return value. If the response has no return element, Nothing comes back
        ' and CType passes it through, so callers must check for it.
        Return CType(results(0),M081_RT_CONTENTS_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM081_RT_CONTENTSGatewayAsync(ByVal RT_CD As String, ByVal SITE_CD As String, ByVal CONTENTS_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' With Nothing as the state, any number of these calls can run at once, but the completed
        ' event cannot tell them apart.
        Me.SelectM081_RT_CONTENTSGatewayAsync(RT_CD, SITE_CD, CONTENTS_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM081_RT_CONTENTSGatewayAsync(ByVal RT_CD As String, ByVal SITE_CD As String, ByVal CONTENTS_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Each operation has its own callback field, so a completion for this operation never
        ' reaches another operation's event.
        If (Me.SelectM081_RT_CONTENTSGatewayOperationCompleted Is Nothing) Then
            Me.SelectM081_RT_CONTENTSGatewayOperationCompleted = AddressOf Me.OnSelectM081_RT_CONTENTSGatewayOperationCompleted
        End If
        ' Sends the same four values in the same order as the blocking call, so a change to the
        ' parameter list must be made in both places.
        Me.InvokeAsync("SelectM081_RT_CONTENTSGateway", New Object() {RT_CD, SITE_CD, CONTENTS_KBN, dsUser}, Me.SelectM081_RT_CONTENTSGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Pairs with the async overload above and is reached only through the cached callback field.
    ''' </summary>
    Private Sub OnSelectM081_RT_CONTENTSGatewayOperationCompleted(ByVal arg As Object)
        ' Skips the work when nobody listens; RaiseEvent alone would also do nothing, but the args
        ' object would still be allocated.
        If (Not (Me.SelectM081_RT_CONTENTSGatewayCompletedEvent) Is Nothing) Then
            ' The cast from Object is needed because the callback signature takes a single untyped
            ' argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args receive the raw results array and expose the typed result to the
            ' listener.
            RaiseEvent SelectM081_RT_CONTENTSGatewayCompleted(Me, New SelectM081_RT_CONTENTSGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM082_RT_SPECIALGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM082_RT_SPECIALGateway(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal DISP_RANK As String, ByVal dsUser As System.Data.DataSet) As M082_RT_SPECIAL_DataSet
        ' The display rank is passed as a string, so the code does no numeric check before sending
        ' it.
        Dim results() As Object = Me.Invoke("SelectM082_RT_SPECIALGateway", New Object() {RT_CD, GOODS_KBN, DISP_RANK, dsUser})
        ' The result is cast to the typed M082 set; a response of another shape fails at
        ' deserialization or at this cast.
        Return CType(results(0),M082_RT_SPECIAL_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM082_RT_SPECIALGatewayAsync(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal DISP_RANK As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as the state, which the framework accepts for any number of
        ' concurrent calls.
        Me.SelectM082_RT_SPECIALGatewayAsync(RT_CD, GOODS_KBN, DISP_RANK, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM082_RT_SPECIALGatewayAsync(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal DISP_RANK As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Built once and reused by every later async call to this operation.
        If (Me.SelectM082_RT_SPECIALGatewayOperationCompleted Is Nothing) Then
            Me.SelectM082_RT_SPECIALGatewayOperationCompleted = AddressOf Me.OnSelectM082_RT_SPECIALGatewayOperationCompleted
        End If
        ' Same value order as the blocking version: RT_CD, GOODS_KBN, DISP_RANK, then dsUser.
        Me.InvokeAsync("SelectM082_RT_SPECIALGateway", New Object() {RT_CD, GOODS_KBN, DISP_RANK, dsUser}, Me.SelectM082_RT_SPECIALGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the framework's generic completion into the event for this operation.
    ''' </summary>
    Private Sub OnSelectM082_RT_SPECIALGatewayOperationCompleted(ByVal arg As Object)
        ' With no listener attached, a failure of this call goes unreported.
        If (Not (Me.SelectM082_RT_SPECIALGatewayCompletedEvent) Is Nothing) Then
            ' Unwraps the completion data passed as Object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Cancelled through so a listener can tell a cancelled call from a failed one
            ' before it reads the result.
            RaiseEvent SelectM082_RT_SPECIALGatewayCompleted(Me, New SelectM082_RT_SPECIALGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM082_RT_SPECIAL_FOR_WEBGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM082_RT_SPECIAL_FOR_WEBGateway(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal DISP_RANK As String, ByVal AREA_CD As String, ByVal COUNTRY_CD As String, ByVal CITY_CD As String, ByVal KEYWORD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Sends eight values, with the location codes and KEYWORD between DISP_RANK and dsUser.
        ' Nothing is not turned into an empty string before it is sent, so the server sees
        ' whatever the serializer writes for a missing string.
        Dim results() As Object = Me.Invoke("SelectM082_RT_SPECIAL_FOR_WEBGateway", New Object() {RT_CD, GOODS_KBN, DISP_RANK, AREA_CD, COUNTRY_CD, CITY_CD, KEYWORD, dsUser})
        ' Unlike the M081, M082 and M083 calls that return typed sets, the result here is cast to
        ' a plain DataSet, so callers read tables and columns by name.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM082_RT_SPECIAL_FOR_WEBGatewayAsync(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal DISP_RANK As String, ByVal AREA_CD As String, ByVal COUNTRY_CD As String, ByVal CITY_CD As String, ByVal KEYWORD As String, ByVal dsUser As System.Data.DataSet)
        ' Short form for callers that do not need to match the completion to a particular call.
        Me.SelectM082_RT_SPECIAL_FOR_WEBGatewayAsync(RT_CD, GOODS_KBN, DISP_RANK, AREA_CD, COUNTRY_CD, CITY_CD, KEYWORD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM082_RT_SPECIAL_FOR_WEBGatewayAsync(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal DISP_RANK As String, ByVal AREA_CD As String, ByVal COUNTRY_CD As String, ByVal CITY_CD As String, ByVal KEYWORD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Created on first use and shared by every later call to this operation on this instance.
        If (Me.SelectM082_RT_SPECIAL_FOR_WEBGatewayOperationCompleted Is Nothing) Then
            Me.SelectM082_RT_SPECIAL_FOR_WEBGatewayOperationCompleted = AddressOf Me.OnSelectM082_RT_SPECIAL_FOR_WEBGatewayOperationCompleted
        End If
        ' The eight-value order must match the blocking function, because the framework maps
        ' values to parameters by position.
        Me.InvokeAsync("SelectM082_RT_SPECIAL_FOR_WEBGateway", New Object() {RT_CD, GOODS_KBN, DISP_RANK, AREA_CD, COUNTRY_CD, CITY_CD, KEYWORD, dsUser}, Me.SelectM082_RT_SPECIAL_FOR_WEBGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised through the event for this operation only.
    ''' </summary>
    Private Sub OnSelectM082_RT_SPECIAL_FOR_WEBGatewayOperationCompleted(ByVal arg As Object)
        ' The completion is dropped when no handler is attached.
        If (Not (Me.SelectM082_RT_SPECIAL_FOR_WEBGatewayCompletedEvent) Is Nothing) Then
            ' The completion data arrives as Object and is cast back to the framework's args type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The plain DataSet result is handed on inside the event args, together with any
            ' error.
            RaiseEvent SelectM082_RT_SPECIAL_FOR_WEBGatewayCompleted(Me, New SelectM082_RT_SPECIAL_FOR_WEBGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM082_RT_SPECIAL_ZENBETO_TOPGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM082_RT_SPECIAL_ZENBETO_TOPGateway(ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Only dsUser is sent and no selection keys are passed, so what gets selected is decided
        ' entirely on the server.
        Dim results() As Object = Me.Invoke("SelectM082_RT_SPECIAL_ZENBETO_TOPGateway", New Object() {dsUser})
        ' The cast is to a plain DataSet, the same as the web variant above.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayAsync(ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as the state.
        Me.SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayAsync(dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayAsync(ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Built lazily once and then reused.
        If (Me.SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayOperationCompleted Is Nothing) Then
            Me.SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayOperationCompleted = AddressOf Me.OnSelectM082_RT_SPECIAL_ZENBETO_TOPGatewayOperationCompleted
        End If
        ' The array has a single element because the operation takes only dsUser.
        Me.InvokeAsync("SelectM082_RT_SPECIAL_ZENBETO_TOPGateway", New Object() {dsUser}, Me.SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Reached through the cached callback field when the call ends.
    ''' </summary>
    Private Sub OnSelectM082_RT_SPECIAL_ZENBETO_TOPGatewayOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayCompletedEvent) Is Nothing) Then
            ' Cast from the untyped callback argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the four completion values to the listener unchanged.
            RaiseEvent SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayCompleted(Me, New SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM083_RT_RANKINGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM083_RT_RANKINGGateway(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal DISP_RANK As String, ByVal dsUser As System.Data.DataSet) As M083_RT_RANKING_DataSet
        ' Takes the same three keys as the M082 special call but returns a different typed set.
        Dim results() As Object = Me.Invoke("SelectM083_RT_RANKINGGateway", New Object() {RT_CD, GOODS_KBN, DISP_RANK, dsUser})
        ' The result is cast to the ranking set, which the four parameterless ranking calls below
        ' also return.
        Return CType(results(0),M083_RT_RANKING_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM083_RT_RANKINGGatewayAsync(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal DISP_RANK As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as the state.
        Me.SelectM083_RT_RANKINGGatewayAsync(RT_CD, GOODS_KBN, DISP_RANK, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM083_RT_RANKINGGatewayAsync(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal DISP_RANK As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Each ranking operation keeps its own callback field, so concurrent ranking calls of
        ' different kinds raise different events.
        If (Me.SelectM083_RT_RANKINGGatewayOperationCompleted Is Nothing) Then
            Me.SelectM083_RT_RANKINGGatewayOperationCompleted = AddressOf Me.OnSelectM083_RT_RANKINGGatewayOperationCompleted
        End If
        ' The values are in the same order as the blocking ranking call.
        Me.InvokeAsync("SelectM083_RT_RANKINGGateway", New Object() {RT_CD, GOODS_KBN, DISP_RANK, dsUser}, Me.SelectM083_RT_RANKINGGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the event for the keyed ranking query.
    ''' </summary>
    Private Sub OnSelectM083_RT_RANKINGGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM083_RT_RANKINGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the raw results together with any error.
            RaiseEvent SelectM083_RT_RANKINGGatewayCompleted(Me, New SelectM083_RT_RANKINGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGateway(ByVal dsUser As System.Data.DataSet) As M083_RT_RANKING_DataSet
        ' This call and the three below it share one signature and return type and differ only in
        ' the operation name string. A call copied from one of them with the name left unchanged
        ' compiles and silently runs the other server operation.
        Dim results() As Object = Me.Invoke("SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGateway", New Object() {dsUser})
        ' Element 0 of the response is the typed ranking set.
        Return CType(results(0),M083_RT_RANKING_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayAsync(ByVal dsUser As System.Data.DataSet)
        ' Short form with a Nothing state.
        Me.SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayAsync(dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayAsync(ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Created on the first async call.
        If (Me.SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayOperationCompleted Is Nothing) Then
            Me.SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayOperationCompleted = AddressOf Me.OnSelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayOperationCompleted
        End If
        ' The name string must be the same one the blocking function uses, since the framework
        ' resolves the operation's metadata from it.
        Me.InvokeAsync("SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGateway", New Object() {dsUser}, Me.SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised on the context that started the call.
    ''' </summary>
    Private Sub OnSelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands over the results unchanged.
            RaiseEvent SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayCompleted(Me, New SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGateway(ByVal dsUser As System.Data.DataSet) As M083_RT_RANKING_DataSet
        ' The words in this name are in a different order from the one above, and each order names
        ' a separate server operation, so the two strings cannot be swapped.
        Dim results() As Object = Me.Invoke("SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGateway", New Object() {dsUser})
        ' Cast to the shared ranking set type.
        Return CType(results(0),M083_RT_RANKING_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayAsync(ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as the state.
        Me.SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayAsync(dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayAsync(ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The delegate is built once per instance.
        If (Me.SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayOperationCompleted Is Nothing) Then
            Me.SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayOperationCompleted = AddressOf Me.OnSelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayOperationCompleted
        End If
        ' Only dsUser is sent.
        Me.InvokeAsync("SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGateway", New Object() {dsUser}, Me.SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the completion into this operation's event.
    ''' </summary>
    Private Sub OnSelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The listener reads any failure from Error instead of catching an exception.
            RaiseEvent SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayCompleted(Me, New SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM083_RT_RANKING_AIR_ZENBETO_TOPGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM083_RT_RANKING_AIR_ZENBETO_TOPGateway(ByVal dsUser As System.Data.DataSet) As M083_RT_RANKING_DataSet
        ' Same shape as the two calls above, with AIR in place of TOUR in the operation name.
        Dim results() As Object = Me.Invoke("SelectM083_RT_RANKING_AIR_ZENBETO_TOPGateway", New Object() {dsUser})
        ' Element 0 of the response is the ranking set.
        Return CType(results(0),M083_RT_RANKING_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayAsync(ByVal dsUser As System.Data.DataSet)
        ' Short form with a Nothing state.
        Me.SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayAsync(dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayAsync(ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Cached on first use.
        If (Me.SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayOperationCompleted Is Nothing) Then
            Me.SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayOperationCompleted = AddressOf Me.OnSelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayOperationCompleted
        End If
        ' The single-element array carries dsUser.
        Me.InvokeAsync("SelectM083_RT_RANKING_AIR_ZENBETO_TOPGateway", New Object() {dsUser}, Me.SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Reached through the cached callback field.
    ''' </summary>
    Private Sub OnSelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the four completion values through.
            RaiseEvent SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayCompleted(Me, New SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM083_RT_RANKING_AIR_TOP_ZENBETOGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM083_RT_RANKING_AIR_TOP_ZENBETOGateway(ByVal dsUser As System.Data.DataSet) As M083_RT_RANKING_DataSet
        ' A reordered name again, and a distinct server operation from the one above.
        Dim results() As Object = Me.Invoke("SelectM083_RT_RANKING_AIR_TOP_ZENBETOGateway", New Object() {dsUser})
        ' Cast to the shared ranking set type.
        Return CType(results(0),M083_RT_RANKING_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayAsync(ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as the state.
        Me.SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayAsync(dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayAsync(ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Cached delegate for this operation.
        If (Me.SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayOperationCompleted Is Nothing) Then
            Me.SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayOperationCompleted = AddressOf Me.OnSelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayOperationCompleted
        End If
        ' Matches the blocking call's name and its single value.
        Me.InvokeAsync("SelectM083_RT_RANKING_AIR_TOP_ZENBETOGateway", New Object() {dsUser}, Me.SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the AIR ranking event.
    ''' </summary>
    Private Sub OnSelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the raw results array.
            RaiseEvent SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayCompleted(Me, New SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGateway(ByVal dsUser As System.Data.DataSet) As M083_RT_RANKING_DataSet
        ' Uses the same ranking set type for OPTIONAL as for the TOUR and AIR variants.
        Dim results() As Object = Me.Invoke("SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGateway", New Object() {dsUser})
        ' Element 0 of the response is the return value.
        Return CType(results(0),M083_RT_RANKING_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayAsync(ByVal dsUser As System.Data.DataSet)
        ' Short form with a Nothing state.
        Me.SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayAsync(dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayAsync(ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Cached on first use.
        If (Me.SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayOperationCompleted Is Nothing) Then
            Me.SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayOperationCompleted = AddressOf Me.OnSelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayOperationCompleted
        End If
        ' Only dsUser is sent.
        Me.InvokeAsync("SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGateway", New Object() {dsUser}, Me.SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the completion into the event for the OPTIONAL ranking.
    ''' </summary>
    Private Sub OnSelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards any error and the cancellation flag unchanged.
            RaiseEvent SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayCompleted(Me, New SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM084_RT_INTERVIEWGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM084_RT_INTERVIEWGateway(ByVal RT_CD As String, ByVal DISP_RANK As String, ByVal dsUser As System.Data.DataSet) As M084_RT_INTERVIEW_DataSet
        ' Sends three values (RT_CD, DISP_RANK, dsUser) and no goods key, unlike the M082 and M083
        ' keyed calls.
        Dim results() As Object = Me.Invoke("SelectM084_RT_INTERVIEWGateway", New Object() {RT_CD, DISP_RANK, dsUser})
        ' The result is cast to the typed M084 set; Nothing passes through if the response has no
        ' return element.
        Return CType(results(0),M084_RT_INTERVIEW_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM084_RT_INTERVIEWGatewayAsync(ByVal RT_CD As String, ByVal DISP_RANK As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as the state, so concurrent calls cannot be told apart in the
        ' completed event.
        Me.SelectM084_RT_INTERVIEWGatewayAsync(RT_CD, DISP_RANK, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM084_RT_INTERVIEWGatewayAsync(ByVal RT_CD As String, ByVal DISP_RANK As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback field is filled on the first async call and reused afterwards.
        If (Me.SelectM084_RT_INTERVIEWGatewayOperationCompleted Is Nothing) Then
            Me.SelectM084_RT_INTERVIEWGatewayOperationCompleted = AddressOf Me.OnSelectM084_RT_INTERVIEWGatewayOperationCompleted
        End If
        ' Keeps the value order of the blocking call. A non-Nothing userState must differ from the
        ' state of every call still running on this instance.
        Me.InvokeAsync("SelectM084_RT_INTERVIEWGateway", New Object() {RT_CD, DISP_RANK, dsUser}, Me.SelectM084_RT_INTERVIEWGatewayOperationCompleted, userState)
    End Sub
    
End Class
