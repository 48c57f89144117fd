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
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FEPtoVentaResponse
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CbteTipoResponse
            Get
                Me.RaiseExceptionIfNecessary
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
        
        Public ReadOnly Property Result() As DocTipoResponse
            Get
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
        
        Public ReadOnly Property Result() As FEPaisResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FEPaisResponse)
            End Get
        End Property
    End Class
    
End Namespace

Namespace WSPSA4
    
    ''' <summary>
    ''' SOAP client for the taxpayer registry. The binding namespace must match the service's
    ''' namespace character for character, or requests and responses will not map onto these types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PersonaServiceA4SoapBinding", [Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class PersonaServiceA4
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first asynchronous dummy call and then reused, so every call shares one
        ''' delegate instance.
        ''' </summary>
        Private dummyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPersonaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether the caller chose UseDefaultCredentials. While this is False, changing
        ''' Url from a localhost address to a remote one switches default credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter below. At this point the base Url is still
            ' empty, so that setter's local-to-remote check cannot fire.
            Me.Url = My.MySettings.Default.factura_WSPSA4_PersonaServiceA4
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Default credentials are turned on only for a localhost address on port 1024 or
                ' higher. This assignment also sets the explicit flag through the shadowed setter.
                Me.UseDefaultCredentials = true
                ' Must follow the line above, which has just set the flag to True. Resetting it
                ' marks the credential choice as automatic rather than the caller's.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that moving away from a localhost address can undo the automatic
        ''' credential choice.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Sets the base property directly so the explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned only after the check, because the check needs the previous address.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so any assignment by the caller, True or False, counts as
        ''' explicit. After that, Url changes leave the setting alone.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised after dummyAsync finishes, through the synchronization context captured when the
        ''' call started. In Windows Forms that is the UI thread if the call began there.
        ''' </summary>
        Public Event dummyCompleted As dummyCompletedEventHandler
        
        Public Event getPersonaCompleted As getPersonaCompletedEventHandler
        
        ''' <summary>
        ''' Empty SOAPAction, literal document style. Wrapped means the request and response
        ''' elements are named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://a4.soap.ws.server.puc.sr/", ResponseNamespace:="http://a4.soap.ws.server.puc.sr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dummy() As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> dummyReturn
            ' Invoke finds the operation metadata by this name, so it must match the method name.
            ' An empty array means the operation takes no parameters.
            Dim results() As Object = Me.Invoke("dummy", New Object(-1) {})
            ' Element 0 is the deserialized "return" element. Service faults surface as exceptions
            ' from Invoke, not as Nothing here.
            Return CType(results(0),dummyReturn)
        End Function
        
        Public Overloads Sub dummyAsync()
            Me.dummyAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState identifies this call to CancelAsync and comes back in the completed event. Two
        ''' calls running at once must not share the same non-Nothing userState.
        ''' </summary>
        Public Overloads Sub dummyAsync(ByVal userState As Object)
            ' Lazy creation of the callback, so the delegate is allocated only if the asynchronous
            ' form is ever used.
            If (Me.dummyOperationCompleted Is Nothing) Then
                Me.dummyOperationCompleted = AddressOf Me.OndummyOperationCompleted
            End If
            ' Returns at once. The result arrives through OndummyOperationCompleted.
            Me.InvokeAsync("dummy", New Object(-1) {}, Me.dummyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is always the InvokeCompletedEventArgs that InvokeAsync passes to the callback.
        ''' </summary>
        Private Sub OndummyOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the event is Nothing when no handler is attached. In
            ' that case the result is dropped without building event arguments.
            If (Not (Me.dummyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent dummyCompleted(Me, New dummyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same SOAP style as dummy. The token and sign parameters are sent as plain strings with
        ''' no checking on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://a4.soap.ws.server.puc.sr/", ResponseNamespace:="http://a4.soap.ws.server.puc.sr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPersona(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal token As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sign As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal cuitRepresentada As Long, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal idPersona As Long) As <System.Xml.Serialization.XmlElementAttribute("personaReturn", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> personaReturn
            ' The array order must match the parameter order of this method, because the values
            ' are serialized by position. Swapping cuitRepresentada and idPersona would still
            ' compile, since both are Long.
            Dim results() As Object = Me.Invoke("getPersona", New Object() {token, sign, cuitRepresentada, idPersona})
            ' Element 0 is the deserialized personaReturn element.
            Return CType(results(0),personaReturn)
        End Function
        
        ''' <summary>
        ''' Overload with no userState. Only one such call can be outstanding at a time, because a
        ''' second call would reuse the same Nothing state.
        ''' </summary>
        Public Overloads Sub getPersonaAsync(ByVal token As String, ByVal sign As String, ByVal cuitRepresentada As Long, ByVal idPersona As Long)
            Me.getPersonaAsync(token, sign, cuitRepresentada, idPersona, Nothing)
        End Sub
        
        ''' <summary>
        ''' Parameters are the same as getPersona, in the same order, plus userState for
        ''' cancellation and for matching the completed event to this call.
        ''' </summary>
        Public Overloads Sub getPersonaAsync(ByVal token As String, ByVal sign As String, ByVal cuitRepresentada As Long, ByVal idPersona As Long, ByVal userState As Object)
            If (Me.getPersonaOperationCompleted Is Nothing) Then
                Me.getPersonaOperationCompleted = AddressOf Me.OngetPersonaOperationCompleted
            End If
            ' Argument order must match the synchronous method's parameters, because InvokeAsync
            ' reads its metadata by the name "getPersona".
            Me.InvokeAsync("getPersona", New Object() {token, sign, cuitRepresentada, idPersona}, Me.getPersonaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework callback into the typed getPersonaCompleted event.
        ''' </summary>
        Private Sub OngetPersonaOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the result of the asynchronous call is dropped here.
            If (Not (Me.getPersonaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPersonaCompleted(Me, New getPersonaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base CancelAsync is not public. Shadowing exposes it, so callers can cancel by the
        ''' userState they passed to an Async method.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and empty return False before Uri parsing, so an unset address never throws
            ' here.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address throws UriFormatException from here. That exception
            ' reaches the Url setter and the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The host comparison ignores case, so "LOCALHOST" and "localhost" both match.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Response body of the dummy operation: three strings describing the service's servers. An
    ''' element missing from the response leaves its property as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class dummyReturn
        
        Private appserverField As String
        
        Private authserverField As String
        
        Private dbserverField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property appserver() As String
            Get
                Return Me.appserverField
            End Get
            Set
                Me.appserverField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property authserver() As String
            Get
                Return Me.authserverField
            End Get
            Set
                Me.authserverField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dbserver() As String
            Get
                Return Me.dbserverField
            End Get
            Set
                Me.dbserverField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Phone entry in a registry record. Elements are unqualified, so they are read without a
    ''' namespace prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class telefono
        
        Private numeroField As Long
        
        ''' <summary>
        ''' Tells whether the numero element was present. A Long cannot be Nothing, so without this
        ''' flag a missing number could not be told apart from 0.
        ''' </summary>
        Private numeroFieldSpecified As Boolean
        
        Private tipoLineaField As String
        
        Private tipoTelefonoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property numero() As Long
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer pairs this with numero by name. On reading, False means numero was absent
        ''' and holds 0. On writing, False leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroSpecified() As Boolean
            Get
                Return Me.numeroFieldSpecified
            End Get
            Set
                Me.numeroFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoLinea() As String
            Get
                Return Me.tipoLineaField
            End Get
            Set
                Me.tipoLineaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoTelefono() As String
            Get
                Return Me.tipoTelefonoField
            End Get
            Set
                Me.tipoTelefonoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Relation between idPersona and idPersonaAsociada, with start and expiry dates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class relacion
        
        Private ffRelacionField As Date
        
        ''' <summary>
        ''' Dates have no Nothing value. When the element is absent, ffRelacion holds Date.MinValue
        ''' and this flag is False.
        ''' </summary>
        Private ffRelacionFieldSpecified As Boolean
        
        Private ffVencimientoField As Date
        
        Private ffVencimientoFieldSpecified As Boolean
        
        Private idPersonaField As Long
        
        Private idPersonaFieldSpecified As Boolean
        
        Private idPersonaAsociadaField As Long
        
        Private idPersonaAsociadaFieldSpecified As Boolean
        
        Private subtipoRelacionField As String
        
        Private tipoRelacionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ffRelacion() As Date
            Get
                Return Me.ffRelacionField
            End Get
            Set
                Me.ffRelacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this before using ffRelacion, which is Date.MinValue when the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ffRelacionSpecified() As Boolean
            Get
                Return Me.ffRelacionFieldSpecified
            End Get
            Set
                Me.ffRelacionFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ffVencimiento() As Date
            Get
                Return Me.ffVencimientoField
            End Get
            Set
                Me.ffVencimientoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When False, ffVencimiento was absent and its value is Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ffVencimientoSpecified() As Boolean
            Get
                Return Me.ffVencimientoFieldSpecified
            End Get
            Set
                Me.ffVencimientoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property idPersona() As Long
            Get
                Return Me.idPersonaField
            End Get
            Set
                Me.idPersonaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idPersonaSpecified() As Boolean
            Get
                Return Me.idPersonaFieldSpecified
            End Get
            Set
                Me.idPersonaFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property idPersonaAsociada() As Long
            Get
                Return Me.idPersonaAsociadaField
            End Get
            Set
                Me.idPersonaAsociadaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idPersonaAsociadaSpecified() As Boolean
            Get
                Return Me.idPersonaAsociadaFieldSpecified
            End Get
            Set
                Me.idPersonaAsociadaFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property subtipoRelacion() As String
            Get
                Return Me.subtipoRelacionField
            End Get
            Set
                Me.subtipoRelacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoRelacion() As String
            Get
                Return Me.tipoRelacionField
            End Get
            Set
                Me.tipoRelacionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Regime entry for a tax. Every Integer member has a Specified flag because 0 cannot show that
    ''' an element was missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class regimen
        
        Private descripcionRegimenField As String
        
        Private diaPeriodoField As Integer
        
        ''' <summary>
        ''' When False, diaPeriodo was absent and holds 0.
        ''' </summary>
        Private diaPeriodoFieldSpecified As Boolean
        
        Private estadoField As String
        
        Private idImpuestoField As Integer
        
        Private idImpuestoFieldSpecified As Boolean
        
        Private idRegimenField As Integer
        
        Private idRegimenFieldSpecified As Boolean
        
        Private periodoField As Integer
        
        Private periodoFieldSpecified As Boolean
        
        Private tipoRegimenField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descripcionRegimen() As String
            Get
                Return Me.descripcionRegimenField
            End Get
            Set
                Me.descripcionRegimenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property diaPeriodo() As Integer
            Get
                Return Me.diaPeriodoField
            End Get
            Set
                Me.diaPeriodoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property diaPeriodoSpecified() As Boolean
            Get
                Return Me.diaPeriodoFieldSpecified
            End Get
            Set
                Me.diaPeriodoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property idImpuesto() As Integer
            Get
                Return Me.idImpuestoField
            End Get
            Set
                Me.idImpuestoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idImpuestoSpecified() As Boolean
            Get
                Return Me.idImpuestoFieldSpecified
            End Get
            Set
                Me.idImpuestoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property idRegimen() As Integer
            Get
                Return Me.idRegimenField
            End Get
            Set
                Me.idRegimenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idRegimenSpecified() As Boolean
            Get
                Return Me.idRegimenFieldSpecified
            End Get
            Set
                Me.idRegimenFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property periodo() As Integer
            Get
                Return Me.periodoField
            End Get
            Set
                Me.periodoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoSpecified() As Boolean
            Get
                Return Me.periodoFieldSpecified
            End Get
            Set
                Me.periodoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoRegimen() As String
            Get
                Return Me.tipoRegimenField
            End Get
            Set
                Me.tipoRegimenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Tax registration entry. ffInscripcion and the Integer members rely on their Specified flags,
    ''' since absence otherwise reads as Date.MinValue or 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class impuesto
        
        Private descripcionImpuestoField As String
        
        Private diaPeriodoField As Integer
        
        Private diaPeriodoFieldSpecified As Boolean
        
        Private estadoField As String
        
        Private ffInscripcionField As Date
        
        ''' <summary>
        ''' When False, ffInscripcion was absent and holds Date.MinValue.
        ''' </summary>
        Private ffInscripcionFieldSpecified As Boolean
        
        Private idImpuestoField As Integer
        
        Private idImpuestoFieldSpecified As Boolean
        
        Private periodoField As Integer
        
        Private periodoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descripcionImpuesto() As String
            Get
                Return Me.descripcionImpuestoField
            End Get
            Set
                Me.descripcionImpuestoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property diaPeriodo() As Integer
            Get
                Return Me.diaPeriodoField
            End Get
            Set
                Me.diaPeriodoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property diaPeriodoSpecified() As Boolean
            Get
                Return Me.diaPeriodoFieldSpecified
            End Get
            Set
                Me.diaPeriodoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ffInscripcion() As Date
            Get
                Return Me.ffInscripcionField
            End Get
            Set
                Me.ffInscripcionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ffInscripcionSpecified() As Boolean
            Get
                Return Me.ffInscripcionFieldSpecified
            End Get
            Set
                Me.ffInscripcionFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property idImpuesto() As Integer
            Get
                Return Me.idImpuestoField
            End Get
            Set
                Me.idImpuestoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idImpuestoSpecified() As Boolean
            Get
                Return Me.idImpuestoFieldSpecified
            End Get
            Set
                Me.idImpuestoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property periodo() As Integer
            Get
                Return Me.periodoField
            End Get
            Set
                Me.periodoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoSpecified() As Boolean
            Get
                Return Me.periodoFieldSpecified
            End Get
            Set
                Me.periodoFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' E-mail entry. All members are strings, so a missing element simply leaves Nothing, and no
    ''' Specified flags are needed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class email
        
        Private direccionField As String
        
        Private estadoField As String
        
        Private tipoEmailField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoEmail() As String
            Get
                Return Me.tipoEmailField
            End Get
            Set
                Me.tipoEmailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Address entry. Only idProvincia and orden are value types with Specified flags. A missing
    ''' string element is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class domicilio
        
        Private codPostalField As String
        
        Private datoAdicionalField As String
        
        Private descripcionProvinciaField As String
        
        Private direccionField As String
        
        Private idProvinciaField As Integer
        
        Private idProvinciaFieldSpecified As Boolean
        
        Private localidadField As String
        
        Private ordenField As Integer
        
        ''' <summary>
        ''' When False, orden was absent and its value 0 carries no meaning.
        ''' </summary>
        Private ordenFieldSpecified As Boolean
        
        Private tipoDatoAdicionalField As String
        
        Private tipoDomicilioField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codPostal() As String
            Get
                Return Me.codPostalField
            End Get
            Set
                Me.codPostalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property datoAdicional() As String
            Get
                Return Me.datoAdicionalField
            End Get
            Set
                Me.datoAdicionalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descripcionProvincia() As String
            Get
                Return Me.descripcionProvinciaField
            End Get
            Set
                Me.descripcionProvinciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property idProvincia() As Integer
            Get
                Return Me.idProvinciaField
            End Get
            Set
                Me.idProvinciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idProvinciaSpecified() As Boolean
            Get
                Return Me.idProvinciaFieldSpecified
            End Get
            Set
                Me.idProvinciaFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property localidad() As String
            Get
                Return Me.localidadField
            End Get
            Set
                Me.localidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property orden() As Integer
            Get
                Return Me.ordenField
            End Get
            Set
                Me.ordenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ordenSpecified() As Boolean
            Get
                Return Me.ordenFieldSpecified
            End Get
            Set
                Me.ordenFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoDatoAdicional() As String
            Get
                Return Me.tipoDatoAdicionalField
            End Get
            Set
                Me.tipoDatoAdicionalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoDomicilio() As String
            Get
                Return Me.tipoDomicilioField
            End Get
            Set
                Me.tipoDomicilioField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Dependency entry. A False idDependenciaSpecified means idDependencia was absent, so its 0 is
    ''' not an identifier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class dependencia
        
        Private descripcionDependenciaField As String
        
        Private idDependenciaField As Integer
        
        Private idDependenciaFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descripcionDependencia() As String
            Get
                Return Me.descripcionDependenciaField
            End Get
            Set
                Me.descripcionDependenciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property idDependencia() As Integer
            Get
                Return Me.idDependenciaField
            End Get
            Set
                Me.idDependenciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idDependenciaSpecified() As Boolean
            Get
                Return Me.idDependenciaFieldSpecified
            End Get
            Set
                Me.idDependenciaFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
