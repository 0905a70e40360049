
''' <summary>
''' Handler signature for the CheckAirports completion event. sender is the object raising the
''' event, and e carries the outcome.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub CheckAirportsCompletedEventHandler(ByVal sender As Object, ByVal e As CheckAirportsCompletedEventArgs)

''' <summary>
''' Handler signature for the CheckCityAirports completion event.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub CheckCityAirportsCompletedEventHandler(ByVal sender As Object, ByVal e As CheckCityAirportsCompletedEventArgs)

''' <summary>
''' Handler signature for the CheckCitys completion event.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub CheckCitysCompletedEventHandler(ByVal sender As Object, ByVal e As CheckCitysCompletedEventArgs)

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM077_RT_CARD_KBNGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for this lookup. The class is Partial, so added members belong in a
    ''' separate file rather than in this generated one. results is the raw array from the
    ''' asynchronous call and is read only through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only this assembly builds these arguments. Handlers receive them and never
    ''' construct them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState live in the base class. userState is whatever token
        ' the caller supplied for the call, so one handler can tell overlapping calls apart.
        MyBase.New(exception, cancelled, userState)
        ' The array is kept by reference, not copied. A change made to it after construction
        ' shows up in Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read repeats the error check and the cast. On a failed or cancelled call, every
    ''' read throws, so a handler that wants no exception should test Error and Cancelled before
    ''' touching Result. The class is marked DebuggerStepThrough, so stepping into this getter
    ''' skips it, and the exception shows at the caller's line.
    ''' </summary>
    Public ReadOnly Property Result() As M077_RT_CARD_KBN_DataSet
        Get
            ' RaiseExceptionIfNecessary must run before results is indexed. When the call
            ' failed or was cancelled, results may be Nothing, and indexing it first would
            ' raise a NullReferenceException that hides the real error. With the check first,
            ' a failed call throws TargetInvocationException with the service error as
            ' InnerException, and a cancelled call throws InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' The service's return value is always in slot 0 of the array. If that slot holds
            ' another type, CType throws InvalidCastException. A Nothing slot passes through
            ' the cast, so a successful call can still give Nothing, and callers should test
            ' for it.
            Return CType(Me.results(0),M077_RT_CARD_KBN_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM078_COMMON_SUP_CARD_KBNGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M078_COMMON_SUP_CARD_KBN_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Same rule as every Result here: the error or cancellation is raised first, and
            ' only then is slot 0 cast to the typed set.
            Return CType(Me.results(0),M078_COMMON_SUP_CARD_KBN_DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for the GET_ACCOUNT_LIST_BY_DEPARTMENT_CD completion event.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayCompletedEventArgs)

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GET_BASE_DEPARTMENTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Untyped DataSet. Tables and columns must be found by name, so a name that no longer
    ''' matches fails only at run time, not at compile time.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Same ordering as the typed lookups: the error check comes first, then slot 0 is
            ' cast to a plain DataSet.
            Return CType(Me.results(0),Global.System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for GET_BASE_DEPARTMENT. Reading e.Result inside the handler throws if the
''' call failed or was cancelled.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub GET_BASE_DEPARTMENTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As GET_BASE_DEPARTMENTGatewayCompletedEventArgs)

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GET_BASE_DEPARTMENT_SITE_CDGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Untyped DataSet like the GET_BASE_DEPARTMENT result. Callers must look up tables by
    ''' name.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Global.System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for GET_BASE_DEPARTMENT_SITE_CD. Reading e.Result throws on failure or
''' cancellation.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub GET_BASE_DEPARTMENT_SITE_CDGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As GET_BASE_DEPARTMENT_SITE_CDGatewayCompletedEventArgs)

''' <summary>
''' Handler signature for the InsertT011_RT_SYS_LOG completion event.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub InsertT011_RT_SYS_LOGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As InsertT011_RT_SYS_LOGGatewayCompletedEventArgs)

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same result type as SelectM091_RT_DEPARTMENT_GDS_TEL_NO_, so one routine can consume
    ''' either lookup.
    ''' </summary>
    Public ReadOnly Property Result() As M091_RT_DEPARTMENT_GDS_TEL_NO_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),M091_RT_DEPARTMENT_GDS_TEL_NO_DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for the SelectM001_CARRIER completion event.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM001_CARRIERGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM001_CARRIERGatewayCompletedEventArgs)

''' <summary>
''' Handler signature for the SelectM002_COUNTRY completion event.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM002_COUNTRYGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM002_COUNTRYGatewayCompletedEventArgs)

''' <summary>
''' Handler signature for the SelectM003_AREA completion event.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM003_AREAGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM003_AREAGatewayCompletedEventArgs)

