' Client-side SOAP calls that fetch, insert and update rows on a remote web service and hand the
' results back as DataSets. Each operation follows one pattern: a blocking function packs its
' arguments into an object array and calls the base Invoke, and an Async overload without a
' userState forwards to one that takes it. That overload creates a completion callback the first
' time it is needed, then starts InvokeAsync. A private handler turns the framework's
' InvokeCompletedEventArgs into the operation's own typed event. Each operation's callback field
' and event are shared by every async call made through the same proxy instance, and every
' operation sends a dsUser DataSet as its last argument.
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
    ''' Starts the T005 lookup without blocking the caller. The three filter strings and dsUser are
    ''' sent in this order, and the base class pairs each array slot with the matching parameter of
    ''' the operation it looks up by name.
    ''' </summary>
    Public Overloads Sub SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayAsync(ByVal RT_CD As String, ByVal RQ_KBN As String, ByVal STATUS As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The completion delegate is built on the first async call and reused afterwards, so every
        ' later T005 call on this proxy reports through the same private handler.
        If (Me.SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayOperationCompleted Is Nothing) Then
            Me.SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayOperationCompleted = AddressOf Me.OnSelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayOperationCompleted
        End If
        ' InvokeAsync returns at once. The callback is later posted through the synchronization
        ' context captured here, so in a UI application the completed event fires on the thread
        ' that started the call. userState is not inspected and comes back as UserState on the
        ' event args.
        Me.InvokeAsync("SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGateway", New Object() {RT_CD, RQ_KBN, STATUS, dsUser}, Me.SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion data as Object because it is the target of a SendOrPostCallback
    ''' delegate.
    ''' </summary>
    Private Sub OnSelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayOperationCompleted(ByVal arg As Object)
        ' The hidden backing field VB keeps for the event is Nothing while no handler is attached.
        ' In that case the outcome, including any error, is dropped without notice.
        If (Not (Me.SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayCompletedEvent) Is Nothing) Then
            ' The base class passes InvokeCompletedEventArgs to this callback, so this cast does
            ' not fail for calls started by the async overload above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the operation's own args
            ' type, so handlers should check Error and Cancelled before reading the result.
            RaiseEvent SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayCompleted(Me, New SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAPAction and both namespaces must match the service contract exactly. With Literal use
    ''' and Wrapped style, the ten parameters travel as child elements of a wrapper named after the
    ''' operation, and each element takes its name from the parameter, so renaming a parameter
    ''' changes what goes over the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT006_LOWFARE_CACHEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT006_LOWFARE_CACHEGateway(ByVal GOING_DATE As String, ByVal GOING_DEP_PLACE As String, ByVal GOING_ARR_PLACE As String, ByVal RETURN_DATE As String, ByVal RETURN_DEP_DATE As String, ByVal RETURN_ARR_PLACE As String, ByVal GOING_DIRECTLY_FLG As String, ByVal CLASS_KBN As String, ByVal AIR_COMPANY_CD As String, ByVal dsUser As System.Data.DataSet) As T006_LOWFARE_CACHE_DataSet
        ' Invoke blocks until the response arrives and throws instead of returning when the call
        ' fails, for example with a SoapException for a server fault or a WebException for a
        ' transport error. The string must equal this method's name, because the base class finds
        ' the signature by reflection.
        Dim results() As Object = Me.Invoke("SelectT006_LOWFARE_CACHEGateway", New Object() {GOING_DATE, GOING_DEP_PLACE, GOING_ARR_PLACE, RETURN_DATE, RETURN_DEP_DATE, RETURN_ARR_PLACE, GOING_DIRECTLY_FLG, CLASS_KBN, AIR_COMPANY_CD, dsUser})
        ' results(0) holds the deserialized return value, and nothing else is read because there
        ' are no ByRef parameters. CType gives Nothing when the response held no value and throws
        ' InvalidCastException for any other type.
        Return CType(results(0),T006_LOWFARE_CACHE_DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so a handler cannot tell this call apart from other T006 calls
    ''' still in flight.
    ''' </summary>
    Public Overloads Sub SelectT006_LOWFARE_CACHEGatewayAsync(ByVal GOING_DATE As String, ByVal GOING_DEP_PLACE As String, ByVal GOING_ARR_PLACE As String, ByVal RETURN_DATE As String, ByVal RETURN_DEP_DATE As String, ByVal RETURN_ARR_PLACE As String, ByVal GOING_DIRECTLY_FLG As String, ByVal CLASS_KBN As String, ByVal AIR_COMPANY_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectT006_LOWFARE_CACHEGatewayAsync(GOING_DATE, GOING_DEP_PLACE, GOING_ARR_PLACE, RETURN_DATE, RETURN_DEP_DATE, RETURN_ARR_PLACE, GOING_DIRECTLY_FLG, CLASS_KBN, AIR_COMPANY_CD, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same ten search values as the blocking call, plus a token that the completed event hands
    ''' back unchanged.
    ''' </summary>
    Public Overloads Sub SelectT006_LOWFARE_CACHEGatewayAsync(ByVal GOING_DATE As String, ByVal GOING_DEP_PLACE As String, ByVal GOING_ARR_PLACE As String, ByVal RETURN_DATE As String, ByVal RETURN_DEP_DATE As String, ByVal RETURN_ARR_PLACE As String, ByVal GOING_DIRECTLY_FLG As String, ByVal CLASS_KBN As String, ByVal AIR_COMPANY_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily builds the shared T006 completion delegate, as in the T005 operation.
        If (Me.SelectT006_LOWFARE_CACHEGatewayOperationCompleted Is Nothing) Then
            Me.SelectT006_LOWFARE_CACHEGatewayOperationCompleted = AddressOf Me.OnSelectT006_LOWFARE_CACHEGatewayOperationCompleted
        End If
        ' The array mirrors the blocking signature slot by slot. Swapping two strings, such as the
        ' two dates, would send each value under the wrong element name without any compile error.
        Me.InvokeAsync("SelectT006_LOWFARE_CACHEGateway", New Object() {GOING_DATE, GOING_DEP_PLACE, GOING_ARR_PLACE, RETURN_DATE, RETURN_DEP_DATE, RETURN_ARR_PLACE, GOING_DIRECTLY_FLG, CLASS_KBN, AIR_COMPANY_CD, dsUser}, Me.SelectT006_LOWFARE_CACHEGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the finished T006 call to subscribers of its completed event.
    ''' </summary>
    Private Sub OnSelectT006_LOWFARE_CACHEGatewayOperationCompleted(ByVal arg As Object)
        ' Skips all work when nothing is subscribed.
        If (Not (Me.SelectT006_LOWFARE_CACHEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in the T006-specific args so handlers get a typed view.
            RaiseEvent SelectT006_LOWFARE_CACHEGatewayCompleted(Me, New SelectT006_LOWFARE_CACHEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up T007 rows by RT_CD and SEQ. SEQ is a string here, so how numbers are formatted is
    ''' left to the caller and the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT007_MAIL_TRANSFERGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT007_MAIL_TRANSFERGateway(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet) As T007_MAIL_TRANSFER_DataSet
        ' Three-slot array in signature order; dsUser is last, as in every operation here.
        Dim results() As Object = Me.Invoke("SelectT007_MAIL_TRANSFERGateway", New Object() {RT_CD, SEQ, dsUser})
        ' Returns Nothing when the service sends back no DataSet.
        Return CType(results(0),T007_MAIL_TRANSFER_DataSet)
    End Function
    
    Public Overloads Sub SelectT007_MAIL_TRANSFERGatewayAsync(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with no token, so handlers can only match this call by order or by its content.
        Me.SelectT007_MAIL_TRANSFERGatewayAsync(RT_CD, SEQ, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectT007_MAIL_TRANSFERGatewayAsync(ByVal RT_CD As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Shares one completion delegate among all concurrent T007 select calls on this instance.
        If (Me.SelectT007_MAIL_TRANSFERGatewayOperationCompleted Is Nothing) Then
            Me.SelectT007_MAIL_TRANSFERGatewayOperationCompleted = AddressOf Me.OnSelectT007_MAIL_TRANSFERGatewayOperationCompleted
        End If
        ' Returns before the request is sent, so exceptions from the call reach the caller only
        ' through the Error property of the completed event.
        Me.InvokeAsync("SelectT007_MAIL_TRANSFERGateway", New Object() {RT_CD, SEQ, dsUser}, Me.SelectT007_MAIL_TRANSFERGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT007_MAIL_TRANSFERGatewayOperationCompleted(ByVal arg As Object)
        ' No subscriber means the result is discarded.
        If (Not (Me.SelectT007_MAIL_TRANSFERGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured when the call started.
            RaiseEvent SelectT007_MAIL_TRANSFERGatewayCompleted(Me, New SelectT007_MAIL_TRANSFERGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adds EDIT_MGR_CD as a third filter to the plain T007 select. Both return the same typed
    ''' DataSet, so a caller can switch between them without changing how it reads the result.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGateway(ByVal RT_CD As String, ByVal SEQ As String, ByVal EDIT_MGR_CD As String, ByVal dsUser As System.Data.DataSet) As T007_MAIL_TRANSFER_DataSet
        ' The method name string must stay identical to this function's name, or Invoke cannot
        ' locate the signature to serialize against.
        Dim results() As Object = Me.Invoke("SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGateway", New Object() {RT_CD, SEQ, EDIT_MGR_CD, dsUser})
        ' The result is the same typed set as the two-key lookup.
        Return CType(results(0),T007_MAIL_TRANSFER_DataSet)
    End Function
    
    Public Overloads Sub SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayAsync(ByVal RT_CD As String, ByVal SEQ As String, ByVal EDIT_MGR_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as the token.
        Me.SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayAsync(RT_CD, SEQ, EDIT_MGR_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayAsync(ByVal RT_CD As String, ByVal SEQ As String, ByVal EDIT_MGR_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Separate delegate field from the plain T007 select, so the two operations raise
        ' different events.
        If (Me.SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayOperationCompleted Is Nothing) Then
            Me.SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayOperationCompleted = AddressOf Me.OnSelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayOperationCompleted
        End If
        ' Four values in signature order, with EDIT_MGR_CD third.
        Me.InvokeAsync("SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGateway", New Object() {RT_CD, SEQ, EDIT_MGR_CD, dsUser}, Me.SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayOperationCompleted(ByVal arg As Object)
        ' Handler presence check, as for the other operations.
        If (Not (Me.SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the EDIT_MGR_CD-specific completed event.
            RaiseEvent SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayCompleted(Me, New SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only dsUser, so which rows come back is decided entirely on the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT007_MAIL_TRANSFER_BATCHGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT007_MAIL_TRANSFER_BATCHGateway(ByVal dsUser As System.Data.DataSet) As T007_MAIL_TRANSFER_DataSet
        ' Single-element array holding just dsUser.
        Dim results() As Object = Me.Invoke("SelectT007_MAIL_TRANSFER_BATCHGateway", New Object() {dsUser})
        ' Same typed T007 set as the keyed lookups.
        Return CType(results(0),T007_MAIL_TRANSFER_DataSet)
    End Function
    
    Public Overloads Sub SelectT007_MAIL_TRANSFER_BATCHGatewayAsync(ByVal dsUser As System.Data.DataSet)
        ' Forwards with no token.
        Me.SelectT007_MAIL_TRANSFER_BATCHGatewayAsync(dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectT007_MAIL_TRANSFER_BATCHGatewayAsync(ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Creates the batch completion delegate once per proxy instance.
        If (Me.SelectT007_MAIL_TRANSFER_BATCHGatewayOperationCompleted Is Nothing) Then
            Me.SelectT007_MAIL_TRANSFER_BATCHGatewayOperationCompleted = AddressOf Me.OnSelectT007_MAIL_TRANSFER_BATCHGatewayOperationCompleted
        End If
        ' Starts the batch select without blocking.
        Me.InvokeAsync("SelectT007_MAIL_TRANSFER_BATCHGateway", New Object() {dsUser}, Me.SelectT007_MAIL_TRANSFER_BATCHGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT007_MAIL_TRANSFER_BATCHGatewayOperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached.
        If (Not (Me.SelectT007_MAIL_TRANSFER_BATCHGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the outcome into the batch-specific args.
            RaiseEvent SelectT007_MAIL_TRANSFER_BATCHGatewayCompleted(Me, New SelectT007_MAIL_TRANSFER_BATCHGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a whole DataSet of rows to insert. A DataSet is serialized by value, so changes the
    ''' server makes are not visible in dsTransfer and can only show up in the returned set.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/T007_MAIL_TRANSFERInsertMapper", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function T007_MAIL_TRANSFERInsertMapper(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' dsTransfer goes first and dsUser second, matching the parameter order the contract
        ' expects.
        Dim results() As Object = Me.Invoke("T007_MAIL_TRANSFERInsertMapper", New Object() {dsTransfer, dsUser})
        ' Unlike the selects, this returns an untyped DataSet, so callers must look up tables and
        ' columns by name.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub T007_MAIL_TRANSFERInsertMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as userState.
        Me.T007_MAIL_TRANSFERInsertMapperAsync(dsTransfer, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub T007_MAIL_TRANSFERInsertMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Insert operations keep their own delegate field, apart from the selects.
        If (Me.T007_MAIL_TRANSFERInsertMapperOperationCompleted Is Nothing) Then
            Me.T007_MAIL_TRANSFERInsertMapperOperationCompleted = AddressOf Me.OnT007_MAIL_TRANSFERInsertMapperOperationCompleted
        End If
        ' Both DataSets are serialized when the call starts, so edits made to them afterwards are
        ' not sent.
        Me.InvokeAsync("T007_MAIL_TRANSFERInsertMapper", New Object() {dsTransfer, dsUser}, Me.T007_MAIL_TRANSFERInsertMapperOperationCompleted, userState)
    End Sub
    
    Private Sub OnT007_MAIL_TRANSFERInsertMapperOperationCompleted(ByVal arg As Object)
        ' Result is dropped when nothing listens.
        If (Not (Me.T007_MAIL_TRANSFERInsertMapperCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the insert outcome for handlers.
            RaiseEvent T007_MAIL_TRANSFERInsertMapperCompleted(Me, New T007_MAIL_TRANSFERInsertMapperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same two DataSets and returns the same untyped DataSet as the plain insert but
    ''' uses its own SOAP action. Anything the server hands back must be read from the returned set
    ''' rather than from dsTransfer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/T007_MAIL_TRANSFER_RETURN_SEQInsertMapper", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function T007_MAIL_TRANSFER_RETURN_SEQInsertMapper(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' The string must match this function's name exactly.
        Dim results() As Object = Me.Invoke("T007_MAIL_TRANSFER_RETURN_SEQInsertMapper", New Object() {dsTransfer, dsUser})
        ' Cast to the plain DataSet type.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub T007_MAIL_TRANSFER_RETURN_SEQInsertMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        ' Forwards with no token.
        Me.T007_MAIL_TRANSFER_RETURN_SEQInsertMapperAsync(dsTransfer, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub T007_MAIL_TRANSFER_RETURN_SEQInsertMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Separate delegate from the plain insert, so the two completions never mix.
        If (Me.T007_MAIL_TRANSFER_RETURN_SEQInsertMapperOperationCompleted Is Nothing) Then
            Me.T007_MAIL_TRANSFER_RETURN_SEQInsertMapperOperationCompleted = AddressOf Me.OnT007_MAIL_TRANSFER_RETURN_SEQInsertMapperOperationCompleted
        End If
        ' Same argument order as the blocking variant.
        Me.InvokeAsync("T007_MAIL_TRANSFER_RETURN_SEQInsertMapper", New Object() {dsTransfer, dsUser}, Me.T007_MAIL_TRANSFER_RETURN_SEQInsertMapperOperationCompleted, userState)
    End Sub
    
    Private Sub OnT007_MAIL_TRANSFER_RETURN_SEQInsertMapperOperationCompleted(ByVal arg As Object)
        ' Skips raising when unsubscribed.
        If (Not (Me.T007_MAIL_TRANSFER_RETURN_SEQInsertMapperCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the RETURN_SEQ-specific completed event.
            RaiseEvent T007_MAIL_TRANSFER_RETURN_SEQInsertMapperCompleted(Me, New T007_MAIL_TRANSFER_RETURN_SEQInsertMapperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the changed rows in dsTransfer. As with the inserts, only the returned DataSet
    ''' reflects what the server did.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/T007_MAIL_TRANSFERUpdateMapper", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function T007_MAIL_TRANSFERUpdateMapper(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        ' dsTransfer is first and dsUser second.
        Dim results() As Object = Me.Invoke("T007_MAIL_TRANSFERUpdateMapper", New Object() {dsTransfer, dsUser})
        ' Untyped DataSet result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub T007_MAIL_TRANSFERUpdateMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as userState.
        Me.T007_MAIL_TRANSFERUpdateMapperAsync(dsTransfer, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub T007_MAIL_TRANSFERUpdateMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily creates the update completion delegate.
        If (Me.T007_MAIL_TRANSFERUpdateMapperOperationCompleted Is Nothing) Then
            Me.T007_MAIL_TRANSFERUpdateMapperOperationCompleted = AddressOf Me.OnT007_MAIL_TRANSFERUpdateMapperOperationCompleted
        End If
        ' The update is sent without blocking, and failures arrive through Error on the completed
        ' event.
        Me.InvokeAsync("T007_MAIL_TRANSFERUpdateMapper", New Object() {dsTransfer, dsUser}, Me.T007_MAIL_TRANSFERUpdateMapperOperationCompleted, userState)
    End Sub
    
    Private Sub OnT007_MAIL_TRANSFERUpdateMapperOperationCompleted(ByVal arg As Object)
        ' No handler, no event.
        If (Not (Me.T007_MAIL_TRANSFERUpdateMapperCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the update's completed event.
            RaiseEvent T007_MAIL_TRANSFERUpdateMapperCompleted(Me, New T007_MAIL_TRANSFERUpdateMapperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up T008 rows by RT_CD and INV_CD and returns its typed set.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT008_RT_INVGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT008_RT_INVGateway(ByVal RT_CD As String, ByVal INV_CD As String, ByVal dsUser As System.Data.DataSet) As T008_RT_INV_DataSet
        ' Array order follows the signature: RT_CD, INV_CD, dsUser.
        Dim results() As Object = Me.Invoke("SelectT008_RT_INVGateway", New Object() {RT_CD, INV_CD, dsUser})
        ' Nothing when the response carried no DataSet.
        Return CType(results(0),T008_RT_INV_DataSet)
    End Function
    
    Public Overloads Sub SelectT008_RT_INVGatewayAsync(ByVal RT_CD As String, ByVal INV_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with no token.
        Me.SelectT008_RT_INVGatewayAsync(RT_CD, INV_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectT008_RT_INVGatewayAsync(ByVal RT_CD As String, ByVal INV_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' One shared delegate per proxy for T008 calls.
        If (Me.SelectT008_RT_INVGatewayOperationCompleted Is Nothing) Then
            Me.SelectT008_RT_INVGatewayOperationCompleted = AddressOf Me.OnSelectT008_RT_INVGatewayOperationCompleted
        End If
        ' Returns immediately; the result comes back through the completed event.
        Me.InvokeAsync("SelectT008_RT_INVGateway", New Object() {RT_CD, INV_CD, dsUser}, Me.SelectT008_RT_INVGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT008_RT_INVGatewayOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers first.
        If (Not (Me.SelectT008_RT_INVGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed T008 completion args.
            RaiseEvent SelectT008_RT_INVGatewayCompleted(Me, New SelectT008_RT_INVGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adds DTL_NO to the T008 keys to reach T009 rows.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT009_RT_INV_DTLGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT009_RT_INV_DTLGateway(ByVal RT_CD As String, ByVal INV_CD As String, ByVal DTL_NO As String, ByVal dsUser As System.Data.DataSet) As T009_RT_INV_DTL_DataSet
        ' Four values in signature order.
        Dim results() As Object = Me.Invoke("SelectT009_RT_INV_DTLGateway", New Object() {RT_CD, INV_CD, DTL_NO, dsUser})
        ' Cast to the T009 typed set.
        Return CType(results(0),T009_RT_INV_DTL_DataSet)
    End Function
    
    Public Overloads Sub SelectT009_RT_INV_DTLGatewayAsync(ByVal RT_CD As String, ByVal INV_CD As String, ByVal DTL_NO As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as userState.
        Me.SelectT009_RT_INV_DTLGatewayAsync(RT_CD, INV_CD, DTL_NO, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectT009_RT_INV_DTLGatewayAsync(ByVal RT_CD As String, ByVal INV_CD As String, ByVal DTL_NO As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Creates the T009 delegate once.
        If (Me.SelectT009_RT_INV_DTLGatewayOperationCompleted Is Nothing) Then
            Me.SelectT009_RT_INV_DTLGatewayOperationCompleted = AddressOf Me.OnSelectT009_RT_INV_DTLGatewayOperationCompleted
        End If
        ' Non-blocking T009 lookup.
        Me.InvokeAsync("SelectT009_RT_INV_DTLGateway", New Object() {RT_CD, INV_CD, DTL_NO, dsUser}, Me.SelectT009_RT_INV_DTLGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT009_RT_INV_DTLGatewayOperationCompleted(ByVal arg As Object)
        ' Result is discarded when no one listens.
        If (Not (Me.SelectT009_RT_INV_DTLGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the T009 completed event.
            RaiseEvent SelectT009_RT_INV_DTLGatewayCompleted(Me, New SelectT009_RT_INV_DTLGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Filters T010 rows by RT_CD, GOODS_KBN and OF_ITEM.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT010_RT_STATIC_PAGEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT010_RT_STATIC_PAGEGateway(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal OF_ITEM As String, ByVal dsUser As System.Data.DataSet) As T010_RT_STATIC_PAGE_DataSet
        ' The string must equal this function's name.
        Dim results() As Object = Me.Invoke("SelectT010_RT_STATIC_PAGEGateway", New Object() {RT_CD, GOODS_KBN, OF_ITEM, dsUser})
        ' Typed T010 result, or Nothing.
        Return CType(results(0),T010_RT_STATIC_PAGE_DataSet)
    End Function
    
    Public Overloads Sub SelectT010_RT_STATIC_PAGEGatewayAsync(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal OF_ITEM As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with no token.
        Me.SelectT010_RT_STATIC_PAGEGatewayAsync(RT_CD, GOODS_KBN, OF_ITEM, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectT010_RT_STATIC_PAGEGatewayAsync(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal OF_ITEM As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily builds the T010 completion delegate.
        If (Me.SelectT010_RT_STATIC_PAGEGatewayOperationCompleted Is Nothing) Then
            Me.SelectT010_RT_STATIC_PAGEGatewayOperationCompleted = AddressOf Me.OnSelectT010_RT_STATIC_PAGEGatewayOperationCompleted
        End If
        ' Starts the T010 lookup asynchronously.
        Me.InvokeAsync("SelectT010_RT_STATIC_PAGEGateway", New Object() {RT_CD, GOODS_KBN, OF_ITEM, dsUser}, Me.SelectT010_RT_STATIC_PAGEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT010_RT_STATIC_PAGEGatewayOperationCompleted(ByVal arg As Object)
        ' Handler presence check.
        If (Not (Me.SelectT010_RT_STATIC_PAGEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the T010 completed event with typed args.
            RaiseEvent SelectT010_RT_STATIC_PAGEGatewayCompleted(Me, New SelectT010_RT_STATIC_PAGEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameters and return type as SelectT010_RT_STATIC_PAGEGateway. Only the SOAP action
    ''' and invoked name differ, so any difference in the rows returned comes from the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT010_RT_STATIC_PAGE_FOR_BATCHGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT010_RT_STATIC_PAGE_FOR_BATCHGateway(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal OF_ITEM As String, ByVal dsUser As System.Data.DataSet) As T010_RT_STATIC_PAGE_DataSet
        ' Invoke looks up this function's own name, not the non-batch one.
        Dim results() As Object = Me.Invoke("SelectT010_RT_STATIC_PAGE_FOR_BATCHGateway", New Object() {RT_CD, GOODS_KBN, OF_ITEM, dsUser})
        ' Same T010 typed set as the non-batch lookup.
        Return CType(results(0),T010_RT_STATIC_PAGE_DataSet)
    End Function
    
    Public Overloads Sub SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayAsync(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal OF_ITEM As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards to the overload that takes a userState, passing Nothing.
        Me.SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayAsync(RT_CD, GOODS_KBN, OF_ITEM, dsUser, Nothing)
    End Sub
    
End Class
