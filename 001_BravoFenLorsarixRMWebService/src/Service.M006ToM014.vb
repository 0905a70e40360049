' Exposes a group of remote SOAP query operations to callers in two ways: a blocking call, or a
' call that reports back through an event. Each operation follows one pattern. A synchronous
' function packs its key strings and the dsUser DataSet into an object array, passes it to the
' inherited Invoke, and casts the first returned element to a typed or plain DataSet. Two Async
' overloads funnel into one that lazily stores a reusable callback delegate in a field and calls
' InvokeAsync. A private handler then turns the base-class completion arguments into an
' operation-specific Completed event. A handler must be attached to that event by the time the
' reply arrives, or the reply is discarded.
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
    Public Overloads Sub SelectM005_JP_AIRPORTGatewayAsync(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet)
        ' This overload adds no behaviour; it passes Nothing as userState. The base class tracks
        ' pending calls per proxy instance by their state object, so a second call made this way
        ' while an earlier one is still outstanding is rejected with an ArgumentException. Use the
        ' userState overload with distinct objects for overlapping calls.
        Me.SelectM005_JP_AIRPORTGatewayAsync(AIRPORT_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM005_JP_AIRPORTGatewayAsync(ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The delegate is built on the first asynchronous call only and then kept in the field, so
        ' later calls reuse one instance. The check is not synchronized, but two racing first
        ' calls would only create equivalent delegates.
        If (Me.SelectM005_JP_AIRPORTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM005_JP_AIRPORTGatewayOperationCompleted = AddressOf Me.OnSelectM005_JP_AIRPORTGatewayOperationCompleted
        End If
        ' Returns at once. The base class later calls the stored delegate with the outcome and
        ' passes userState through unchanged, so a handler can match each reply to the request
        ' that caused it.
        Me.InvokeAsync("SelectM005_JP_AIRPORTGateway", New Object() {AIRPORT_CD, dsUser}, Me.SelectM005_JP_AIRPORTGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the base class when the request finishes, after it has switched back to the
    ''' synchronization context captured when InvokeAsync was called. In a forms application that is
    ''' the UI thread. The parameter is typed Object so the method fits the callback delegate
    ''' signature.
    ''' </summary>
    Private Sub OnSelectM005_JP_AIRPORTGatewayOperationCompleted(ByVal arg As Object)
        ' VB evaluates Is before Not, so this test means the event has at least one subscriber.
        ' Testing the event's implicit backing field avoids building event arguments when nobody
        ' is listening; in that case the reply is dropped.
        If (Not (Me.SelectM005_JP_AIRPORTGatewayCompletedEvent) Is Nothing) Then
            ' The base class always hands its callbacks an InvokeCompletedEventArgs, so this cast
            ' succeeds for calls started by the method above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A SOAP fault, transport failure or cancellation is forwarded in Error and Cancelled
            ' rather than thrown. Handlers must check both before reading the result.
            RaiseEvent SelectM005_JP_AIRPORTGatewayCompleted(Me, New SelectM005_JP_AIRPORTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM006_HOLIDAYGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM006_HOLIDAYGateway(ByVal HOLIDAY_YMD As String, ByVal dsUser As System.Data.DataSet) As M006_HOLIDAY_DataSet
        ' Blocks the calling thread until a reply or failure arrives. A SOAP fault is thrown here
        ' as a SoapException and a transport failure as a WebException. Invoke locates this
        ' method's SOAP metadata by its name, so the string must keep matching the function name
        ' if either is renamed.
        Dim results() As Object = Me.Invoke("SelectM006_HOLIDAYGateway", New Object() {HOLIDAY_YMD, dsUser})
        ' Element 0 holds the operation's return value. A Nothing reply passes through the cast as
        ' Nothing, while a reply of another type raises InvalidCastException.
        Return CType(results(0),M006_HOLIDAY_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM006_HOLIDAYGatewayAsync(ByVal HOLIDAY_YMD As String, ByVal dsUser As System.Data.DataSet)
        ' Passes Nothing as userState, so the same limit applies: only one such call can be
        ' pending on this proxy instance at a time.
        Me.SelectM006_HOLIDAYGatewayAsync(HOLIDAY_YMD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM006_HOLIDAYGatewayAsync(ByVal HOLIDAY_YMD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' This operation has its own delegate field, separate from the other operations' fields,
        ' so each completion is routed only to this operation's handler.
        If (Me.SelectM006_HOLIDAYGatewayOperationCompleted Is Nothing) Then
            Me.SelectM006_HOLIDAYGatewayOperationCompleted = AddressOf Me.OnSelectM006_HOLIDAYGatewayOperationCompleted
        End If
        ' The array order is the order in which the wrapped request writes child elements:
        ' HOLIDAY_YMD first, then dsUser. It must match the server operation's parameter order.
        Me.InvokeAsync("SelectM006_HOLIDAYGateway", New Object() {HOLIDAY_YMD, dsUser}, Me.SelectM006_HOLIDAYGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM006_HOLIDAYGatewayOperationCompleted(ByVal arg As Object)
        ' If no handler is attached when the reply arrives, the result is lost even though the
        ' request succeeded on the server.
        If (Not (Me.SelectM006_HOLIDAYGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array from the base class is forwarded whole. The event argument type
            ' decides how element 0 becomes the typed holiday result.
            RaiseEvent SelectM006_HOLIDAYGatewayCompleted(Me, New SelectM006_HOLIDAYGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM007_ITEM_ATTRGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM007_ITEM_ATTRGateway(ByVal DB_INSTANCE_ID As String, ByVal TABLE_NM_P As String, ByVal COLUMN_NM_P As String, ByVal KBN_NM_P As String, ByVal dsUser As System.Data.DataSet) As M007_ITEM_ATTR_DataSet
        ' Four string keys travel by position, so swapping two of them still compiles. For
        ' example, passing COLUMN_NM_P where TABLE_NM_P belongs would silently query with the
        ' wrong key. The array must list DB_INSTANCE_ID, TABLE_NM_P, COLUMN_NM_P, KBN_NM_P, dsUser
        ' in exactly that order.
        Dim results() As Object = Me.Invoke("SelectM007_ITEM_ATTRGateway", New Object() {DB_INSTANCE_ID, TABLE_NM_P, COLUMN_NM_P, KBN_NM_P, dsUser})
        Return CType(results(0),M007_ITEM_ATTR_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM007_ITEM_ATTRGatewayAsync(ByVal DB_INSTANCE_ID As String, ByVal TABLE_NM_P As String, ByVal COLUMN_NM_P As String, ByVal KBN_NM_P As String, ByVal dsUser As System.Data.DataSet)
        ' The six-argument overload receives Nothing for userState. All five query arguments are
        ' passed through unchanged.
        Me.SelectM007_ITEM_ATTRGatewayAsync(DB_INSTANCE_ID, TABLE_NM_P, COLUMN_NM_P, KBN_NM_P, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM007_ITEM_ATTRGatewayAsync(ByVal DB_INSTANCE_ID As String, ByVal TABLE_NM_P As String, ByVal COLUMN_NM_P As String, ByVal KBN_NM_P As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM007_ITEM_ATTRGatewayOperationCompleted Is Nothing) Then
            Me.SelectM007_ITEM_ATTRGatewayOperationCompleted = AddressOf Me.OnSelectM007_ITEM_ATTRGatewayOperationCompleted
        End If
        ' Same five-element order as the synchronous call. The two arrays must be kept identical
        ' whenever a parameter is added or moved.
        Me.InvokeAsync("SelectM007_ITEM_ATTRGateway", New Object() {DB_INSTANCE_ID, TABLE_NM_P, COLUMN_NM_P, KBN_NM_P, dsUser}, Me.SelectM007_ITEM_ATTRGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM007_ITEM_ATTRGatewayOperationCompleted(ByVal arg As Object)
        ' The check reads the field at completion time, not at call time. A handler attached after
        ' this call but before the reply arrives still receives it.
        If (Not (Me.SelectM007_ITEM_ATTRGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the context captured at call time. A handler on a UI thread
            ' can therefore update controls directly.
            RaiseEvent SelectM007_ITEM_ATTRGatewayCompleted(Me, New SelectM007_ITEM_ATTRGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM008_JP_ZIPCODEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM008_JP_ZIPCODEGateway(ByVal ZIP_CD As String, ByVal dsUser As System.Data.DataSet) As M008_JP_ZIPCODE_DataSet
        ' ZIP_CD is sent as a string exactly as given. No trimming or format check happens here,
        ' so any normalisation must be done by the caller or the server.
        Dim results() As Object = Me.Invoke("SelectM008_JP_ZIPCODEGateway", New Object() {ZIP_CD, dsUser})
        Return CType(results(0),M008_JP_ZIPCODE_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM008_JP_ZIPCODEGatewayAsync(ByVal ZIP_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Delegates to the userState overload with Nothing. See the pending-call limit described
        ' for the other short overloads.
        Me.SelectM008_JP_ZIPCODEGatewayAsync(ZIP_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM008_JP_ZIPCODEGatewayAsync(ByVal ZIP_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Creation is deferred until the first asynchronous call, so a proxy that is only used
        ' synchronously never allocates this delegate.
        If (Me.SelectM008_JP_ZIPCODEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM008_JP_ZIPCODEGatewayOperationCompleted = AddressOf Me.OnSelectM008_JP_ZIPCODEGatewayOperationCompleted
        End If
        ' InvokeAsync uses the same method-name lookup as Invoke, so this string must stay equal
        ' to the synchronous function's name as well.
        Me.InvokeAsync("SelectM008_JP_ZIPCODEGateway", New Object() {ZIP_CD, dsUser}, Me.SelectM008_JP_ZIPCODEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM008_JP_ZIPCODEGatewayOperationCompleted(ByVal arg As Object)
        ' Event subscribers are read at completion time. Removing a handler before the reply
        ' arrives therefore suppresses the event for a call already in flight.
        If (Not (Me.SelectM008_JP_ZIPCODEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true only when the call was cancelled through the base class using this
            ' call's userState. A call started with Nothing gives the caller no distinct token to
            ' cancel it by.
            RaiseEvent SelectM008_JP_ZIPCODEGatewayCompleted(Me, New SelectM008_JP_ZIPCODEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM009_SYS_MGRGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM009_SYS_MGRGateway(ByVal SYS_MGR_CD As String, ByVal dsUser As System.Data.DataSet) As M009_SYS_MGR_DataSet
        ' Two-element request: the SYS_MGR_CD key, then the dsUser DataSet, which every operation
        ' here sends as its final argument.
        Dim results() As Object = Me.Invoke("SelectM009_SYS_MGRGateway", New Object() {SYS_MGR_CD, dsUser})
        ' A cast failure here, or an exception from Invoke, reaches the caller directly; this
        ' method does no retry or wrapping.
        Return CType(results(0),M009_SYS_MGR_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM009_SYS_MGRGatewayAsync(ByVal SYS_MGR_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM009_SYS_MGRGatewayAsync(SYS_MGR_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM009_SYS_MGRGatewayAsync(ByVal SYS_MGR_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The field outlives individual calls. Once set, it is reused for every later asynchronous
        ' call of this operation on the same proxy instance.
        If (Me.SelectM009_SYS_MGRGatewayOperationCompleted Is Nothing) Then
            Me.SelectM009_SYS_MGRGatewayOperationCompleted = AddressOf Me.OnSelectM009_SYS_MGRGatewayOperationCompleted
        End If
        ' Argument order matches the synchronous call: CITY-free single key SYS_MGR_CD first,
        ' dsUser second.
        Me.InvokeAsync("SelectM009_SYS_MGRGateway", New Object() {SYS_MGR_CD, dsUser}, Me.SelectM009_SYS_MGRGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM009_SYS_MGRGatewayOperationCompleted(ByVal arg As Object)
        ' When no subscriber is attached, the completion is still consumed by the base class, but
        ' no event is raised.
        If (Not (Me.SelectM009_SYS_MGRGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is copied back into the event arguments so a handler can tell this reply
            ' apart from other pending ones.
            RaiseEvent SelectM009_SYS_MGRGatewayCompleted(Me, New SelectM009_SYS_MGRGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM010_RT_CITYGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM010_RT_CITYGateway(ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Not to be confused with the similarly prefixed SelectM010_RTGateway below. This is a
        ' separate operation with its own action URI, delegate field and event.
        Dim results() As Object = Me.Invoke("SelectM010_RT_CITYGateway", New Object() {CITY_CD, dsUser})
        ' The reply is a plain DataSet rather than a typed one. Callers must reach its tables and
        ' columns by name or index and check for missing ones themselves.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM010_RT_CITYGatewayAsync(ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Passes Nothing as userState, so overlapping calls through this overload on one proxy
        ' instance are rejected by the base class.
        Me.SelectM010_RT_CITYGatewayAsync(CITY_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM010_RT_CITYGatewayAsync(ByVal CITY_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' This delegate field belongs to the CITY operation. Mixing it with the RT operation's
        ' field would raise the wrong event.
        If (Me.SelectM010_RT_CITYGatewayOperationCompleted Is Nothing) Then
            Me.SelectM010_RT_CITYGatewayOperationCompleted = AddressOf Me.OnSelectM010_RT_CITYGatewayOperationCompleted
        End If
        ' The two-element array matches the synchronous version: CITY_CD, then dsUser.
        Me.InvokeAsync("SelectM010_RT_CITYGateway", New Object() {CITY_CD, dsUser}, Me.SelectM010_RT_CITYGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM010_RT_CITYGatewayOperationCompleted(ByVal arg As Object)
        ' The handler runs on the captured context. A slow subscriber here therefore holds up that
        ' thread, for example a UI thread.
        If (Not (Me.SelectM010_RT_CITYGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed unchanged. Because this operation returns a plain DataSet, the
            ' event argument type must cast to DataSet rather than to a typed set.
            RaiseEvent SelectM010_RT_CITYGatewayCompleted(Me, New SelectM010_RT_CITYGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM010_RTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM010_RTGateway(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet) As M010_RT_DataSet
        ' Takes a single RT_CD key, unlike the multi-key operations further down that pair RT_CD
        ' with a second code.
        Dim results() As Object = Me.Invoke("SelectM010_RTGateway", New Object() {RT_CD, dsUser})
        ' A typed result, unlike the CITY variant above, so callers get strongly named tables. A
        ' mismatch between the reply and M010_RT_DataSet raises InvalidCastException.
        Return CType(results(0),M010_RT_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM010_RTGatewayAsync(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Passing Nothing here means the completion handler receives Nothing as UserState.
        Me.SelectM010_RTGatewayAsync(RT_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM010_RTGatewayAsync(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The delegate field is set once and never cleared, so the same handler method serves
        ' every asynchronous call of this operation.
        If (Me.SelectM010_RTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM010_RTGatewayOperationCompleted = AddressOf Me.OnSelectM010_RTGatewayOperationCompleted
        End If
        ' The operation name string must match the synchronous function name for the base class to
        ' locate the SOAP metadata.
        Me.InvokeAsync("SelectM010_RTGateway", New Object() {RT_CD, dsUser}, Me.SelectM010_RTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM010_RTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM010_RTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is non-Nothing when the server faulted. In that case the handler should not
            ' rely on the result.
            RaiseEvent SelectM010_RTGatewayCompleted(Me, New SelectM010_RTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM011_RT_USECASEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM011_RT_USECASEGateway(ByVal RT_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet) As M011_RT_USECASE_DataSet
        ' Two keys are sent in order: RT_CD then USECASE_CD. Exchanging them compiles but sends
        ' each value under the other element name.
        Dim results() As Object = Me.Invoke("SelectM011_RT_USECASEGateway", New Object() {RT_CD, USECASE_CD, dsUser})
        ' Element 0 is the wrapped response's return value, cast to the typed M011 set.
        Return CType(results(0),M011_RT_USECASE_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM011_RT_USECASEGatewayAsync(ByVal RT_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards both keys and dsUser unchanged, with Nothing as userState.
        Me.SelectM011_RT_USECASEGatewayAsync(RT_CD, USECASE_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM011_RT_USECASEGatewayAsync(ByVal RT_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' This is the lazy setup seen in every operation. It is kept per operation so that each
        ' completion raises only its own event.
        If (Me.SelectM011_RT_USECASEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM011_RT_USECASEGatewayOperationCompleted = AddressOf Me.OnSelectM011_RT_USECASEGatewayOperationCompleted
        End If
        ' The array must mirror the synchronous call's three elements exactly, or the two entry
        ' points would send different requests.
        Me.InvokeAsync("SelectM011_RT_USECASEGateway", New Object() {RT_CD, USECASE_CD, dsUser}, Me.SelectM011_RT_USECASEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM011_RT_USECASEGatewayOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the reply is discarded, so attach the handler before starting the
        ' call.
        If (Not (Me.SelectM011_RT_USECASEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the same userState object the caller passed in.
            RaiseEvent SelectM011_RT_USECASEGatewayCompleted(Me, New SelectM011_RT_USECASEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM012_RT_EMPGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM012_RT_EMPGateway(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal dsUser As System.Data.DataSet) As M012_RT_EMP_DataSet
        ' Three-element request: RT_CD, EMP_CD, dsUser. Both codes are plain strings, so their
        ' order is the only thing that tells them apart on the wire.
        Dim results() As Object = Me.Invoke("SelectM012_RT_EMPGateway", New Object() {RT_CD, EMP_CD, dsUser})
        ' A Nothing reply yields Nothing. Callers should check for it before reading tables.
        Return CType(results(0),M012_RT_EMP_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM012_RT_EMPGatewayAsync(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal dsUser As System.Data.DataSet)
        ' The short overload again: Nothing for userState, subject to the single-pending-call
        ' limit.
        Me.SelectM012_RT_EMPGatewayAsync(RT_CD, EMP_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM012_RT_EMPGatewayAsync(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Each RT_EMP variant has its own field, so the plain and LIST operations can be pending
        ' at the same time without sharing callbacks, provided their userState objects differ.
        If (Me.SelectM012_RT_EMPGatewayOperationCompleted Is Nothing) Then
            Me.SelectM012_RT_EMPGatewayOperationCompleted = AddressOf Me.OnSelectM012_RT_EMPGatewayOperationCompleted
        End If
        ' Same order as the synchronous call: RT_CD, EMP_CD, then dsUser.
        Me.InvokeAsync("SelectM012_RT_EMPGateway", New Object() {RT_CD, EMP_CD, dsUser}, Me.SelectM012_RT_EMPGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM012_RT_EMPGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM012_RT_EMPGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled and Error travel beside the results, so the handler decides how to react
            ' instead of catching an exception.
            RaiseEvent SelectM012_RT_EMPGatewayCompleted(Me, New SelectM012_RT_EMPGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM012_RT_EMP_LISTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM012_RT_EMP_LISTGateway(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Four elements: RT_CD, EMP_CD, LANGUAGE_KBN, dsUser. LANGUAGE_KBN is the only extra
        ' argument compared with SelectM012_RT_EMPGateway.
        Dim results() As Object = Me.Invoke("SelectM012_RT_EMP_LISTGateway", New Object() {RT_CD, EMP_CD, LANGUAGE_KBN, dsUser})
        ' Returns a plain DataSet, so its table layout is not checked on the client side.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM012_RT_EMP_LISTGatewayAsync(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' Passes all four query arguments and Nothing as userState.
        Me.SelectM012_RT_EMP_LISTGatewayAsync(RT_CD, EMP_CD, LANGUAGE_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM012_RT_EMP_LISTGatewayAsync(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Sets up the LIST variant's own delegate, independent of the SelectM012_RT_EMPGateway
        ' field above.
        If (Me.SelectM012_RT_EMP_LISTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM012_RT_EMP_LISTGatewayOperationCompleted = AddressOf Me.OnSelectM012_RT_EMP_LISTGatewayOperationCompleted
        End If
        ' The array order must stay the same as in the synchronous LIST call.
        Me.InvokeAsync("SelectM012_RT_EMP_LISTGateway", New Object() {RT_CD, EMP_CD, LANGUAGE_KBN, dsUser}, Me.SelectM012_RT_EMP_LISTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM012_RT_EMP_LISTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM012_RT_EMP_LISTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments wrap a plain DataSet result, matching the synchronous function's
            ' return type.
            RaiseEvent SelectM012_RT_EMP_LISTGatewayCompleted(Me, New SelectM012_RT_EMP_LISTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM013_RT_EMP_USECASEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM013_RT_EMP_USECASEGateway(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet) As M013_RT_EMP_USECASE_DataSet
        ' Three string keys (RT_CD, EMP_CD, USECASE_CD) followed by dsUser. Order alone tells them
        ' apart.
        Dim results() As Object = Me.Invoke("SelectM013_RT_EMP_USECASEGateway", New Object() {RT_CD, EMP_CD, USECASE_CD, dsUser})
        ' A typed M013 set comes back here. The LIST variant below returns a plain DataSet for the
        ' same three keys.
        Return CType(results(0),M013_RT_EMP_USECASE_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM013_RT_EMP_USECASEGatewayAsync(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing for userState, so only one such call can be outstanding per proxy
        ' instance.
        Me.SelectM013_RT_EMP_USECASEGatewayAsync(RT_CD, EMP_CD, USECASE_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM013_RT_EMP_USECASEGatewayAsync(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Kept separate from the LIST variant's field, even though both operations take identical
        ' arguments.
        If (Me.SelectM013_RT_EMP_USECASEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM013_RT_EMP_USECASEGatewayOperationCompleted = AddressOf Me.OnSelectM013_RT_EMP_USECASEGatewayOperationCompleted
        End If
        ' Four-element array, in the same order as the synchronous call.
        Me.InvokeAsync("SelectM013_RT_EMP_USECASEGateway", New Object() {RT_CD, EMP_CD, USECASE_CD, dsUser}, Me.SelectM013_RT_EMP_USECASEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM013_RT_EMP_USECASEGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM013_RT_EMP_USECASEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a subscriber exists at completion time.
            RaiseEvent SelectM013_RT_EMP_USECASEGatewayCompleted(Me, New SelectM013_RT_EMP_USECASEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM013_RT_EMP_USECASE_LISTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM013_RT_EMP_USECASE_LISTGateway(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' Takes the same arguments as SelectM013_RT_EMP_USECASEGateway but is a separate operation
        ' name, so the server may shape the reply differently.
        Dim results() As Object = Me.Invoke("SelectM013_RT_EMP_USECASE_LISTGateway", New Object() {RT_CD, EMP_CD, USECASE_CD, dsUser})
        ' A plain DataSet comes back, so column access is by name and is not checked until run
        ' time.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM013_RT_EMP_USECASE_LISTGatewayAsync(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Nothing as userState again; distinct userState objects are needed for overlapping calls.
        Me.SelectM013_RT_EMP_USECASE_LISTGatewayAsync(RT_CD, EMP_CD, USECASE_CD, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM013_RT_EMP_USECASE_LISTGatewayAsync(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The LIST variant's delegate is created on its first asynchronous use only.
        If (Me.SelectM013_RT_EMP_USECASE_LISTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM013_RT_EMP_USECASE_LISTGatewayOperationCompleted = AddressOf Me.OnSelectM013_RT_EMP_USECASE_LISTGatewayOperationCompleted
        End If
        ' The operation name string must equal the synchronous function's name exactly.
        Me.InvokeAsync("SelectM013_RT_EMP_USECASE_LISTGateway", New Object() {RT_CD, EMP_CD, USECASE_CD, dsUser}, Me.SelectM013_RT_EMP_USECASE_LISTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM013_RT_EMP_USECASE_LISTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM013_RT_EMP_USECASE_LISTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded to the subscriber in the same
            ' order as in every other operation here.
            RaiseEvent SelectM013_RT_EMP_USECASE_LISTGatewayCompleted(Me, New SelectM013_RT_EMP_USECASE_LISTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM014_RT_MAILGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM014_RT_MAILGateway(ByVal RT_CD As String, ByVal MAIL_KBN As String, ByVal dsUser As System.Data.DataSet) As M014_RT_MAIL_DataSet
        ' Three elements: RT_CD, MAIL_KBN, dsUser. A thrown SoapException or WebException reaches
        ' the caller unchanged.
        Dim results() As Object = Me.Invoke("SelectM014_RT_MAILGateway", New Object() {RT_CD, MAIL_KBN, dsUser})
        ' Casts element 0 to the typed M014 set. Nothing stays Nothing.
        Return CType(results(0),M014_RT_MAIL_DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectM014_RT_MAILGatewayAsync(ByVal RT_CD As String, ByVal MAIL_KBN As String, ByVal dsUser As System.Data.DataSet)
        ' The last short overload; it supplies Nothing for userState like the others.
        Me.SelectM014_RT_MAILGatewayAsync(RT_CD, MAIL_KBN, dsUser, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectM014_RT_MAILGatewayAsync(ByVal RT_CD As String, ByVal MAIL_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The delegate is stored for reuse across later asynchronous calls of this operation.
        If (Me.SelectM014_RT_MAILGatewayOperationCompleted Is Nothing) Then
            Me.SelectM014_RT_MAILGatewayOperationCompleted = AddressOf Me.OnSelectM014_RT_MAILGatewayOperationCompleted
        End If
        ' Order matches the synchronous call: RT_CD, MAIL_KBN, then dsUser.
        Me.InvokeAsync("SelectM014_RT_MAILGateway", New Object() {RT_CD, MAIL_KBN, dsUser}, Me.SelectM014_RT_MAILGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM014_RT_MAILGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM014_RT_MAILGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completes the pattern: a handler attached at reply time receives results or an error
            ' together with its userState.
            RaiseEvent SelectM014_RT_MAILGatewayCompleted(Me, New SelectM014_RT_MAILGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
