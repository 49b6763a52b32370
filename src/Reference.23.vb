' Carries the outcome of asynchronous web service calls, one event-args class per operation, each
' keeping the raw result array beside the error, cancellation flag and caller state handed to the
' AsyncCompletedEventArgs base. Code in the same assembly builds an instance through the Friend
' constructor once a call ends, and a completion handler then reads Result. Every Result getter
' first lets the base class throw for a failed or cancelled call, and only then casts the first
' array element to that operation's response type. Several classes return the same response type,
' so a handler written for one response shape can serve the operations that share it. The
' DebuggerStepThrough attribute makes the debugger step over these members instead of into them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getAxleTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept exactly as handed in; Result reads only element 0, so any further elements in the array
    ''' are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope means only code in this assembly can build one; the array reference is stored,
    ''' not copied, so a later change to that array's contents shows through Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps exception, cancelled and userState and exposes them as Error,
        ' Cancelled and UserState, which a handler can check before touching Result.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AxleTypesResponse
        Get
            ' Must run before the cast: a non-Nothing Error is rethrown wrapped in a
            ' TargetInvocationException, and Cancelled set to True throws
            ' InvalidOperationException, so a failed call never yields a value.
            Me.RaiseExceptionIfNecessary
            ' Example: results holding one AxleTypesResponse r, no error and not cancelled,
            ' returns r; a Nothing element returns Nothing, an element of another type raises
            ' InvalidCastException, and an empty array raises IndexOutOfRangeException.
            Return CType(Me.results(0),AxleTypesResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getAxleIdByTypeManCriteria2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Argument order is the same in every class here: the results array first, then the exception,
    ''' cancelled flag and userState that go to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AxleIdByTypeManCriteria2Response
        Get
            ' Reading Result is where a failure of this operation surfaces; a handler that checks
            ' Error and Cancelled first can avoid the exception entirely.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),AxleIdByTypeManCriteria2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getAxleIdByTypeManCriteria3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AxleIdByTypeManCriteria3Response
        Get
            ' The check runs on every read and nothing is cached, so reading Result twice after a
            ' failed call throws twice.
            Me.RaiseExceptionIfNecessary
            ' The explicit cast gives the declared type only when element 0 really holds an
            ' AxleIdByTypeManCriteria3Response or Nothing; anything else fails here, not at the
            ' caller.
            Return CType(Me.results(0),AxleIdByTypeManCriteria3Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getAxleKeyNumbersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is whatever object the caller attached when starting the call; it comes back
    ''' through UserState, which lets one handler tell several outstanding calls apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AxleKeyNumbersResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Only the first element is the response; the getter never looks at the array's length
            ' beyond needing index 0 to exist.
            Return CType(Me.results(0),AxleKeyNumbersResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getAxleIdByKeyNumberCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AxleIdByKeyNumberResponse
        Get
            ' Example: exception set and results Nothing; the throw above fires first, so the
            ' Nothing array is never indexed and no NullReferenceException masks the real error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),AxleIdByKeyNumberResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getAxleByIdsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AxleByIdsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' AxleByIdsResponse is also what getAxleByIdsStringListCompletedEventArgs returns, so
            ' code that processes this type serves both completions.
            Return CType(Me.results(0),AxleByIdsResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getAxleByIdsStringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept as is; this class adds no state of its own beyond the array and
        ' what the base class holds.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AxleByIdsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Same response type as getAxleByIdsCompletedEventArgs; the two classes differ only in
            ' which operation's completion they report, not in the data shape.
            Return CType(Me.results(0),AxleByIdsResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getAxleByIds2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Storing the array after the base constructor means the base has its error and
        ' cancellation state before this object holds any result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AxleByIds2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' AxleByIds2Response is returned by three classes here, this one and the StringList
            ' and Single variants, so all three hand back one shape of data.
            Return CType(Me.results(0),AxleByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getAxleByIds2StringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AxleByIds2Response
        Get
            ' Example: cancelled True and exception Nothing throws InvalidOperationException here,
            ' so a cancelled call never reaches the cast even when results does hold data.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),AxleByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getAxleByIds2SingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Whatever the caller put in the array is kept unchecked; type mismatches only show up
        ' when Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AxleByIds2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Third class to return AxleByIds2Response; a handler shared with the plain and
            ' StringList variants needs no separate branch for this one.
            Return CType(Me.results(0),AxleByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getMotorManufacturers2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' An empty or Nothing array is accepted here without complaint; the failure, if any, only
        ' comes when Result indexes it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MotorManufacturers2Response
        Get
            ' With Error set, the exception thrown here wraps it, so the original error is found
            ' in InnerException rather than as the thrown exception itself.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MotorManufacturers2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getMotorIdsByManuIdCriteriaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MotorIdsByManuIdCriteriaResponse
        Get
            ' Example: results holding a MotorIdsByManuIdCriteriaResponse m, exception Nothing,
            ' cancelled False, gives back m; the same call with cancelled True throws instead.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MotorIdsByManuIdCriteriaResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getMotorIdsByManuIdCriteria2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The constructor performs no validation of its own; every check is deferred to the getter and
    ''' the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MotorIdsByManuIdCriteria2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' The element is cast, not converted, to MotorIdsByManuIdCriteria2Response, so a
            ' response of the sibling type without the 2 fails with InvalidCastException.
            Return CType(Me.results(0),MotorIdsByManuIdCriteria2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getMotorsByCarTypeManuIdTermCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MotorsByCarTypeManuIdTermResponse
        Get
            ' Read Result only after checking Error or Cancelled, or be ready to catch; this
            ' getter never returns a value for a failed call.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MotorsByCarTypeManuIdTermResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getMotorsByCarTypeManuIdTerm2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Assignment shares the array with the code that built this object; nothing here makes a
        ' private copy.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MotorsByCarTypeManuIdTerm2Response
        Get
            ' An error takes precedence: when Error is set, the exception from that error is
            ' raised whatever the cancellation flag says.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MotorsByCarTypeManuIdTerm2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getEngineIdsByTecDocEngineNoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EngineIdsByTecDocEngineNoResponse
        Get
            ' Example: a normal completion with an EngineIdsByTecDocEngineNoResponse in slot 0
            ' returns it unchanged; no field of the response is inspected here.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),EngineIdsByTecDocEngineNoResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getMotorByIdsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MotorByIdsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' MotorByIdsResponse is shared with the StringList variant below, so both completions
            ' can feed the same processing code.
            Return CType(Me.results(0),MotorByIdsResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getMotorByIdsStringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Like every class here, the instance reports exactly one finished call; a new call
        ' produces a new object.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MotorByIdsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the same MotorByIdsResponse type as getMotorByIdsCompletedEventArgs; only
            ' the operation being reported differs.
            Return CType(Me.results(0),MotorByIdsResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getMotorByIds2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MotorByIds2Response
        Get
            ' MotorByIds2Response comes from three classes here, this one and its StringList and
            ' Single variants.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MotorByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getMotorByIds2StringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MotorByIds2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: element 0 Nothing with no error gives Nothing, so handlers must test the
            ' result before reading its members.
            Return CType(Me.results(0),MotorByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getMotorByIds2SingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MotorByIds2Response
        Get
            ' Third source of MotorByIds2Response; the getter behaves exactly as in the other two,
            ' throwing first and casting second.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MotorByIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getVendorIdsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The same array that reached the constructor is what Result reads; element 0 is taken as
        ' the whole response.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As VendorIdsResponse
        Get
            ' Example: exception set and cancelled True together still throw the wrapped error,
            ' not the cancellation error, because Error is checked first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),VendorIdsResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getVendorIds2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As VendorIds2Response
        Get
            ' VendorIds2Response is a distinct type from VendorIdsResponse, so the two vendor-id
            ' completions cannot share one cast.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),VendorIds2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getMarkByIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MarkByIdResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A MarkByIdResponse in slot 0 comes back as is; no other element of the array is
            ' consulted.
            Return CType(Me.results(0),MarkByIdResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getShortCuts2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ShortCuts2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' ShortCuts2Response is also returned by getLinkedShortCutsCompletedEventArgs, so both
            ' completions yield the same shape of data.
            Return CType(Me.results(0),ShortCuts2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getLinkedShortCutsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ShortCuts2Response
        Get
            ' Same response type as getShortCuts2CompletedEventArgs; error and cancellation
            ' handling is identical, so one handler can serve both.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ShortCuts2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getChildNodesAllLinkingTarget2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChildNodesAllLinkingTarget2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' ChildNodesAllLinkingTarget2Response is shared with
            ' getLinkedChildNodesAllLinkingTargetCompletedEventArgs.
            Return CType(Me.results(0),ChildNodesAllLinkingTarget2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getLinkedChildNodesAllLinkingTargetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChildNodesAllLinkingTarget2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Matches the getChildNodesAllLinkingTarget2 completion in both type and behaviour, so
            ' both can be processed by shared code.
            Return CType(Me.results(0),ChildNodesAllLinkingTarget2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getChildNodesAllLinkingTargetShortCut2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChildNodesAllLinkingTargetShortCut2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' ChildNodesAllLinkingTargetShortCut2Response is also returned by the linked variant
            ' that follows.
            Return CType(Me.results(0),ChildNodesAllLinkingTargetShortCut2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getLinkedChildNodesAllLinkingTargetShortCutCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChildNodesAllLinkingTargetShortCut2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Same result type as getChildNodesAllLinkingTargetShortCut2CompletedEventArgs; the
            ' throw-then-cast order is unchanged.
            Return CType(Me.results(0),ChildNodesAllLinkingTargetShortCut2Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getChildNodesPatternCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the call's outcome until a handler reads Result; only index 0 is meaningful to this
    ''' class.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChildNodesPatternResponse
        Get
            ' Example: a cancelled call leaves Cancelled True, so this line throws
            ' InvalidOperationException before any ChildNodesPatternResponse is looked up.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ChildNodesPatternResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getGenericArticlesByManufacturer4CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GenericArticlesByManufacturer4Response
        Get
            Me.RaiseExceptionIfNecessary
            ' GenericArticlesByManufacturer4Response is returned by three classes here, this one
            ' and the StringList and Single variants.
            Return CType(Me.results(0),GenericArticlesByManufacturer4Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getGenericArticlesByManufacturer4StringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GenericArticlesByManufacturer4Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Shares its return type with the plain and Single variants, so the same
            ' response-handling code works for all three.
            Return CType(Me.results(0),GenericArticlesByManufacturer4Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getGenericArticlesByManufacturer4SingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GenericArticlesByManufacturer4Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Third class to return GenericArticlesByManufacturer4Response; a type mismatch in
            ' slot 0 raises InvalidCastException just as in its siblings.
            Return CType(Me.results(0),GenericArticlesByManufacturer4Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getGenericArticlesByManufacturer5CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GenericArticlesByManufacturer5Response
        Get
            Me.RaiseExceptionIfNecessary
            ' GenericArticlesByManufacturer5Response is shared with the Single variant, and
            ' differs from the 4 and 6 response types, which cannot be cast to it.
            Return CType(Me.results(0),GenericArticlesByManufacturer5Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getGenericArticlesByManufacturer5SingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GenericArticlesByManufacturer5Response
        Get
            ' Same return type as getGenericArticlesByManufacturer5CompletedEventArgs; the getter
            ' throws for a failed or cancelled call before casting.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GenericArticlesByManufacturer5Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getGenericArticlesByManufacturer6CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GenericArticlesByManufacturer6Response
        Get
            Me.RaiseExceptionIfNecessary
            ' GenericArticlesByManufacturer6Response is also returned by the StringList variant
            ' below.
            Return CType(Me.results(0),GenericArticlesByManufacturer6Response)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getGenericArticlesByManufacturer6StringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GenericArticlesByManufacturer6Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Shares GenericArticlesByManufacturer6Response with the plain variant; as everywhere
            ' here, an error or cancellation throws before slot 0 is read.
            Return CType(Me.results(0),GenericArticlesByManufacturer6Response)
        End Get
    End Property
End Class
