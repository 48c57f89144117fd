
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: each starts on a fresh TMNET folder, runs the program's forms as Principal
''' joins them and closes them all afterwards.
''' </summary>
Public MustInherit Class Pantalla
    Implements IDisposable

    Protected ReadOnly Carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), "factura-" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        IO.Directory.CreateDirectory(Carpeta)
        Environment.SetEnvironmentVariable("TMNET", Carpeta)
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-AR")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form).Reverse().ToList()
            f.Dispose()
        Next
        Application.DoEvents()
        IO.Directory.Delete(Carpeta, True)
    End Sub

    ''' <summary>
    ''' Runs a query or statement on one of the program's databases through its own OleDb classes.
    ''' </summary>
    Protected Function Sql(base As String, consulta As String, ParamArray valores() As Object) As DataTable
        Dim programa As Assembly = GetType(Cuotas).Assembly
        Dim conexion As Object = Activator.CreateInstance(programa.GetType("System.Data.OleDb.OleDbConnection"), "Data Source=C:\TM.NET\Bases\" & base & ".mdb")
        Dim adaptador As Object = Activator.CreateInstance(programa.GetType("System.Data.OleDb.OleDbDataAdapter"), consulta, conexion)
        For Each valor In valores
            adaptador.SelectCommand.Parameters.AddWithValue("@valor", valor)
        Next
        Dim tabla As New DataTable
        conexion.Open()
        Try
            adaptador.Fill(tabla)
        Finally
            conexion.Close()
        End Try
        Return tabla
    End Function

    ''' <summary>
    ''' Customer 0007 PEREZ JUAN, and 0012 GOMEZ ANA.
    ''' </summary>
    Protected Sub Clientes()
        Sql("Clientes", "INSERT INTO clientes VALUES ('PEREZ JUAN','','SAN MARTIN 100','LUJAN','BUENOS AIRES','6700','','CONSUMIDOR FINAL','','DNI','20111222','0007','','','B')")
        Sql("Clientes", "INSERT INTO clientes VALUES ('GOMEZ ANA','','MITRE 5','MERLO','BUENOS AIRES','1722','','CONSUMIDOR FINAL','','DNI','27333444','0012','','','B')")
    End Sub

    ''' <summary>
    ''' 0007's plan of remito 1234: instalments 1 to 3 of 1000, the first ones paid as given
    ''' (payment and interest).
    ''' </summary>
    Protected Sub Plan(ParamArray pagos()() As Double)
        Clientes()
        Sql("Cuotas", "INSERT INTO cuotas1 (codclie,descli,fecha,nrorem,nrorem_l,entrega,nrocuotas,impcuota,desart1) VALUES ('0007','PEREZ JUAN','2026-12-01','1234','00001234',0,'03',1000,'HELADERA')")
        For i = 1 To 3
            If i <= pagos.Length Then
                Sql("Cuotas", "INSERT INTO cuotas2 (codcli,descli,fecha,nrorem,nrorem_l,nrocuo,impcuo,fechcuo,pagocuo,pagofech,impint,imptot) VALUES ('0007','PEREZ JUAN','2026-12-01','1234','00001234',@n,1000,'2027-01-01',@p,'2026-12-10',@i,@t)", i, pagos(i - 1)(0), pagos(i - 1)(1), pagos(i - 1)(0) + pagos(i - 1)(1))
            Else
                Sql("Cuotas", "INSERT INTO cuotas2 (codcli,descli,fecha,nrorem,nrorem_l,nrocuo,impcuo,fechcuo) VALUES ('0007','PEREZ JUAN','2026-12-01','1234','00001234',@n,1000,'2027-01-01')", i)
            End If
        Next
    End Sub

    Protected Function Principal() As Principal
        Dim p As Principal = Global.factura.My.MyProject.Forms.Principal
        p.Show()
        Return p
    End Function

    ''' <summary>
    ''' Cuotas opened from Principal's menu.
    ''' </summary>
    Protected Function AbrirCuotas() As Cuotas
        Principal().CuotasToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Return Global.factura.My.MyProject.Forms.Cuotas
    End Function

    ''' <summary>
    ''' Cuotas with the customer of the code typed in Codigo and Enter.
    ''' </summary>
    Protected Function CuotasDe(codigo As String) As Cuotas
        Dim c As Cuotas = AbrirCuotas()
        c.TextBox10.Text = codigo
        Tecla(c.TextBox10, Keys.Enter)
        Return c
    End Function

    ''' <summary>
    ''' A click on a row of a grid, as the mouse gives it.
    ''' </summary>
    Protected Sub ClicFila(grilla As DataGridView, fila As Integer)
        grilla.CurrentCell = grilla.Rows(fila).Cells.Cast(Of DataGridViewCell).First(Function(x) x.Visible)
        Evento(grilla, "OnClick", EventArgs.Empty)
    End Sub

    Protected Sub Tecla(control As Control, tecla As Keys)
        Evento(control, "OnKeyDown", New KeyEventArgs(tecla))
        Application.DoEvents()
    End Sub

    Protected Sub Evento(control As Control, metodo As String, argumentos As EventArgs)
        control.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {argumentos})
    End Sub

    ''' <summary>
    ''' The texts of the message boxes that an action shows, each closed as it appears.
    ''' </summary>
    Protected Function Mensajes(accion As Action) As List(Of String)
        Dim textos As New List(Of String)
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                    textos.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                    f.Close()
                Next
            End Sub
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Dispose()
        End Try
        Return textos
    End Function

End Class
