' Wraps the outcome of finished asynchronous calls in event-argument objects, one class per
' operation. Each class takes the raw result array together with the error, the cancellation flag
' and the caller's state. It passes the last three to AsyncCompletedEventArgs and keeps the array.
' Reading Result first lets the base class throw if the call failed or was cancelled, and only
' then casts the first array element to that operation's response type. Construction is Friend, so
' only code in the same assembly creates these objects. Option Strict Off permits implicit
' narrowing and late binding in this file, while Option Explicit On still requires every variable
' to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getLanguagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the array exactly as the constructor received it. Result reads only element 0, so any
    ''' further elements are carried along but never used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to this assembly. The exception, cancelled and userState
    ''' arguments go straight to the base class, which exposes them as Error, Cancelled and
    ''' UserState and uses the first two to decide whether Result may be read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array assignment stores the reference, not a copy, so later changes the caller makes to
        ' its array show through Result.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As LanguagesResponse
        Get
            ' Error is checked before Cancelled. A non-null exception makes the getter throw
            ' TargetInvocationException with that exception as InnerException, even if cancelled
            ' is also True. Cancelled alone throws InvalidOperationException. Only when both are
            ' clear does control reach the cast below.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {r} with r a LanguagesResponse returns r, and {Nothing} returns
            ' Nothing. An empty array throws IndexOutOfRangeException, a Nothing array throws
            ' NullReferenceException, and an element of another class throws InvalidCastException.
            Return CType(Me.results(0),LanguagesResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getCountriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same role as in the classes above: the untyped result array, whose first element is expected
    ''' to be a CountriesResponse.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' MyBase.New must be the first statement of a VB constructor, so the base state is set before
    ''' the array is stored. Nothing reads the array in between.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CountriesResponse
        Get
            ' Reading Result on a failed or cancelled call throws here instead of returning a
            ' half-filled or missing response.
            Me.RaiseExceptionIfNecessary
            ' No value is cached: each read repeats the base check and the cast and returns the
            ' same element 0.
            Return CType(Me.results(0),CountriesResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getCountryGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped storage for the call's return values. The typed view is produced only on demand by
    ''' Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The constructor does no validation of its own, so a Nothing or empty array is accepted
        ' here and only fails when Result is read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CountryGroupsResponse
        Get
            ' Callers that want to avoid the exception can test Error and Cancelled on the base
            ' class before touching Result.
            Me.RaiseExceptionIfNecessary
            ' CType on an Object holding a CountryGroupsResponse is a plain reference conversion:
            ' the same instance comes back, not a copy.
            Return CType(Me.results(0),CountryGroupsResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getKeyValuesForTraderModeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' First element is expected to be a KeyValuesForTraderModeResponse. Other elements are
    ''' ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Arguments map one-to-one onto the base class. For example, (arr, Nothing, False, token)
    ''' yields Error Nothing, Cancelled False and UserState token, so Result is readable.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As KeyValuesForTraderModeResponse
        Get
            ' With exception non-null and cancelled False, this throws TargetInvocationException
            ' before the cast is attempted, so a wrong-typed element is never reported in that
            ' case.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing without error when element 0 is Nothing, so callers should check for
            ' Nothing.
            Return CType(Me.results(0),KeyValuesForTraderModeResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getCriteria2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same pattern: raw results whose element 0 should be a Criteria2Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState lets a caller with several calls in flight tell which request this outcome
        ' belongs to, since the object is passed through unchanged.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Criteria2Response
        Get
            ' Both failure paths surface as exceptions from this getter, not as a Nothing result.
            Me.RaiseExceptionIfNecessary
            ' Casts element 0 to Criteria2Response. A mismatch throws InvalidCastException at the
            ' point of reading, not at construction.
            Return CType(Me.results(0),Criteria2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getBrandsForAssortmentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the result array for the brands-for-assortment operation. Element 0 is the response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Because the reference is shared, Result reflects the array's contents at the time of
        ' reading, not at construction.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BrandsForAssortmentResponse
        Get
            ' Cancelled alone, for example (arr, Nothing, True, s), makes this line throw
            ' InvalidOperationException even when arr holds a valid response.
            Me.RaiseExceptionIfNecessary
            ' Only after the base check passes is the first element converted to
            ' BrandsForAssortmentResponse.
            Return CType(Me.results(0),BrandsForAssortmentResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getManufacturerInfosByIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should be a ManufacturerInfosByIdResponse. The array type is Object so one shape
    ''' serves every operation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor contract as the other classes: result array first, then the three values
    ''' the base class keeps.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ManufacturerInfosByIdResponse
        Get
            ' The wrapped original exception is reachable through InnerException of the thrown
            ' TargetInvocationException, or directly through Error.
            Me.RaiseExceptionIfNecessary
            ' Returns the same instance stored in the array. Mutating it affects anyone else
            ' holding that array.
            Return CType(Me.results(0),ManufacturerInfosByIdResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getManufacturerInfosById2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result storage for the second manufacturer-info operation, whose element 0 is a
    ''' ManufacturerInfosById2Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No defensive copy is made; ownership of the array stays shared with whoever created it.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ManufacturerInfosById2Response
        Get
            ' This check runs on every read, so an object built with an exception can never yield
            ' a response through Result.
            Me.RaiseExceptionIfNecessary
            ' InvalidCastException here means element 0 held something other than
            ' ManufacturerInfosById2Response.
            Return CType(Me.results(0),ManufacturerInfosById2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleManufacturers2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a VehicleManufacturers2Response.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepts a Nothing exception and False cancelled as the success case. Any other combination
    ''' makes Result throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleManufacturers2Response
        Get
            ' Error takes precedence: with both an exception and cancelled True, the exception is
            ' the one surfaced.
            Me.RaiseExceptionIfNecessary
            ' For results = {v} where v is a VehicleManufacturers2Response, the getter returns v
            ' unchanged.
            Return CType(Me.results(0),VehicleManufacturers2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleManufacturers3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds results for the third manufacturer-list operation. Element 0 should be a
    ''' VehicleManufacturers3Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored after the base call so the base state is complete before this object can be read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleManufacturers3Response
        Get
            ' The same guard is used across all these classes, so callers can handle failures the
            ' same way for every operation.
            Me.RaiseExceptionIfNecessary
            ' A results array with more than one element still yields only the first as
            ' VehicleManufacturers3Response.
            Return CType(Me.results(0),VehicleManufacturers3Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleModels2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a VehicleModels2Response.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, not Public, so code outside this assembly can read these objects but not create
    ''' them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleModels2Response
        Get
            ' Reading Result from a cancelled outcome throws InvalidOperationException, so check
            ' Cancelled first if cancellation is expected.
            Me.RaiseExceptionIfNecessary
            ' Casting is deferred to each read. An array whose element 0 changes between reads can
            ' yield different objects.
            Return CType(Me.results(0),VehicleModels2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleModels3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result storage for the third model-list operation, read through VehicleModels3Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Null input is stored as is. Result then throws NullReferenceException after the base
        ' check passes.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleModels3Response
        Get
            ' Placed before the array access so a failed call never produces an index or cast
            ' error that would hide the real cause.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as VehicleModels3Response.
            Return CType(Me.results(0),VehicleModels3Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getAxisConfigurationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be an AxisConfigurationsResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array reference for later typed access.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As AxisConfigurationsResponse
        Get
            ' Surfaces the stored error or cancellation as an exception before any result is
            ' returned.
            Me.RaiseExceptionIfNecessary
            ' Converts the first element to AxisConfigurationsResponse. Nothing passes through as
            ' Nothing.
            Return CType(Me.results(0),AxisConfigurationsResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getConstructionTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped results whose first element should be a ConstructionTypesResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The constructor cannot fail on its own: errors in the array only appear when Result is
        ' read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ConstructionTypesResponse
        Get
            ' Error first, then Cancelled, exactly as in the other getters.
            Me.RaiseExceptionIfNecessary
            ' The cast is the only place where the expected response type is enforced.
            Return CType(Me.results(0),ConstructionTypesResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getFuelTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should be a FuelTypesResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference. The base class separately holds the exception, the flag and the
        ' state.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As FuelTypesResponse
        Get
            ' Throws TargetInvocationException if Error is set, otherwise
            ' InvalidOperationException if Cancelled is True.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 typed as FuelTypesResponse.
            Return CType(Me.results(0),FuelTypesResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleIdsByCarTypeManuIdTermCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result storage for the vehicle-id lookup by car type, manufacturer id and term.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array shared with the caller.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleIdsByCarTypeManuIdTermResponse
        Get
            ' Guards the read so a failed lookup cannot be mistaken for an empty response.
            Me.RaiseExceptionIfNecessary
            ' Element 0 is cast to VehicleIdsByCarTypeManuIdTermResponse. A mismatch throws
            ' InvalidCastException.
            Return CType(Me.results(0),VehicleIdsByCarTypeManuIdTermResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleIdsByCarTypeManuIdTerm2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a VehicleIdsByCarTypeManuIdTerm2Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleIdsByCarTypeManuIdTerm2Response
        Get
            ' Same precedence rule: an exception outranks cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored instance itself, typed for this operation.
            Return CType(Me.results(0),VehicleIdsByCarTypeManuIdTerm2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleIdsByCarTypeManuIdModelIdCriteria2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds results whose element 0 should be a VehicleIdsByCarTypeManuIdModelIdCriteria2Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleIdsByCarTypeManuIdModelIdCriteria2Response
        Get
            ' No response is returned for a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' An empty results array fails here with IndexOutOfRangeException once the base check
            ' has passed.
            Return CType(Me.results(0),VehicleIdsByCarTypeManuIdModelIdCriteria2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleIdsByCarTypeManuIdModelIdCriteria3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a VehicleIdsByCarTypeManuIdModelIdCriteria3Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleIdsByCarTypeManuIdModelIdCriteria3Response
        Get
            ' Repeats the base guard on each read.
            Me.RaiseExceptionIfNecessary
            ' Typed access to the first element.
            Return CType(Me.results(0),VehicleIdsByCarTypeManuIdModelIdCriteria3Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleSimplifiedSelection2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result storage for the second simplified-selection operation.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleSimplifiedSelection2Response
        Get
            ' Throws before the cast if Error or Cancelled is set.
            Me.RaiseExceptionIfNecessary
            ' Element 0 is converted to VehicleSimplifiedSelection2Response.
            Return CType(Me.results(0),VehicleSimplifiedSelection2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleSimplifiedSelection3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should be a VehicleSimplifiedSelection3Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleSimplifiedSelection3Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in element 0 is returned as Nothing, not rejected.
            Return CType(Me.results(0),VehicleSimplifiedSelection3Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleSimplifiedSelection4CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should be a VehicleSimplifiedSelection4Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleSimplifiedSelection4Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the first element typed as VehicleSimplifiedSelection4Response.
            Return CType(Me.results(0),VehicleSimplifiedSelection4Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleIdsByKTypeNumberCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds results for the lookup by K-type number.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleIdsByKTypeNumberResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is cast to VehicleIdsByKTypeNumberResponse.
            Return CType(Me.results(0),VehicleIdsByKTypeNumberResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleIdsByMotorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result storage for the by-motor lookup.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleIdsByMotorResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is converted to VehicleIdsByMotorResponse.
            Return CType(Me.results(0),VehicleIdsByMotorResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleIdsByMotor2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should be a VehicleIdsByMotor2Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleIdsByMotor2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast happens only after the base guard passes.
            Return CType(Me.results(0),VehicleIdsByMotor2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleIdsByMarkCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds results for the by-mark lookup.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleIdsByMarkResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as VehicleIdsByMarkResponse.
            Return CType(Me.results(0),VehicleIdsByMarkResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleIdsByVendorIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result storage for the vendor-id lookup.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleIdsByVendorIdResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is cast to VehicleIdsByVendorIdResponse.
            Return CType(Me.results(0),VehicleIdsByVendorIdResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleIdsByVendorId2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should be a VehicleIdsByVendorId2Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleIdsByVendorId2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Typed access to the first element.
            Return CType(Me.results(0),VehicleIdsByVendorId2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleIdsByKeyNumberPlates3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds results for the third key-number-plates lookup.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleIdsByKeyNumberPlates3Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is converted to VehicleIdsByKeyNumberPlates3Response.
            Return CType(Me.results(0),VehicleIdsByKeyNumberPlates3Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleByIdsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should be a VehicleByIdsResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleByIdsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Shares its response type with the StringList variant below. Callers can treat both
            ' outcomes alike.
            Return CType(Me.results(0),VehicleByIdsResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleByIdsStringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Also expects a VehicleByIdsResponse in element 0, the same type as the class above.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleByIdsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Same cast target as the previous class; only the class name differs.
            Return CType(Me.results(0),VehicleByIdsResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleByIds2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should be a VehicleByIds2Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleByIds2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' The same response type is used by the StringList and Single variants that follow.
            Return CType(Me.results(0),VehicleByIds2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleByIds2StringListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Second of three classes expecting VehicleByIds2Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleByIds2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Identical typed read to the classes on either side.
            Return CType(Me.results(0),VehicleByIds2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getVehicleByIds2SingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Third class whose element 0 should be a VehicleByIds2Response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VehicleByIds2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as VehicleByIds2Response after the base guard.
            Return CType(Me.results(0),VehicleByIds2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getAxlesManufacturers2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds results for the second axle-manufacturer list.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As AxlesManufacturers2Response
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is cast to AxlesManufacturers2Response.
            Return CType(Me.results(0),AxlesManufacturers2Response)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getAxleModelsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result storage for the axle-model list.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As AxleModelsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as AxleModelsResponse.
            Return CType(Me.results(0),AxleModelsResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getAxleBrakeSizesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 should be an AxleBrakeSizesResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As AxleBrakeSizesResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Converts the first element after the failure checks.
            Return CType(Me.results(0),AxleBrakeSizesResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class getAxleStylesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds results for the axle-style list. Element 0 should be an AxleStylesResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As AxleStylesResponse
        Get
            ' As in every class here, a recorded error or cancellation throws before the array is
            ' touched.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as AxleStylesResponse. Nothing passes through and a wrong type
            ' throws InvalidCastException.
            Return CType(Me.results(0),AxleStylesResponse)
        End Get
    End Property
End Class
