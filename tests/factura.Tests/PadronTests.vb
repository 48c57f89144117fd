
''' <summary>
''' Starts the padron.exe server on a free loopback port and checks the program's PersonaServiceA4
''' client against it. It checks the dummy health call and a lookup that returns a person with an
''' address. A lookup of an unknown id must surface as a SoapException carrying the server's
''' message. The server process is killed in Finally, whatever the result.
''' </summary>
Public Class PadronTests

    <Fact>
    Public Sub PersonaServiceA4_consulta_el_padron_del_puerto_local()
        Dim libre As New Sockets.TcpListener(IPAddress.Loopback, 0)
        libre.Start()
        ' Port 0 lets the system pick a free port, which is released so the server can bind to it.
        Dim puerto As Integer = CType(libre.LocalEndpoint, IPEndPoint).Port
        libre.Stop()
        Dim servidor = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "padron.exe") & """ " & puerto) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Try
            ' The calls wait for the server's first output line.
            servidor.StandardOutput.ReadLine()
            Dim padron As New factura.WSPSA4.PersonaServiceA4 With {.Url = "http://127.0.0.1:" & puerto & "/"}
            Dim estado = padron.dummy()
            Assert.Equal({"OK", "OK", "OK"}, {estado.appserver, estado.authserver, estado.dbserver})
            Dim persona = padron.getPersona("token", "sign", 20111222333, 20111222333).persona
            Assert.Equal({"JUAN", "PEREZ", "SAN MARTIN 100"}, {persona.nombre, persona.apellido, persona.domicilio(0).direccion})
            Dim falla = Assert.Throws(Of SoapException)(Sub() padron.getPersona("token", "sign", 20111222333, 1))
            Assert.Equal("No existe persona con ese Id", falla.Message)
        Finally
            servidor.Kill()
        End Try
    End Sub

End Class