''' <summary>
''' Handler signature for the SelectM004_CITY completion event.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM004_CITYGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM004_CITYGatewayCompletedEventArgs)

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Untyped DataSet, unlike the typed M072, M073 and M074 results next to it. Code that
    ''' reads those by typed table cannot read this one the same way.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Global.System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM072_RT_DEPARTMENT_MAILGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M072_RT_DEPARTMENT_MAIL_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A typed set. Table and column access is checked at compile time against
            ' M072_RT_DEPARTMENT_MAIL_DataSet.
            Return CType(Me.results(0),M072_RT_DEPARTMENT_MAIL_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM073_RT_DEPARTMENT_TELGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M073_RT_DEPARTMENT_TEL_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A typed set. Table and column access is checked at compile time against
            ' M073_RT_DEPARTMENT_TEL_DataSet.
            Return CType(Me.results(0),M073_RT_DEPARTMENT_TEL_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM074_RT_DEPARTMENT_ACCOUNTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M074_RT_DEPARTMENT_ACCOUNT_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),M074_RT_DEPARTMENT_ACCOUNT_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The _LIST variant gives an untyped DataSet, while SelectM074_RT_DEPARTMENT_ACCOUNT gives
    ''' M074_RT_DEPARTMENT_ACCOUNT_DataSet. A handler written for one does not fit the other.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Global.System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM075_TRPR_VERSIONGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M075_TRPR_VERSION_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to M075_TRPR_VERSION_DataSet. A Nothing result from a successful
            ' call comes back as Nothing.
            Return CType(Me.results(0),M075_TRPR_VERSION_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM076_COMMON_SUP_USECASEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M076_COMMON_SUP_USECASE_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),M076_COMMON_SUP_USECASE_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM076_COMMON_SUP_USECASE_LISTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The _LIST variant gives an untyped DataSet, while SelectM076_COMMON_SUP_USECASE gives
    ''' the typed M076 set.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Global.System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM080_HOTELGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M080_HOTEL_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to M080_HOTEL_DataSet. A Nothing result from a successful call
            ' comes back as Nothing.
            Return CType(Me.results(0),M080_HOTEL_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM081_RT_CONTENTSGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M081_RT_CONTENTS_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),M081_RT_CONTENTS_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM082_RT_SPECIALGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M082_RT_SPECIAL_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),M082_RT_SPECIAL_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM082_RT_SPECIAL_FOR_WEBGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The FOR_WEB variant gives an untyped DataSet, not M082_RT_SPECIAL_DataSet.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Global.System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Untyped DataSet, as with the FOR_WEB variant. Only SelectM082_RT_SPECIAL returns the
    ''' typed set.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Global.System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM083_RT_RANKINGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M083_RT_RANKING_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Every SelectM083 ranking lookup returns M083_RT_RANKING_DataSet, so the TOUR,
            ' AIR and OPTIONAL variants can share table-reading code.
            Return CType(Me.results(0),M083_RT_RANKING_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M083_RT_RANKING_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Same typed set as SelectM083_RT_RANKING. The variants differ only in which call
            ' produced the data.
            Return CType(Me.results(0),M083_RT_RANKING_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M083_RT_RANKING_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Same M083_RT_RANKING_DataSet as the other ranking lookups.
            Return CType(Me.results(0),M083_RT_RANKING_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M083_RT_RANKING_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Same M083_RT_RANKING_DataSet as the other ranking lookups.
            Return CType(Me.results(0),M083_RT_RANKING_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M083_RT_RANKING_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Same M083_RT_RANKING_DataSet as the other ranking lookups.
            Return CType(Me.results(0),M083_RT_RANKING_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M083_RT_RANKING_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Same M083_RT_RANKING_DataSet as the other ranking lookups.
            Return CType(Me.results(0),M083_RT_RANKING_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM084_RT_INTERVIEWGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M084_RT_INTERVIEW_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),M084_RT_INTERVIEW_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M084_RT_INTERVIEW_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Same M084_RT_INTERVIEW_DataSet as SelectM084_RT_INTERVIEW, so both interview
            ' lookups can share handling code.
            Return CType(Me.results(0),M084_RT_INTERVIEW_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM085_DOME_CITY_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M085_DOME_CITY_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The class name ends in an underscore before Gateway. Handler code must match
            ' that spelling exactly.
            Return CType(Me.results(0),M085_DOME_CITY_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM086_RT_EN_INFO_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M086_RT_EN_INFO_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The class name ends in an underscore before Gateway, like the M085 and M092
            ' arguments.
            Return CType(Me.results(0),M086_RT_EN_INFO_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM087_CARRIER_NMGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M087_CARRIER_NM_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),M087_CARRIER_NM_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM088_COUNTRY_NMGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M088_COUNTRY_NM_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),M088_COUNTRY_NM_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM089_CITY_NMGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M089_CITY_NM_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),M089_CITY_NM_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM090_AIRPORT_NMGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M090_AIRPORT_NM_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),M090_AIRPORT_NM_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M091_RT_DEPARTMENT_GDS_TEL_NO_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Same typed set as the FOR_WEB lookup's Result.
            Return CType(Me.results(0),M091_RT_DEPARTMENT_GDS_TEL_NO_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM092_RT_DEPARTMENT_QUE_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As M092_RT_DEPARTMENT_QUE_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The class name ends in an underscore before Gateway. Keep that spelling when
            ' wiring handlers.
            Return CType(Me.results(0),M092_RT_DEPARTMENT_QUE_DataSet)
        End Get
    End Property
End Class
