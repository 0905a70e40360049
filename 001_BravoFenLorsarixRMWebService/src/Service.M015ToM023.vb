' Client proxy for a set of SOAP document/literal lookups. Each lookup takes a few string keys
' plus a caller DataSet named dsUser and returns a DataSet. Each operation has three entry points:
' a blocking function that calls the base Invoke, a short Async overload that forwards with a
' Nothing user state, and a full Async overload that hands a completion delegate to InvokeAsync.
' The delegate sits in a per-operation field that is filled on first use and then reused. It
' points at a private handler that wraps the base completion arguments in an operation-specific
' event args object and raises the matching Completed event. The operation name string and the
' order of the argument array tie each wrapper to its SOAP message, so both must match the
' method's own name and parameter list.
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
    ''' The attribute sets the SOAPAction header and the namespaces. With Literal use and Wrapped
    ''' style, the request body is one element named after the method, holding one child element per
    ''' parameter in declaration order. The response is read the same way from the response
    ''' namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM015_RT_SYS_CTRL_FLGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM015_RT_SYS_CTRL_FLGGateway(ByVal RT_CD As String, ByVal SYS_CTRL_KBN As String, ByVal dsUser As System.Data.DataSet) As M015_RT_SYS_CTRL_FLG_DataSet
        ' Invoke finds this method's metadata by the exact name string and maps array positions
        ' onto the declared parameters (0 is RT_CD, 1 is SYS_CTRL_KBN, 2 is dsUser). It then
        ' blocks until the reply arrives. A server fault comes back as a thrown SoapException, not
        ' as a return value.
        Dim results() As Object = Me.Invoke("SelectM015_RT_SYS_CTRL_FLGGateway", New Object() {RT_CD, SYS_CTRL_KBN, dsUser})
        ' Element 0 of the reply array is the deserialized return value. CType throws
        ' InvalidCastException if it is another type and passes Nothing through as Nothing, so
        ' callers should check for Nothing before reading tables.
        Return CType(results(0),M015_RT_SYS_CTRL_FLG_DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload that supplies Nothing as the user state, so the completed event cannot
    ''' tell this call apart from other calls started the same way.
    ''' </summary>
    Public Overloads Sub SelectM015_RT_SYS_CTRL_FLGGatewayAsync(ByVal RT_CD As String, ByVal SYS_CTRL_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM015_RT_SYS_CTRL_FLGGatewayAsync(RT_CD, SYS_CTRL_KBN, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState object comes back unchanged in the completed event args. When it is not
    ''' Nothing, the base class requires it to be unique among calls still pending on this proxy, so
    ''' reusing one for overlapping calls makes InvokeAsync reject the new call.
    ''' </summary>
    Public Overloads Sub SelectM015_RT_SYS_CTRL_FLGGatewayAsync(ByVal RT_CD As String, ByVal SYS_CTRL_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback delegate is built once per proxy instance and reused by every later call of
        ' this operation, so repeated calls do not allocate a new delegate.
        If (Me.SelectM015_RT_SYS_CTRL_FLGGatewayOperationCompleted Is Nothing) Then
            Me.SelectM015_RT_SYS_CTRL_FLGGatewayOperationCompleted = AddressOf Me.OnSelectM015_RT_SYS_CTRL_FLGGatewayOperationCompleted
        End If
        ' InvokeAsync returns at once and runs the exchange in the background. The stored delegate
        ' is called when a reply, an error or a cancellation arrives, posted through the
        ' synchronization context captured when the call began, so a caller on a UI thread is
        ' called back on that thread.
        Me.InvokeAsync("SelectM015_RT_SYS_CTRL_FLGGateway", New Object() {RT_CD, SYS_CTRL_KBN, dsUser}, Me.SelectM015_RT_SYS_CTRL_FLGGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class passes arg to the completion delegate, and it is always cast here to
    ''' InvokeCompletedEventArgs. That object carries the reply array, any exception, the cancelled
    ''' flag and the user state.
    ''' </summary>
    Private Sub OnSelectM015_RT_SYS_CTRL_FLGGatewayOperationCompleted(ByVal arg As Object)
        ' The backing field of the Completed event is Nothing when no handler is attached. In that
        ' case the outcome, including any error, is dropped without being reported.
        If (Not (Me.SelectM015_RT_SYS_CTRL_FLGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is passed through unchanged, so any conversion to the typed
            ' DataSet happens inside the event args class. Handlers should test Error and
            ' Cancelled before using the result.
            RaiseEvent SelectM015_RT_SYS_CTRL_FLGGatewayCompleted(Me, New SelectM015_RT_SYS_CTRL_FLGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as the control flag lookup above, with TEL_KBN as the second key. The action URI
    ''' and both name strings below must all read SelectM016_RT_TELGateway to match the server
    ''' operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM016_RT_TELGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM016_RT_TELGateway(ByVal RT_CD As String, ByVal TEL_KBN As String, ByVal dsUser As System.Data.DataSet) As M016_RT_TEL_DataSet
        ' RT_CD, TEL_KBN and dsUser must stay in parameter order. Both keys are strings, so
        ' swapping them would send each value under the other's element name with no error on the
        ' client.
        Dim results() As Object = Me.Invoke("SelectM016_RT_TELGateway", New Object() {RT_CD, TEL_KBN, dsUser})
        Return CType(results(0),M016_RT_TEL_DataSet)
    End Function
    
    Public Overloads Sub SelectM016_RT_TELGatewayAsync(ByVal RT_CD As String, ByVal TEL_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM016_RT_TELGatewayAsync(RT_CD, TEL_KBN, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion field, the handler it points to and the event raised are all specific to this
    ''' operation. Copying this block for a new operation means renaming all of them together.
    ''' </summary>
    Public Overloads Sub SelectM016_RT_TELGatewayAsync(ByVal RT_CD As String, ByVal TEL_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM016_RT_TELGatewayOperationCompleted Is Nothing) Then
            Me.SelectM016_RT_TELGatewayOperationCompleted = AddressOf Me.OnSelectM016_RT_TELGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM016_RT_TELGateway", New Object() {RT_CD, TEL_KBN, dsUser}, Me.SelectM016_RT_TELGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM016_RT_TELGatewayOperationCompleted(ByVal arg As Object)
        ' With no subscriber, a finished telephone lookup is discarded, errors included.
        If (Not (Me.SelectM016_RT_TELGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM016_RT_TELGatewayCompleted(Me, New SelectM016_RT_TELGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a single key, USECASE_CD, plus dsUser, so the argument array has two entries and no
    ''' RT_CD is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM017_TRPR_USECASEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM017_TRPR_USECASEGateway(ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet) As M017_TRPR_USECASE_DataSet
        Dim results() As Object = Me.Invoke("SelectM017_TRPR_USECASEGateway", New Object() {USECASE_CD, dsUser})
        Return CType(results(0),M017_TRPR_USECASE_DataSet)
    End Function
    
    Public Overloads Sub SelectM017_TRPR_USECASEGatewayAsync(ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM017_TRPR_USECASEGatewayAsync(USECASE_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM017_TRPR_USECASEGatewayAsync(ByVal USECASE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM017_TRPR_USECASEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM017_TRPR_USECASEGatewayOperationCompleted = AddressOf Me.OnSelectM017_TRPR_USECASEGatewayOperationCompleted
        End If
        ' The two-entry array here must match the blocking version above.
        Me.InvokeAsync("SelectM017_TRPR_USECASEGateway", New Object() {USECASE_CD, dsUser}, Me.SelectM017_TRPR_USECASEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM017_TRPR_USECASEGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM017_TRPR_USECASEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM017_TRPR_USECASEGatewayCompleted(Me, New SelectM017_TRPR_USECASEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three string keys come before dsUser. SEQ is sent as text, so a value such as "1" travels as
    ''' the string 1, and any numeric parsing or padding is left to the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM018_RT_GDSGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM018_RT_GDSGateway(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet) As M018_RT_GDS_DataSet
        ' For RT_CD "A", GDS_KBN "B" and SEQ "1", the array is {"A", "B", "1", dsUser}, and
        ' positions 0 to 3 map to the four parameters in order.
        Dim results() As Object = Me.Invoke("SelectM018_RT_GDSGateway", New Object() {RT_CD, GDS_KBN, SEQ, dsUser})
        Return CType(results(0),M018_RT_GDS_DataSet)
    End Function
    
    Public Overloads Sub SelectM018_RT_GDSGatewayAsync(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM018_RT_GDSGatewayAsync(RT_CD, GDS_KBN, SEQ, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM018_RT_GDSGatewayAsync(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM018_RT_GDSGatewayOperationCompleted Is Nothing) Then
            Me.SelectM018_RT_GDSGatewayOperationCompleted = AddressOf Me.OnSelectM018_RT_GDSGatewayOperationCompleted
        End If
        ' Builds the same four-entry array as the blocking call, so both paths send identical
        ' request bodies.
        Me.InvokeAsync("SelectM018_RT_GDSGateway", New Object() {RT_CD, GDS_KBN, SEQ, dsUser}, Me.SelectM018_RT_GDSGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM018_RT_GDSGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM018_RT_GDSGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM018_RT_GDSGatewayCompleted(Me, New SelectM018_RT_GDSGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as the GDS lookup above, with TEL_NO_SEQ in third position. Element names on the
    ''' wire come from the parameter names, so renaming a parameter changes the message the server
    ''' receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM019_RT_GDS_TEL_NOGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM019_RT_GDS_TEL_NOGateway(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal TEL_NO_SEQ As String, ByVal dsUser As System.Data.DataSet) As M019_RT_GDS_TEL_NO_DataSet
        Dim results() As Object = Me.Invoke("SelectM019_RT_GDS_TEL_NOGateway", New Object() {RT_CD, GDS_KBN, TEL_NO_SEQ, dsUser})
        Return CType(results(0),M019_RT_GDS_TEL_NO_DataSet)
    End Function
    
    Public Overloads Sub SelectM019_RT_GDS_TEL_NOGatewayAsync(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal TEL_NO_SEQ As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM019_RT_GDS_TEL_NOGatewayAsync(RT_CD, GDS_KBN, TEL_NO_SEQ, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM019_RT_GDS_TEL_NOGatewayAsync(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal TEL_NO_SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM019_RT_GDS_TEL_NOGatewayOperationCompleted Is Nothing) Then
            Me.SelectM019_RT_GDS_TEL_NOGatewayOperationCompleted = AddressOf Me.OnSelectM019_RT_GDS_TEL_NOGatewayOperationCompleted
        End If
        ' Argument order must match the blocking call above: RT_CD, GDS_KBN, TEL_NO_SEQ, dsUser.
        Me.InvokeAsync("SelectM019_RT_GDS_TEL_NOGateway", New Object() {RT_CD, GDS_KBN, TEL_NO_SEQ, dsUser}, Me.SelectM019_RT_GDS_TEL_NOGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM019_RT_GDS_TEL_NOGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM019_RT_GDS_TEL_NOGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM019_RT_GDS_TEL_NOGatewayCompleted(Me, New SelectM019_RT_GDS_TEL_NOGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two string keys, RT_CD and QUE_KBN, followed by dsUser.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM020_RT_QUEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM020_RT_QUEGateway(ByVal RT_CD As String, ByVal QUE_KBN As String, ByVal dsUser As System.Data.DataSet) As M020_RT_QUE_DataSet
        Dim results() As Object = Me.Invoke("SelectM020_RT_QUEGateway", New Object() {RT_CD, QUE_KBN, dsUser})
        Return CType(results(0),M020_RT_QUE_DataSet)
    End Function
    
    Public Overloads Sub SelectM020_RT_QUEGatewayAsync(ByVal RT_CD As String, ByVal QUE_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM020_RT_QUEGatewayAsync(RT_CD, QUE_KBN, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM020_RT_QUEGatewayAsync(ByVal RT_CD As String, ByVal QUE_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM020_RT_QUEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM020_RT_QUEGatewayOperationCompleted = AddressOf Me.OnSelectM020_RT_QUEGatewayOperationCompleted
        End If
        ' If the same userState object is reused while an earlier queue lookup is still pending,
        ' the base class rejects the new call.
        Me.InvokeAsync("SelectM020_RT_QUEGateway", New Object() {RT_CD, QUE_KBN, dsUser}, Me.SelectM020_RT_QUEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM020_RT_QUEGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM020_RT_QUEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM020_RT_QUEGatewayCompleted(Me, New SelectM020_RT_QUEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the typed account DataSet for one RT_CD and ACCOUNT_CD pair. The list variant below
    ''' sends the same keys to a different operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM021_RT_ACCOUNTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM021_RT_ACCOUNTGateway(ByVal RT_CD As String, ByVal ACCOUNT_CD As String, ByVal dsUser As System.Data.DataSet) As M021_RT_ACCOUNT_DataSet
        Dim results() As Object = Me.Invoke("SelectM021_RT_ACCOUNTGateway", New Object() {RT_CD, ACCOUNT_CD, dsUser})
        Return CType(results(0),M021_RT_ACCOUNT_DataSet)
    End Function
    
    Public Overloads Sub SelectM021_RT_ACCOUNTGatewayAsync(ByVal RT_CD As String, ByVal ACCOUNT_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM021_RT_ACCOUNTGatewayAsync(RT_CD, ACCOUNT_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM021_RT_ACCOUNTGatewayAsync(ByVal RT_CD As String, ByVal ACCOUNT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM021_RT_ACCOUNTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM021_RT_ACCOUNTGatewayOperationCompleted = AddressOf Me.OnSelectM021_RT_ACCOUNTGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM021_RT_ACCOUNTGateway", New Object() {RT_CD, ACCOUNT_CD, dsUser}, Me.SelectM021_RT_ACCOUNTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM021_RT_ACCOUNTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM021_RT_ACCOUNTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM021_RT_ACCOUNTGatewayCompleted(Me, New SelectM021_RT_ACCOUNTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the other operations here, this one is declared to return a plain DataSet. The reply
    ''' has no typed table classes, so callers must reach tables and columns by name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM021_RT_ACCOUNT_LISTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM021_RT_ACCOUNT_LISTGateway(ByVal RT_CD As String, ByVal ACCOUNT_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("SelectM021_RT_ACCOUNT_LISTGateway", New Object() {RT_CD, ACCOUNT_CD, dsUser})
        ' The cast targets the base DataSet type, so any DataSet the serializer builds passes,
        ' whatever tables it holds.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub SelectM021_RT_ACCOUNT_LISTGatewayAsync(ByVal RT_CD As String, ByVal ACCOUNT_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM021_RT_ACCOUNT_LISTGatewayAsync(RT_CD, ACCOUNT_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM021_RT_ACCOUNT_LISTGatewayAsync(ByVal RT_CD As String, ByVal ACCOUNT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM021_RT_ACCOUNT_LISTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM021_RT_ACCOUNT_LISTGatewayOperationCompleted = AddressOf Me.OnSelectM021_RT_ACCOUNT_LISTGatewayOperationCompleted
        End If
        ' The name string differs from the account lookup above only by _LIST, and a mistake here
        ' would invoke the wrong server operation.
        Me.InvokeAsync("SelectM021_RT_ACCOUNT_LISTGateway", New Object() {RT_CD, ACCOUNT_CD, dsUser}, Me.SelectM021_RT_ACCOUNT_LISTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM021_RT_ACCOUNT_LISTGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM021_RT_ACCOUNT_LISTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw reply array goes into the list-specific event args, which must interpret
            ' element 0 as a plain DataSet.
            RaiseEvent SelectM021_RT_ACCOUNT_LISTGatewayCompleted(Me, New SelectM021_RT_ACCOUNT_LISTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single key lookup: the argument array is COMMON_ACCOUNT_TYPE_CD then dsUser.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM022_COMMON_ACCOUNT_TYPEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM022_COMMON_ACCOUNT_TYPEGateway(ByVal COMMON_ACCOUNT_TYPE_CD As String, ByVal dsUser As System.Data.DataSet) As M022_COMMON_ACCOUNT_TYPE_DataSet
        Dim results() As Object = Me.Invoke("SelectM022_COMMON_ACCOUNT_TYPEGateway", New Object() {COMMON_ACCOUNT_TYPE_CD, dsUser})
        Return CType(results(0),M022_COMMON_ACCOUNT_TYPE_DataSet)
    End Function
    
    Public Overloads Sub SelectM022_COMMON_ACCOUNT_TYPEGatewayAsync(ByVal COMMON_ACCOUNT_TYPE_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM022_COMMON_ACCOUNT_TYPEGatewayAsync(COMMON_ACCOUNT_TYPE_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM022_COMMON_ACCOUNT_TYPEGatewayAsync(ByVal COMMON_ACCOUNT_TYPE_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM022_COMMON_ACCOUNT_TYPEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM022_COMMON_ACCOUNT_TYPEGatewayOperationCompleted = AddressOf Me.OnSelectM022_COMMON_ACCOUNT_TYPEGatewayOperationCompleted
        End If
        ' Same two entries in the same order as the blocking call.
        Me.InvokeAsync("SelectM022_COMMON_ACCOUNT_TYPEGateway", New Object() {COMMON_ACCOUNT_TYPE_CD, dsUser}, Me.SelectM022_COMMON_ACCOUNT_TYPEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM022_COMMON_ACCOUNT_TYPEGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM022_COMMON_ACCOUNT_TYPEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM022_COMMON_ACCOUNT_TYPEGatewayCompleted(Me, New SelectM022_COMMON_ACCOUNT_TYPEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single key lookup by COMMON_SUP_CD. The same typed DataSet is returned by the two filtered
    ''' supplier lookups below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM023_COMMON_SUPGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM023_COMMON_SUPGateway(ByVal COMMON_SUP_CD As String, ByVal dsUser As System.Data.DataSet) As M023_COMMON_SUP_DataSet
        Dim results() As Object = Me.Invoke("SelectM023_COMMON_SUPGateway", New Object() {COMMON_SUP_CD, dsUser})
        Return CType(results(0),M023_COMMON_SUP_DataSet)
    End Function
    
    Public Overloads Sub SelectM023_COMMON_SUPGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM023_COMMON_SUPGatewayAsync(COMMON_SUP_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM023_COMMON_SUPGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM023_COMMON_SUPGatewayOperationCompleted Is Nothing) Then
            Me.SelectM023_COMMON_SUPGatewayOperationCompleted = AddressOf Me.OnSelectM023_COMMON_SUPGatewayOperationCompleted
        End If
        ' Passes the shared completion field, which is filled by the check just above on the first
        ' asynchronous call.
        Me.InvokeAsync("SelectM023_COMMON_SUPGateway", New Object() {COMMON_SUP_CD, dsUser}, Me.SelectM023_COMMON_SUPGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM023_COMMON_SUPGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM023_COMMON_SUPGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM023_COMMON_SUPGatewayCompleted(Me, New SelectM023_COMMON_SUPGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Ten parameters: the supplier code, seven flag strings, RT_CD and dsUser. It returns the same
    ''' M023 typed DataSet as the plain supplier lookup, so one piece of caller code can read both
    ''' replies.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM023_COMMON_SUP_BY_SUP_KBNGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM023_COMMON_SUP_BY_SUP_KBNGateway(ByVal COMMON_SUP_CD As String, ByVal TICKET_FLG As String, ByVal HOTEL_FLG As String, ByVal LAND_FLG As String, ByVal OPERATOR_FLG As String, ByVal OPTION_FLG As String, ByVal PACKAGE_FLG As String, ByVal RENTACAR_FLG As String, ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet) As M023_COMMON_SUP_DataSet
        ' Every entry except dsUser is a string, so array order alone keeps each flag under its
        ' own element name. For example, putting HOTEL_FLG before TICKET_FLG would send the hotel
        ' value as TICKET_FLG with no client-side error.
        Dim results() As Object = Me.Invoke("SelectM023_COMMON_SUP_BY_SUP_KBNGateway", New Object() {COMMON_SUP_CD, TICKET_FLG, HOTEL_FLG, LAND_FLG, OPERATOR_FLG, OPTION_FLG, PACKAGE_FLG, RENTACAR_FLG, RT_CD, dsUser})
        Return CType(results(0),M023_COMMON_SUP_DataSet)
    End Function
    
    Public Overloads Sub SelectM023_COMMON_SUP_BY_SUP_KBNGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal TICKET_FLG As String, ByVal HOTEL_FLG As String, ByVal LAND_FLG As String, ByVal OPERATOR_FLG As String, ByVal OPTION_FLG As String, ByVal PACKAGE_FLG As String, ByVal RENTACAR_FLG As String, ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM023_COMMON_SUP_BY_SUP_KBNGatewayAsync(COMMON_SUP_CD, TICKET_FLG, HOTEL_FLG, LAND_FLG, OPERATOR_FLG, OPTION_FLG, PACKAGE_FLG, RENTACAR_FLG, RT_CD, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Takes the same ten values as the blocking call plus userState, which is not sent to the
    ''' server.
    ''' </summary>
    Public Overloads Sub SelectM023_COMMON_SUP_BY_SUP_KBNGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal TICKET_FLG As String, ByVal HOTEL_FLG As String, ByVal LAND_FLG As String, ByVal OPERATOR_FLG As String, ByVal OPTION_FLG As String, ByVal PACKAGE_FLG As String, ByVal RENTACAR_FLG As String, ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM023_COMMON_SUP_BY_SUP_KBNGatewayOperationCompleted Is Nothing) Then
            Me.SelectM023_COMMON_SUP_BY_SUP_KBNGatewayOperationCompleted = AddressOf Me.OnSelectM023_COMMON_SUP_BY_SUP_KBNGatewayOperationCompleted
        End If
        ' The ten entries must keep exactly the order used in the blocking call above, flags
        ' included.
        Me.InvokeAsync("SelectM023_COMMON_SUP_BY_SUP_KBNGateway", New Object() {COMMON_SUP_CD, TICKET_FLG, HOTEL_FLG, LAND_FLG, OPERATOR_FLG, OPTION_FLG, PACKAGE_FLG, RENTACAR_FLG, RT_CD, dsUser}, Me.SelectM023_COMMON_SUP_BY_SUP_KBNGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the context captured when the call began and forwards the outcome only if a handler
    ''' is attached.
    ''' </summary>
    Private Sub OnSelectM023_COMMON_SUP_BY_SUP_KBNGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectM023_COMMON_SUP_BY_SUP_KBNGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM023_COMMON_SUP_BY_SUP_KBNGatewayCompleted(Me, New SelectM023_COMMON_SUP_BY_SUP_KBNGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adds RT_CD to the supplier code as a second key and returns the M023 typed DataSet. The
    ''' array below must send COMMON_SUP_CD first, then RT_CD, then dsUser.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM023_COMMON_SUP_BY_RT_CDGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM023_COMMON_SUP_BY_RT_CDGateway(ByVal COMMON_SUP_CD As String, ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet) As M023_COMMON_SUP_DataSet
        ' Swapping COMMON_SUP_CD and RT_CD here would still serialize, since both are strings, but
        ' the server would receive the two codes under each other's names.
        Dim results() As Object = Me.Invoke("SelectM023_COMMON_SUP_BY_RT_CDGateway", New Object() {COMMON_SUP_CD, RT_CD, dsUser})
        Return CType(results(0),M023_COMMON_SUP_DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state, like the other short overloads, so concurrent calls
    ''' through it cannot be told apart in the completed event.
    ''' </summary>
    Public Overloads Sub SelectM023_COMMON_SUP_BY_RT_CDGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM023_COMMON_SUP_BY_RT_CDGatewayAsync(COMMON_SUP_CD, RT_CD, dsUser, Nothing)
    End Sub
    
End Class
