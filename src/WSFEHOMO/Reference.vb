Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSFEHOMO
    
    ''' <summary>
    ''' Carries the outcome of an asynchronous FEParamGetTiposConcepto call to the completed event.
    ''' Check Error and Cancelled first, because reading Result after a failed or cancelled call
    ''' throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposConceptoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Deserialized return values of the call. Element 0 is the response object, and it may be
        ''' Nothing when the call failed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly builds the arguments, passing the pieces of the
        ''' InvokeCompletedEventArgs straight through.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands the error, cancel flag and user state to AsyncCompletedEventArgs, which
            ' exposes them unchanged as Error, Cancelled and UserState. A handler serving several
            ' calls at once can compare UserState to tell which one finished.
            MyBase.New(exception, cancelled, userState)
            ' The field keeps this same array object, because assigning an array copies only the
            ' reference. A later change to the array passed in would therefore show through
            ' Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing is cached here: each read repeats the error check and the cast, and no element
        ''' after index 0 is ever looked at.
        ''' </summary>
        Public ReadOnly Property Result() As ConceptoTipoResponse
            Get
                ' This runs before the index so a failed or cancelled call throws from here. An
                ' error comes out wrapped as the inner exception, and a cancellation throws
                ' InvalidOperationException. Element 0 of a possibly empty array is never read in
                ' those cases.
                Me.RaiseExceptionIfNecessary
                ' The cast fails at run time if the service answered with a different type,
                ' because Option Strict is off.
                Return CType(Me.results(0),ConceptoTipoResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern as the concept-type arguments, for the point-of-sale lookup. Result throws when
    ''' the call failed or was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetPtosVentaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 of this array matters. Result reads it, and nothing else in the class
        ''' touches the field after the constructor.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the same parameters, in the same order, as every other constructor in this
        ''' namespace. Results and userState are both typed Object, so swapping them would still
        ''' compile but make Result read the wrong object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FEPtoVentaResponse
            Get
                ' Error is tested before Cancelled, so a call carrying both an exception and the
                ' cancel flag reports the wrapped exception rather than the cancellation.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to Nothing without error. With results = {Nothing}
                ' and no error, Result returns Nothing, so handlers should test for it before
                ' reading the response's fields.
                Return CType(Me.results(0),FEPtoVentaResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern for the voucher-type lookup. Result throws when the call failed or was
    ''' cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposCbteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once in the constructor and read only by Result; no member writes it again.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument is checked here. Nothing for results or exception is stored as given and
        ''' only has an effect when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CbteTipoResponse
            Get
                ' If results itself is Nothing while Error is Nothing and Cancelled is False, this
                ' check passes and the index below throws NullReferenceException. An empty array
                ' gives IndexOutOfRangeException instead, not a wrapped error.
                Me.RaiseExceptionIfNecessary
                ' Two reads of Result return the same element object, unless the array held in
                ' results is changed in between.
                Return CType(Me.results(0),CbteTipoResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern for the document-type lookup. Result throws when the call failed or was
    ''' cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposDocCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The property is typed DocTipoResponse rather than Object, so handlers need no cast of
        ''' their own to reach the response fields.
        ''' </summary>
        Public ReadOnly Property Result() As DocTipoResponse
            Get
                ' A handler that wants to branch without Try can read Error and Cancelled
                ' directly. This call is what turns either of them into an exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DocTipoResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern for the country-type lookup. Result throws when the call failed or was
    ''' cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposPaisesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The getter is the only place in the class where the stored error or cancellation becomes
        ''' an exception. Building the object or reading UserState throws nothing.
        ''' </summary>
        Public ReadOnly Property Result() As FEPaisResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' With a non-Nothing exception, the array may be Nothing or may hold Nothing, and
                ' the check above stops the read before either can matter.
                Return CType(Me.results(0),FEPaisResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for FEParamGetTiposIva, built the same way as those above. The
    ''' attributes make the debugger step over these members, and make Visual Studio open the file
    ''' in the code editor rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposIvaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IvaTipoResponse
            Get
                ' Result can be read any number of times. A failed call throws again on every
                ' read, because the check does not clear Error or Cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),IvaTipoResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for the FEParamGetTiposTributos completion. Result yields an FETributoResponse
    ''' after the same error and cancellation check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposTributosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FETributoResponse
            Get
                ' A handler that wraps this read in Try should catch TargetInvocationException and
                ' read its InnerException to reach the exception stored in Error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FETributoResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for FEParamGetTiposMonedas. Apart from the response type, MonedaResponse, the
    ''' class matches the others line for line.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposMonedasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MonedaResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: with results = {Nothing}, no error and not cancelled, the check
                ' passes, CType turns Nothing into a MonedaResponse of Nothing, and the handler
                ' receives Nothing.
                Return CType(Me.results(0),MonedaResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for FEParamGetTiposOpcional, with Result typed OpcionalTipoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetTiposOpcionalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OpcionalTipoResponse
            Get
                ' Reading Cancelled first lets a handler tell a cancelled lookup from a failed one
                ' without catching anything.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),OpcionalTipoResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for FEParamGetCotizacion, whose Result is typed FECotizacionResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEParamGetCotizacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The base constructor has already recorded the outcome, so the object is complete
            ' once the array is stored here.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FECotizacionResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FECotizacionResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for FECompTotXRequest, whose Result is an FERegXReqResponse. The response type
    ''' name differs from the operation name, so search by type when tracing where it is handled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECompTotXRequestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FERegXReqResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Only the first returned value is exposed. Any further elements in results are
                ' kept but unreachable through this class.
                Return CType(Me.results(0),FERegXReqResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for FECompUltimoAutorizado. Result is an FERecuperaLastCbteResponse, which is
    ''' again named apart from the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECompUltimoAutorizadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FERecuperaLastCbteResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' With no error and no cancellation, the outcome depends only on element 0:
                ' Nothing gives Nothing, and an FERecuperaLastCbteResponse is returned as is.
                Return CType(Me.results(0),FERecuperaLastCbteResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for FECAESolicitar, with Result typed FECAEResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECAESolicitarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FECAEResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Every read passes through the check first, so a handler cannot reach a partial
                ' response from a failed call through this property.
                Return CType(Me.results(0),FECAEResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for FECompConsultar, with Result typed FECompConsultaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECompConsultarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FECompConsultaResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler that catches the exception here can still read UserState, because the
                ' base class exposes it without any check.
                Return CType(Me.results(0),FECompConsultaResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for FECAEASolicitar. Result is an FECAEAGetResponse, the same type that the
    ''' FECAEAConsultar arguments below return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECAEASolicitarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FECAEAGetResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FECAEAGetResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Shares FECAEAGetResponse with the FECAEASolicitar arguments, so one routine taking that type
    ''' can process both results. Each event still has its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECAEAConsultarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FECAEAGetResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FECAEAGetResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for FECAEASinMovimientoConsultar. Result is an FECAEASinMovConsResponse, a
    ''' different type from the FECAEASinMovResponse of the informing call further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECAEASinMovimientoConsultarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FECAEASinMovConsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FECAEASinMovConsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for FECAEARegInformativo. Its FECAEAResponse is a different type from
    ''' FECAEAGetResponse despite the similar name, so the two cannot stand in for each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECAEARegInformativoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FECAEAResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FECAEAResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for FECAEASinMovimientoInformar, with Result typed FECAEASinMovResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FECAEASinMovimientoInformarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FECAEASinMovResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FECAEASinMovResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Arguments for FEDummy, with Result typed DummyResponse. The constructor and Result work
    ''' exactly as in the classes above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEDummyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DummyResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' As in every class here, a successful call can still yield Nothing when element 0
                ' is Nothing, so test the value before using it.
                Return CType(Me.results(0),DummyResponse)
            End Get
        End Property
    End Class
    
End Namespace
