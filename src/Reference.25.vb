' Holds the outcome of finished asynchronous service calls. Each args class pairs an object array
' of results with the error, cancellation flag and caller state that AsyncCompletedEventArgs
' keeps, and each delegate type fixes the signature a completion handler must match: a sender plus
' one such args object. Data enters once, through a Friend constructor, and leaves through the
' read-only Result property. Result first lets the base class rethrow any stored failure and only
' then converts element zero of the array to the operation's result type. Handlers should
' therefore read Error and Cancelled before Result, as the example's languages handler does, or be
' ready to catch. Option Strict Off below shapes how those conversions treat boxed values.
Option Strict Off
Option Explicit On


<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getLoadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the results array handed to the constructor, and only element zero is ever read, so
    ''' any further elements are carried but ignored. The field keeps the array reference itself
    ''' rather than a copy, so the creator must not reuse or change the array after passing it in.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend keeps construction inside this assembly, so outside code can receive these objects
    ''' through a getLoadCompletedEventHandler but cannot create them. results carries the payload,
    ''' exception any failure, cancelled whether the call was stopped, and userState the token
    ''' supplied when the call began, which lets a handler tell overlapping calls apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor runs first and owns the error, the cancellation flag and the state.
        ' This class keeps no copy of them, so Error, Cancelled and UserState come straight from
        ' AsyncCompletedEventArgs.
        MyBase.New(exception, cancelled, userState)
        ' Stored even when exception is set. In that case results may be Nothing without harm,
        ' because Result throws before it indexes the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Computed on every read and never cached. Each access repeats the failure check and the
    ''' conversion, so reading Result twice after a failed call throws twice.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' Throws before any data is touched: a TargetInvocationException that wraps Error if
            ' the call failed, or else an InvalidOperationException if it was cancelled. Only a
            ' call that neither failed nor was cancelled reaches the conversion on the next line.
            Me.RaiseExceptionIfNecessary
            ' Uses the Visual Basic runtime conversion to Integer rather than a plain unboxing. A
            ' boxed Long 5 gives 5, a string "42" gives 42 and Nothing gives 0, while a Long of
            ' 3000000000 throws OverflowException. An empty array throws IndexOutOfRangeException
            ' here.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getTargetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as getLoadCompletedEventArgs, except that element zero is read as
    ''' text.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The parameter list is the same as in the other args classes, so a class is told apart only
    ''' by the result type it exposes. Passing the wrong kind of results array goes unnoticed until
    ''' Result converts it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState is stored but never inspected by this class. It comes back as UserState
        ' exactly as given, and that may be Nothing.
        MyBase.New(exception, cancelled, userState)
        ' Neither the array's length nor its element types are checked at construction. A bad
        ' payload shows up only on the first read of Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Unlike the Integer case, where Nothing became 0, Nothing in element zero stays Nothing here.
    ''' Callers must handle a missing value themselves.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Because this check comes first, a failed or cancelled call never returns Nothing
            ' from this property. Nothing here means a successful call whose first element was
            ' Nothing.
            Me.RaiseExceptionIfNecessary
            ' The runtime string conversion also accepts values that are not strings. A boxed
            ' Integer 7 becomes "7" and a Boolean becomes "True" or "False", so a payload of the
            ' wrong type does not throw here.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getPegasusVersionInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Its only element that is read is expected to be a VersionInfoResponse object.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception is kept exactly as given, and the base class wraps it only when Result is
    ''' read. Handlers that need the original exception type should inspect Error directly rather
    ''' than catch it from Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Failure and cancellation can both be passed in. RaiseExceptionIfNecessary checks Error
        ' before Cancelled, so the failure wins and Result reports the TargetInvocationException,
        ' not the cancellation.
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference, and its contents are examined only when Result is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the response object itself, not a copy. Changes a handler makes to it are seen by
    ''' anything else that holds the same reference.
    ''' </summary>
    Public ReadOnly Property Result() As VersionInfoResponse
        Get
            ' This guard must stay ahead of the cast. If it came after, a failed call would return
            ' whatever placeholder sits in the array instead of raising the stored error.
            Me.RaiseExceptionIfNecessary
            ' For a class type the conversion is a checked reference cast. Nothing passes through
            ' as Nothing, and an element of any other type throws InvalidCastException instead of
            ' being converted.
            Return CType(Me.results(0),VersionInfoResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class addDynamicAddressCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single result slot, read as a DynamicAddressResponse.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No member of this class changes the stored state after this constructor returns, so an
    ''' instance describes one completed call for its whole life.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base state is fixed too, because AsyncCompletedEventArgs exposes Error, Cancelled
        ' and UserState as read-only.
        MyBase.New(exception, cancelled, userState)
        ' The field holds the very array the caller passed, so replacing its element zero later
        ' would change what Result returns.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only, so a handler can read the response but cannot replace it on the args object.
    ''' </summary>
    Public ReadOnly Property Result() As DynamicAddressResponse
        Get
            ' Visual Basic allows a Sub to be called without parentheses. This is the base class's
            ' protected check, and this class does nothing to soften it.
            Me.RaiseExceptionIfNecessary
            ' If the slot holds Nothing, the handler receives Nothing with no exception. A
            ' successful call with an empty payload must therefore be checked for separately from
            ' Error.
            Return CType(Me.results(0),DynamicAddressResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getArticleLinkedAllLinkingTarget2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single result slot for an ArticleLinkedAllLinkingTargetResponse.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The payload and the failure details arrive together in one call, so a reader never sees an
    ''' instance with only some of them filled in.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Handing the exception to the base class, rather than storing it here, is what gives this
        ' class its Error property and its rethrow in Result.
        MyBase.New(exception, cancelled, userState)
        ' The only state this class adds. Everything else about the call's outcome lives in the
        ' base class.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The declared type ArticleLinkedAllLinkingTargetResponse, not the class name, decides what
    ''' the cast below accepts.
    ''' </summary>
    Public ReadOnly Property Result() As ArticleLinkedAllLinkingTargetResponse
        Get
            ' A handler that reads Result inside a Try without checking Error first sees the
            ' original failure only as the InnerException of the thrown TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Element zero must be an ArticleLinkedAllLinkingTargetResponse or Nothing, and any
            ' other object throws InvalidCastException on this line.
            Return CType(Me.results(0),ArticleLinkedAllLinkingTargetResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getArticleLinkedAllLinkingTargetManufacturerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single slot holding an ArticleLinkedAllLinkingTargetManufacturerResponse.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' results is typed Object(), so nothing at compile time ties its contents to the type that
    ''' Result will later demand.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passing cancelled as True makes Result unusable even if a complete results array is
        ' supplied alongside it.
        MyBase.New(exception, cancelled, userState)
        ' Stored untouched. The conversion cost is paid only if some handler actually reads
        ' Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' ArticleLinkedAllLinkingTargetManufacturerResponse is a class type, so the reference-cast
    ''' rules apply rather than the runtime value conversions used for Integer and String.
    ''' </summary>
    Public ReadOnly Property Result() As ArticleLinkedAllLinkingTargetManufacturerResponse
        Get
            ' On cancellation with no error, this throws InvalidOperationException before the
            ' array is looked at.
            Me.RaiseExceptionIfNecessary
            ' Some traced cases with no error set: results = {Nothing} gives Nothing, results = {}
            ' throws IndexOutOfRangeException, and results = Nothing throws
            ' NullReferenceException.
            Return CType(Me.results(0),ArticleLinkedAllLinkingTargetManufacturerResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getArticleLinkedAllLinkingTargetsByIds2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot zero carries an ArticleLinkedAllLinkingTargetsByIds2Response.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built exactly like the Single variant below. The two classes differ only in name, and so in
    ''' which delegate type can carry them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception, cancellation flag and state go to the base class unchanged, as in every
        ' args class in this file.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Shares its return type with getArticleLinkedAllLinkingTargetsByIds2SingleCompletedEventArgs,
    ''' so code that handles both events can pass either Result to the same routine.
    ''' </summary>
    Public ReadOnly Property Result() As ArticleLinkedAllLinkingTargetsByIds2Response
        Get
            ' Reading Result is the only point where a stored failure becomes an exception.
            ' Constructing the object with an error never throws.
            Me.RaiseExceptionIfNecessary
            ' A reference cast: the handler receives the same response instance that sits in the
            ' array.
            Return CType(Me.results(0),ArticleLinkedAllLinkingTargetsByIds2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getArticleLinkedAllLinkingTargetsByIds2SingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot zero again carries an ArticleLinkedAllLinkingTargetsByIds2Response.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The same four arguments in the same order as the other classes. Swapping cancelled and
    ''' userState will not compile only because their types differ, while a wrongly filled results
    ''' array still compiles.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps userState as UserState so a handler can match this completion to
        ' the call that started it.
        MyBase.New(exception, cancelled, userState)
        ' The last array assignment in this file, with the same reference semantics as the others:
        ' no copy is made.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the same ArticleLinkedAllLinkingTargetsByIds2Response type as the non-Single class
    ''' above. The two args types are still unrelated classes, and neither can be cast to the other.
    ''' </summary>
    Public ReadOnly Property Result() As ArticleLinkedAllLinkingTargetsByIds2Response
        Get
            ' Error is checked before Cancelled here as everywhere else, so a call that both
            ' failed and was cancelled reports the failure.
            Me.RaiseExceptionIfNecessary
            ' As in every class in this file, element zero is the whole result. The delegate types
            ' declared after this class only fix handler signatures and carry no logic of their
            ' own.
            Return CType(Me.results(0),ArticleLinkedAllLinkingTargetsByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getLoadCompletedEventHandler(ByVal sender As Object, ByVal e As getLoadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getTargetCompletedEventHandler(ByVal sender As Object, ByVal e As getTargetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getLanguagesCompletedEventHandler(ByVal sender As Object, ByVal e As getLanguagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCountriesCompletedEventHandler(ByVal sender As Object, ByVal e As getCountriesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCountryGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As getCountryGroupsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getKeyValuesForTraderModeCompletedEventHandler(ByVal sender As Object, ByVal e As getKeyValuesForTraderModeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteria2CompletedEventHandler(ByVal sender As Object, ByVal e As getCriteria2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getBrandsForAssortmentCompletedEventHandler(ByVal sender As Object, ByVal e As getBrandsForAssortmentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getManufacturerInfosByIdCompletedEventHandler(ByVal sender As Object, ByVal e As getManufacturerInfosByIdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getManufacturerInfosById2CompletedEventHandler(ByVal sender As Object, ByVal e As getManufacturerInfosById2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleManufacturers2CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleManufacturers2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleManufacturers3CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleManufacturers3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleModels2CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleModels2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleModels3CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleModels3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxisConfigurationsCompletedEventHandler(ByVal sender As Object, ByVal e As getAxisConfigurationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getConstructionTypesCompletedEventHandler(ByVal sender As Object, ByVal e As getConstructionTypesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getFuelTypesCompletedEventHandler(ByVal sender As Object, ByVal e As getFuelTypesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleIdsByCarTypeManuIdTermCompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleIdsByCarTypeManuIdTermCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleIdsByCarTypeManuIdTerm2CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleIdsByCarTypeManuIdTerm2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleIdsByCarTypeManuIdModelIdCriteria2CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleIdsByCarTypeManuIdModelIdCriteria2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleIdsByCarTypeManuIdModelIdCriteria3CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleIdsByCarTypeManuIdModelIdCriteria3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleSimplifiedSelection2CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleSimplifiedSelection2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleSimplifiedSelection3CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleSimplifiedSelection3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleSimplifiedSelection4CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleSimplifiedSelection4CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleIdsByKTypeNumberCompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleIdsByKTypeNumberCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleIdsByMotorCompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleIdsByMotorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleIdsByMotor2CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleIdsByMotor2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleIdsByMarkCompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleIdsByMarkCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleIdsByVendorIdCompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleIdsByVendorIdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleIdsByVendorId2CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleIdsByVendorId2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleIdsByKeyNumberPlates3CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleIdsByKeyNumberPlates3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleByIdsCompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleByIdsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleByIdsStringListCompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleByIdsStringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleByIds2CompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleByIds2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleByIds2StringListCompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleByIds2StringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVehicleByIds2SingleCompletedEventHandler(ByVal sender As Object, ByVal e As getVehicleByIds2SingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxlesManufacturers2CompletedEventHandler(ByVal sender As Object, ByVal e As getAxlesManufacturers2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleModelsCompletedEventHandler(ByVal sender As Object, ByVal e As getAxleModelsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleBrakeSizesCompletedEventHandler(ByVal sender As Object, ByVal e As getAxleBrakeSizesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleStylesCompletedEventHandler(ByVal sender As Object, ByVal e As getAxleStylesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleTypesCompletedEventHandler(ByVal sender As Object, ByVal e As getAxleTypesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleIdByTypeManCriteria2CompletedEventHandler(ByVal sender As Object, ByVal e As getAxleIdByTypeManCriteria2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleIdByTypeManCriteria3CompletedEventHandler(ByVal sender As Object, ByVal e As getAxleIdByTypeManCriteria3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleKeyNumbersCompletedEventHandler(ByVal sender As Object, ByVal e As getAxleKeyNumbersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleIdByKeyNumberCompletedEventHandler(ByVal sender As Object, ByVal e As getAxleIdByKeyNumberCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleByIdsCompletedEventHandler(ByVal sender As Object, ByVal e As getAxleByIdsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleByIdsStringListCompletedEventHandler(ByVal sender As Object, ByVal e As getAxleByIdsStringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleByIds2CompletedEventHandler(ByVal sender As Object, ByVal e As getAxleByIds2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleByIds2StringListCompletedEventHandler(ByVal sender As Object, ByVal e As getAxleByIds2StringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAxleByIds2SingleCompletedEventHandler(ByVal sender As Object, ByVal e As getAxleByIds2SingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getMotorManufacturers2CompletedEventHandler(ByVal sender As Object, ByVal e As getMotorManufacturers2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getMotorIdsByManuIdCriteriaCompletedEventHandler(ByVal sender As Object, ByVal e As getMotorIdsByManuIdCriteriaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getMotorIdsByManuIdCriteria2CompletedEventHandler(ByVal sender As Object, ByVal e As getMotorIdsByManuIdCriteria2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getMotorsByCarTypeManuIdTermCompletedEventHandler(ByVal sender As Object, ByVal e As getMotorsByCarTypeManuIdTermCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getMotorsByCarTypeManuIdTerm2CompletedEventHandler(ByVal sender As Object, ByVal e As getMotorsByCarTypeManuIdTerm2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getEngineIdsByTecDocEngineNoCompletedEventHandler(ByVal sender As Object, ByVal e As getEngineIdsByTecDocEngineNoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getMotorByIdsCompletedEventHandler(ByVal sender As Object, ByVal e As getMotorByIdsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getMotorByIdsStringListCompletedEventHandler(ByVal sender As Object, ByVal e As getMotorByIdsStringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getMotorByIds2CompletedEventHandler(ByVal sender As Object, ByVal e As getMotorByIds2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getMotorByIds2StringListCompletedEventHandler(ByVal sender As Object, ByVal e As getMotorByIds2StringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getMotorByIds2SingleCompletedEventHandler(ByVal sender As Object, ByVal e As getMotorByIds2SingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVendorIdsCompletedEventHandler(ByVal sender As Object, ByVal e As getVendorIdsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getVendorIds2CompletedEventHandler(ByVal sender As Object, ByVal e As getVendorIds2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getMarkByIdCompletedEventHandler(ByVal sender As Object, ByVal e As getMarkByIdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getShortCuts2CompletedEventHandler(ByVal sender As Object, ByVal e As getShortCuts2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getLinkedShortCutsCompletedEventHandler(ByVal sender As Object, ByVal e As getLinkedShortCutsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getChildNodesAllLinkingTarget2CompletedEventHandler(ByVal sender As Object, ByVal e As getChildNodesAllLinkingTarget2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getLinkedChildNodesAllLinkingTargetCompletedEventHandler(ByVal sender As Object, ByVal e As getLinkedChildNodesAllLinkingTargetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getChildNodesAllLinkingTargetShortCut2CompletedEventHandler(ByVal sender As Object, ByVal e As getChildNodesAllLinkingTargetShortCut2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getLinkedChildNodesAllLinkingTargetShortCutCompletedEventHandler(ByVal sender As Object, ByVal e As getLinkedChildNodesAllLinkingTargetShortCutCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getChildNodesPatternCompletedEventHandler(ByVal sender As Object, ByVal e As getChildNodesPatternCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getGenericArticlesByManufacturer4CompletedEventHandler(ByVal sender As Object, ByVal e As getGenericArticlesByManufacturer4CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getGenericArticlesByManufacturer4StringListCompletedEventHandler(ByVal sender As Object, ByVal e As getGenericArticlesByManufacturer4StringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getGenericArticlesByManufacturer4SingleCompletedEventHandler(ByVal sender As Object, ByVal e As getGenericArticlesByManufacturer4SingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getGenericArticlesByManufacturer5CompletedEventHandler(ByVal sender As Object, ByVal e As getGenericArticlesByManufacturer5CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getGenericArticlesByManufacturer5SingleCompletedEventHandler(ByVal sender As Object, ByVal e As getGenericArticlesByManufacturer5SingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getGenericArticlesByManufacturer6CompletedEventHandler(ByVal sender As Object, ByVal e As getGenericArticlesByManufacturer6CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getGenericArticlesByManufacturer6StringListCompletedEventHandler(ByVal sender As Object, ByVal e As getGenericArticlesByManufacturer6StringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getGenericArticlesByManufacturer6SingleCompletedEventHandler(ByVal sender As Object, ByVal e As getGenericArticlesByManufacturer6SingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticlesByIds2CompletedEventHandler(ByVal sender As Object, ByVal e As getArticlesByIds2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleIds2CompletedEventHandler(ByVal sender As Object, ByVal e As getArticleIds2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleIds2StringListCompletedEventHandler(ByVal sender As Object, ByVal e As getArticleIds2StringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleIds2SingleCompletedEventHandler(ByVal sender As Object, ByVal e As getArticleIds2SingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleIds3CompletedEventHandler(ByVal sender As Object, ByVal e As getArticleIds3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleIds3StringListCompletedEventHandler(ByVal sender As Object, ByVal e As getArticleIds3StringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleIds3SingleCompletedEventHandler(ByVal sender As Object, ByVal e As getArticleIds3SingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAssignedArticlesByIds2CompletedEventHandler(ByVal sender As Object, ByVal e As getAssignedArticlesByIds2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getAssignedArticlesByIds2SingleCompletedEventHandler(ByVal sender As Object, ByVal e As getAssignedArticlesByIds2SingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleDirectSearchAllNumbers2CompletedEventHandler(ByVal sender As Object, ByVal e As getArticleDirectSearchAllNumbers2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getDirectArticlesByIds2CompletedEventHandler(ByVal sender As Object, ByVal e As getDirectArticlesByIds2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getDirectArticlesByIds2StringListCompletedEventHandler(ByVal sender As Object, ByVal e As getDirectArticlesByIds2StringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getDirectArticlesByIds2SingleCompletedEventHandler(ByVal sender As Object, ByVal e As getDirectArticlesByIds2SingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getRequiredAttributesCompletedEventHandler(ByVal sender As Object, ByVal e As getRequiredAttributesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteriaAttributesByCriteriaArticlesCompletedEventHandler(ByVal sender As Object, ByVal e As getCriteriaAttributesByCriteriaArticlesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteriaAttributesByCriteriaArticlesStringListCompletedEventHandler(ByVal sender As Object, ByVal e As getCriteriaAttributesByCriteriaArticlesStringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteriaAttributesByCriteriaArticlesSingleCompletedEventHandler(ByVal sender As Object, ByVal e As getCriteriaAttributesByCriteriaArticlesSingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteriaFilterArticlesByValuesCompletedEventHandler(ByVal sender As Object, ByVal e As getCriteriaFilterArticlesByValuesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteriaFilterArticlesByValuesStringListCompletedEventHandler(ByVal sender As Object, ByVal e As getCriteriaFilterArticlesByValuesStringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteriaFilterArticlesByValuesSingleCompletedEventHandler(ByVal sender As Object, ByVal e As getCriteriaFilterArticlesByValuesSingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteriaFilterArticlesByValuesNumericCompletedEventHandler(ByVal sender As Object, ByVal e As getCriteriaFilterArticlesByValuesNumericCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteriaFilterArticlesByValuesNumericStringListCompletedEventHandler(ByVal sender As Object, ByVal e As getCriteriaFilterArticlesByValuesNumericStringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteriaFilterArticlesByValuesNumericSingleCompletedEventHandler(ByVal sender As Object, ByVal e As getCriteriaFilterArticlesByValuesNumericSingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteriaFilterArticlesByValuesIntervalCompletedEventHandler(ByVal sender As Object, ByVal e As getCriteriaFilterArticlesByValuesIntervalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteriaFilterArticlesByValuesIntervalStringListCompletedEventHandler(ByVal sender As Object, ByVal e As getCriteriaFilterArticlesByValuesIntervalStringListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCriteriaFilterArticlesByValuesIntervalSingleCompletedEventHandler(ByVal sender As Object, ByVal e As getCriteriaFilterArticlesByValuesIntervalSingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As getArticleDocumentsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getThumbnailByArticleIdCompletedEventHandler(ByVal sender As Object, ByVal e As getThumbnailByArticleIdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCsgDocumentDataByArticleId2CompletedEventHandler(ByVal sender As Object, ByVal e As getCsgDocumentDataByArticleId2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCsgDocumentsByArticleIdCompletedEventHandler(ByVal sender As Object, ByVal e As getCsgDocumentsByArticleIdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getCoordinatesByArticleDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As getCoordinatesByArticleDocumentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleDocumentsByDocIdCompletedEventHandler(ByVal sender As Object, ByVal e As getArticleDocumentsByDocIdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleHasAccessoryListCompletedEventHandler(ByVal sender As Object, ByVal e As getArticleHasAccessoryListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleAccessoryList4CompletedEventHandler(ByVal sender As Object, ByVal e As getArticleAccessoryList4CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticlePartList2CompletedEventHandler(ByVal sender As Object, ByVal e As getArticlePartList2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleLinkedAllLinkingTarget2CompletedEventHandler(ByVal sender As Object, ByVal e As getArticleLinkedAllLinkingTarget2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleLinkedAllLinkingTargetManufacturerCompletedEventHandler(ByVal sender As Object, ByVal e As getArticleLinkedAllLinkingTargetManufacturerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleLinkedAllLinkingTargetsByIds2CompletedEventHandler(ByVal sender As Object, ByVal e As getArticleLinkedAllLinkingTargetsByIds2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getArticleLinkedAllLinkingTargetsByIds2SingleCompletedEventHandler(ByVal sender As Object, ByVal e As getArticleLinkedAllLinkingTargetsByIds2SingleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub getPegasusVersionInfoCompletedEventHandler(ByVal sender As Object, ByVal e As getPegasusVersionInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub addDynamicAddressCompletedEventHandler(ByVal sender As Object, ByVal e As addDynamicAddressCompletedEventArgs)
