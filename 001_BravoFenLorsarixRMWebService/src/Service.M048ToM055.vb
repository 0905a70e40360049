' Option Strict Off lets this file use late binding and implicit narrowing conversions, though
' every cast below is an explicit CType. The file calls the remote SOAP operations for the M048 to
' M055 tables. Each operation has three public entry points. A blocking function sends the
' arguments through Invoke, copies any returned ByRef values back to the caller and casts the
' first result to a typed DataSet. One async overload only adds a Nothing userState to the other.
' The fuller overload lazily creates a per-operation callback delegate and starts InvokeAsync.
' When the call finishes, that callback wraps the base-class InvokeCompletedEventArgs into typed
' event args and raises the matching Completed event.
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
    ''' The attribute supplies the SOAPAction header and the wrapped literal layout. Parameters go
    ''' out as child elements of a wrapper element named after the operation, and each element is
    ''' named after its .NET parameter. Renaming a parameter, reordering the parameters or changing
    ''' a namespace therefore changes the message the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM048_TICKET_GOING_CONNECT_FLIGHTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM048_TICKET_GOING_CONNECT_FLIGHTGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CONNECT_CARRIER_CD As String, ByVal CONNECT_FLIGHT_FROM As String, ByVal CONNECT_FLIGHT_TO As String, ByVal dsUser As System.Data.DataSet) As M048_TICKET_GOING_CONNECT_FLIGHT_DataSet
        ' Invoke finds this method's SOAP metadata by the name passed as the first argument, so
        ' that string must stay equal to the function's own name. The object array must list the
        ' arguments in signature order, with dsUser last. The call blocks until the response
        ' arrives. A SOAP fault surfaces as a SoapException and a transport failure as a
        ' WebException.
        Dim results() As Object = Me.Invoke("SelectM048_TICKET_GOING_CONNECT_FLIGHTGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CONNECT_CARRIER_CD, CONNECT_FLIGHT_FROM, CONNECT_FLIGHT_TO, dsUser})
        ' The return element is always at index 0 of the results. CType on Nothing yields Nothing,
        ' so an empty response returns Nothing rather than throwing. A value of any other type
        ' throws InvalidCastException.
        Return CType(results(0),M048_TICKET_GOING_CONNECT_FLIGHT_DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so handlers cannot tell concurrent
    ''' calls of this operation apart by state.
    ''' </summary>
    Public Overloads Sub SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CONNECT_CARRIER_CD As String, ByVal CONNECT_FLIGHT_FROM As String, ByVal CONNECT_FLIGHT_TO As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CONNECT_CARRIER_CD, CONNECT_FLIGHT_FROM, CONNECT_FLIGHT_TO, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' This overload returns at once. The data arrives only through the
    ''' SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayCompleted event, so subscribe before calling.
    ''' </summary>
    Public Overloads Sub SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal CONNECT_CARRIER_CD As String, ByVal CONNECT_FLIGHT_FROM As String, ByVal CONNECT_FLIGHT_TO As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The delegate is created on the first async call and reused for every later one on the
        ' same instance.
        If (Me.SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayOperationCompleted = AddressOf Me.OnSelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayOperationCompleted
        End If
        ' InvokeAsync reuses the metadata of the synchronous function named by the string, so the
        ' async path depends on that function keeping its name and attribute. The argument array
        ' must match the synchronous call's order exactly.
        Me.InvokeAsync("SelectM048_TICKET_GOING_CONNECT_FLIGHTGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, CONNECT_CARRIER_CD, CONNECT_FLIGHT_FROM, CONNECT_FLIGHT_TO, dsUser}, Me.SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's completion object and converts it into this operation's event
    ''' args.
    ''' </summary>
    Private Sub OnSelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayOperationCompleted(ByVal arg As Object)
        ' SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayCompletedEvent is the hidden field VB
        ' generates for the event. It is Nothing while no handler is attached, and then no args
        ' are built and the result is dropped.
        If (Not (Me.SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. A failed call
            ' reaches handlers through Error, not as an exception thrown here.
            RaiseEvent SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayCompleted(Me, New SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' APPLY_WEEK and ARR_PLACE are ByRef: their current values are sent as input and then
    ''' overwritten with the values the server echoes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM049_TICKET_ONTO_Gateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM049_TICKET_ONTO_Gateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByRef APPLY_WEEK As String, ByVal CONNECT_CARRIER_CD As String, ByVal FLIGHT_NO_FROM As String, ByVal FLIGHT_NO_TO As String, ByVal DEP_PLACE As String, ByRef ARR_PLACE As String, ByVal dsUser As System.Data.DataSet) As M049_TICKET_ONTO_DataSet
        ' ByRef values are placed in the array at their signature positions, 6 for APPLY_WEEK and
        ' 11 for ARR_PLACE, exactly like the ByVal ones.
        Dim results() As Object = Me.Invoke("SelectM049_TICKET_ONTO_Gateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, APPLY_WEEK, CONNECT_CARRIER_CD, FLIGHT_NO_FROM, FLIGHT_NO_TO, DEP_PLACE, ARR_PLACE, dsUser})
        ' Out values follow the return value in the order the ByRef parameters appear. APPLY_WEEK
        ' is therefore at index 1 and ARR_PLACE at index 2, even though several ByVal parameters
        ' such as DEP_PLACE sit between them in the signature.
        APPLY_WEEK = CType(results(1),String)
        ARR_PLACE = CType(results(2),String)
        ' If Invoke throws, none of these assignments run and the caller's ByRef variables keep
        ' what they held before the call.
        Return CType(results(0),M049_TICKET_ONTO_DataSet)
    End Function
    
    ''' <summary>
    ''' The async overloads take APPLY_WEEK and ARR_PLACE ByVal, so the caller's variables are never
    ''' updated. The echoed values exist only in the results array carried by the completion event.
    ''' </summary>
    Public Overloads Sub SelectM049_TICKET_ONTO_GatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal APPLY_WEEK As String, ByVal CONNECT_CARRIER_CD As String, ByVal FLIGHT_NO_FROM As String, ByVal FLIGHT_NO_TO As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM049_TICKET_ONTO_GatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, APPLY_WEEK, CONNECT_CARRIER_CD, FLIGHT_NO_FROM, FLIGHT_NO_TO, DEP_PLACE, ARR_PLACE, dsUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument order must match the synchronous function's parameter order, because both paths
    ''' share its SOAP metadata.
    ''' </summary>
    Public Overloads Sub SelectM049_TICKET_ONTO_GatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal APPLY_WEEK As String, ByVal CONNECT_CARRIER_CD As String, ByVal FLIGHT_NO_FROM As String, ByVal FLIGHT_NO_TO As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Same lazy, create-once rule as for the other operations, with a separate delegate field
        ' for M049.
        If (Me.SelectM049_TICKET_ONTO_GatewayOperationCompleted Is Nothing) Then
            Me.SelectM049_TICKET_ONTO_GatewayOperationCompleted = AddressOf Me.OnSelectM049_TICKET_ONTO_GatewayOperationCompleted
        End If
        ' The string names the synchronous function whose attribute defines the message.
        Me.InvokeAsync("SelectM049_TICKET_ONTO_Gateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, APPLY_WEEK, CONNECT_CARRIER_CD, FLIGHT_NO_FROM, FLIGHT_NO_TO, DEP_PLACE, ARR_PLACE, dsUser}, Me.SelectM049_TICKET_ONTO_GatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM049_TICKET_ONTO_GatewayOperationCompleted(ByVal arg As Object)
        ' Skips building event args when no handler is subscribed to
        ' SelectM049_TICKET_ONTO_GatewayCompleted.
        If (Not (Me.SelectM049_TICKET_ONTO_GatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must check Error and Cancelled before reading any result.
            RaiseEvent SelectM049_TICKET_ONTO_GatewayCompleted(Me, New SelectM049_TICKET_ONTO_GatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' RES_FROM_DATE and WEEK are ByRef and are both sent and read back. FROM_DATE and TO_DATE are
    ''' input only.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM050_TICKET_FAREGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM050_TICKET_FAREGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByRef RES_FROM_DATE As String, ByRef WEEK As String, ByVal dsUser As System.Data.DataSet) As M050_TICKET_FARE_DataSet
        ' RES_FROM_DATE sits at array position 6 and WEEK at position 7, following the ByVal
        ' FROM_DATE and TO_DATE.
        Dim results() As Object = Me.Invoke("SelectM050_TICKET_FAREGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, RES_FROM_DATE, WEEK, dsUser})
        ' Worked index: the response holds the return at 0, RES_FROM_DATE at 1 and WEEK at 2.
        ' Swapping the two ByRef parameters in the signature would swap these indexes.
        RES_FROM_DATE = CType(results(1),String)
        WEEK = CType(results(2),String)
        ' The cast runs after the ByRef copies. A bad return type throws only after the caller's
        ' RES_FROM_DATE and WEEK have already been overwritten.
        Return CType(results(0),M050_TICKET_FARE_DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. RES_FROM_DATE and WEEK are input only on the async path.
    ''' </summary>
    Public Overloads Sub SelectM050_TICKET_FAREGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal RES_FROM_DATE As String, ByVal WEEK As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM050_TICKET_FAREGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, RES_FROM_DATE, WEEK, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM050_TICKET_FAREGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal RES_FROM_DATE As String, ByVal WEEK As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Creates the M050 callback once and keeps it for later async calls.
        If (Me.SelectM050_TICKET_FAREGatewayOperationCompleted Is Nothing) Then
            Me.SelectM050_TICKET_FAREGatewayOperationCompleted = AddressOf Me.OnSelectM050_TICKET_FAREGatewayOperationCompleted
        End If
        ' Argument order matches the synchronous SelectM050_TICKET_FAREGateway.
        Me.InvokeAsync("SelectM050_TICKET_FAREGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, RES_FROM_DATE, WEEK, dsUser}, Me.SelectM050_TICKET_FAREGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM050_TICKET_FAREGatewayOperationCompleted(ByVal arg As Object)
        ' No handler attached means the completed call's data is discarded.
        If (Not (Me.SelectM050_TICKET_FAREGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM050_TICKET_FAREGatewayCompleted(Me, New SelectM050_TICKET_FAREGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' WEEK, DEP_PLACE, ARR_PLACE and FLIGHT are all ByRef, so a successful call overwrites four of
    ''' the caller's variables.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM051_TICKET_FARE_WEEKGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM051_TICKET_FARE_WEEKGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByRef WEEK As String, ByRef DEP_PLACE As String, ByRef ARR_PLACE As String, ByRef FLIGHT As String, ByVal dsUser As System.Data.DataSet) As M051_TICKET_FARE_WEEK_DataSet
        ' The four ByRef values follow the six ByVal keys in the request array, and dsUser comes
        ' last.
        Dim results() As Object = Me.Invoke("SelectM051_TICKET_FARE_WEEKGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, WEEK, DEP_PLACE, ARR_PLACE, FLIGHT, dsUser})
        ' Worked indexes: with four out values the results array has five entries, the return at 0
        ' then WEEK 1, DEP_PLACE 2, ARR_PLACE 3 and FLIGHT 4, in signature order.
        WEEK = CType(results(1),String)
        DEP_PLACE = CType(results(2),String)
        ARR_PLACE = CType(results(3),String)
        FLIGHT = CType(results(4),String)
        ' The typed cast comes last, so a bad return type leaves the four ByRef variables already
        ' overwritten.
        Return CType(results(0),M051_TICKET_FARE_WEEK_DataSet)
    End Function
    
    ''' <summary>
    ''' On the async path all four values are ByVal inputs, and the server's echoes appear only in
    ''' the event's results.
    ''' </summary>
    Public Overloads Sub SelectM051_TICKET_FARE_WEEKGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal WEEK As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal FLIGHT As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM051_TICKET_FARE_WEEKGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, WEEK, DEP_PLACE, ARR_PLACE, FLIGHT, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM051_TICKET_FARE_WEEKGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal WEEK As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal FLIGHT As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The M051 delegate is created once per instance.
        If (Me.SelectM051_TICKET_FARE_WEEKGatewayOperationCompleted Is Nothing) Then
            Me.SelectM051_TICKET_FARE_WEEKGatewayOperationCompleted = AddressOf Me.OnSelectM051_TICKET_FARE_WEEKGatewayOperationCompleted
        End If
        ' The array must stay in the synchronous function's parameter order.
        Me.InvokeAsync("SelectM051_TICKET_FARE_WEEKGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, WEEK, DEP_PLACE, ARR_PLACE, FLIGHT, dsUser}, Me.SelectM051_TICKET_FARE_WEEKGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM051_TICKET_FARE_WEEKGatewayOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers before converting the completion args.
        If (Not (Me.SelectM051_TICKET_FARE_WEEKGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM051_TICKET_FARE_WEEKGatewayCompleted(Me, New SelectM051_TICKET_FARE_WEEKGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' DEP_PLACE, ARR_PLACE, BOARD_DATE and FLIGHT are ByRef and are sent as input, then replaced
    ''' by the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM052_TICKET_FARE_SPOTGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM052_TICKET_FARE_SPOTGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByRef DEP_PLACE As String, ByRef ARR_PLACE As String, ByRef BOARD_DATE As String, ByRef FLIGHT As String, ByVal dsUser As System.Data.DataSet) As M052_TICKET_FARE_SPOT_DataSet
        ' The request array follows signature order, with the four ByRef values at positions 6 to
        ' 9.
        Dim results() As Object = Me.Invoke("SelectM052_TICKET_FARE_SPOTGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, DEP_PLACE, ARR_PLACE, BOARD_DATE, FLIGHT, dsUser})
        ' Indexes follow ByRef order: DEP_PLACE 1, ARR_PLACE 2, BOARD_DATE 3, FLIGHT 4, and the
        ' return stays at 0.
        DEP_PLACE = CType(results(1),String)
        ARR_PLACE = CType(results(2),String)
        BOARD_DATE = CType(results(3),String)
        FLIGHT = CType(results(4),String)
        ' A returned value that is not an M052_TICKET_FARE_SPOT_DataSet throws here, after the
        ' ByRef copies.
        Return CType(results(0),M052_TICKET_FARE_SPOT_DataSet)
    End Function
    
    ''' <summary>
    ''' Nothing userState. The four place, date and flight values are plain inputs here.
    ''' </summary>
    Public Overloads Sub SelectM052_TICKET_FARE_SPOTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal BOARD_DATE As String, ByVal FLIGHT As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM052_TICKET_FARE_SPOTGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, DEP_PLACE, ARR_PLACE, BOARD_DATE, FLIGHT, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM052_TICKET_FARE_SPOTGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal BOARD_DATE As String, ByVal FLIGHT As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Lazily creates the M052 callback.
        If (Me.SelectM052_TICKET_FARE_SPOTGatewayOperationCompleted Is Nothing) Then
            Me.SelectM052_TICKET_FARE_SPOTGatewayOperationCompleted = AddressOf Me.OnSelectM052_TICKET_FARE_SPOTGatewayOperationCompleted
        End If
        ' Shares the synchronous function's metadata through the name string.
        Me.InvokeAsync("SelectM052_TICKET_FARE_SPOTGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, DEP_PLACE, ARR_PLACE, BOARD_DATE, FLIGHT, dsUser}, Me.SelectM052_TICKET_FARE_SPOTGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM052_TICKET_FARE_SPOTGatewayOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event args and no delivery.
        If (Not (Me.SelectM052_TICKET_FARE_SPOTGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM052_TICKET_FARE_SPOTGatewayCompleted(Me, New SelectM052_TICKET_FARE_SPOTGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameter shape and ByRef set as M052, but a separate operation name and result type.
    ''' The attribute, both Invoke strings and the cast must all be kept in step when either
    ''' changes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM053_TICKET_FARE_ALTER_DATEGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM053_TICKET_FARE_ALTER_DATEGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByRef DEP_PLACE As String, ByRef ARR_PLACE As String, ByRef BOARD_DATE As String, ByRef FLIGHT As String, ByVal dsUser As System.Data.DataSet) As M053_TICKET_FARE_ALTER_DATE_DataSet
        ' Request order is identical to M052's. Only the operation name differs.
        Dim results() As Object = Me.Invoke("SelectM053_TICKET_FARE_ALTER_DATEGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, DEP_PLACE, ARR_PLACE, BOARD_DATE, FLIGHT, dsUser})
        ' Index mapping matches M052: DEP_PLACE 1, ARR_PLACE 2, BOARD_DATE 3, FLIGHT 4.
        DEP_PLACE = CType(results(1),String)
        ARR_PLACE = CType(results(2),String)
        BOARD_DATE = CType(results(3),String)
        FLIGHT = CType(results(4),String)
        ' Casts to the M053 type, so a response shaped for another table fails here.
        Return CType(results(0),M053_TICKET_FARE_ALTER_DATE_DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload with no user state.
    ''' </summary>
    Public Overloads Sub SelectM053_TICKET_FARE_ALTER_DATEGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal BOARD_DATE As String, ByVal FLIGHT As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM053_TICKET_FARE_ALTER_DATEGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, DEP_PLACE, ARR_PLACE, BOARD_DATE, FLIGHT, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM053_TICKET_FARE_ALTER_DATEGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal BOARD_DATE As String, ByVal FLIGHT As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Separate delegate field, so M053 completions never reach the M052 callback.
        If (Me.SelectM053_TICKET_FARE_ALTER_DATEGatewayOperationCompleted Is Nothing) Then
            Me.SelectM053_TICKET_FARE_ALTER_DATEGatewayOperationCompleted = AddressOf Me.OnSelectM053_TICKET_FARE_ALTER_DATEGatewayOperationCompleted
        End If
        ' The name string must equal the synchronous M053 function's name.
        Me.InvokeAsync("SelectM053_TICKET_FARE_ALTER_DATEGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, DEP_PLACE, ARR_PLACE, BOARD_DATE, FLIGHT, dsUser}, Me.SelectM053_TICKET_FARE_ALTER_DATEGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM053_TICKET_FARE_ALTER_DATEGatewayOperationCompleted(ByVal arg As Object)
        ' Skips conversion when nothing listens to the M053 event.
        If (Not (Me.SelectM053_TICKET_FARE_ALTER_DATEGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM053_TICKET_FARE_ALTER_DATEGatewayCompleted(Me, New SelectM053_TICKET_FARE_ALTER_DATEGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' No ByRef parameters, so the response carries only the return value at index 0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM054_TICKET_STOPOVERGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM054_TICKET_STOPOVERGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet) As M054_TICKET_STOPOVER_DataSet
        ' AIRPORT_CD is the seventh element, ahead of dsUser.
        Dim results() As Object = Me.Invoke("SelectM054_TICKET_STOPOVERGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, AIRPORT_CD, dsUser})
        ' Nothing in the response yields Nothing, and any other type throws InvalidCastException.
        Return CType(results(0),M054_TICKET_STOPOVER_DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub SelectM054_TICKET_STOPOVERGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM054_TICKET_STOPOVERGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, AIRPORT_CD, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM054_TICKET_STOPOVERGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As String, ByVal TO_DATE As String, ByVal AIRPORT_CD As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' Creates the M054 callback once per instance.
        If (Me.SelectM054_TICKET_STOPOVERGatewayOperationCompleted Is Nothing) Then
            Me.SelectM054_TICKET_STOPOVERGatewayOperationCompleted = AddressOf Me.OnSelectM054_TICKET_STOPOVERGatewayOperationCompleted
        End If
        ' The argument order must match the synchronous SelectM054_TICKET_STOPOVERGateway.
        Me.InvokeAsync("SelectM054_TICKET_STOPOVERGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, AIRPORT_CD, dsUser}, Me.SelectM054_TICKET_STOPOVERGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM054_TICKET_STOPOVERGatewayOperationCompleted(ByVal arg As Object)
        ' A completion with no subscriber is dropped.
        If (Not (Me.SelectM054_TICKET_STOPOVERGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectM054_TICKET_STOPOVERGatewayCompleted(Me, New SelectM054_TICKET_STOPOVERGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the four shared keys plus TITLE, and returns only the DataSet because there are no
    ''' ByRef parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://LorsarixRM.developer/SelectM055_TICKET_CONDITION_ORGGateway", RequestNamespace:="http://LorsarixRM.developer/", ResponseNamespace:="http://LorsarixRM.developer/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectM055_TICKET_CONDITION_ORGGateway(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal TITLE As String, ByVal dsUser As System.Data.DataSet) As M055_TICKET_CONDITION_ORG_DataSet
        ' TITLE goes at position 4, just before dsUser.
        Dim results() As Object = Me.Invoke("SelectM055_TICKET_CONDITION_ORGGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, TITLE, dsUser})
        ' The only result is at index 0.
        Return CType(results(0),M055_TICKET_CONDITION_ORG_DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub SelectM055_TICKET_CONDITION_ORGGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal TITLE As String, ByVal dsUser As System.Data.DataSet)
        Me.SelectM055_TICKET_CONDITION_ORGGatewayAsync(COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, TITLE, dsUser, Nothing)
    End Sub
    
    Public Overloads Sub SelectM055_TICKET_CONDITION_ORGGatewayAsync(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal TITLE As String, ByVal dsUser As System.Data.DataSet, ByVal userState As Object)
        ' The M055 delegate is created on the first async call.
        If (Me.SelectM055_TICKET_CONDITION_ORGGatewayOperationCompleted Is Nothing) Then
            Me.SelectM055_TICKET_CONDITION_ORGGatewayOperationCompleted = AddressOf Me.OnSelectM055_TICKET_CONDITION_ORGGatewayOperationCompleted
        End If
        ' Uses the same name string and argument order as the synchronous call.
        Me.InvokeAsync("SelectM055_TICKET_CONDITION_ORGGateway", New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, TITLE, dsUser}, Me.SelectM055_TICKET_CONDITION_ORGGatewayOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectM055_TICKET_CONDITION_ORGGatewayOperationCompleted(ByVal arg As Object)
        ' The event's hidden field is Nothing without subscribers, so the result is then ignored.
        If (Not (Me.SelectM055_TICKET_CONDITION_ORGGatewayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled travel with the results. Handlers must check them before using
            ' the data.
            RaiseEvent SelectM055_TICKET_CONDITION_ORGGatewayCompleted(Me, New SelectM055_TICKET_CONDITION_ORGGatewayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
