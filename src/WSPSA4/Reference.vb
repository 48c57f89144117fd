' PersonaServiceA4 calls a SOAP service over HTTP and maps its XML replies onto plain data
' classes. getPersona sends token, sign, cuitRepresentada and idPersona and returns a
' personaReturn that holds a metadata block and one persona. The persona's actividad, categoria,
' domicilio, email, impuesto, regimen, relacion and telefono arrays arrive as repeated child
' elements; dummy returns three strings. Each operation also has an Async form that reports
' through a Completed event, whose typed Result rethrows the call's error. The proxy's Url and
' UseDefaultCredentials share one flag that decides whether changing the endpoint also drops
' default credentials.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSPSA4
    
    ''' <summary>
    ''' This is the client proxy for the PersonaServiceA4SoapBinding binding. The inherited
    ''' SoapHttpClientProtocol does all the HTTP and XML work, guided by the SoapDocumentMethod
    ''' attribute on each operation. Url and the credential settings belong to the instance, so they
    ''' apply to every later call made through it, both synchronous and asynchronous.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PersonaServiceA4SoapBinding", [Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class PersonaServiceA4
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This is the callback handed to InvokeAsync for dummy. It is created on the first
        ''' dummyAsync call and reused afterwards, so later calls do not build a new delegate.
        ''' </summary>
        Private dummyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the getPersona counterpart of dummyOperationCompleted. It is also created lazily
        ''' on the first getPersonaAsync call and then shared by every later one.
        ''' </summary>
        Private getPersonaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The constructor sets this to False only when it turned default credentials on by itself
        ''' because the configured Url is local. Any assignment through the UseDefaultCredentials
        ''' property sets it to True. The Url setter reads it to decide whether leaving a local
        ''' endpoint should undo that automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The constructor reads the endpoint from application settings, then decides on
        ''' credentials. For example, a setting pointing at localhost on port 8080 passes
        ''' IsLocalFileSystemWebService, so default credentials are switched on and marked as
        ''' automatic. Any other Url leaves the base credential setting alone and marks it explicit,
        ''' so later Url changes never touch it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below rather than the base
            ' property directly, so the settings value goes through the same credential rule as
            ' any later change.
            Me.Url = My.MySettings.Default.factura_WSPSA4_PersonaServiceA4
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed property, which sets
                ' useDefaultCredentialsSetExplicitly to True as a side effect. The next line must
                ' follow it to set the flag back to False. Otherwise a later move to a remote Url
                ' would keep default credentials on.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint the flag is set here, so the Url setter's reset rule can
                ' never fire for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This property uses Shadows, not Overrides, so its logic runs only when the proxy is
        ''' reached through a PersonaServiceA4-typed reference. Code holding the same object as a
        ''' SoapHttpClientProtocol sets the base Url directly and skips the credential reset.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are dropped only when all three conditions hold: the current
                ' URL is local, the constructor chose the setting automatically, and the new URL
                ' is not local. For example, starting at localhost port 8080 and moving to another
                ' host turns them off, while moving to localhost port 9090 keeps them. AndAlso
                ' short-circuits, so the new value is parsed only when the first two conditions
                ' are true. In that case a malformed value throws before MyBase.Url changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so the explicit flag stays False.
                    ' Going through Me.UseDefaultCredentials would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' This must come after the check, which reads the old MyBase.Url. Assigning first
                ' would compare the new URL with itself, and the reset could never fire.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property is shadowed for the same reason as Url. Any assignment through it, even
        ''' one repeating the current value, marks the choice as explicit, so later Url changes
        ''' leave it alone.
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
        ''' This event is raised when a dummyAsync call finishes. VB backs it with the hidden field
        ''' dummyCompletedEvent, which OndummyOperationCompleted tests for Nothing before building
        ''' any event args.
        ''' </summary>
        Public Event dummyCompleted As dummyCompletedEventHandler
        
        ''' <summary>
        ''' This event is raised when a getPersonaAsync call finishes. Its args carry Error,
        ''' Cancelled and UserState alongside the typed Result.
        ''' </summary>
        Public Event getPersonaCompleted As getPersonaCompletedEventHandler
        
        ''' <summary>
        ''' The call is document/literal and wrapped: the request is an empty dummy element in the
        ''' a4 namespace. The reply wrapper holds one unqualified element named return, which maps
        ''' to dummyReturn. The empty first argument is the SOAPAction value sent with the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://a4.soap.ws.server.puc.sr/", ResponseNamespace:="http://a4.soap.ws.server.puc.sr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dummy() As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> dummyReturn
            ' New Object(-1) {} is a zero-length argument array because the operation takes no
            ' parameters. Invoke blocks until the reply is parsed and raises SoapException on a
            ' SOAP fault or WebException on a transport failure.
            Dim results() As Object = Me.Invoke("dummy", New Object(-1) {})
            ' The first slot of results holds the deserialized return element.
            Return CType(results(0),dummyReturn)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the user state, so the UserState in the completed
        ''' event's args will be Nothing.
        ''' </summary>
        Public Overloads Sub dummyAsync()
            Me.dummyAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This method returns at once, and the outcome arrives later through dummyCompleted.
        ''' userState travels unchanged into the event args' UserState and is the value CancelAsync
        ''' uses to pick out this call.
        ''' </summary>
        Public Overloads Sub dummyAsync(ByVal userState As Object)
            If (Me.dummyOperationCompleted Is Nothing) Then
                Me.dummyOperationCompleted = AddressOf Me.OndummyOperationCompleted
            End If
            ' When the call finishes, InvokeAsync calls dummyOperationCompleted with an
            ' InvokeCompletedEventArgs. It holds the results array, any exception, the cancelled
            ' flag and the same userState.
            Me.InvokeAsync("dummy", New Object(-1) {}, Me.dummyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This method adapts the untyped completion callback into the typed dummyCompleted event.
        ''' </summary>
        Private Sub OndummyOperationCompleted(ByVal arg As Object)
            ' When nobody has subscribed, the outcome is dropped, including any error, and nothing
            ' is raised or rethrown.
            If (Not (Me.dummyCompletedEvent) Is Nothing) Then
                ' The cast holds because this private method is reached only through
                ' dummyOperationCompleted, which is passed to InvokeAsync and nowhere else.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is passed on unchanged. The cast to dummyReturn happens
                ' later in dummyCompletedEventArgs.Result, after the error and cancellation
                ' checks.
                RaiseEvent dummyCompleted(Me, New dummyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request element getPersona contains unqualified token, sign, cuitRepresentada and
        ''' idPersona elements in parameter order. The reply's personaReturn element deserializes
        ''' into the personaReturn class. The two Long parameters are written as plain integer text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://a4.soap.ws.server.puc.sr/", ResponseNamespace:="http://a4.soap.ws.server.puc.sr/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPersona(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal token As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sign As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal cuitRepresentada As Long, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal idPersona As Long) As <System.Xml.Serialization.XmlElementAttribute("personaReturn", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> personaReturn
            ' Invoke matches array positions to this method's attributed parameters. If the array
            ' and the parameter list are reordered separately, values are sent under the wrong
            ' element names.
            Dim results() As Object = Me.Invoke("getPersona", New Object() {token, sign, cuitRepresentada, idPersona})
            ' Only the first slot is read. It holds the deserialized personaReturn element of the
            ' reply.
            Return CType(results(0),personaReturn)
        End Function
        
        ''' <summary>
        ''' This overload starts the call with Nothing as user state, so a handler cannot tell this
        ''' call apart from other stateless ones by UserState.
        ''' </summary>
        Public Overloads Sub getPersonaAsync(ByVal token As String, ByVal sign As String, ByVal cuitRepresentada As Long, ByVal idPersona As Long)
            Me.getPersonaAsync(token, sign, cuitRepresentada, idPersona, Nothing)
        End Sub
        
        ''' <summary>
        ''' The four values are placed in a new array now, so changing the caller's variables after
        ''' this returns does not alter the request. The reply arrives through getPersonaCompleted.
        ''' </summary>
        Public Overloads Sub getPersonaAsync(ByVal token As String, ByVal sign As String, ByVal cuitRepresentada As Long, ByVal idPersona As Long, ByVal userState As Object)
            ' The delegate is created on first use and reused by every later getPersonaAsync call
            ' on this instance.
            If (Me.getPersonaOperationCompleted Is Nothing) Then
                Me.getPersonaOperationCompleted = AddressOf Me.OngetPersonaOperationCompleted
            End If
            ' The argument order must stay identical to the synchronous getPersona call, since
            ' both map positions onto the same parameter list.
            Me.InvokeAsync("getPersona", New Object() {token, sign, cuitRepresentada, idPersona}, Me.getPersonaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback turns the InvokeCompletedEventArgs from InvokeAsync into a
        ''' getPersonaCompletedEventArgs and raises the typed event.
        ''' </summary>
        Private Sub OngetPersonaOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the finished call's result or error is discarded here.
            If (Not (Me.getPersonaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is kept raw, and Result casts its first slot to personaReturn
                ' only when a handler reads it.
                RaiseEvent getPersonaCompleted(Me, New getPersonaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This makes the base class's protected CancelAsync callable from outside. It cancels the
        ''' pending call that was started with the same userState object. That call's completion
        ''' then reports Cancelled, and its Result throws instead of returning.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A url that is Nothing, or is the String.Empty reference, returns False without being
            ' parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New System.Uri throws UriFormatException for a relative or malformed string. Neither
            ' caller catches it, so a bad settings value fails the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is either the explicit port or the scheme's default, so an http URL without a
            ' port counts as 80 and fails the 1024 test.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' This is the reply of dummy: three string elements. Each stays Nothing when its element is
    ''' missing, because the serializer sets only the members it finds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class dummyReturn
        
        ''' <summary>
        ''' The three backing fields hold the values read from the appserver, authserver and
        ''' dbserver elements. The properties expose them unchanged.
        ''' </summary>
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
    ''' This is one telefono entry in persona. numero is a Long, which cannot be Nothing, so it is
    ''' paired with numeroSpecified. The two strings need no flag because Nothing already means the
    ''' element was absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class telefono
        
        Private numeroField As Long
        
        ''' <summary>
        ''' XmlSerializer sets this to True when numero appears in the XML, and writes numero only
        ''' when it is True. For example, a reply without numero leaves numero at 0 and
        ''' numeroSpecified False, which tells it apart from an actual 0.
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
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with numero
        ''' purely by the name numero plus Specified, so renaming either member breaks the pairing.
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
    ''' A relacion links idPersona to idPersonaAsociada and carries tipoRelacion, subtipoRelacion
    ''' and two dates. Each Date and Long member has its own Specified flag, while the strings rely
    ''' on Nothing for absence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class relacion
        
        Private ffRelacionField As Date
        
        ''' <summary>
        ''' When ffRelacion is missing, the field keeps the Date default, January 1 of year 1, and
        ''' this flag stays False. Test the flag before treating the date as real.
        ''' </summary>
        Private ffRelacionFieldSpecified As Boolean
        
        Private ffVencimientoField As Date
        
        ''' <summary>
        ''' This works the same way for ffVencimiento: a False flag means the element was absent and
        ''' the Date value is only the default.
        ''' </summary>
        Private ffVencimientoFieldSpecified As Boolean
        
        Private idPersonaField As Long
        
        ''' <summary>
        ''' When this is False, idPersona reads 0 only because nothing was received. The flag is
        ''' what separates that from a transmitted 0.
        ''' </summary>
        Private idPersonaFieldSpecified As Boolean
        
        Private idPersonaAsociadaField As Long
        
        ''' <summary>
        ''' This is the presence flag for idPersonaAsociada, with the same meaning as the flag for
        ''' idPersona.
        ''' </summary>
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
        ''' The flag is excluded from the XML by XmlIgnore and tied to ffRelacion by its name alone.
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
    ''' Each regimen entry pairs descripcionRegimen, estado and tipoRegimen strings with four
    ''' Integer members: diaPeriodo, idImpuesto, idRegimen and periodo. Each Integer member carries
    ''' a Specified flag that records whether its element was present.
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
        ''' This stays False when diaPeriodo was absent, and diaPeriodo then reads 0.
        ''' </summary>
        Private diaPeriodoFieldSpecified As Boolean
        
        Private estadoField As String
        
        Private idImpuestoField As Integer
        
        ''' <summary>
        ''' idImpuesto here holds a value of the same kind as impuesto.idImpuesto and
        ''' categoria.idImpuesto, but nothing in this code links the objects together. Matching them
        ''' is up to the caller, and only after checking this flag.
        ''' </summary>
        Private idImpuestoFieldSpecified As Boolean
        
        Private idRegimenField As Integer
        
        ''' <summary>
        ''' This is the presence flag for idRegimen. Without it, a missing element and a regimen
        ''' numbered 0 look the same.
        ''' </summary>
        Private idRegimenFieldSpecified As Boolean
        
        Private periodoField As Integer
        
        ''' <summary>
        ''' This is the presence flag for periodo, read and written under the same rule as the other
        ''' flags.
        ''' </summary>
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
        
        ''' <summary>
        ''' This flag must keep the exact name diaPeriodoSpecified so that XmlSerializer finds it
        ''' for diaPeriodo.
        ''' </summary>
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
    ''' Each impuesto entry has descripcionImpuesto and estado strings, the Integer members
    ''' diaPeriodo, idImpuesto and periodo, and the Date ffInscripcion. Each Integer and Date member
    ''' has a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class impuesto
        
        Private descripcionImpuestoField As String
        
        Private diaPeriodoField As Integer
        
        ''' <summary>
        ''' This is False when diaPeriodo was absent, and diaPeriodo then reads 0.
        ''' </summary>
        Private diaPeriodoFieldSpecified As Boolean
        
        Private estadoField As String
        
        Private ffInscripcionField As Date
        
        ''' <summary>
        ''' When ffInscripcion is absent, this stays False and the date holds the Date default. Test
        ''' the flag before displaying or comparing the date.
        ''' </summary>
        Private ffInscripcionFieldSpecified As Boolean
        
        Private idImpuestoField As Integer
        
        ''' <summary>
        ''' This is the presence flag for idImpuesto, the Integer that regimen and categoria also
        ''' carry under the same name.
        ''' </summary>
        Private idImpuestoFieldSpecified As Boolean
        
        Private periodoField As Integer
        
        ''' <summary>
        ''' This is the presence flag for periodo.
        ''' </summary>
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
        
        ''' <summary>
        ''' This flag is excluded from the XML and paired with ffInscripcion by its name.
        ''' </summary>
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
    ''' An email entry has only string members: direccion, estado and tipoEmail. A missing element
    ''' leaves its member Nothing, so no Specified flags are needed.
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
    ''' A domicilio entry has mostly string members, plus two Integers, idProvincia and orden, each
    ''' guarded by a Specified flag. descripcionProvincia is carried separately from idProvincia,
    ''' and nothing in this code checks that they agree.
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
        
        ''' <summary>
        ''' When this is False, idProvincia is 0 only by default, so use descripcionProvincia or
        ''' skip the field.
        ''' </summary>
        Private idProvinciaFieldSpecified As Boolean
        
        Private localidadField As String
        
        ''' <summary>
        ''' orden is kept as received. Entries in persona.domicilio stay in XML order, and nothing
        ''' here sorts them by this value.
        ''' </summary>
        Private ordenField As Integer
        
        ''' <summary>
        ''' This is the presence flag for orden, with the same rule as the other flags.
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
        
        ''' <summary>
        ''' This flag is excluded from the XML by XmlIgnore and paired with idProvincia by name.
        ''' </summary>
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
    ''' persona holds a single dependencia, not an array. The Integer idDependencia has a presence
    ''' flag, and descripcionDependencia is a plain string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")>  _
    Public Class dependencia
        
        Private descripcionDependenciaField As String
        
        Private idDependenciaField As Integer
        
        ''' <summary>
        ''' This is False when idDependencia was absent, and idDependencia then reads 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' This flag is excluded from the XML and matched to idDependencia by its name.
        ''' </summary>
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
    
    ''' <summary>
    ''' A categoria entry has descripcionCategoria and estado strings plus three Integer members:
    ''' idCategoria, idImpuesto and periodo. Each Integer member has a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")> _
    Public Class categoria

        Private descripcionCategoriaField As String

        Private estadoField As String

        Private idCategoriaField As Integer

        ''' <summary>
        ''' This stays False when idCategoria was missing, and idCategoria then reads 0.
        ''' </summary>
        Private idCategoriaFieldSpecified As Boolean

        Private idImpuestoField As Integer

        ''' <summary>
        ''' This is the presence flag for idImpuesto within a categoria.
        ''' </summary>
        Private idImpuestoFieldSpecified As Boolean

        Private periodoField As Integer

        ''' <summary>
        ''' This is the presence flag for periodo. An absent periodo reads 0 with this flag False.
        ''' </summary>
        Private periodoFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descripcionCategoria() As String
            Get
                Return Me.descripcionCategoriaField
            End Get
            Set(value As String)
                Me.descripcionCategoriaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set(value As String)
                Me.estadoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property idCategoria() As Integer
            Get
                Return Me.idCategoriaField
            End Get
            Set(value As Integer)
                Me.idCategoriaField = value
            End Set
        End Property

        ''' <summary>
        ''' The flag is excluded from the XML by XmlIgnore and must keep the name
        ''' idCategoriaSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property idCategoriaSpecified() As Boolean
            Get
                Return Me.idCategoriaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.idCategoriaFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property idImpuesto() As Integer
            Get
                Return Me.idImpuestoField
            End Get
            Set(value As Integer)
                Me.idImpuestoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property idImpuestoSpecified() As Boolean
            Get
                Return Me.idImpuestoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.idImpuestoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property periodo() As Integer
            Get
                Return Me.periodoField
            End Get
            Set(value As Integer)
                Me.periodoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property periodoSpecified() As Boolean
            Get
                Return Me.periodoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.periodoFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An actividad entry has a descripcionActividad string, a Long idActividad and two Integers,
    ''' nomenclador and orden. It also has periodo, and each numeric member has a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")> _
    Public Class actividad

        Private descripcionActividadField As String

        Private idActividadField As Long

        ''' <summary>
        ''' idActividad is a Long, unlike most ids in these classes. This flag says whether it was
        ''' received.
        ''' </summary>
        Private idActividadFieldSpecified As Boolean

        Private nomencladorField As Integer

        ''' <summary>
        ''' This is the presence flag for nomenclador.
        ''' </summary>
        Private nomencladorFieldSpecified As Boolean

        Private ordenField As Integer

        ''' <summary>
        ''' This is the presence flag for orden. Entries in persona.actividad are kept in XML order,
        ''' not sorted by this value.
        ''' </summary>
        Private ordenFieldSpecified As Boolean

        Private periodoField As Integer

        ''' <summary>
        ''' This is the presence flag for periodo, with the same rule as the other flags.
        ''' </summary>
        Private periodoFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descripcionActividad() As String
            Get
                Return Me.descripcionActividadField
            End Get
            Set(value As String)
                Me.descripcionActividadField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property idActividad() As Long
            Get
                Return Me.idActividadField
            End Get
            Set(value As Long)
                Me.idActividadField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property idActividadSpecified() As Boolean
            Get
                Return Me.idActividadFieldSpecified
            End Get
            Set(value As Boolean)
                Me.idActividadFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property nomenclador() As Integer
            Get
                Return Me.nomencladorField
            End Get
            Set(value As Integer)
                Me.nomencladorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nomencladorSpecified() As Boolean
            Get
                Return Me.nomencladorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nomencladorFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property orden() As Integer
            Get
                Return Me.ordenField
            End Get
            Set(value As Integer)
                Me.ordenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ordenSpecified() As Boolean
            Get
                Return Me.ordenFieldSpecified
            End Get
            Set(value As Boolean)
                Me.ordenFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property periodo() As Integer
            Get
                Return Me.periodoField
            End Get
            Set(value As Integer)
                Me.periodoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property periodoSpecified() As Boolean
            Get
                Return Me.periodoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.periodoFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' persona is the main record inside personaReturn. Its value-type members each have a
    ''' Specified flag. Its strings and its single dependencia are Nothing when absent. Its
    ''' collections are arrays filled from repeated child elements, and they can hold Nothing
    ''' entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")> _
    Public Class persona

        ''' <summary>
        ''' This array is filled from every actividad child element in document order. A nil element
        ''' becomes a Nothing entry, so loops over it should test each item.
        ''' </summary>
        Private actividadField() As actividad

        Private apellidoField As String

        Private cantidadSociosEmpresaMonoField As Integer

        ''' <summary>
        ''' This is False when cantidadSociosEmpresaMono was absent, and the Integer then reads 0.
        ''' </summary>
        Private cantidadSociosEmpresaMonoFieldSpecified As Boolean

        Private categoriaField() As categoria

        ''' <summary>
        ''' Nullable entries let a nil claveInactivaAsociada element become a Nothing entry instead
        ''' of failing to parse as a Long. Each non-Nothing entry carries one received value.
        ''' </summary>
        Private claveInactivaAsociadaField() As System.Nullable(Of Long)

        ''' <summary>
        ''' This is a single child object, unlike the array members. It is Nothing when the
        ''' dependencia element is absent.
        ''' </summary>
        Private dependenciaField As dependencia

        Private domicilioField() As domicilio

        Private emailField() As email

        Private estadoClaveField As String

        Private fechaContratoSocialField As Date

        ''' <summary>
        ''' Each Date member of persona, from fechaContratoSocial to fechaVencimientoMigracion, has
        ''' a flag like this one. When the flag is False, the Date only holds its default value.
        ''' </summary>
        Private fechaContratoSocialFieldSpecified As Boolean

        Private fechaFallecimientoField As Date

        Private fechaFallecimientoFieldSpecified As Boolean

        Private fechaInscripcionField As Date

        Private fechaInscripcionFieldSpecified As Boolean

        Private fechaJubiladoField As Date

        Private fechaJubiladoFieldSpecified As Boolean

        Private fechaNacimientoField As Date

        Private fechaNacimientoFieldSpecified As Boolean

        Private fechaVencimientoMigracionField As Date

        Private fechaVencimientoMigracionFieldSpecified As Boolean

        Private formaJuridicaField As String

        Private idPersonaField As Long

        ''' <summary>
        ''' This is the presence flag for idPersona. It is separate from the idPersona passed to
        ''' getPersona, and nothing here compares the two.
        ''' </summary>
        Private idPersonaFieldSpecified As Boolean

        Private impuestoField() As impuesto

        Private leyJubilacionField As Integer

        ''' <summary>
        ''' This is False when leyJubilacion was absent, and the Integer then reads 0.
        ''' </summary>
        Private leyJubilacionFieldSpecified As Boolean

        Private localidadInscripcionField As String

        Private mesCierreField As Integer

        ''' <summary>
        ''' This is the presence flag for mesCierre. A missing element leaves mesCierre at 0.
        ''' </summary>
        Private mesCierreFieldSpecified As Boolean

        Private nombreField As String

        Private numeroDocumentoField As String

        Private numeroInscripcionField As Long

        ''' <summary>
        ''' This is the presence flag for the Long numeroInscripcion.
        ''' </summary>
        Private numeroInscripcionFieldSpecified As Boolean

        Private organismoInscripcionField As String

        Private organismoOriginanteField As String

        ''' <summary>
        ''' porcentajeCapitalNacional is a Double read as received. Nothing here checks its range,
        ''' so any value the XML parses to is stored as is.
        ''' </summary>
        Private porcentajeCapitalNacionalField As Double

        ''' <summary>
        ''' This is False when porcentajeCapitalNacional was absent, and the value then reads 0.0.
        ''' </summary>
        Private porcentajeCapitalNacionalFieldSpecified As Boolean

        Private provinciaInscripcionField As String

        Private razonSocialField As String

        Private regimenField() As regimen

        Private relacionField() As relacion

        Private sexoField As String

        Private telefonoField() As telefono

        Private tipoClaveField As String

        Private tipoDocumentoField As String

        Private tipoOrganismoOriginanteField As String

        Private tipoPersonaField As String

        Private tipoResidenciaField As String

        ''' <summary>
        ''' An XmlElement with a name on an array property maps to repeated sibling actividad
        ''' elements directly inside persona, with no wrapping list element. IsNullable:=True reads
        ''' and writes a Nothing entry as an element marked xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("actividad", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property actividad() As actividad()
            Get
                Return Me.actividadField
            End Get
            Set(value As actividad())
                Me.actividadField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property apellido() As String
            Get
                Return Me.apellidoField
            End Get
            Set(value As String)
                Me.apellidoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property cantidadSociosEmpresaMono() As Integer
            Get
                Return Me.cantidadSociosEmpresaMonoField
            End Get
            Set(value As Integer)
                Me.cantidadSociosEmpresaMonoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cantidadSociosEmpresaMonoSpecified() As Boolean
            Get
                Return Me.cantidadSociosEmpresaMonoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.cantidadSociosEmpresaMonoFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' categoria uses the same unwrapped, nillable mapping as actividad: one categoria element
        ''' per entry, placed directly inside persona.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("categoria", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property categoria() As categoria()
            Get
                Return Me.categoriaField
            End Get
            Set(value As categoria())
                Me.categoriaField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name plus IsNullable lets each claveInactivaAsociada element map to one
        ''' Nullable(Of Long) entry. A nil element maps to a Nothing entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("claveInactivaAsociada", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property claveInactivaAsociada() As System.Nullable(Of Long)()
            Get
                Return Me.claveInactivaAsociadaField
            End Get
            Set(value As System.Nullable(Of Long)())
                Me.claveInactivaAsociadaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property dependencia() As dependencia
            Get
                Return Me.dependenciaField
            End Get
            Set(value As dependencia)
                Me.dependenciaField = value
            End Set
        End Property

        ''' <summary>
        ''' domicilio entries come from repeated domicilio elements. Their order in the array is
        ''' their order in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("domicilio", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property domicilio() As domicilio()
            Get
                Return Me.domicilioField
            End Get
            Set(value As domicilio())
                Me.domicilioField = value
            End Set
        End Property

        ''' <summary>
        ''' email is an unwrapped, nillable array like the other collections. A persona without
        ''' email elements has no entries here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("email", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property email() As email()
            Get
                Return Me.emailField
            End Get
            Set(value As email())
                Me.emailField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property estadoClave() As String
            Get
                Return Me.estadoClaveField
            End Get
            Set(value As String)
                Me.estadoClaveField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property fechaContratoSocial() As Date
            Get
                Return Me.fechaContratoSocialField
            End Get
            Set(value As Date)
                Me.fechaContratoSocialField = value
            End Set
        End Property

        ''' <summary>
        ''' This flag is excluded from the XML by XmlIgnore and matched to fechaContratoSocial by
        ''' name. Other code must test it before using the date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fechaContratoSocialSpecified() As Boolean
            Get
                Return Me.fechaContratoSocialFieldSpecified
            End Get
            Set(value As Boolean)
                Me.fechaContratoSocialFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property fechaFallecimiento() As Date
            Get
                Return Me.fechaFallecimientoField
            End Get
            Set(value As Date)
                Me.fechaFallecimientoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fechaFallecimientoSpecified() As Boolean
            Get
                Return Me.fechaFallecimientoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.fechaFallecimientoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property fechaInscripcion() As Date
            Get
                Return Me.fechaInscripcionField
            End Get
            Set(value As Date)
                Me.fechaInscripcionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fechaInscripcionSpecified() As Boolean
            Get
                Return Me.fechaInscripcionFieldSpecified
            End Get
            Set(value As Boolean)
                Me.fechaInscripcionFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property fechaJubilado() As Date
            Get
                Return Me.fechaJubiladoField
            End Get
            Set(value As Date)
                Me.fechaJubiladoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fechaJubiladoSpecified() As Boolean
            Get
                Return Me.fechaJubiladoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.fechaJubiladoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property fechaNacimiento() As Date
            Get
                Return Me.fechaNacimientoField
            End Get
            Set(value As Date)
                Me.fechaNacimientoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fechaNacimientoSpecified() As Boolean
            Get
                Return Me.fechaNacimientoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.fechaNacimientoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property fechaVencimientoMigracion() As Date
            Get
                Return Me.fechaVencimientoMigracionField
            End Get
            Set(value As Date)
                Me.fechaVencimientoMigracionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fechaVencimientoMigracionSpecified() As Boolean
            Get
                Return Me.fechaVencimientoMigracionFieldSpecified
            End Get
            Set(value As Boolean)
                Me.fechaVencimientoMigracionFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property formaJuridica() As String
            Get
                Return Me.formaJuridicaField
            End Get
            Set(value As String)
                Me.formaJuridicaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property idPersona() As Long
            Get
                Return Me.idPersonaField
            End Get
            Set(value As Long)
                Me.idPersonaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property idPersonaSpecified() As Boolean
            Get
                Return Me.idPersonaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.idPersonaFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' impuesto entries map one to one to repeated impuesto elements, and a nil element becomes
        ''' a Nothing item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("impuesto", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property impuesto() As impuesto()
            Get
                Return Me.impuestoField
            End Get
            Set(value As impuesto())
                Me.impuestoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property leyJubilacion() As Integer
            Get
                Return Me.leyJubilacionField
            End Get
            Set(value As Integer)
                Me.leyJubilacionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property leyJubilacionSpecified() As Boolean
            Get
                Return Me.leyJubilacionFieldSpecified
            End Get
            Set(value As Boolean)
                Me.leyJubilacionFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property localidadInscripcion() As String
            Get
                Return Me.localidadInscripcionField
            End Get
            Set(value As String)
                Me.localidadInscripcionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property mesCierre() As Integer
            Get
                Return Me.mesCierreField
            End Get
            Set(value As Integer)
                Me.mesCierreField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property mesCierreSpecified() As Boolean
            Get
                Return Me.mesCierreFieldSpecified
            End Get
            Set(value As Boolean)
                Me.mesCierreFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set(value As String)
                Me.nombreField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property numeroDocumento() As String
            Get
                Return Me.numeroDocumentoField
            End Get
            Set(value As String)
                Me.numeroDocumentoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property numeroInscripcion() As Long
            Get
                Return Me.numeroInscripcionField
            End Get
            Set(value As Long)
                Me.numeroInscripcionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property numeroInscripcionSpecified() As Boolean
            Get
                Return Me.numeroInscripcionFieldSpecified
            End Get
            Set(value As Boolean)
                Me.numeroInscripcionFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property organismoInscripcion() As String
            Get
                Return Me.organismoInscripcionField
            End Get
            Set(value As String)
                Me.organismoInscripcionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property organismoOriginante() As String
            Get
                Return Me.organismoOriginanteField
            End Get
            Set(value As String)
                Me.organismoOriginanteField = value
            End Set
        End Property

        ''' <summary>
        ''' This Double member is paired with porcentajeCapitalNacionalSpecified, so a real 0.0 and
        ''' a missing element can be told apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property porcentajeCapitalNacional() As Double
            Get
                Return Me.porcentajeCapitalNacionalField
            End Get
            Set(value As Double)
                Me.porcentajeCapitalNacionalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property porcentajeCapitalNacionalSpecified() As Boolean
            Get
                Return Me.porcentajeCapitalNacionalFieldSpecified
            End Get
            Set(value As Boolean)
                Me.porcentajeCapitalNacionalFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property provinciaInscripcion() As String
            Get
                Return Me.provinciaInscripcionField
            End Get
            Set(value As String)
                Me.provinciaInscripcionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property razonSocial() As String
            Get
                Return Me.razonSocialField
            End Get
            Set(value As String)
                Me.razonSocialField = value
            End Set
        End Property

        ''' <summary>
        ''' regimen uses the same unwrapped, nillable array mapping as the other collections of
        ''' persona.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("regimen", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property regimen() As regimen()
            Get
                Return Me.regimenField
            End Get
            Set(value As regimen())
                Me.regimenField = value
            End Set
        End Property

        ''' <summary>
        ''' relacion entries keep their XML order. Each may be Nothing when its element was sent as
        ''' nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("relacion", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property relacion() As relacion()
            Get
                Return Me.relacionField
            End Get
            Set(value As relacion())
                Me.relacionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property sexo() As String
            Get
                Return Me.sexoField
            End Get
            Set(value As String)
                Me.sexoField = value
            End Set
        End Property

        ''' <summary>
        ''' telefono is the last of the unwrapped, nillable arrays in persona.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("telefono", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property telefono() As telefono()
            Get
                Return Me.telefonoField
            End Get
            Set(value As telefono())
                Me.telefonoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property tipoClave() As String
            Get
                Return Me.tipoClaveField
            End Get
            Set(value As String)
                Me.tipoClaveField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property tipoDocumento() As String
            Get
                Return Me.tipoDocumentoField
            End Get
            Set(value As String)
                Me.tipoDocumentoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property tipoOrganismoOriginante() As String
            Get
                Return Me.tipoOrganismoOriginanteField
            End Get
            Set(value As String)
                Me.tipoOrganismoOriginanteField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property tipoPersona() As String
            Get
                Return Me.tipoPersonaField
            End Get
            Set(value As String)
                Me.tipoPersonaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property tipoResidencia() As String
            Get
                Return Me.tipoResidenciaField
            End Get
            Set(value As String)
                Me.tipoResidenciaField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The metadata block of personaReturn holds the fechaHora date, guarded by a Specified flag,
    ''' and the servidor string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")> _
    Public Class metadata

        Private fechaHoraField As Date

        ''' <summary>
        ''' When this is False, fechaHora holds the Date default rather than a received value.
        ''' </summary>
        Private fechaHoraFieldSpecified As Boolean

        Private servidorField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property fechaHora() As Date
            Get
                Return Me.fechaHoraField
            End Get
            Set(value As Date)
                Me.fechaHoraField = value
            End Set
        End Property

        ''' <summary>
        ''' This flag is excluded from the XML and paired with fechaHora by its name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fechaHoraSpecified() As Boolean
            Get
                Return Me.fechaHoraFieldSpecified
            End Get
            Set(value As Boolean)
                Me.fechaHoraFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property servidor() As String
            Get
                Return Me.servidorField
            End Get
            Set(value As String)
                Me.servidorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This is the top-level reply of getPersona. metadata and persona are each Nothing when their
    ''' element is absent, so check persona before reading its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://a4.soap.ws.server.puc.sr/")> _
    Public Class personaReturn

        ''' <summary>
        ''' This holds the metadata element of the reply.
        ''' </summary>
        Private metadataField As metadata

        ''' <summary>
        ''' This holds the persona element, the record the caller usually wants.
        ''' </summary>
        Private personaField As persona

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property metadata() As metadata
            Get
                Return Me.metadataField
            End Get
            Set(value As metadata)
                Me.metadataField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property persona() As persona
            Get
                Return Me.personaField
            End Get
            Set(value As persona)
                Me.personaField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This class holds the typed outcome of a dummyAsync call. Its Friend constructor keeps code
    ''' outside this assembly from creating one; here only OndummyOperationCompleted builds it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class dummyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This holds the raw results array from InvokeAsync. Only slot 0, the return element, is
        ''' read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' exception, cancelled and userState go to AsyncCompletedEventArgs, which exposes them as
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As dummyReturn
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException when the call was
                ' cancelled. It throws TargetInvocationException wrapping Error when the call
                ' failed. So results(0) is read only after a successful completion.
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), dummyReturn)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This class holds the typed outcome of a getPersonaAsync call. It is built the same way as
    ''' dummyCompletedEventArgs, but its Result is a personaReturn.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getPersonaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This holds the untouched results array. Slot 0 is the deserialized personaReturn.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The base class keeps the exception, the cancel flag and the user state, and Result
        ''' consults them before casting.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As personaReturn
            Get
                ' A cancelled or failed call throws here instead of returning. Handlers should
                ' check Cancelled and Error first if they want to avoid exceptions.
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), personaReturn)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is the handler signature for dummyCompleted. sender is the PersonaServiceA4 instance
    ''' that raised the event, passed as Me.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")> _
    Public Delegate Sub dummyCompletedEventHandler(ByVal sender As Object, ByVal e As dummyCompletedEventArgs)

    ''' <summary>
    ''' This is the handler signature for getPersonaCompleted. Read e.Result only after checking
    ''' e.Error and e.Cancelled, or be ready for the exceptions Result throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")> _
    Public Delegate Sub getPersonaCompletedEventHandler(ByVal sender As Object, ByVal e As getPersonaCompletedEventArgs)

End Namespace
