' STAND-IN for the SOAP endpoint of AFIP's taxpayer registry (padrón A4, personaServiceA4), which can't
' be had here. Run with Mono on a loopback port: mono padron.exe PORT. It answers the two operations the
' program's proxy (WSPSA4.PersonaServiceA4) calls: dummy, with the state of its servers, and getPersona,
' with the persona of that idPersona in personas.xml beside it, or a SOAP fault when there is none.
' Token and sign are not checked: the sign-in service (WSAA) is not rebuilt.

Module Padron

    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly A4 As XNamespace = "http://a4.soap.ws.server.puc.sr/"
    ReadOnly Datos As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "personas.xml")

    Sub Main(args As String())
        Dim oyente As New HttpListener()
        oyente.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        oyente.Start()
        Console.WriteLine("padron: escuchando en el puerto " & args(0))
        While True
            Dim pedido As HttpListenerContext = oyente.GetContext()
            Dim estado As Integer = 200
            Dim respuesta As XElement
            Try
                Dim operacion As XElement = XDocument.Load(pedido.Request.InputStream).Descendants(Soap + "Body").Elements().First()
                Select Case operacion.Name.LocalName
                    Case "dummy"
                        respuesta = Dummy()
                    Case "getPersona"
                        respuesta = GetPersona(CStr(operacion.Element("idPersona")))
                    Case Else
                        Throw New InvalidOperationException("Operación desconocida: " & operacion.Name.LocalName)
                End Select
            Catch ex As Exception
                estado = 500
                respuesta = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message), New XElement("detail"))
            End Try
            Dim sobre As New XDocument(New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", respuesta)))
            pedido.Response.StatusCode = estado
            pedido.Response.ContentType = "text/xml; charset=utf-8"
            Using escritor As New StreamWriter(pedido.Response.OutputStream, New Text.UTF8Encoding(False))
                sobre.Save(escritor, SaveOptions.DisableFormatting)
            End Using
        End While
    End Sub

    ''' <summary>
    ''' The state of each server: this one answers, there is no sign-in server to ask, and the
    ''' database is the data file.
    ''' </summary>
    Function Dummy() As XElement
        Return New XElement(A4 + "dummyResponse", New XElement("return",
            New XElement("appserver", "OK"),
            New XElement("authserver", "OK"),
            New XElement("dbserver", If(File.Exists(Datos), "OK", "ERROR"))))
    End Function

    Function GetPersona(idPersona As String) As XElement
        Dim persona As XElement = XDocument.Load(Datos).Root.Elements("persona").FirstOrDefault(Function(p) CStr(p.Element("idPersona")) = idPersona)
        If persona Is Nothing Then Throw New InvalidOperationException("No existe persona con ese Id")
        Return New XElement(A4 + "getPersonaResponse", New XElement("personaReturn",
            New XElement("metadata", New XElement("fechaHora", Date.Now.ToString("yyyy-MM-ddTHH:mm:ss")), New XElement("servidor", Environment.MachineName)),
            persona))
    End Function

End Module
