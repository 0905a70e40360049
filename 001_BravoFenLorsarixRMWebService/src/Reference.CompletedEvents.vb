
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
    
    ''' <summary>
    ''' Reply values of the M078_COMMON_SUP_CARD_KBN lookup. Result reads only slot 0, so anything
    ''' in later slots is never used by this class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend keeps construction inside this assembly; a
    ''' SelectM078_COMMON_SUP_CARD_KBNGatewayCompletedEventHandler only receives the finished object
    ''' and reads it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState set here stay readable even when Result throws, so a
        ' handler can inspect or log a failure without reading Result at all.
        MyBase.New(exception, cancelled, userState)
        ' Nothing is checked here: a Nothing or empty array is accepted and only causes trouble
        ' when Result indexes it on a successful call.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed to M078_COMMON_SUP_CARD_KBN_DataSet, which inherits System.Data.DataSet, so the value
    ''' can also be handed to code that takes a plain DataSet.
    ''' </summary>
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
    
    ''' <summary>
    ''' Reply values of GET_BASE_DEPARTMENT. The field is Private and never reassigned after the
    ''' constructor, so only the array's contents could ever change.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same Friend rule; GET_BASE_DEPARTMENTGatewayCompletedEventHandler is the signature that
    ''' receives this type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' When exception is not Nothing, Error is set and every later Result read throws, whatever
        ' the results array holds.
        MyBase.New(exception, cancelled, userState)
        ' A failed call may pass Nothing here, which does no harm because Result never reaches the
        ' index while Error is set.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Untyped DataSet. Tables and columns must be found by name, so a name that no longer
    ''' matches fails only at run time, not at compile time.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            ' Error is tested before Cancelled, so a call that both failed and was cancelled
            ' throws TargetInvocationException rather than InvalidOperationException.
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
    
    ''' <summary>
    ''' Reply values of GET_BASE_DEPARTMENT_SITE_CD; slot 0 is expected to hold a DataSet or a
    ''' subclass of it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly builds it, and a
    ''' GET_BASE_DEPARTMENT_SITE_CDGatewayCompletedEventHandler reads it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With cancelled True and exception Nothing, Cancelled becomes True and Error stays
        ' Nothing, so Result will throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' The caller's array is kept as is; no length or type check happens until Result is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Untyped DataSet like the GET_BASE_DEPARTMENT result. Callers must look up tables by
    ''' name.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            ' On a successful call this returns with no effect, so a Result read costs one check
            ' and one cast.
            Me.RaiseExceptionIfNecessary
            ' A typed set in slot 0 also passes this cast, since it derives from DataSet.
            ' Tables("name") returns Nothing for an unknown name, so a misspelt table name yields
            ' Nothing, not an exception.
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
    
    ''' <summary>
    ''' Reply values of SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEB; slot 0 carries the typed M091
    ''' set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Reached by handlers through
    ''' SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayCompletedEventHandler; nothing outside
    ''' this assembly can create one.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState passes through untouched: if two FOR_WEB lookups overlap with tokens 1 and 2,
        ' each completion's UserState names the call that finished.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference, so the object returned by Result is the same instance that sits in
        ' the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same result type as SelectM091_RT_DEPARTMENT_GDS_TEL_NO_, so one routine can consume
    ''' either lookup.
    ''' </summary>
    Public ReadOnly Property Result() As M091_RT_DEPARTMENT_GDS_TEL_NO_DataSet
        Get
            ' A failed FOR_WEB call throws here, with the service error as InnerException, before
            ' slot 0 is looked at.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must hold an M091_RT_DEPARTMENT_GDS_TEL_NO_DataSet or a subclass; a plain
            ' DataSet there throws InvalidCastException, because CType to a class type does not
            ' convert.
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
    
    ''' <summary>
    ''' Reply values of SelectM071_RT_DEPARTMENT_LIST_WITH_CD.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers see it through
    ''' SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' None of the three base values is validated; any combination of exception, cancelled and
        ' userState is stored as given.
        MyBase.New(exception, cancelled, userState)
        ' The array is shared with whoever passed it, so later writes to it by that code would
        ' show up in Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Untyped DataSet, unlike the typed M072, M073 and M074 results next to it. Code that
    ''' reads those by typed table cannot read this one the same way.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            ' When neither Error nor Cancelled is set this returns at once and the cast below
            ' runs.
            Me.RaiseExceptionIfNecessary
            ' An empty results array passes the error check and then throws
            ' IndexOutOfRangeException here, since slot 0 does not exist.
            Return CType(Me.results(0),Global.System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM072_RT_DEPARTMENT_MAILGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of the M072 department mail lookup; only slot 0 is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; a SelectM072_RT_DEPARTMENT_MAILGatewayCompletedEventHandler receives it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState lets one handler serve several overlapping M072 lookups and tell which one
        ' completed.
        MyBase.New(exception, cancelled, userState)
        ' Stored without a copy or a check; a bad array surfaces only when Result is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the same instance on every read, so edits made to the set through one read are
    ''' visible in the next.
    ''' </summary>
    Public ReadOnly Property Result() As M072_RT_DEPARTMENT_MAIL_DataSet
        Get
            ' Raising before the typed cast means a failure never surfaces as InvalidCastException
            ' or NullReferenceException.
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
    
    ''' <summary>
    ''' Reply values of the M073 department telephone lookup.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered to SelectM073_RT_DEPARTMENT_TELGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled, read from the base class, never throws, so testing it first avoids the
        ' exception Result would raise.
        MyBase.New(exception, cancelled, userState)
        ' The field is never reassigned, so Result always reads this same array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' M073_RT_DEPARTMENT_TEL_DataSet inherits System.Data.DataSet, so the value can also go to
    ''' code that takes a plain DataSet.
    ''' </summary>
    Public ReadOnly Property Result() As M073_RT_DEPARTMENT_TEL_DataSet
        Get
            ' Runs on every read; a handler that reads Result twice after a failure gets a new
            ' exception each time.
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
    
    ''' <summary>
    ''' Reply values of SelectM074_RT_DEPARTMENT_ACCOUNT, the typed sibling of the _LIST lookup
    ''' below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; read through SelectM074_RT_DEPARTMENT_ACCOUNTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A cancelled M074 call with a userState of "acct" gives Cancelled True and UserState
        ' "acct", with Error Nothing.
        MyBase.New(exception, cancelled, userState)
        ' Later slots, if any, are kept but never read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing from a successful call passes straight through, so callers should test the value
    ''' before reading its Tables.
    ''' </summary>
    Public ReadOnly Property Result() As M074_RT_DEPARTMENT_ACCOUNT_DataSet
        Get
            ' Throws TargetInvocationException with the service error inside when the call failed.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be an M074_RT_DEPARTMENT_ACCOUNT_DataSet or subclass; the untyped
            ' DataSet that the _LIST lookup returns would not pass this cast.
            Return CType(Me.results(0),M074_RT_DEPARTMENT_ACCOUNT_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM074_RT_DEPARTMENT_ACCOUNT_LIST.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error keeps the exception object as passed, so a handler can read its type and message
        ' directly without the TargetInvocationException wrapper that Result adds.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The _LIST variant gives an untyped DataSet, while SelectM074_RT_DEPARTMENT_ACCOUNT gives
    ''' M074_RT_DEPARTMENT_ACCOUNT_DataSet. A handler written for one does not fit the other.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            ' Same check as every Result here; a success lets the cast run.
            Me.RaiseExceptionIfNecessary
            ' Any DataSet, typed or not, passes this cast; only a non-DataSet object in slot 0
            ' throws InvalidCastException.
            Return CType(Me.results(0),Global.System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM075_TRPR_VERSIONGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM075_TRPR_VERSION. M075_TRPR_VERSION_DataSet inherits
    ''' System.Data.DataSet, so the result can go wherever a plain DataSet is taken.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; read by SelectM075_TRPR_VERSIONGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Both flags false and exception Nothing is the success case, the only one in which Result
        ' returns a value.
        MyBase.New(exception, cancelled, userState)
        ' Array held by reference; no length check, so a zero-length array fails only at the
        ' index.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed as the M075 set; the only members guaranteed are those of DataSet and of that class.
    ''' </summary>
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
    
    ''' <summary>
    ''' Reply values of SelectM076_COMMON_SUP_USECASE, the typed counterpart of the _LIST lookup
    ''' further down.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM076_COMMON_SUP_USECASEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' If exception is set, the cancelled flag does not change what Result throws: the error
        ' wins.
        MyBase.New(exception, cancelled, userState)
        ' The array is not copied, so the set in slot 0 is the one object every Result read
        ' returns.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' M076_COMMON_SUP_USECASE_DataSet inherits DataSet, so this value also fits a parameter of
    ''' type DataSet.
    ''' </summary>
    Public ReadOnly Property Result() As M076_COMMON_SUP_USECASE_DataSet
        Get
            ' A cancelled lookup throws InvalidOperationException here, before the array is
            ' touched.
            Me.RaiseExceptionIfNecessary
            ' A plain DataSet in slot 0 fails this cast with InvalidCastException, since only the
            ' M076 class or a subclass is accepted.
            Return CType(Me.results(0),M076_COMMON_SUP_USECASE_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM076_COMMON_SUP_USECASE_LISTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM076_COMMON_SUP_USECASE_LIST.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM076_COMMON_SUP_USECASE_LISTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState is whatever object the caller supplied, possibly Nothing; it is never
        ' inspected here.
        MyBase.New(exception, cancelled, userState)
        ' Kept as given; a later slot 1, if present, would never be read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The _LIST variant gives an untyped DataSet, while SelectM076_COMMON_SUP_USECASE gives
    ''' the typed M076 set.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            ' The error check precedes the index, so a failed _LIST call never hits a Nothing
            ' array.
            Me.RaiseExceptionIfNecessary
            ' The typed M076 set would also pass this cast, since it derives from DataSet; the
            ' reverse does not hold for the typed lookup's Result.
            Return CType(Me.results(0),Global.System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM080_HOTELGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM080_HOTEL. M080_HOTEL_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; read by SelectM080_HOTELGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A handler wanting no exception tests Error and then Cancelled, both set here, before it
        ' reads Result.
        MyBase.New(exception, cancelled, userState)
        ' Stored as passed; nothing here tells a Nothing array from a filled one.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed to M080_HOTEL_DataSet; a value of the base DataSet type in slot 0 fails the cast.
    ''' </summary>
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
    
    ''' <summary>
    ''' Reply values of SelectM081_RT_CONTENTS; slot 0 should hold an M081_RT_CONTENTS_DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers get it through SelectM081_RT_CONTENTSGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' For a failed call, Error holds the exception given here and Result wraps that same
        ' object as InnerException.
        MyBase.New(exception, cancelled, userState)
        ' Only the reference is stored; whoever built the array still owns it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read returns the same instance; the getter keeps no cached copy of its own.
    ''' </summary>
    Public ReadOnly Property Result() As M081_RT_CONTENTS_DataSet
        Get
            ' Throws before the index when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Wrong type in slot 0 gives InvalidCastException; Nothing gives Nothing; an empty
            ' array gives IndexOutOfRangeException.
            Return CType(Me.results(0),M081_RT_CONTENTS_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM082_RT_SPECIALGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM082_RT_SPECIAL, the only M082 lookup here with a typed result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers get it through SelectM082_RT_SPECIALGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException;
        ' UserState stays readable either way.
        MyBase.New(exception, cancelled, userState)
        ' No copy; the array handed in is the one Result indexes.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed to M082_RT_SPECIAL_DataSet; the FOR_WEB and ZENBETO_TOP variants return plain DataSet,
    ''' so a handler cannot be shared between them.
    ''' </summary>
    Public ReadOnly Property Result() As M082_RT_SPECIAL_DataSet
        Get
            ' Runs before the cast so a failed call reports the service error, not a cast failure.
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
    
    ''' <summary>
    ''' Reply values of SelectM082_RT_SPECIAL_FOR_WEB.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM082_RT_SPECIAL_FOR_WEBGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState are fixed here; the base class gives no way to change
        ' them later.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference without a length check.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The FOR_WEB variant gives an untyped DataSet, not M082_RT_SPECIAL_DataSet.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            ' Failure or cancellation throws here, so handlers should check Error and Cancelled
            ' first.
            Me.RaiseExceptionIfNecessary
            ' An M082_RT_SPECIAL_DataSet in slot 0 would also pass, as any DataSet subclass does.
            Return CType(Me.results(0),Global.System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM082_RT_SPECIAL_ZENBETO_TOP.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With tokens "a" and "b" for two overlapping ZENBETO_TOP calls, UserState on each
        ' completion tells them apart.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given, so a Nothing array shows up only as a NullReferenceException on a
        ' successful read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Untyped DataSet, as with the FOR_WEB variant. Only SelectM082_RT_SPECIAL returns the
    ''' typed set.
    ''' </summary>
    Public ReadOnly Property Result() As Global.System.Data.DataSet
        Get
            ' The error check runs before any array access.
            Me.RaiseExceptionIfNecessary
            ' Tables(0) on the returned set throws IndexOutOfRangeException when the set has no
            ' tables, while Tables("name") returns Nothing for an unknown name.
            Return CType(Me.results(0),Global.System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM083_RT_RANKINGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM083_RT_RANKING, the base of the ranking family that all share one
    ''' typed set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers get it through SelectM083_RT_RANKINGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Only UserState tells overlapping ranking calls apart, since the result type is the same
        ' for every variant.
        MyBase.New(exception, cancelled, userState)
        ' Not copied; the set in slot 0 is the object handed to the handler.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Because every ranking variant returns M083_RT_RANKING_DataSet, a routine taking that type
    ''' can read any of their results.
    ''' </summary>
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
    
    ''' <summary>
    ''' Reply values of SelectM083_RT_RANKING_TOUR_ZENBETO_TOP.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through
    ''' SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error and Cancelled set here are what Result's check reads.
        MyBase.New(exception, cancelled, userState)
        ' No validation: the array length is not checked until Result indexes slot 0.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing from a successful call is returned as Nothing rather than an empty set.
    ''' </summary>
    Public ReadOnly Property Result() As M083_RT_RANKING_DataSet
        Get
            ' Both flags set means the error wins: TargetInvocationException, not
            ' InvalidOperationException.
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
    
    ''' <summary>
    ''' Reply values of SelectM083_RT_RANKING_TOUR_TOP_ZENBETO; note the word order differs from
    ''' TOUR_ZENBETO_TOP above, and each has its own class and handler.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState comes back exactly as the caller supplied it.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same typed set as the other ranking lookups, so handling code can be shared once the right
    ''' handler type is wired.
    ''' </summary>
    Public ReadOnly Property Result() As M083_RT_RANKING_DataSet
        Get
            ' Throws for a failed or cancelled call before slot 0 is read.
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
    
    ''' <summary>
    ''' Reply values of SelectM083_RT_RANKING_AIR_ZENBETO_TOP.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed AIR ranking call stores its exception here, and every Result read after that
        ' throws.
        MyBase.New(exception, cancelled, userState)
        ' Only slot 0 is used.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the instance held in slot 0, not a copy, so edits through it change what the next
    ''' read sees.
    ''' </summary>
    Public ReadOnly Property Result() As M083_RT_RANKING_DataSet
        Get
            ' Runs first so the service error, not a cast error, reaches the handler.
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
    
    ''' <summary>
    ''' Reply values of SelectM083_RT_RANKING_AIR_TOP_ZENBETO, the AIR counterpart of
    ''' TOUR_TOP_ZENBETO.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled stays readable without throwing, unlike Result.
        MyBase.New(exception, cancelled, userState)
        ' Stored without a copy.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed to the shared M083_RT_RANKING_DataSet.
    ''' </summary>
    Public ReadOnly Property Result() As M083_RT_RANKING_DataSet
        Get
            ' A cancelled call throws InvalidOperationException here.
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
    
    ''' <summary>
    ''' Reply values of SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETO.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' No flag combination is rejected; the base class records what it is given.
        MyBase.New(exception, cancelled, userState)
        ' The array is not inspected here.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same M083_RT_RANKING_DataSet as the TOUR and AIR variants.
    ''' </summary>
    Public ReadOnly Property Result() As M083_RT_RANKING_DataSet
        Get
            ' Error first, then Cancelled, then the cast.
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
    
    ''' <summary>
    ''' Reply values of SelectM084_RT_INTERVIEW; the ZENBETO_TOP variant below returns the same
    ''' typed set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers get it through SelectM084_RT_INTERVIEWGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState distinguishes an M084 call from its ZENBETO_TOP twin when one handler serves
        ' both results.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed to M084_RT_INTERVIEW_DataSet.
    ''' </summary>
    Public ReadOnly Property Result() As M084_RT_INTERVIEW_DataSet
        Get
            ' Failure or cancellation throws here.
            Me.RaiseExceptionIfNecessary
            ' A plain DataSet in slot 0 does not pass; only M084_RT_INTERVIEW_DataSet or a
            ' subclass does.
            Return CType(Me.results(0),M084_RT_INTERVIEW_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM084_RT_INTERVIEW_ZENBETO_TOP.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayCompletedEventHandler, a
    ''' different delegate from the base M084 lookup's.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState are fixed at this point.
        MyBase.New(exception, cancelled, userState)
        ' No copy and no length check.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing result from a successful call is returned as Nothing.
    ''' </summary>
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
    
    ''' <summary>
    ''' Reply values of SelectM085_DOME_CITY_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM085_DOME_CITY_GatewayCompletedEventHandler, whose name also
    ''' keeps the underscore.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call records its exception here and Result then always throws.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed to M085_DOME_CITY_DataSet; reads return the same instance each time.
    ''' </summary>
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
    
    ''' <summary>
    ''' Reply values of SelectM086_RT_EN_INFO_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM086_RT_EN_INFO_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState may be Nothing; it is stored and returned unchanged.
        MyBase.New(exception, cancelled, userState)
        ' The caller's array is kept, not copied.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed to M086_RT_EN_INFO_DataSet; the cast below rejects a plain DataSet.
    ''' </summary>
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
    
    ''' <summary>
    ''' Reply values of SelectM087_CARRIER_NM, first of the four _NM lookups, each with its own
    ''' typed set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM087_CARRIER_NMGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled and Error can be tested without throwing; Result cannot.
        MyBase.New(exception, cancelled, userState)
        ' Only slot 0 is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' M087_CARRIER_NM_DataSet differs from M088, M089 and M090, so one handler cannot take all
    ''' four without going through DataSet.
    ''' </summary>
    Public ReadOnly Property Result() As M087_CARRIER_NM_DataSet
        Get
            ' Throws before the index for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Wrong type in slot 0 gives InvalidCastException, Nothing gives Nothing.
            Return CType(Me.results(0),M087_CARRIER_NM_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM088_COUNTRY_NMGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM088_COUNTRY_NM.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM088_COUNTRY_NMGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set and cancelled False, Result throws TargetInvocationException whose
        ' InnerException is that exception.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed to M088_COUNTRY_NM_DataSet, not the M002_COUNTRY_DataSet of the plain country lookup.
    ''' </summary>
    Public ReadOnly Property Result() As M088_COUNTRY_NM_DataSet
        Get
            ' The check runs on every read.
            Me.RaiseExceptionIfNecessary
            ' An empty array throws IndexOutOfRangeException here after the check passes.
            Return CType(Me.results(0),M088_COUNTRY_NM_DataSet)
        End Get
    End Property
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM089_CITY_NMGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM089_CITY_NM.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM089_CITY_NMGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState ties this completion back to the call that started it.
        MyBase.New(exception, cancelled, userState)
        ' Stored without validation.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed to M089_CITY_NM_DataSet, separate from the M004 and M034 city sets.
    ''' </summary>
    Public ReadOnly Property Result() As M089_CITY_NM_DataSet
        Get
            ' Raises the stored error before any cast.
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
    
    ''' <summary>
    ''' Reply values of SelectM090_AIRPORT_NM.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM090_AIRPORT_NMGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error holds the raw exception; Result wraps it in TargetInvocationException.
        MyBase.New(exception, cancelled, userState)
        ' Held as given.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed to M090_AIRPORT_NM_DataSet, not the M005_AIRPORT_DataSet of the airport lookups.
    ''' </summary>
    Public ReadOnly Property Result() As M090_AIRPORT_NM_DataSet
        Get
            ' Cancelled calls throw InvalidOperationException here.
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
    
    ''' <summary>
    ''' Reply values of SelectM091_RT_DEPARTMENT_GDS_TEL_NO_; its Result type matches the FOR_WEB
    ''' lookup's.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayCompletedEventHandler,
    ''' whose name keeps the trailing underscore.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState is the only field that tells this call from a concurrent FOR_WEB one when one
        ' handler takes both.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the instance in slot 0 on each read.
    ''' </summary>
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
    
    ''' <summary>
    ''' Reply values of SelectM092_RT_DEPARTMENT_QUE_; the FOR_WEB lookup below returns the same
    ''' typed set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM092_RT_DEPARTMENT_QUE_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled when both are set.
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed to M092_RT_DEPARTMENT_QUE_DataSet; a plain DataSet in slot 0 fails the cast.
    ''' </summary>
    Public ReadOnly Property Result() As M092_RT_DEPARTMENT_QUE_DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The class name ends in an underscore before Gateway. Keep that spelling when
            ' wiring handlers.
            Return CType(Me.results(0),M092_RT_DEPARTMENT_QUE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM092_RT_DEPARTMENT_QUE_FOR_WEB; unlike the M082 FOR_WEB lookup, this
    ''' one keeps the typed set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers get it through
    ''' SelectM092_RT_DEPARTMENT_QUE_FOR_WEBGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A cancelled FOR_WEB call sets Cancelled here and Result then throws
        ' InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Held as passed, with no length check.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M092_RT_DEPARTMENT_QUE_DataSet
        Get
            ' Checked on every read, before the index.
            Me.RaiseExceptionIfNecessary
            ' Same M092_RT_DEPARTMENT_QUE_DataSet as the non-FOR_WEB lookup, so one routine can
            ' read either result.
            Return CType(Me.results(0),M092_RT_DEPARTMENT_QUE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM093_RT_DEPARTMENT_APP_KBN_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM093_RT_DEPARTMENT_APP_KBN_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM093_RT_DEPARTMENT_APP_KBN_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM093_RT_DEPARTMENT_APP_KBN_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM093_RT_DEPARTMENT_APP_KBN_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' exception, cancelled and userState become Error, Cancelled and UserState, all readable
        ' without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M093_RT_DEPARTMENT_APP_KBN_DataSet
        Get
            ' Throws for a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be an M093_RT_DEPARTMENT_APP_KBN_DataSet or subclass; Nothing passes
            ' through.
            Return CType(Me.results(0),M093_RT_DEPARTMENT_APP_KBN_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM095_RT_DEPARTMENT_PORTAL_SETTING_, typed unlike its DTL sibling.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through
    ''' SelectM095_RT_DEPARTMENT_PORTAL_SETTING_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState comes back unchanged, possibly Nothing.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet
        Get
            ' The error check comes before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet; the DTL lookup's plain DataSet
            ' would fail this cast.
            Return CType(Me.results(0),M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM095_RT_DEPARTMENT_PORTAL_SETTING_DTL_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error holds the raw exception for a failed call.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast for a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' System.Data.DataSet written without Global resolves to the same type as
            ' Global.System.Data.DataSet unless a namespace named System is in scope; any DataSet
            ' subclass passes.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM096_RT_EMP_DEPARTMENT_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM096_RT_EMP_DEPARTMENT_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM096_RT_EMP_DEPARTMENT_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM096_RT_EMP_DEPARTMENT_, typed unlike its DTL sibling.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM096_RT_EMP_DEPARTMENT_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' If both exception and cancelled are set, Result throws TargetInvocationException.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M096_RT_EMP_DEPARTMENT_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M096_RT_EMP_DEPARTMENT_DataSet; a plain DataSet fails the cast.
            Return CType(Me.results(0),M096_RT_EMP_DEPARTMENT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM096_RT_EMP_DEPARTMENT_DTL_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM096_RT_EMP_DEPARTMENT_DTL_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled can be read without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before touching the array.
            Me.RaiseExceptionIfNecessary
            ' Untyped; tables must be found by name, and an unknown name gives Nothing from
            ' Tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM097_BLOCK_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM097_BLOCK_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM097_BLOCK_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM097_BLOCK_, typed unlike the DTL lookup below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM097_BLOCK_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState lets one handler tell overlapping block lookups apart.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M097_BLOCK_DataSet
        Get
            ' Raises any stored failure first.
            Me.RaiseExceptionIfNecessary
            ' Typed to M097_BLOCK_DataSet; Nothing passes, a plain DataSet does not.
            Return CType(Me.results(0),M097_BLOCK_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM097_BLOCK_DTL_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM097_BLOCK_DTL_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM097_BLOCK_DTL_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM097_BLOCK_DTL_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM097_BLOCK_DTL_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed DTL call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Held as passed.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error first, then Cancelled.
            Me.RaiseExceptionIfNecessary
            ' Any DataSet passes, including the typed M097 set.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM099_RT_MINIX_INFOGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM099_RT_MINIX_INFOGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM099_RT_MINIX_INFOGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM099_RT_MINIX_INFO. M099_RT_MINIX_INFO_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM099_RT_MINIX_INFOGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M099_RT_MINIX_INFO_DataSet
        Get
            ' Throws before the cast for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Since the M099 set derives from DataSet, the returned value can also go to code that
            ' takes a plain DataSet.
            Return CType(Me.results(0),M099_RT_MINIX_INFO_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM100_RT_MINIX_DBINFO_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM100_RT_MINIX_DBINFO_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM100_RT_MINIX_DBINFO_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM100_RT_MINIX_DBINFO_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM100_RT_MINIX_DBINFO_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState returned as given.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M100_RT_MINIX_DBINFO_DataSet
        Get
            ' Runs on every Result read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M100_RT_MINIX_DBINFO_DataSet, not the M099 set, so handlers for the two
            ' lookups differ.
            Return CType(Me.results(0),M100_RT_MINIX_DBINFO_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM102_RT_PACKAGE_REPORT_MONEY_, typed unlike the FOR_WEB lookup below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM102_RT_PACKAGE_REPORT_MONEY_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error and Cancelled are stored here and read by Result's check.
        MyBase.New(exception, cancelled, userState)
        ' Not copied or checked.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M102_RT_PACKAGE_REPORT_MONEY_DataSet
        Get
            ' Raises failure before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M102_RT_PACKAGE_REPORT_MONEY_DataSet; a plain DataSet fails the cast.
            Return CType(Me.results(0),M102_RT_PACKAGE_REPORT_MONEY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEB.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through
    ''' SelectM102_RT_PACKAGE_REPORT_MONEY_FOR_WEBGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' When both flags are set, Error wins.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Untyped, unlike the non-FOR_WEB M102 lookup, so a handler for one does not fit the
            ' other.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM103_RT_ASSOCIATION_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM103_RT_ASSOCIATION_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM103_RT_ASSOCIATION_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM103_RT_ASSOCIATION_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM103_RT_ASSOCIATION_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call for a handler serving several.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M103_RT_ASSOCIATION_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M103_RT_ASSOCIATION_DataSet; Nothing passes, a wrong type throws
            ' InvalidCastException.
            Return CType(Me.results(0),M103_RT_ASSOCIATION_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM104_GDS_AREA_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM104_GDS_AREA_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM104_GDS_AREA_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM104_GDS_AREA_, the first of the GDS area, country and city lookups.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM104_GDS_AREA_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState are fixed here.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M104_GDS_AREA_DataSet
        Get
            ' Throws before the cast on failure.
            Me.RaiseExceptionIfNecessary
            ' Typed to M104_GDS_AREA_DataSet.
            Return CType(Me.results(0),M104_GDS_AREA_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM105_GDS_COUNTRY_BY_AREA_CD_; the result type drops the BY_AREA_CD
    ''' part of the name.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM105_GDS_COUNTRY_BY_AREA_CD_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A cancelled lookup sets Cancelled and Result then throws InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M105_GDS_COUNTRY_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be an M105_GDS_COUNTRY_DataSet or subclass.
            Return CType(Me.results(0),M105_GDS_COUNTRY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_; the result type is just
    ''' M106_GDS_CITY_DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through
    ''' SelectM106_GDS_CITY_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState is passed through unchanged.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M106_GDS_CITY_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M106_GDS_CITY_DataSet; a plain DataSet fails the cast.
            Return CType(Me.results(0),M106_GDS_CITY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM112_RT_DEPARTMENT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M112_RT_DEPARTMENT_GDS_DataSet
        Get
            ' Raises failure first.
            Me.RaiseExceptionIfNecessary
            ' Typed to M112_RT_DEPARTMENT_GDS_DataSet, distinct from the M113 set below although
            ' both lookups filter on area and country codes by name.
            Return CType(Me.results(0),M112_RT_DEPARTMENT_GDS_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through
    ''' SelectM113_RT_GDS_BY_AREA_CD_AND_COUNTRY_CD_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M113_RT_GDS_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M113_RT_GDS_DataSet.
            Return CType(Me.results(0),M113_RT_GDS_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT001_EXCEPTIONGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT001_EXCEPTIONGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT001_EXCEPTIONGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT001_EXCEPTION, first of the T-prefixed lookups.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectT001_EXCEPTIONGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error; that is separate from any rows in the
        ' returned set.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T001_EXCEPTION_DataSet
        Get
            ' Throws before the cast when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Typed to T001_EXCEPTION_DataSet.
            Return CType(Me.results(0),T001_EXCEPTION_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT002_SYS_INFOGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT002_SYS_INFOGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT002_SYS_INFOGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT002_SYS_INFO, typed unlike the BY_RT_CD lookup below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectT002_SYS_INFOGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T002_SYS_INFO_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to T002_SYS_INFO_DataSet; the BY_RT_CD lookup's plain DataSet would fail this
            ' cast.
            Return CType(Me.results(0),T002_SYS_INFO_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT002_SYS_INFO_BY_RT_CDGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT002_SYS_INFO_BY_RT_CDGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT002_SYS_INFO_BY_RT_CDGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT002_SYS_INFO_BY_RT_CD.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectT002_SYS_INFO_BY_RT_CDGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error and Cancelled set here decide whether Result throws.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Untyped; any DataSet, including a T002_SYS_INFO_DataSet, passes.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT003_SYS_INQUIRYGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT003_SYS_INQUIRYGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT003_SYS_INQUIRYGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT003_SYS_INQUIRY.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectT003_SYS_INQUIRYGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set, Result throws TargetInvocationException carrying it.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T003_SYS_INQUIRY_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to T003_SYS_INQUIRY_DataSet.
            Return CType(Me.results(0),T003_SYS_INQUIRY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT004_TAX_CACHEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT004_TAX_CACHEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT004_TAX_CACHEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT004_TAX_CACHE. The T004 and T006 mapper delegates below take a plain
    ''' AsyncCompletedEventArgs, so their handlers get Error, Cancelled and UserState but no Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectT004_TAX_CACHEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T004_TAX_CACHE_DataSet
        Get
            ' Throws before the cast on failure.
            Me.RaiseExceptionIfNecessary
            ' Typed to T004_TAX_CACHE_DataSet.
            Return CType(Me.results(0),T004_TAX_CACHE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub T004_TAX_CACHEMapperCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub T006_LOWFARE_CACHEMapperCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT005_RQ_MNGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT005_RQ_MNGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT005_RQ_MNGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT005_RQ_MNG; the BY_RT_CDRQ_KBNSTATUS lookup further down returns the
    ''' same typed set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectT005_RQ_MNGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells this call from a concurrent BY_RT_CDRQ_KBNSTATUS call when one handler
        ' takes both.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T005_RQ_MNG_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to T005_RQ_MNG_DataSet; a plain DataSet in slot 0 fails the cast.
            Return CType(Me.results(0),T005_RQ_MNG_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub T005_RQ_MNGInsertMapperCompletedEventHandler(ByVal sender As Object, ByVal e As T005_RQ_MNGInsertMapperCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class T005_RQ_MNGInsertMapperCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of the T005_RQ_MNG insert mapper.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through T005_RQ_MNGInsertMapperCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed insert call keeps its exception in Error, readable without reading Result.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Untyped DataSet; only a non-DataSet object in slot 0 throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub T005_RQ_MNGUpdateMapperCompletedEventHandler(ByVal sender As Object, ByVal e As T005_RQ_MNGUpdateMapperCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class T005_RQ_MNGUpdateMapperCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of the T005_RQ_MNG update mapper.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through T005_RQ_MNGUpdateMapperCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled when both are set.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Untyped, like the insert mapper's result, so both completions can share
            ' DataSet-based handling.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUS.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through
    ''' SelectT005_RQ_MNG_BY_RT_CDRQ_KBNSTATUSGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState is returned unchanged.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T005_RQ_MNG_DataSet
        Get
            ' Throws for a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Same T005_RQ_MNG_DataSet as SelectT005_RQ_MNG.
            Return CType(Me.results(0),T005_RQ_MNG_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT006_LOWFARE_CACHEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT006_LOWFARE_CACHEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT006_LOWFARE_CACHEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT006_LOWFARE_CACHE.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectT006_LOWFARE_CACHEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T006_LOWFARE_CACHE_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to T006_LOWFARE_CACHE_DataSet.
            Return CType(Me.results(0),T006_LOWFARE_CACHE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT007_MAIL_TRANSFERGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT007_MAIL_TRANSFERGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT007_MAIL_TRANSFERGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT007_MAIL_TRANSFER; the BY_EDIT_MGR_CD and BATCH lookups below return
    ''' the same typed set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectT007_MAIL_TRANSFERGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells the three T007 select calls apart when one handler serves them.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T007_MAIL_TRANSFER_DataSet
        Get
            ' Throws before the cast on failure.
            Me.RaiseExceptionIfNecessary
            ' Typed to T007_MAIL_TRANSFER_DataSet.
            Return CType(Me.results(0),T007_MAIL_TRANSFER_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CD.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through
    ''' SelectT007_MAIL_TRANSFER_BY_EDIT_MGR_CDGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error holds the raw exception for a failed call.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T007_MAIL_TRANSFER_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Same T007_MAIL_TRANSFER_DataSet as the plain T007 lookup.
            Return CType(Me.results(0),T007_MAIL_TRANSFER_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT007_MAIL_TRANSFER_BATCHGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT007_MAIL_TRANSFER_BATCHGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT007_MAIL_TRANSFER_BATCHGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT007_MAIL_TRANSFER_BATCH.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectT007_MAIL_TRANSFER_BATCHGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T007_MAIL_TRANSFER_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Same typed T007 set as the other two T007 selects.
            Return CType(Me.results(0),T007_MAIL_TRANSFER_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub T007_MAIL_TRANSFERInsertMapperCompletedEventHandler(ByVal sender As Object, ByVal e As T007_MAIL_TRANSFERInsertMapperCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class T007_MAIL_TRANSFERInsertMapperCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of the T007_MAIL_TRANSFER insert mapper.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through T007_MAIL_TRANSFERInsertMapperCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed insert keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs before the cast.
            Me.RaiseExceptionIfNecessary
            ' Untyped; a T007_MAIL_TRANSFER_DataSet would also pass, as any DataSet does.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub T007_MAIL_TRANSFER_RETURN_SEQInsertMapperCompletedEventHandler(ByVal sender As Object, ByVal e As T007_MAIL_TRANSFER_RETURN_SEQInsertMapperCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class T007_MAIL_TRANSFER_RETURN_SEQInsertMapperCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of the T007_MAIL_TRANSFER_RETURN_SEQ insert mapper.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through T007_MAIL_TRANSFER_RETURN_SEQInsertMapperCompletedEventHandler,
    ''' separate from the plain T007 insert handler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells this insert from the plain T007 insert when one handler serves both.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Untyped; tables are found by name, and an unknown name gives Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub T007_MAIL_TRANSFERUpdateMapperCompletedEventHandler(ByVal sender As Object, ByVal e As T007_MAIL_TRANSFERUpdateMapperCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class T007_MAIL_TRANSFERUpdateMapperCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of the T007_MAIL_TRANSFER update mapper.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through T007_MAIL_TRANSFERUpdateMapperCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Untyped, like both T007 insert results.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT008_RT_INVGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT008_RT_INVGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT008_RT_INVGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT008_RT_INV.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectT008_RT_INVGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set, Result throws TargetInvocationException carrying it.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T008_RT_INV_DataSet
        Get
            ' Throws before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to T008_RT_INV_DataSet, not the T009 set of the DTL lookup below.
            Return CType(Me.results(0),T008_RT_INV_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT009_RT_INV_DTLGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT009_RT_INV_DTLGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT009_RT_INV_DTLGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT009_RT_INV_DTL.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectT009_RT_INV_DTLGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState returned unchanged.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T009_RT_INV_DTL_DataSet
        Get
            ' Runs before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to T009_RT_INV_DTL_DataSet.
            Return CType(Me.results(0),T009_RT_INV_DTL_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT010_RT_STATIC_PAGEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT010_RT_STATIC_PAGEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT010_RT_STATIC_PAGEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT010_RT_STATIC_PAGE; the FOR_BATCH lookup below returns the same typed
    ''' set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectT010_RT_STATIC_PAGEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T010_RT_STATIC_PAGE_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to T010_RT_STATIC_PAGE_DataSet.
            Return CType(Me.results(0),T010_RT_STATIC_PAGE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT010_RT_STATIC_PAGE_FOR_BATCH.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectT010_RT_STATIC_PAGE_FOR_BATCHGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells a FOR_BATCH call from the plain T010 call.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T010_RT_STATIC_PAGE_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Same T010_RT_STATIC_PAGE_DataSet as the plain lookup, so one routine can read
            ' either.
            Return CType(Me.results(0),T010_RT_STATIC_PAGE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub T010_RT_STATIC_PAGEInsertMapperCompletedEventHandler(ByVal sender As Object, ByVal e As T010_RT_STATIC_PAGEInsertMapperCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class T010_RT_STATIC_PAGEInsertMapperCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of the T010_RT_STATIC_PAGE insert mapper.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through T010_RT_STATIC_PAGEInsertMapperCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed insert keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Untyped DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub T010_RT_STATIC_PAGEUpdateMapperCompletedEventHandler(ByVal sender As Object, ByVal e As T010_RT_STATIC_PAGEUpdateMapperCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class T010_RT_STATIC_PAGEUpdateMapperCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of the T010_RT_STATIC_PAGE update mapper.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through T010_RT_STATIC_PAGEUpdateMapperCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Untyped, like the T010 insert mapper's result.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT011_RT_SYS_LOGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT011_RT_SYS_LOGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT011_RT_SYS_LOGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT011_RT_SYS_LOG, typed unlike the SUMMARY and insert results below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectT011_RT_SYS_LOGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T011_RT_SYS_LOG_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to T011_RT_SYS_LOG_DataSet; the SUMMARY lookup's plain DataSet would fail this
            ' cast.
            Return CType(Me.results(0),T011_RT_SYS_LOG_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT011_RT_SYS_LOG_SUMMARYGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT011_RT_SYS_LOG_SUMMARYGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT011_RT_SYS_LOG_SUMMARYGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT011_RT_SYS_LOG_SUMMARY.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectT011_RT_SYS_LOG_SUMMARYGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Untyped; the typed T011 set would also pass.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class InsertT011_RT_SYS_LOGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of InsertT011_RT_SYS_LOG; its handler delegate is declared near the top of this
    ''' file.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through InsertT011_RT_SYS_LOGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed insert keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Untyped DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT013_CUSTOMER_ORDER_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT013_CUSTOMER_ORDER_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT013_CUSTOMER_ORDER_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT013_CUSTOMER_ORDER_, typed unlike the FOR_WEB_ lookup below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectT013_CUSTOMER_ORDER_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState returned unchanged.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As T013_CUSTOMER_ORDER_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to T013_CUSTOMER_ORDER_DataSet.
            Return CType(Me.results(0),T013_CUSTOMER_ORDER_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectT013_CUSTOMER_ORDER_FOR_WEB_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectT013_CUSTOMER_ORDER_FOR_WEB_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Untyped, so a handler for the typed T013 lookup does not fit.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub concreteExceptionMapperCompletedEventHandler(ByVal sender As Object, ByVal e As concreteExceptionMapperCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class concreteExceptionMapperCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of concreteExceptionMapper.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through concreteExceptionMapperCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error, separate from anything the reply set holds.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs before the cast.
            Me.RaiseExceptionIfNecessary
            ' Untyped DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub startMapperCompletedEventHandler(ByVal sender As Object, ByVal e As startMapperCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class startMapperCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of startMapper.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through startMapperCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Untyped DataSet; tables found by name.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub selectProcedureMapperCompletedEventHandler(ByVal sender As Object, ByVal e As selectProcedureMapperCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class selectProcedureMapperCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of selectProcedureMapper.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through selectProcedureMapperCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Untyped DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub LorsarixRM007s001act001_For_WebGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As LorsarixRM007s001act001_For_WebGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class LorsarixRM007s001act001_For_WebGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of LorsarixRM007s001act001_For_Web.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through LorsarixRM007s001act001_For_WebGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the index.
            Me.RaiseExceptionIfNecessary
            ' Untyped DataSet, the same type as the LorsarixRM011 result below.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub LorsarixRM011s001act001_For_WebGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As LorsarixRM011s001act001_For_WebGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class LorsarixRM011s001act001_For_WebGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of LorsarixRM011s001act001_For_Web.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' LorsarixRM011s001act001_For_WebGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set, Result throws TargetInvocationException carrying it.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs before the cast.
            Me.RaiseExceptionIfNecessary
            ' Untyped; one DataSet-based routine can read this and the RM007 result.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub getDllListCompletedEventHandler(ByVal sender As Object, ByVal e As getDllListCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getDllListCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of getDllList; the Jhc variant below also returns a plain DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through getDllListCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells a getDllList call from a getDllListJhc call when one handler takes both.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Untyped DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub getDllListJhcCompletedEventHandler(ByVal sender As Object, ByVal e As getDllListJhcCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getDllListJhcCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of getDllListJhc.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through getDllListJhcCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Untyped, same as getDllList.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of GET_ACCOUNT_LIST_BY_DEPARTMENT_CD; its handler delegate is declared near the
    ''' top of this file.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' GET_ACCOUNT_LIST_BY_DEPARTMENT_CDGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Untyped DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub ZipCompletedEventHandler(ByVal sender As Object, ByVal e As ZipCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ZipCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of Zip; slot 0 holds an array of xmlClass, not a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through ZipCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState returned unchanged.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As xmlClass()
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' The array itself is returned, not a copy, so writes to its elements show in later
            ' reads. Nothing passes through, and a zero-length array is a valid result distinct
            ' from Nothing.
            Return CType(Me.results(0),xmlClass())
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM001_CARRIERGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM001_CARRIER.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM001_CARRIERGatewayCompletedEventHandler, declared earlier in
    ''' this file.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M001_CARRIER_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M001_CARRIER_DataSet, not the M087 carrier name set.
            Return CType(Me.results(0),M001_CARRIER_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM002_COUNTRYGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM002_COUNTRY. M002_COUNTRY_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM002_COUNTRYGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M002_COUNTRY_DataSet
        Get
            ' Throws before the cast on failure.
            Me.RaiseExceptionIfNecessary
            ' Because the M002 set derives from DataSet, the value also fits a DataSet parameter.
            Return CType(Me.results(0),M002_COUNTRY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM003_AREAGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM003_AREA. M003_AREA_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM003_AREAGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M003_AREA_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M003_AREA_DataSet; a plain DataSet in slot 0 fails the cast.
            Return CType(Me.results(0),M003_AREA_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM004_CITYGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM004_CITY. M004_CITY_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM004_CITYGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M004_CITY_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M004_CITY_DataSet, separate from the M034 and M089 city sets.
            Return CType(Me.results(0),M004_CITY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CheckCitysCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of CheckCitys; slot 0 holds the reply as a String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through CheckCitysCompletedEventHandler, declared near the top
    ''' of this file.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed check keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Runs before the conversion.
            Me.RaiseExceptionIfNecessary
            ' CType to String converts rather than casts: a boxed 3 in slot 0 comes back as "3",
            ' Nothing comes back as Nothing, and an object with no string conversion, such as a
            ' DataSet, throws InvalidCastException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CheckCityAirportsCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of CheckCityAirports; slot 0 holds a String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through CheckCityAirportsCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells this check from CheckCitys or CheckAirports when one handler serves
        ' several.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Same String conversion as CheckCitys: Nothing stays Nothing, a boxed number becomes
            ' its text.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CheckAirportsCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of CheckAirports; slot 0 holds a String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through CheckAirportsCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Converted to String like the other two checks; an empty string and Nothing are
            ' different results.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM005_AIRPORTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM005_AIRPORTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM005_AIRPORTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM005_AIRPORT. M005_AIRPORT_DataSet inherits System.Data.DataSet, and
    ''' the JP_AIRPORT lookup below returns the same type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM005_AIRPORTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells this call from a JP_AIRPORT call when one handler takes both.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M005_AIRPORT_DataSet
        Get
            ' Throws before the cast on failure.
            Me.RaiseExceptionIfNecessary
            ' Typed to M005_AIRPORT_DataSet; also usable wherever a DataSet is taken.
            Return CType(Me.results(0),M005_AIRPORT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM005_NUM_OF_AIRPORT_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM005_NUM_OF_AIRPORT_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM005_NUM_OF_AIRPORT_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM005_NUM_OF_AIRPORT_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM005_NUM_OF_AIRPORT_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Untyped, unlike the M005 airport lookups, so the M005 typed handler does not fit.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM005_AIRPORT_CITYGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM005_AIRPORT_CITYGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM005_AIRPORT_CITYGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM005_AIRPORT_CITY.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM005_AIRPORT_CITYGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Untyped DataSet; an M005_AIRPORT_DataSet would also pass.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM005_JP_AIRPORTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM005_JP_AIRPORTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM005_JP_AIRPORTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM005_JP_AIRPORT.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM005_JP_AIRPORTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M005_AIRPORT_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Same M005_AIRPORT_DataSet as SelectM005_AIRPORT, so one routine can read both
            ' results.
            Return CType(Me.results(0),M005_AIRPORT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM006_HOLIDAYGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM006_HOLIDAYGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM006_HOLIDAYGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM006_HOLIDAY. M006_HOLIDAY_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM006_HOLIDAYGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M006_HOLIDAY_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M006_HOLIDAY_DataSet; a plain DataSet fails the cast.
            Return CType(Me.results(0),M006_HOLIDAY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM007_ITEM_ATTRGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM007_ITEM_ATTRGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM007_ITEM_ATTRGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM007_ITEM_ATTR.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM007_ITEM_ATTRGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set, Result throws TargetInvocationException carrying it.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M007_ITEM_ATTR_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M007_ITEM_ATTR_DataSet.
            Return CType(Me.results(0),M007_ITEM_ATTR_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM008_JP_ZIPCODEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM008_JP_ZIPCODEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM008_JP_ZIPCODEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM008_JP_ZIPCODE.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM008_JP_ZIPCODEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M008_JP_ZIPCODE_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M008_JP_ZIPCODE_DataSet.
            Return CType(Me.results(0),M008_JP_ZIPCODE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM009_SYS_MGRGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM009_SYS_MGRGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM009_SYS_MGRGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM009_SYS_MGR. M009_SYS_MGR_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM009_SYS_MGRGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M009_SYS_MGR_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M009_SYS_MGR_DataSet; also fits a DataSet parameter.
            Return CType(Me.results(0),M009_SYS_MGR_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM010_RT_CITYGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM010_RT_CITYGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM010_RT_CITYGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM010_RT_CITY.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM010_RT_CITYGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells this call from the SelectM010_RT call below.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Untyped, unlike the M010_RT lookup below, so their handlers differ.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM010_RTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM010_RTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM010_RTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM010_RT.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM010_RTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M010_RT_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M010_RT_DataSet; the M010_RT_CITY lookup's plain DataSet would fail this
            ' cast.
            Return CType(Me.results(0),M010_RT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM011_RT_USECASEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM011_RT_USECASEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM011_RT_USECASEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM011_RT_USECASE. M011_RT_USECASE_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM011_RT_USECASEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M011_RT_USECASE_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M011_RT_USECASE_DataSet.
            Return CType(Me.results(0),M011_RT_USECASE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM012_RT_EMPGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM012_RT_EMPGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM012_RT_EMPGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM012_RT_EMP, typed unlike the _LIST lookup below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM012_RT_EMPGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M012_RT_EMP_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M012_RT_EMP_DataSet; a plain DataSet fails the cast.
            Return CType(Me.results(0),M012_RT_EMP_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM012_RT_EMP_LISTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM012_RT_EMP_LISTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM012_RT_EMP_LISTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM012_RT_EMP_LIST.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM012_RT_EMP_LISTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Untyped; the typed M012 set would also pass, but the reverse does not hold.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM013_RT_EMP_USECASEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM013_RT_EMP_USECASEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM013_RT_EMP_USECASEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM013_RT_EMP_USECASE, typed unlike the _LIST lookup below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM013_RT_EMP_USECASEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M013_RT_EMP_USECASE_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M013_RT_EMP_USECASE_DataSet.
            Return CType(Me.results(0),M013_RT_EMP_USECASE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM013_RT_EMP_USECASE_LISTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM013_RT_EMP_USECASE_LISTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM013_RT_EMP_USECASE_LISTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM013_RT_EMP_USECASE_LIST.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM013_RT_EMP_USECASE_LISTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Untyped DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM014_RT_MAILGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM014_RT_MAILGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM014_RT_MAILGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM014_RT_MAIL. M014_RT_MAIL_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM014_RT_MAILGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M014_RT_MAIL_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M014_RT_MAIL_DataSet, not the M072 department mail set.
            Return CType(Me.results(0),M014_RT_MAIL_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM015_RT_SYS_CTRL_FLGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM015_RT_SYS_CTRL_FLGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM015_RT_SYS_CTRL_FLGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM015_RT_SYS_CTRL_FLG. M015_RT_SYS_CTRL_FLG_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM015_RT_SYS_CTRL_FLGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M015_RT_SYS_CTRL_FLG_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M015_RT_SYS_CTRL_FLG_DataSet, separate from the M028 set.
            Return CType(Me.results(0),M015_RT_SYS_CTRL_FLG_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM016_RT_TELGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM016_RT_TELGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM016_RT_TELGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM016_RT_TEL. M016_RT_TEL_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM016_RT_TELGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set, Result throws TargetInvocationException carrying it.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M016_RT_TEL_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M016_RT_TEL_DataSet, not the M073 department telephone set.
            Return CType(Me.results(0),M016_RT_TEL_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM017_TRPR_USECASEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM017_TRPR_USECASEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM017_TRPR_USECASEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM017_TRPR_USECASE. M017_TRPR_USECASE_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM017_TRPR_USECASEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M017_TRPR_USECASE_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M017_TRPR_USECASE_DataSet.
            Return CType(Me.results(0),M017_TRPR_USECASE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM018_RT_GDSGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM018_RT_GDSGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM018_RT_GDSGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM018_RT_GDS.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM018_RT_GDSGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M018_RT_GDS_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M018_RT_GDS_DataSet, not the M113 set.
            Return CType(Me.results(0),M018_RT_GDS_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM019_RT_GDS_TEL_NOGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM019_RT_GDS_TEL_NOGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM019_RT_GDS_TEL_NOGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM019_RT_GDS_TEL_NO. M019_RT_GDS_TEL_NO_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM019_RT_GDS_TEL_NOGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M019_RT_GDS_TEL_NO_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M019_RT_GDS_TEL_NO_DataSet, separate from the M025 and M091 sets.
            Return CType(Me.results(0),M019_RT_GDS_TEL_NO_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM020_RT_QUEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM020_RT_QUEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM020_RT_QUEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM020_RT_QUE. M020_RT_QUE_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM020_RT_QUEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M020_RT_QUE_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M020_RT_QUE_DataSet, not the M027 or M092 sets.
            Return CType(Me.results(0),M020_RT_QUE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM021_RT_ACCOUNTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM021_RT_ACCOUNTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM021_RT_ACCOUNTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM021_RT_ACCOUNT, typed unlike the _LIST lookup below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM021_RT_ACCOUNTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M021_RT_ACCOUNT_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M021_RT_ACCOUNT_DataSet.
            Return CType(Me.results(0),M021_RT_ACCOUNT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM021_RT_ACCOUNT_LISTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM021_RT_ACCOUNT_LISTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM021_RT_ACCOUNT_LISTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM021_RT_ACCOUNT_LIST.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM021_RT_ACCOUNT_LISTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Untyped DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM022_COMMON_ACCOUNT_TYPEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM022_COMMON_ACCOUNT_TYPEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM022_COMMON_ACCOUNT_TYPEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM022_COMMON_ACCOUNT_TYPE. M022_COMMON_ACCOUNT_TYPE_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM022_COMMON_ACCOUNT_TYPEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M022_COMMON_ACCOUNT_TYPE_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M022_COMMON_ACCOUNT_TYPE_DataSet.
            Return CType(Me.results(0),M022_COMMON_ACCOUNT_TYPE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM023_COMMON_SUPGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM023_COMMON_SUPGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM023_COMMON_SUPGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM023_COMMON_SUP; the three BY_ lookups below return the same typed
    ''' set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM023_COMMON_SUPGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState is the only way to tell the four M023 calls apart when one handler serves them
        ' all.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M023_COMMON_SUP_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M023_COMMON_SUP_DataSet.
            Return CType(Me.results(0),M023_COMMON_SUP_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM023_COMMON_SUP_BY_SUP_KBNGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM023_COMMON_SUP_BY_SUP_KBNGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM023_COMMON_SUP_BY_SUP_KBNGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM023_COMMON_SUP_BY_SUP_KBN.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM023_COMMON_SUP_BY_SUP_KBNGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M023_COMMON_SUP_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Same M023_COMMON_SUP_DataSet as the other M023 lookups.
            Return CType(Me.results(0),M023_COMMON_SUP_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM023_COMMON_SUP_BY_RT_CDGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM023_COMMON_SUP_BY_RT_CDGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM023_COMMON_SUP_BY_RT_CDGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM023_COMMON_SUP_BY_RT_CD.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM023_COMMON_SUP_BY_RT_CDGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M023_COMMON_SUP_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Same M023_COMMON_SUP_DataSet as the other M023 lookups.
            Return CType(Me.results(0),M023_COMMON_SUP_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM023_COMMON_SUP_BY_RT_CD_B2B.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM023_COMMON_SUP_BY_RT_CD_B2BGatewayCompletedEventHandler,
    ''' separate from the BY_RT_CD handler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M023_COMMON_SUP_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Same M023_COMMON_SUP_DataSet as the other M023 lookups.
            Return CType(Me.results(0),M023_COMMON_SUP_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM024_COMMON_SUP_GDSGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM024_COMMON_SUP_GDSGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM024_COMMON_SUP_GDSGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM024_COMMON_SUP_GDS. M024_COMMON_SUP_GDS_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM024_COMMON_SUP_GDSGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M024_COMMON_SUP_GDS_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M024_COMMON_SUP_GDS_DataSet.
            Return CType(Me.results(0),M024_COMMON_SUP_GDS_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM025_COMMON_SUP_GDS_TEL_NOGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM025_COMMON_SUP_GDS_TEL_NOGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM025_COMMON_SUP_GDS_TEL_NOGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM025_COMMON_SUP_GDS_TEL_NO; the FOR_WEB lookup below returns the same
    ''' typed set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM025_COMMON_SUP_GDS_TEL_NOGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set, Result throws TargetInvocationException carrying it.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M025_COMMON_SUP_GDS_TEL_NO_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M025_COMMON_SUP_GDS_TEL_NO_DataSet.
            Return CType(Me.results(0),M025_COMMON_SUP_GDS_TEL_NO_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEB.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through
    ''' SelectM025_COMMON_SUP_GDS_TEL_NO_FOR_WEBGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells a FOR_WEB call from the plain M025 call.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M025_COMMON_SUP_GDS_TEL_NO_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Same typed M025 set as the plain lookup, unlike the untyped M082 and M102 FOR_WEB
            ' results.
            Return CType(Me.results(0),M025_COMMON_SUP_GDS_TEL_NO_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM026_COMMON_SUP_APP_KBNGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM026_COMMON_SUP_APP_KBNGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM026_COMMON_SUP_APP_KBNGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM026_COMMON_SUP_APP_KBN. M026_COMMON_SUP_APP_KBN_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM026_COMMON_SUP_APP_KBNGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M026_COMMON_SUP_APP_KBN_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M026_COMMON_SUP_APP_KBN_DataSet, not the M031 or M093 sets.
            Return CType(Me.results(0),M026_COMMON_SUP_APP_KBN_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM027_COMMON_SUP_QUEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM027_COMMON_SUP_QUEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM027_COMMON_SUP_QUEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM027_COMMON_SUP_QUE. M027_COMMON_SUP_QUE_DataSet inherits
    ''' System.Data.DataSet; the FOR_WEB lookup below returns the same type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM027_COMMON_SUP_QUEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M027_COMMON_SUP_QUE_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M027_COMMON_SUP_QUE_DataSet.
            Return CType(Me.results(0),M027_COMMON_SUP_QUE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM027_COMMON_SUP_QUE_FOR_WEB.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM027_COMMON_SUP_QUE_FOR_WEBGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells a FOR_WEB call from the plain M027 call.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M027_COMMON_SUP_QUE_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Same M027_COMMON_SUP_QUE_DataSet as the plain lookup.
            Return CType(Me.results(0),M027_COMMON_SUP_QUE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM028_COMMON_SUP_SYS_CTRL_FLG. M028_COMMON_SUP_SYS_CTRL_FLG_DataSet
    ''' inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM028_COMMON_SUP_SYS_CTRL_FLGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M028_COMMON_SUP_SYS_CTRL_FLG_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M028_COMMON_SUP_SYS_CTRL_FLG_DataSet.
            Return CType(Me.results(0),M028_COMMON_SUP_SYS_CTRL_FLG_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM029_COMMON_SUP_MAILGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM029_COMMON_SUP_MAILGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM029_COMMON_SUP_MAILGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM029_COMMON_SUP_MAIL. M029_COMMON_SUP_MAIL_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM029_COMMON_SUP_MAILGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M029_COMMON_SUP_MAIL_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M029_COMMON_SUP_MAIL_DataSet.
            Return CType(Me.results(0),M029_COMMON_SUP_MAIL_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM030_COMMON_SUP_TELGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM030_COMMON_SUP_TELGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM030_COMMON_SUP_TELGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM030_COMMON_SUP_TEL. M030_COMMON_SUP_TEL_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM030_COMMON_SUP_TELGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M030_COMMON_SUP_TEL_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M030_COMMON_SUP_TEL_DataSet.
            Return CType(Me.results(0),M030_COMMON_SUP_TEL_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM031_RT_APP_KBNGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM031_RT_APP_KBNGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM031_RT_APP_KBNGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM031_RT_APP_KBN. M031_RT_APP_KBN_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM031_RT_APP_KBNGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M031_RT_APP_KBN_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M031_RT_APP_KBN_DataSet.
            Return CType(Me.results(0),M031_RT_APP_KBN_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM032_DOMESTIC_AREAGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM032_DOMESTIC_AREAGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM032_DOMESTIC_AREAGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM032_DOMESTIC_AREA. M032_DOMESTIC_AREA_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM032_DOMESTIC_AREAGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set, Result throws TargetInvocationException carrying it.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M032_DOMESTIC_AREA_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M032_DOMESTIC_AREA_DataSet.
            Return CType(Me.results(0),M032_DOMESTIC_AREA_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM033_PREFECTUREGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM033_PREFECTUREGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM033_PREFECTUREGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM033_PREFECTURE. M033_PREFECTURE_DataSet inherits System.Data.DataSet;
    ''' the BY_AREA_CD and BY_AIRPORT_CD lookups below return the same type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM033_PREFECTUREGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells the three M033 calls apart when one handler serves them.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M033_PREFECTURE_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M033_PREFECTURE_DataSet.
            Return CType(Me.results(0),M033_PREFECTURE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM033_PREFECTURE_BY_AREA_CDGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM033_PREFECTURE_BY_AREA_CDGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM033_PREFECTURE_BY_AREA_CDGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM033_PREFECTURE_BY_AREA_CD.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM033_PREFECTURE_BY_AREA_CDGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M033_PREFECTURE_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Same M033_PREFECTURE_DataSet as the plain prefecture lookup.
            Return CType(Me.results(0),M033_PREFECTURE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM033_PREFECTURE_BY_AIRPORT_CD.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM033_PREFECTURE_BY_AIRPORT_CDGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M033_PREFECTURE_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Same M033_PREFECTURE_DataSet as the other two M033 lookups.
            Return CType(Me.results(0),M033_PREFECTURE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM034_CITYGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM034_CITYGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM034_CITYGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM034_CITY. M034_CITY_DataSet inherits System.Data.DataSet; the
    ''' BY_PREFECTURE_CD lookup below returns the same type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM034_CITYGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M034_CITY_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M034_CITY_DataSet, not the M004 city set.
            Return CType(Me.results(0),M034_CITY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM034_CITY_BY_PREFECTURE_CDGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM034_CITY_BY_PREFECTURE_CDGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM034_CITY_BY_PREFECTURE_CDGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM034_CITY_BY_PREFECTURE_CD.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM034_CITY_BY_PREFECTURE_CDGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells this call from the plain M034 call.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M034_CITY_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Same M034_CITY_DataSet as SelectM034_CITY.
            Return CType(Me.results(0),M034_CITY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM035_SHIKANSEN_STATIONGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM035_SHIKANSEN_STATIONGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM035_SHIKANSEN_STATIONGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM035_SHIKANSEN_STATION. M035_SHIKANSEN_STATION_DataSet inherits
    ''' System.Data.DataSet; the BY_ROUTE lookup below returns the same type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM035_SHIKANSEN_STATIONGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M035_SHIKANSEN_STATION_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M035_SHIKANSEN_STATION_DataSet.
            Return CType(Me.results(0),M035_SHIKANSEN_STATION_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM035_SHIKANSEN_STATION_BY_ROUTE.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM035_SHIKANSEN_STATION_BY_ROUTEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M035_SHIKANSEN_STATION_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Same M035_SHIKANSEN_STATION_DataSet as the plain station lookup.
            Return CType(Me.results(0),M035_SHIKANSEN_STATION_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM036_SHIKANSEN_ROUTEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM036_SHIKANSEN_ROUTEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM036_SHIKANSEN_ROUTEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM036_SHIKANSEN_ROUTE. M036_SHIKANSEN_ROUTE_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM036_SHIKANSEN_ROUTEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M036_SHIKANSEN_ROUTE_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M036_SHIKANSEN_ROUTE_DataSet, separate from the M037 route station set.
            Return CType(Me.results(0),M036_SHIKANSEN_ROUTE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM037_SHIKANSEN_ROUTE_STATIONGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM037_SHIKANSEN_ROUTE_STATIONGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM037_SHIKANSEN_ROUTE_STATIONGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM037_SHIKANSEN_ROUTE_STATION. M037_SHIKANSEN_ROUTE_STATION_DataSet
    ''' inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM037_SHIKANSEN_ROUTE_STATIONGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M037_SHIKANSEN_ROUTE_STATION_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M037_SHIKANSEN_ROUTE_STATION_DataSet.
            Return CType(Me.results(0),M037_SHIKANSEN_ROUTE_STATION_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM038_GOODSGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM038_GOODSGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM038_GOODSGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM038_GOODS.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM038_GOODSGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set, Result throws TargetInvocationException carrying it.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M038_GOODS_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M038_GOODS_DataSet, not the M039 set.
            Return CType(Me.results(0),M038_GOODS_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM039_GOODS_SALE_FLGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM039_GOODS_SALE_FLGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM039_GOODS_SALE_FLGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM039_GOODS_SALE_FLG. M039_GOODS_SALE_FLG_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM039_GOODS_SALE_FLGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M039_GOODS_SALE_FLG_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M039_GOODS_SALE_FLG_DataSet.
            Return CType(Me.results(0),M039_GOODS_SALE_FLG_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM040_RT_COMMON_TICKET_SETTINGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM040_RT_COMMON_TICKET_SETTINGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM040_RT_COMMON_TICKET_SETTINGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM040_RT_COMMON_TICKET_SETTING. M040_RT_COMMON_TICKET_SETTING_DataSet
    ''' inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM040_RT_COMMON_TICKET_SETTINGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M040_RT_COMMON_TICKET_SETTING_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M040_RT_COMMON_TICKET_SETTING_DataSet.
            Return CType(Me.results(0),M040_RT_COMMON_TICKET_SETTING_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM041_TICKETGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM041_TICKETGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM041_TICKETGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM041_TICKET, first of the M041 to M059 ticket lookups, each with its
    ''' own typed set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM041_TICKETGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M041_TICKET_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M041_TICKET_DataSet; no other ticket lookup shares it.
            Return CType(Me.results(0),M041_TICKET_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM042_TICKET_GOING_CITYGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM042_TICKET_GOING_CITYGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM042_TICKET_GOING_CITYGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM042_TICKET_GOING_CITY. M042_TICKET_GOING_CITY_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM042_TICKET_GOING_CITYGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M042_TICKET_GOING_CITY_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M042_TICKET_GOING_CITY_DataSet, not the M043 return city set.
            Return CType(Me.results(0),M042_TICKET_GOING_CITY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM043_TICKET_RETURN_CITYGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM043_TICKET_RETURN_CITYGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM043_TICKET_RETURN_CITYGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM043_TICKET_RETURN_CITY. M043_TICKET_RETURN_CITY_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM043_TICKET_RETURN_CITYGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M043_TICKET_RETURN_CITY_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M043_TICKET_RETURN_CITY_DataSet; an M042 set in slot 0 would fail the cast.
            Return CType(Me.results(0),M043_TICKET_RETURN_CITY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM044_TICKET_GOING_FLIGHTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM044_TICKET_GOING_FLIGHTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM044_TICKET_GOING_FLIGHTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM044_TICKET_GOING_FLIGHT. M044_TICKET_GOING_FLIGHT_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM044_TICKET_GOING_FLIGHTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M044_TICKET_GOING_FLIGHT_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M044_TICKET_GOING_FLIGHT_DataSet, separate from the M045 return flight set.
            Return CType(Me.results(0),M044_TICKET_GOING_FLIGHT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM045_TICKET_RETURN_FLIGHTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM045_TICKET_RETURN_FLIGHTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM045_TICKET_RETURN_FLIGHTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM045_TICKET_RETURN_FLIGHT. M045_TICKET_RETURN_FLIGHT_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM045_TICKET_RETURN_FLIGHTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M045_TICKET_RETURN_FLIGHT_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M045_TICKET_RETURN_FLIGHT_DataSet.
            Return CType(Me.results(0),M045_TICKET_RETURN_FLIGHT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM046_TICKET_GOING_GATEWAY_CITYGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM046_TICKET_GOING_GATEWAY_CITYGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM046_TICKET_GOING_GATEWAY_CITYGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM046_TICKET_GOING_GATEWAY_CITY. M046_TICKET_GOING_GATEWAY_CITY_DataSet
    ''' inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM046_TICKET_GOING_GATEWAY_CITYGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set, Result throws TargetInvocationException carrying it.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M046_TICKET_GOING_GATEWAY_CITY_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M046_TICKET_GOING_GATEWAY_CITY_DataSet, not the M047 return set.
            Return CType(Me.results(0),M046_TICKET_GOING_GATEWAY_CITY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM047_TICKET_RETURN_GATEWAY_CITY.
    ''' M047_TICKET_RETURN_GATEWAY_CITY_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM047_TICKET_RETURN_GATEWAY_CITYGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M047_TICKET_RETURN_GATEWAY_CITY_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M047_TICKET_RETURN_GATEWAY_CITY_DataSet.
            Return CType(Me.results(0),M047_TICKET_RETURN_GATEWAY_CITY_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM048_TICKET_GOING_CONNECT_FLIGHT.
    ''' M048_TICKET_GOING_CONNECT_FLIGHT_DataSet inherits System.Data.DataSet; its return
    ''' counterpart is the M065 lookup.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM048_TICKET_GOING_CONNECT_FLIGHTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M048_TICKET_GOING_CONNECT_FLIGHT_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M048_TICKET_GOING_CONNECT_FLIGHT_DataSet; an M065 set would fail the cast.
            Return CType(Me.results(0),M048_TICKET_GOING_CONNECT_FLIGHT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM049_TICKET_ONTO_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM049_TICKET_ONTO_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM049_TICKET_ONTO_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM049_TICKET_ONTO_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM049_TICKET_ONTO_GatewayCompletedEventHandler,
    ''' whose name keeps the trailing underscore.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M049_TICKET_ONTO_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M049_TICKET_ONTO_DataSet.
            Return CType(Me.results(0),M049_TICKET_ONTO_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM050_TICKET_FAREGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM050_TICKET_FAREGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM050_TICKET_FAREGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM050_TICKET_FARE, separate from the WEEK, SPOT and ALTER_DATE fare
    ''' lookups that follow.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM050_TICKET_FAREGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M050_TICKET_FARE_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M050_TICKET_FARE_DataSet; the M051 to M053 fare results each use their own
            ' type.
            Return CType(Me.results(0),M050_TICKET_FARE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM051_TICKET_FARE_WEEKGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM051_TICKET_FARE_WEEKGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM051_TICKET_FARE_WEEKGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM051_TICKET_FARE_WEEK.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM051_TICKET_FARE_WEEKGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M051_TICKET_FARE_WEEK_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M051_TICKET_FARE_WEEK_DataSet.
            Return CType(Me.results(0),M051_TICKET_FARE_WEEK_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM052_TICKET_FARE_SPOTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM052_TICKET_FARE_SPOTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM052_TICKET_FARE_SPOTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM052_TICKET_FARE_SPOT.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM052_TICKET_FARE_SPOTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M052_TICKET_FARE_SPOT_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M052_TICKET_FARE_SPOT_DataSet.
            Return CType(Me.results(0),M052_TICKET_FARE_SPOT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM053_TICKET_FARE_ALTER_DATEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM053_TICKET_FARE_ALTER_DATEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM053_TICKET_FARE_ALTER_DATEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM053_TICKET_FARE_ALTER_DATE.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM053_TICKET_FARE_ALTER_DATEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M053_TICKET_FARE_ALTER_DATE_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M053_TICKET_FARE_ALTER_DATE_DataSet.
            Return CType(Me.results(0),M053_TICKET_FARE_ALTER_DATE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM054_TICKET_STOPOVERGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM054_TICKET_STOPOVERGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM054_TICKET_STOPOVERGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM054_TICKET_STOPOVER.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM054_TICKET_STOPOVERGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set, Result throws TargetInvocationException carrying it.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M054_TICKET_STOPOVER_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M054_TICKET_STOPOVER_DataSet.
            Return CType(Me.results(0),M054_TICKET_STOPOVER_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM055_TICKET_CONDITION_ORGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM055_TICKET_CONDITION_ORGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM055_TICKET_CONDITION_ORGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM055_TICKET_CONDITION_ORG; the M059 condition lookup uses a different
    ''' type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM055_TICKET_CONDITION_ORGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M055_TICKET_CONDITION_ORG_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M055_TICKET_CONDITION_ORG_DataSet; an M059 set would fail the cast.
            Return CType(Me.results(0),M055_TICKET_CONDITION_ORG_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM056_TICKET_LIMITGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM056_TICKET_LIMITGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM056_TICKET_LIMITGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM056_TICKET_LIMIT.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM056_TICKET_LIMITGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M056_TICKET_LIMIT_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M056_TICKET_LIMIT_DataSet.
            Return CType(Me.results(0),M056_TICKET_LIMIT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM057_TICKET_BLACKOUTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM057_TICKET_BLACKOUTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM057_TICKET_BLACKOUTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM057_TICKET_BLACKOUT. M057_TICKET_BLACKOUT_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM057_TICKET_BLACKOUTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M057_TICKET_BLACKOUT_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M057_TICKET_BLACKOUT_DataSet; also fits a DataSet parameter.
            Return CType(Me.results(0),M057_TICKET_BLACKOUT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM058_TICKET_DOMESTIC_LINEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM058_TICKET_DOMESTIC_LINEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM058_TICKET_DOMESTIC_LINEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM058_TICKET_DOMESTIC_LINE.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM058_TICKET_DOMESTIC_LINEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M058_TICKET_DOMESTIC_LINE_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M058_TICKET_DOMESTIC_LINE_DataSet.
            Return CType(Me.results(0),M058_TICKET_DOMESTIC_LINE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM059_TICKET_CONDITION_NEWGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM059_TICKET_CONDITION_NEWGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM059_TICKET_CONDITION_NEWGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM059_TICKET_CONDITION_NEW.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM059_TICKET_CONDITION_NEWGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M059_TICKET_CONDITION_NEW_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M059_TICKET_CONDITION_NEW_DataSet, not the M055 condition set.
            Return CType(Me.results(0),M059_TICKET_CONDITION_NEW_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM060_RT_TICKET_REGULATION_SETTINGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM060_RT_TICKET_REGULATION_SETTINGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM060_RT_TICKET_REGULATION_SETTINGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM060_RT_TICKET_REGULATION_SETTING, first of the RT ticket setting
    ''' lookups, each with its own typed set.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through
    ''' SelectM060_RT_TICKET_REGULATION_SETTINGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M060_RT_TICKET_REGULATION_SETTING_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M060_RT_TICKET_REGULATION_SETTING_DataSet.
            Return CType(Me.results(0),M060_RT_TICKET_REGULATION_SETTING_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM062_RT_TICKET_ADD_PRICE_SETTING.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM062_RT_TICKET_ADD_PRICE_SETTINGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M062_RT_TICKET_ADD_PRICE_SETTING_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M062_RT_TICKET_ADD_PRICE_SETTING_DataSet.
            Return CType(Me.results(0),M062_RT_TICKET_ADD_PRICE_SETTING_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM063_RT_TICKET_PEX_SETTINGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM063_RT_TICKET_PEX_SETTINGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM063_RT_TICKET_PEX_SETTINGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM063_RT_TICKET_PEX_SETTING. M063_RT_TICKET_PEX_SETTING_DataSet
    ''' inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM063_RT_TICKET_PEX_SETTINGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set, Result throws TargetInvocationException carrying it.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M063_RT_TICKET_PEX_SETTING_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M063_RT_TICKET_PEX_SETTING_DataSet.
            Return CType(Me.results(0),M063_RT_TICKET_PEX_SETTING_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM064_RT_TICKET_IT_SETTINGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM064_RT_TICKET_IT_SETTINGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM064_RT_TICKET_IT_SETTINGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM064_RT_TICKET_IT_SETTING. M064_RT_TICKET_IT_SETTING_DataSet inherits
    ''' System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM064_RT_TICKET_IT_SETTINGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M064_RT_TICKET_IT_SETTING_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M064_RT_TICKET_IT_SETTING_DataSet.
            Return CType(Me.results(0),M064_RT_TICKET_IT_SETTING_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM065_TICKET_RETURN_CONNECT_FLIGHT.
    ''' M065_TICKET_RETURN_CONNECT_FLIGHT_DataSet inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM065_TICKET_RETURN_CONNECT_FLIGHTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState identifies the call.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M065_TICKET_RETURN_CONNECT_FLIGHT_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M065_TICKET_RETURN_CONNECT_FLIGHT_DataSet, not the M048 going set.
            Return CType(Me.results(0),M065_TICKET_RETURN_CONNECT_FLIGHT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM066_RT_TICKET_LESS_SETTINGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM066_RT_TICKET_LESS_SETTINGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM066_RT_TICKET_LESS_SETTINGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM066_RT_TICKET_LESS_SETTING. M066_RT_TICKET_LESS_SETTING_DataSet
    ''' inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM066_RT_TICKET_LESS_SETTINGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M066_RT_TICKET_LESS_SETTING_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Typed to M066_RT_TICKET_LESS_SETTING_DataSet.
            Return CType(Me.results(0),M066_RT_TICKET_LESS_SETTING_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM067_RT_TICKET_SUP_SETTINGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM067_RT_TICKET_SUP_SETTINGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM067_RT_TICKET_SUP_SETTINGGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM067_RT_TICKET_SUP_SETTING. M067_RT_TICKET_SUP_SETTING_DataSet
    ''' inherits System.Data.DataSet; the JOIN_NM_ lookup below returns the same type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM067_RT_TICKET_SUP_SETTINGGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells this call from a JOIN_NM_ call when one handler takes both.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M067_RT_TICKET_SUP_SETTING_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M067_RT_TICKET_SUP_SETTING_DataSet.
            Return CType(Me.results(0),M067_RT_TICKET_SUP_SETTING_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM067_RT_TICKET_SUP_SETTING_JOIN_NM_GatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A failed call keeps its exception in Error.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M067_RT_TICKET_SUP_SETTING_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Same M067_RT_TICKET_SUP_SETTING_DataSet as the plain M067 lookup, so one routine can
            ' read both.
            Return CType(Me.results(0),M067_RT_TICKET_SUP_SETTING_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM068_DOMESTIC_AIRPORTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM068_DOMESTIC_AIRPORTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM068_DOMESTIC_AIRPORTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM068_DOMESTIC_AIRPORT. M068_DOMESTIC_AIRPORT_DataSet inherits
    ''' System.Data.DataSet; the BY_PREFECTURE_CD lookup below returns the same type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM068_DOMESTIC_AIRPORTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled True with exception Nothing makes Result throw InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M068_DOMESTIC_AIRPORT_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M068_DOMESTIC_AIRPORT_DataSet, not the M005 airport set.
            Return CType(Me.results(0),M068_DOMESTIC_AIRPORT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CD.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through
    ''' SelectM068_DOMESTIC_AIRPORT_BY_PREFECTURE_CDGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells this call from the plain M068 call.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M068_DOMESTIC_AIRPORT_DataSet
        Get
            ' Throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Same M068_DOMESTIC_AIRPORT_DataSet as the plain domestic airport lookup.
            Return CType(Me.results(0),M068_DOMESTIC_AIRPORT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM069_COMMON_SUP_EMPGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM069_COMMON_SUP_EMPGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM069_COMMON_SUP_EMPGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM069_COMMON_SUP_EMP.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through SelectM069_COMMON_SUP_EMPGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error wins over Cancelled.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M069_COMMON_SUP_EMP_DataSet
        Get
            ' Runs before the index.
            Me.RaiseExceptionIfNecessary
            ' Typed to M069_COMMON_SUP_EMP_DataSet, not the M070 use-case set.
            Return CType(Me.results(0),M069_COMMON_SUP_EMP_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM070_COMMON_SUP_EMP_USECASEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM070_COMMON_SUP_EMP_USECASEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM070_COMMON_SUP_EMP_USECASEGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM070_COMMON_SUP_EMP_USECASE. M070_COMMON_SUP_EMP_USECASE_DataSet
    ''' inherits System.Data.DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; delivered through SelectM070_COMMON_SUP_EMP_USECASEGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' With exception set, Result throws TargetInvocationException carrying it.
        MyBase.New(exception, cancelled, userState)
        ' Held by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M070_COMMON_SUP_EMP_USECASE_DataSet
        Get
            ' Throws for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Typed to M070_COMMON_SUP_EMP_USECASE_DataSet.
            Return CType(Me.results(0),M070_COMMON_SUP_EMP_USECASE_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM071_RT_DEPARTMENTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM071_RT_DEPARTMENTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM071_RT_DEPARTMENTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM071_RT_DEPARTMENT, the only M071 lookup here with a typed result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; received through SelectM071_RT_DEPARTMENTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState tells this call from the _LIST and LIST_WITH_CD calls when one handler serves
        ' several.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As M071_RT_DEPARTMENT_DataSet
        Get
            ' Runs on every read.
            Me.RaiseExceptionIfNecessary
            ' Typed to M071_RT_DEPARTMENT_DataSet; the untyped DataSet from either list lookup
            ' would fail this cast.
            Return CType(Me.results(0),M071_RT_DEPARTMENT_DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM071_RT_DEPARTMENT_LISTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM071_RT_DEPARTMENT_LISTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SelectM071_RT_DEPARTMENT_LISTGatewayCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of SelectM071_RT_DEPARTMENT_LIST.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend; handlers receive it through
    ''' SelectM071_RT_DEPARTMENT_LISTGatewayCompletedEventHandler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled readable without throwing.
        MyBase.New(exception, cancelled, userState)
        ' Not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast for a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Untyped like LIST_WITH_CD, so one DataSet-based routine can read both list results,
            ' while the typed M071 lookup needs its own.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM071_RT_DEPARTMENT_LIST_WITH_CDGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM072_RT_DEPARTMENT_MAILGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM072_RT_DEPARTMENT_MAILGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM073_RT_DEPARTMENT_TELGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM073_RT_DEPARTMENT_TELGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM074_RT_DEPARTMENT_ACCOUNTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM074_RT_DEPARTMENT_ACCOUNTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM074_RT_DEPARTMENT_ACCOUNT_LISTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM075_TRPR_VERSIONGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM075_TRPR_VERSIONGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM076_COMMON_SUP_USECASEGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM076_COMMON_SUP_USECASEGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM076_COMMON_SUP_USECASE_LISTGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM076_COMMON_SUP_USECASE_LISTGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM077_RT_CARD_KBNGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM077_RT_CARD_KBNGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM078_COMMON_SUP_CARD_KBNGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM078_COMMON_SUP_CARD_KBNGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM080_HOTELGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM080_HOTELGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM081_RT_CONTENTSGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM081_RT_CONTENTSGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM082_RT_SPECIALGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM082_RT_SPECIALGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM082_RT_SPECIAL_FOR_WEBGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM082_RT_SPECIAL_FOR_WEBGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM082_RT_SPECIAL_ZENBETO_TOPGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM083_RT_RANKINGGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM083_RT_RANKINGGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM083_RT_RANKING_TOUR_ZENBETO_TOPGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM083_RT_RANKING_TOUR_TOP_ZENBETOGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM083_RT_RANKING_AIR_ZENBETO_TOPGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM083_RT_RANKING_AIR_TOP_ZENBETOGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM083_RT_RANKING_OPTIONAL_TOP_ZENBETOGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM084_RT_INTERVIEWGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM084_RT_INTERVIEWGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM084_RT_INTERVIEW_ZENBETO_TOPGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM085_DOME_CITY_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM085_DOME_CITY_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM086_RT_EN_INFO_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM086_RT_EN_INFO_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM087_CARRIER_NMGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM087_CARRIER_NMGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM088_COUNTRY_NMGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM088_COUNTRY_NMGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM089_CITY_NMGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM089_CITY_NMGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM090_AIRPORT_NMGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM090_AIRPORT_NMGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM091_RT_DEPARTMENT_GDS_TEL_NO_GatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM091_RT_DEPARTMENT_GDS_TEL_NO_FOR_WEBGatewayCompletedEventArgs)

'''<remarks/>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
Public Delegate Sub SelectM092_RT_DEPARTMENT_QUE_GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As SelectM092_RT_DEPARTMENT_QUE_GatewayCompletedEventArgs)
