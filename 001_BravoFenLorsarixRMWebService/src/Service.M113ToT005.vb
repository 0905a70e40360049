' Client-side calls to a SOAP web service for lookups and writes on department, exception,
' system-info, inquiry, tax-cache, low-fare-cache and request-management data, each sending a
' caller-supplied dsUser DataSet along with its keys or transfer data. Each operation has a
' blocking method that packs its arguments into an object array and calls the base Invoke. It also
' has a pair of Async overloads that start InvokeAsync, and a private callback that turns the base
' InvokeCompletedEventArgs into that operation's own completed event. Completion delegates are
' created lazily, kept in per-instance fields and reused. The operation name string passed to
' Invoke or InvokeAsync must match the name of the attributed method in this class, because the
' base protocol finds the SOAP metadata by that name.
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
    ''' Starts the M112 lookup without blocking. The four values go into the object array in the
    ''' same order as the service's parameters, and userState comes back unchanged on the completion
    ''' event so a caller can tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayAsync(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal GDS_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The callback delegate is built once per proxy instance and then reused; the Nothing
        ' check avoids allocating a new delegate on every call.
        If (Me.SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted = AddressOf Me.OnSelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted
        End If
        ' InvokeAsync returns at once. When the SOAP exchange finishes, the base class calls the
        ' stored delegate with an InvokeCompletedEventArgs on the synchronization context captured
        ' when the call started, such as the UI thread of a forms caller.
        Me.InvokeAsync("SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_Gateway", New Object() {RT_CD, DEPARTMENT_CD, GDS_KBN, dsUser}, Me.SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's completion data typed as Object and re-raises it as the
    ''' operation-specific event. A failure or cancellation is not thrown here; it travels in the
    ''' Error and Cancelled values instead.
    ''' </summary>
    Private Sub OnSelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted(ByVal arg As Object)
        ' The Event-suffixed name is the hidden backing field VB creates for the event. When it is
        ' Nothing no handler is attached, so the result is dropped without building event args.
        If (Not (Me.SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEvent) Is Nothing) Then
            ' The cast always succeeds for callbacks started by InvokeAsync, since the base class
            ' passes an InvokeCompletedEventArgs to the delegate.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the decoded response array. The typed args bundle it with the error,
            ' the cancel flag and the caller's userState.
            RaiseEvent SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompleted(Me, New SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SOAP metadata the base class reads by method name: the action URI sent as the SOAPAction
    ''' header, the request and response XML namespace, literal schema-based encoding and the
    ''' wrapped style, where the parameters become child elements of one element named after the
    ''' operation. The line continuation joins an empty string, so the action is just the URI.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_Gateway"& _ 
        "", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_Gateway(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal dsUser As System.Data.DataSet) As M113_RT_GDS_DataSet
        ' Invoke blocks until the response arrives and serializes the array in signature order. A
        ' SOAP fault from the server surfaces as an exception here, not as a return value.
        Dim results() As Object = Me.Invoke("SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_Gateway", New Object() {RT_CD, GDS_KBN, dsUser})
        ' Element 0 of the returned array is the operation's return value. With Option Strict Off
        ' the conversion is checked only at run time, so a response of another type throws
        ' InvalidCastException here.
        Return CType(results(0),M113_RT_GDS_DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. The base protocol tracks pending async calls by their state
    ''' object, so starting a second call this way while the first is still outstanding is rejected
    ''' with an InvalidOperationException.
    ''' </summary>
    Public Overloads Sub SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayAsync(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayAsync(RT_CD, GDS_KBN, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy-delegate and InvokeAsync sequence as the M112 call, but with three arguments. The
    ''' array order must stay aligned with the parameter order of the synchronous M113 method.
    ''' </summary>
    Public Overloads Sub SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayAsync(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted = AddressOf Me.OnSelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_Gateway", New Object() {RT_CD, GDS_KBN, dsUser}, Me.SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the finished call is silently discarded, including any error it
        ' carried.
        If (Not (Me.SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompleted(Me, New SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lookup by a single key string plus dsUser. The typed T001_EXCEPTION_DataSet is rebuilt on
    ''' the client from the literal XML in the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT001_EXCEPTIONGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT001_EXCEPTIONGateway(ByVal EXCEPTION_SEQ As String, ByVal dsUser As System.Data.DataSet) As T001_EXCEPTION_DataSet
        Dim results() As Object = Me.Invoke("SelectT001_EXCEPTIONGateway", New Object() {EXCEPTION_SEQ, dsUser})
        ' As with the other typed lookups, index 0 is the only result; the service declares no out
        ' parameters for this operation.
        Return CType(results(0),T001_EXCEPTION_DataSet)
    End Function
    
    Public Overloads Sub SelectT001_EXCEPTIONGatewayAsync(ByVal EXCEPTION_SEQ As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards with Nothing as userState, so only one call through this overload can be
        ' pending at a time on this proxy instance.
        Me.SelectT001_EXCEPTIONGatewayAsync(EXCEPTION_SEQ, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectT001_EXCEPTIONGatewayAsync(ByVal EXCEPTION_SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectT001_EXCEPTIONGatewayOperationCompleted Is Nothing) Then
            Me.SelectT001_EXCEPTIONGatewayOperationCompleted = AddressOf Me.OnSelectT001_EXCEPTIONGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectT001_EXCEPTIONGateway", New Object() {EXCEPTION_SEQ, dsUser}, Me.SelectT001_EXCEPTIONGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the generic completion into SelectT001_EXCEPTIONGatewayCompleted so handlers can read
    ''' a typed result from their own event args.
    ''' </summary>
    Private Sub OnSelectT001_EXCEPTIONGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectT001_EXCEPTIONGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectT001_EXCEPTIONGatewayCompleted(Me, New SelectT001_EXCEPTIONGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches system-info data by INFO_SEQ and returns the generated T002 dataset type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT002_SYS_INFOGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT002_SYS_INFOGateway(ByVal INFO_SEQ As String, ByVal dsUser As System.Data.DataSet) As T002_SYS_INFO_DataSet
        Dim results() As Object = Me.Invoke("SelectT002_SYS_INFOGateway", New Object() {INFO_SEQ, dsUser})
        Return CType(results(0),T002_SYS_INFO_DataSet)
    End Function
    
    Public Overloads Sub SelectT002_SYS_INFOGatewayAsync(ByVal INFO_SEQ As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectT002_SYS_INFOGatewayAsync(INFO_SEQ, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectT002_SYS_INFOGatewayAsync(ByVal INFO_SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectT002_SYS_INFOGatewayOperationCompleted Is Nothing) Then
            Me.SelectT002_SYS_INFOGatewayOperationCompleted = AddressOf Me.OnSelectT002_SYS_INFOGatewayOperationCompleted
        End If
        Me.InvokeAsync("SelectT002_SYS_INFOGateway", New Object() {INFO_SEQ, dsUser}, Me.SelectT002_SYS_INFOGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT002_SYS_INFOGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectT002_SYS_INFOGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectT002_SYS_INFOGatewayCompleted(Me, New SelectT002_SYS_INFOGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the neighbouring typed lookups, this one declares a plain DataSet return. Callers
    ''' reach its tables and columns only by name, with no generated row classes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT002_SYS_INFO_BY_RT_CDGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT002_SYS_INFO_BY_RT_CDGateway(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("SelectT002_SYS_INFO_BY_RT_CDGateway", New Object() {RT_CD, dsUser})
        ' The cast is to the base DataSet type, so any DataSet the server returns passes.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub SelectT002_SYS_INFO_BY_RT_CDGatewayAsync(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectT002_SYS_INFO_BY_RT_CDGatewayAsync(RT_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectT002_SYS_INFO_BY_RT_CDGatewayAsync(ByVal RT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectT002_SYS_INFO_BY_RT_CDGatewayOperationCompleted Is Nothing) Then
            Me.SelectT002_SYS_INFO_BY_RT_CDGatewayOperationCompleted = AddressOf Me.OnSelectT002_SYS_INFO_BY_RT_CDGatewayOperationCompleted
        End If
        ' The two-element array carries RT_CD first and dsUser second, matching the synchronous
        ' method's signature.
        Me.InvokeAsync("SelectT002_SYS_INFO_BY_RT_CDGateway", New Object() {RT_CD, dsUser}, Me.SelectT002_SYS_INFO_BY_RT_CDGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT002_SYS_INFO_BY_RT_CDGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectT002_SYS_INFO_BY_RT_CDGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectT002_SYS_INFO_BY_RT_CDGatewayCompleted(Me, New SelectT002_SYS_INFO_BY_RT_CDGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Inquiry lookup by INQUIRY_SEQ, returning the generated T003 dataset.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT003_SYS_INQUIRYGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT003_SYS_INQUIRYGateway(ByVal INQUIRY_SEQ As String, ByVal dsUser As System.Data.DataSet) As T003_SYS_INQUIRY_DataSet
        Dim results() As Object = Me.Invoke("SelectT003_SYS_INQUIRYGateway", New Object() {INQUIRY_SEQ, dsUser})
        Return CType(results(0),T003_SYS_INQUIRY_DataSet)
    End Function
    
    Public Overloads Sub SelectT003_SYS_INQUIRYGatewayAsync(ByVal INQUIRY_SEQ As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectT003_SYS_INQUIRYGatewayAsync(INQUIRY_SEQ, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectT003_SYS_INQUIRYGatewayAsync(ByVal INQUIRY_SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectT003_SYS_INQUIRYGatewayOperationCompleted Is Nothing) Then
            Me.SelectT003_SYS_INQUIRYGatewayOperationCompleted = AddressOf Me.OnSelectT003_SYS_INQUIRYGatewayOperationCompleted
        End If
        ' userState is stored by the base class until completion and handed back through the event
        ' args.
        Me.InvokeAsync("SelectT003_SYS_INQUIRYGateway", New Object() {INQUIRY_SEQ, dsUser}, Me.SelectT003_SYS_INQUIRYGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT003_SYS_INQUIRYGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectT003_SYS_INQUIRYGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectT003_SYS_INQUIRYGatewayCompleted(Me, New SelectT003_SYS_INQUIRYGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The widest lookup: seven key strings plus dsUser, each sent as its own wrapped child
    ''' element. Swapping two of the same-typed strings still compiles but queries with the wrong
    ''' keys, so the array and the parameter list must change together.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT004_TAX_CACHEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT004_TAX_CACHEGateway(ByVal COMMON_SUP_CD As String, ByVal GOODS_CLASS As String, ByVal COMMON_SUP_GOODS_CD As String, ByVal RES_CLASS As String, ByVal AGE_TYPE As String, ByVal TAX_CD As String, ByVal GOING_ARR_AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet) As T004_TAX_CACHE_DataSet
        ' Array positions mirror the signature. For example, TAX_CD is the sixth parameter and
        ' sits at index 5, and dsUser is last at index 7.
        Dim results() As Object = Me.Invoke("SelectT004_TAX_CACHEGateway", New Object() {COMMON_SUP_CD, GOODS_CLASS, COMMON_SUP_GOODS_CD, RES_CLASS, AGE_TYPE, TAX_CD, GOING_ARR_AIRPORT_CD, dsUser})
        Return CType(results(0),T004_TAX_CACHE_DataSet)
    End Function
    
    Public Overloads Sub SelectT004_TAX_CACHEGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal GOODS_CLASS As String, ByVal COMMON_SUP_GOODS_CD As String, ByVal RES_CLASS As String, ByVal AGE_TYPE As String, ByVal TAX_CD As String, ByVal GOING_ARR_AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards all seven keys and dsUser unchanged, adding Nothing as userState.
        Me.SelectT004_TAX_CACHEGatewayAsync(COMMON_SUP_CD, GOODS_CLASS, COMMON_SUP_GOODS_CD, RES_CLASS, AGE_TYPE, TAX_CD, GOING_ARR_AIRPORT_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectT004_TAX_CACHEGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal GOODS_CLASS As String, ByVal COMMON_SUP_GOODS_CD As String, ByVal RES_CLASS As String, ByVal AGE_TYPE As String, ByVal TAX_CD As String, ByVal GOING_ARR_AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectT004_TAX_CACHEGatewayOperationCompleted Is Nothing) Then
            Me.SelectT004_TAX_CACHEGatewayOperationCompleted = AddressOf Me.OnSelectT004_TAX_CACHEGatewayOperationCompleted
        End If
        ' The eight-element array here must match the one in the synchronous call element for
        ' element, or the async and blocking calls would send different requests.
        Me.InvokeAsync("SelectT004_TAX_CACHEGateway", New Object() {COMMON_SUP_CD, GOODS_CLASS, COMMON_SUP_GOODS_CD, RES_CLASS, AGE_TYPE, TAX_CD, GOING_ARR_AIRPORT_CD, dsUser}, Me.SelectT004_TAX_CACHEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT004_TAX_CACHEGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectT004_TAX_CACHEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectT004_TAX_CACHEGatewayCompleted(Me, New SelectT004_TAX_CACHEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A write-style call with no return value. It sends dsTransfer together with dsUser, and the
    ''' only sign of failure is an exception from Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/T004_TAX_CACHEMapper", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub T004_TAX_CACHEMapper(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        ' Whatever Invoke returns is discarded, because the operation has no return value to
        ' unpack.
        Me.Invoke("T004_TAX_CACHEMapper", New Object() {dsTransfer, dsUser})
    End Sub
    
    Public Overloads Sub T004_TAX_CACHEMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        Me.T004_TAX_CACHEMapperAsync(dsTransfer, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub T004_TAX_CACHEMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.T004_TAX_CACHEMapperOperationCompleted Is Nothing) Then
            Me.T004_TAX_CACHEMapperOperationCompleted = AddressOf Me.OnT004_TAX_CACHEMapperOperationCompleted
        End If
        Me.InvokeAsync("T004_TAX_CACHEMapper", New Object() {dsTransfer, dsUser}, Me.T004_TAX_CACHEMapperOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the tax-cache write, which has no result to pass on.
    ''' </summary>
    Private Sub OnT004_TAX_CACHEMapperOperationCompleted(ByVal arg As Object)
        If (Not (Me.T004_TAX_CACHEMapperCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Uses the plain AsyncCompletedEventArgs and ignores invokeArgs.Results, so handlers
            ' see only Error, Cancelled and UserState.
            RaiseEvent T004_TAX_CACHEMapperCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as the tax-cache mapper, sending dsTransfer and dsUser to the low-fare cache
    ''' operation with nothing returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/T006_LOWFARE_CACHEMapper", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub T006_LOWFARE_CACHEMapper(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        Me.Invoke("T006_LOWFARE_CACHEMapper", New Object() {dsTransfer, dsUser})
    End Sub
    
    Public Overloads Sub T006_LOWFARE_CACHEMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        Me.T006_LOWFARE_CACHEMapperAsync(dsTransfer, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub T006_LOWFARE_CACHEMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.T006_LOWFARE_CACHEMapperOperationCompleted Is Nothing) Then
            Me.T006_LOWFARE_CACHEMapperOperationCompleted = AddressOf Me.OnT006_LOWFARE_CACHEMapperOperationCompleted
        End If
        Me.InvokeAsync("T006_LOWFARE_CACHEMapper", New Object() {dsTransfer, dsUser}, Me.T006_LOWFARE_CACHEMapperOperationCompleted, userState)
    End Sub
    
    Private Sub OnT006_LOWFARE_CACHEMapperOperationCompleted(ByVal arg As Object)
        If (Not (Me.T006_LOWFARE_CACHEMapperCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the tax-cache mapper, the result array is dropped and only the completion
            ' status reaches the handler.
            RaiseEvent T006_LOWFARE_CACHEMapperCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Request-management lookup by the single SEQ key, returning the typed T005_RQ_MNG_DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT005_RQ_MNGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT005_RQ_MNGGateway(ByVal SEQ As String, ByVal dsUser As System.Data.DataSet) As T005_RQ_MNG_DataSet
        Dim results() As Object = Me.Invoke("SelectT005_RQ_MNGGateway", New Object() {SEQ, dsUser})
        Return CType(results(0),T005_RQ_MNG_DataSet)
    End Function
    
    Public Overloads Sub SelectT005_RQ_MNGGatewayAsync(ByVal SEQ As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectT005_RQ_MNGGatewayAsync(SEQ, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectT005_RQ_MNGGatewayAsync(ByVal SEQ As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.SelectT005_RQ_MNGGatewayOperationCompleted Is Nothing) Then
            Me.SelectT005_RQ_MNGGatewayOperationCompleted = AddressOf Me.OnSelectT005_RQ_MNGGatewayOperationCompleted
        End If
        ' Shares the per-instance callback field with every other call to this operation, so only
        ' the userState tells concurrent completions apart.
        Me.InvokeAsync("SelectT005_RQ_MNGGateway", New Object() {SEQ, dsUser}, Me.SelectT005_RQ_MNGGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectT005_RQ_MNGGatewayOperationCompleted(ByVal arg As Object)
        If (Not (Me.SelectT005_RQ_MNGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectT005_RQ_MNGGatewayCompleted(Me, New SelectT005_RQ_MNGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Insert mapper that, unlike the cache mappers, returns a DataSet from the service. Its
    ''' contents are whatever the server sends back, untyped.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/T005_RQ_MNGInsertMapper", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function T005_RQ_MNGInsertMapper(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("T005_RQ_MNGInsertMapper", New Object() {dsTransfer, dsUser})
        ' The returned DataSet is a separate object decoded from the response, not the dsTransfer
        ' instance that was sent.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub T005_RQ_MNGInsertMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        Me.T005_RQ_MNGInsertMapperAsync(dsTransfer, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub T005_RQ_MNGInsertMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.T005_RQ_MNGInsertMapperOperationCompleted Is Nothing) Then
            Me.T005_RQ_MNGInsertMapperOperationCompleted = AddressOf Me.OnT005_RQ_MNGInsertMapperOperationCompleted
        End If
        Me.InvokeAsync("T005_RQ_MNGInsertMapper", New Object() {dsTransfer, dsUser}, Me.T005_RQ_MNGInsertMapperOperationCompleted, userState)
    End Sub
    
    Private Sub OnT005_RQ_MNGInsertMapperOperationCompleted(ByVal arg As Object)
        If (Not (Me.T005_RQ_MNGInsertMapperCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the cache mappers, this uses operation-specific args that carry Results, so
            ' handlers can read the returned DataSet.
            RaiseEvent T005_RQ_MNGInsertMapperCompleted(Me, New T005_RQ_MNGInsertMapperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Update counterpart of the insert mapper, with the same two inputs and an untyped DataSet
    ''' returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/T005_RQ_MNGUpdateMapper", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function T005_RQ_MNGUpdateMapper(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("T005_RQ_MNGUpdateMapper", New Object() {dsTransfer, dsUser})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub T005_RQ_MNGUpdateMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet)
        Me.T005_RQ_MNGUpdateMapperAsync(dsTransfer, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub T005_RQ_MNGUpdateMapperAsync(ByVal dsTransfer As System.Data.DataSet, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        If (Me.T005_RQ_MNGUpdateMapperOperationCompleted Is Nothing) Then
            Me.T005_RQ_MNGUpdateMapperOperationCompleted = AddressOf Me.OnT005_RQ_MNGUpdateMapperOperationCompleted
        End If
        ' Goes through InvokeAsync under the update operation's name, so the metadata used is the
        ' update method's attribute, not the insert one.
        Me.InvokeAsync("T005_RQ_MNGUpdateMapper", New Object() {dsTransfer, dsUser}, Me.T005_RQ_MNGUpdateMapperOperationCompleted, userState)
    End Sub
    
    Private Sub OnT005_RQ_MNGUpdateMapperOperationCompleted(ByVal arg As Object)
        If (Not (Me.T005_RQ_MNGUpdateMapperCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent T005_RQ_MNGUpdateMapperCompleted(Me, New T005_RQ_MNGUpdateMapperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the same typed T005 dataset as the SEQ lookup, but selects by the RT_CD, RQ_KBN and
    ''' STATUS strings, sent in that order before dsUser.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGateway(ByVal RT_CD As String, ByVal RQ_KBN As String, ByVal STATUS As String, ByVal dsUser As System.Data.DataSet) As T005_RQ_MNG_DataSet
        ' Three filter strings plus dsUser make a four-element array. Changing the filter order in
        ' the signature means changing it here as well.
        Dim results() As Object = Me.Invoke("SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGateway", New Object() {RT_CD, RQ_KBN, STATUS, dsUser})
        Return CType(results(0),T005_RQ_MNG_DataSet)
    End Function
    
    Public Overloads Sub SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayAsync(ByVal RT_CD As String, ByVal RQ_KBN As String, ByVal STATUS As String, ByVal dsUser As System.Data.DataSet)
        ' Forwards the three filters and dsUser with Nothing as userState, under the same
        ' one-pending-call limit as the other short overloads.
        Me.SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayAsync(RT_CD, RQ_KBN, STATUS, dsUser, Nothing)
    End Sub
    
End Class
