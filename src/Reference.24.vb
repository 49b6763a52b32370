' Turns the raw outcome of an asynchronous web service call into a typed value that a completion
' handler can read. Each class takes a results array, an error, a cancel flag and the caller's
' state object through its Friend constructor. It passes the last three to AsyncCompletedEventArgs
' and keeps the array. Its Result property first asks the base class to throw if the call failed
' or was cancelled, and only then casts element 0 to the response type. Variants of one operation
' (plain, StringList, Single) cast to the same response type, so their handlers read the same kind
' of object.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over these members instead of into them.
''' DesignerCategory "code" stops the designer from treating the class as a component. The same
''' three attributes sit on every class below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getGenericArticlesByManufacturer6SingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the same array object that was handed to the constructor, not a copy. Nothing in the
    ''' class writes it again, and only element 0 is ever read, by Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can create one; handlers elsewhere only receive
    ''' it. The response is expected at index 0 of results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires the base constructor call to come first. It records exception, cancelled and
        ' userState, which Error, Cancelled, UserState and RaiseExceptionIfNecessary read later.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GenericArticlesByManufacturer6Response
        Get
            ' Throws before the array is touched. A non-null exception comes out wrapped in a
            ' TargetInvocationException, and a cancelled call raises InvalidOperationException. On
            ' those paths results is never indexed, so it may even be Nothing.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {r}, exception Nothing, cancelled False returns r. With {r, x} it
            ' still returns r, because later elements are ignored. A Nothing element yields
            ' Nothing, and an element of another type throws InvalidCastException.
            Return CType(Me.results(0),GenericArticlesByManufacturer6Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticlesByIds2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same one-slot rule: Result reads only results(0). An empty array therefore throws
    ''' IndexOutOfRangeException once the error and cancel checks have passed.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is kept rather than unpacked, so the cast happens on each read of Result, not
        ' here.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticlesByIds2Response
        Get
            ' A handler that reads Result without first checking Error or Cancelled needs a Try
            ' block, because this call rethrows the stored failure.
            Me.RaiseExceptionIfNecessary
            ' ArticlesByIds2Response is also the target of the Assigned and Direct ByIds2 classes
            ' below, so one handler body can consume any of them.
            Return CType(Me.results(0),ArticlesByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticleIds2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be an ArticleIds2Response. The plain, StringList and Single
    ''' variants of this operation all cast to that same type.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState passes unchanged to the base UserState, which lets a handler tell which of
        ' several outstanding calls has just finished.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticleIds2Response
        Get
            ' Nothing is cached. Every read of Result repeats this check and the cast, so each
            ' read on a failed call throws again.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ArticleIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticleIds2StringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Matches getArticleIds2CompletedEventArgs in field, constructor and Result; only the class
    ''' name differs.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticleIds2Response
        Get
            ' If both an exception and cancelled = True were passed, the exception is what gets
            ' thrown, because the base class checks Error before Cancelled.
            Me.RaiseExceptionIfNecessary
            ' A Nothing array, as opposed to an empty one, fails here with NullReferenceException
            ' when neither the error nor the cancel flag stopped the getter first.
            Return CType(Me.results(0),ArticleIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticleIds2SingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Because the field refers to the caller's array object, replacing element 0 in that array
    ''' later changes what Result returns.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No validation happens here. A short, empty or Nothing array is accepted, and any problem
        ' only shows up as an exception when Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticleIds2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Worked case: cancelled False, exception Nothing, results(0) an ArticleIds2Response.
            ' The check passes and that element is returned.
            Return CType(Me.results(0),ArticleIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticleIds3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Mirrors the ArticleIds2 set above, with ArticleIds3Response as the cast target in place of
    ''' ArticleIds2Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticleIds3Response
        Get
            ' Running this before any use of results means the failure path does not depend on
            ' what the array holds.
            Me.RaiseExceptionIfNecessary
            ' An element of a different response type makes CType fail with InvalidCastException
            ' rather than return Nothing.
            Return CType(Me.results(0),ArticleIds3Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticleIds3StringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState are fixed from here on, since AsyncCompletedEventArgs
        ' exposes them as read-only properties.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticleIds3Response
        Get
            Me.RaiseExceptionIfNecessary
            ' The StringList suffix does not change the result type: this cast targets
            ' ArticleIds3Response, like the other two ArticleIds3 classes.
            Return CType(Me.results(0),ArticleIds3Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticleIds3SingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single variant of ArticleIds3. Apart from its name, it matches the two classes before it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticleIds3Response
        Get
            Me.RaiseExceptionIfNecessary
            ' A handler may read Result more than once. Each read redoes the base check and the
            ' cast on the same element.
            Return CType(Me.results(0),ArticleIds3Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getAssignedArticlesByIds2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the response for the Assigned ByIds2 call. It casts to ArticlesByIds2Response, the
    ''' same type as getArticlesByIds2CompletedEventArgs.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticlesByIds2Response
        Get
            ' Because the check throws here, a handler reading Result on a failed or cancelled
            ' call gets an exception instead of an object.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ArticlesByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getAssignedArticlesByIds2SingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same field, constructor and Result as the class above; only the name differs.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticlesByIds2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {Nothing}, no error, not cancelled. Result returns Nothing, so a
            ' handler that dereferences it without a test gets NullReferenceException.
            Return CType(Me.results(0),ArticlesByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticleDirectSearchAllNumbers2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 must be an ArticleDirectSearchAllNumbersResponse. No other class in this file
    ''' casts to that type.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passing exception Nothing and cancelled False marks the call as successful, which lets
        ' Result go on to its cast.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticleDirectSearchAllNumbersResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The class name ends in 2 but the cast target carries no number. To match handlers to
            ' types, go by this line.
            Return CType(Me.results(0),ArticleDirectSearchAllNumbersResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDirectArticlesByIds2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Direct ByIds2 results share ArticlesByIds2Response with the plain and Assigned ByIds2
    ''' classes, six classes in all.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticlesByIds2Response
        Get
            ' The order matters. Casting first would turn a failed call with an empty array into
            ' an IndexOutOfRangeException that hides the real error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ArticlesByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDirectArticlesByIds2StringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 carries the response; no other slot is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticlesByIds2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' CType accepts Nothing, so an empty slot passes through as Nothing instead of
            ' throwing.
            Return CType(Me.results(0),ArticlesByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getDirectArticlesByIds2SingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The field is Private and has no setter, so after this line the stored array can be
        ' reached only through Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticlesByIds2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Worked case: an exception e was passed. Result throws a TargetInvocationException
            ' whose InnerException is e, and the cast never runs.
            Return CType(Me.results(0),ArticlesByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getRequiredAttributesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Carries the RequiredAttributesResponse for its operation. This is the only class here that
    ''' casts to that type.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As RequiredAttributesResponse
        Get
            ' A cancelled call makes this throw InvalidOperationException even if results(0) holds
            ' a usable response.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),RequiredAttributesResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCriteriaAttributesByCriteriaArticlesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' First of three CriteriaAttributesByCriteriaArticles classes. All three cast element 0 to
    ''' CriteriaAttributesByCriteriaArticlesResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CriteriaAttributesByCriteriaArticlesResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' On success the result is exactly the stored element, typed as
            ' CriteriaAttributesByCriteriaArticlesResponse.
            Return CType(Me.results(0),CriteriaAttributesByCriteriaArticlesResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCriteriaAttributesByCriteriaArticlesStringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for Result; a handler gets the caller's state object through the base
        ' UserState, not through this field.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CriteriaAttributesByCriteriaArticlesResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The StringList variant yields the same response type as the plain one.
            Return CType(Me.results(0),CriteriaAttributesByCriteriaArticlesResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCriteriaAttributesByCriteriaArticlesSingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The Single variant stores its outcome the same way as the other two.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CriteriaAttributesByCriteriaArticlesResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Same check-then-cast order as the other two. A handler shared across all three needs
            ' no type test on Result.
            Return CType(Me.results(0),CriteriaAttributesByCriteriaArticlesResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCriteriaFilterArticlesByValuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Start of three filter families (plain, Numeric, Interval), each with plain, StringList and
    ''' Single variants that share one response type per family.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CriteriaFilterArticlesByValuesResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts to CriteriaFilterArticlesByValuesResponse, the type used by this class and its
            ' StringList and Single variants.
            Return CType(Me.results(0),CriteriaFilterArticlesByValuesResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCriteriaFilterArticlesByValuesStringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The assignment comes after the base call, which VB requires to be first in the
        ' constructor.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CriteriaFilterArticlesByValuesResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Failure or cancellation stops the getter here, so the cast below runs only for a
            ' successful call.
            Return CType(Me.results(0),CriteriaFilterArticlesByValuesResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCriteriaFilterArticlesByValuesSingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array as received. Its length is never checked, so an empty array only shows
        ' up as an error when Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CriteriaFilterArticlesByValuesResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: exception Nothing, cancelled False, results = {v}, where v is a
            ' CriteriaFilterArticlesByValuesResponse. Result returns v.
            Return CType(Me.results(0),CriteriaFilterArticlesByValuesResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCriteriaFilterArticlesByValuesNumericCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The Numeric family casts to CriteriaFilterArticlesByValuesNumericResponse, a different
    ''' target from the plain filter family above.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CriteriaFilterArticlesByValuesNumericResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Only element 0 is converted; any extra entries in results are ignored.
            Return CType(Me.results(0),CriteriaFilterArticlesByValuesNumericResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCriteriaFilterArticlesByValuesNumericStringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Nothing is done with the array beyond storing it; conversion waits until Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CriteriaFilterArticlesByValuesNumericResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Same target type as the plain Numeric class, so both can be read by one handler.
            Return CType(Me.results(0),CriteriaFilterArticlesByValuesNumericResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCriteriaFilterArticlesByValuesNumericSingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The field is set once and left alone, so every read of Result sees the same element
        ' unless the array's creator changes it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CriteriaFilterArticlesByValuesNumericResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A wrong element type throws InvalidCastException on every read, since nothing is
            ' cached.
            Return CType(Me.results(0),CriteriaFilterArticlesByValuesNumericResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCriteriaFilterArticlesByValuesIntervalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The Interval family casts to CriteriaFilterArticlesByValuesIntervalResponse. Its three
    ''' variants share that type.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CriteriaFilterArticlesByValuesIntervalResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Reached only when the base check passed, meaning no error and no cancellation were
            ' recorded.
            Return CType(Me.results(0),CriteriaFilterArticlesByValuesIntervalResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCriteriaFilterArticlesByValuesIntervalStringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array for the getter. Error, Cancelled and UserState were handed to the base
        ' class on the line above.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CriteriaFilterArticlesByValuesIntervalResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Same target as the other two Interval classes.
            Return CType(Me.results(0),CriteriaFilterArticlesByValuesIntervalResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCriteriaFilterArticlesByValuesIntervalSingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored as received. A Nothing array is only noticed when Result indexes it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CriteriaFilterArticlesByValuesIntervalResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Worked case: an exception e and cancelled = True were both passed.
            ' TargetInvocationException wrapping e is thrown, because Error is checked first.
            Return CType(Me.results(0),CriteriaFilterArticlesByValuesIntervalResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticleDocumentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the outcome for the article documents call, cast to ArticleDocumentsResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticleDocumentsResponse
        Get
            ' The check makes a failed call's exception reach whoever reads Result, instead of a
            ' Nothing result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ArticleDocumentsResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getThumbnailByArticleIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a ThumbnailByArticleIdResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ThumbnailByArticleIdResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns whatever object sits in slot 0, typed as ThumbnailByArticleIdResponse. A
            ' Nothing slot gives Nothing.
            Return CType(Me.results(0),ThumbnailByArticleIdResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCsgDocumentDataByArticleId2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Casts to CsgDocumentDataByArticleId2Response; no other class here uses that type.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CsgDocumentDataByArticleId2Response
        Get
            ' Called again on every read, so Result never returns a value for a call that ended
            ' with an error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CsgDocumentDataByArticleId2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCsgDocumentsByArticleIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the outcome for the Csg documents call, cast to CsgDocumentsByArticleIdResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CsgDocumentsByArticleIdResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty results array, with no error recorded, throws IndexOutOfRangeException
            ' here.
            Return CType(Me.results(0),CsgDocumentsByArticleIdResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCoordinatesByArticleDocumentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a CoordinatesByArticleDocumentResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CoordinatesByArticleDocumentResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A mismatched element type surfaces as InvalidCastException only at this line, not at
            ' construction.
            Return CType(Me.results(0),CoordinatesByArticleDocumentResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticleDocumentsByDocIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Casts to ArticleDocumentsByDocIdResponse, which is separate from the
    ''' ArticleDocumentsResponse target used earlier.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticleDocumentsByDocIdResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {d}, no error, not cancelled. Result returns d as an
            ' ArticleDocumentsByDocIdResponse.
            Return CType(Me.results(0),ArticleDocumentsByDocIdResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticleHasAccessoryListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the outcome for the has-accessory-list call, cast to ArticleHasAccessoryListResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticleHasAccessoryListResponse
        Get
            ' Cancellation wins over any stored response: with cancelled True this throws, even if
            ' results(0) is filled.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ArticleHasAccessoryListResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticleAccessoryList4CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be an ArticleAccessoryList4Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticleAccessoryList4Response
        Get
            Me.RaiseExceptionIfNecessary
            ' As with each class here, the value is taken from slot 0 only after the base check
            ' has passed.
            Return CType(Me.results(0),ArticleAccessoryList4Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getArticlePartList2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Last class in the file. It casts element 0 to ArticlePartList2Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ArticlePartList2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as an ArticlePartList2Response. Nothing in slot 0 gives Nothing, and
            ' another type throws InvalidCastException.
            Return CType(Me.results(0),ArticlePartList2Response)
        End Get
    End Property
End Class
