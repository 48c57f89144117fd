''' <summary>
''' The rules of the database stand-in that the jobs rest on, through the program's own OleDb classes.
''' </summary>
Public Class OleDbTests
    Inherits Pantalla

    <Fact>
    Public Sub Los_parametros_van_por_posicion_y_el_texto_se_convierte_con_la_cultura()
        ' The values are bound by position whatever the parameter names, and the text amount and
        ' dd/MM/yyyy date are converted under the es-AR culture.
        Sql("Cuotas", "INSERT INTO cuotas2 (codcli,nrocuo,impcuo,fechcuo) VALUES (@a,@b,@c,@d)", "0007", "2", "1050,50", "15/12/2026")
        ' @otro still takes the first value, because only position counts.
        Dim fila = Sql("Cuotas", "SELECT nrocuo, impcuo, fechcuo FROM cuotas2 WHERE codcli = @otro", "0007").Rows(0)
        Assert.Equal(2L, fila(0))
        Assert.Equal(1050.5, fila(1))
        Assert.Equal(New Date(2026, 12, 15), fila(2))
    End Sub

    <Fact>
    Public Sub Un_texto_que_no_es_numero_no_se_guarda()
        ' Non-numeric text for a number column throws FormatException, and no row is left.
        Assert.Throws(Of FormatException)(Sub() Sql("Cuotas", "INSERT INTO cuotas2 (codcli,impcuo) VALUES (@a,@b)", "0007", "abc"))
        Assert.Equal(0, Sql("Cuotas", "SELECT * FROM cuotas2").Rows.Count)
    End Sub

    <Fact>
    Public Sub El_autonumerico_sigue_contando_despues_de_borrar()
        Sql("Cuotas1", "INSERT INTO cuotas1 (id_l) VALUES ('x')")
        Sql("Cuotas1", "delete * from cuotas1")
        Sql("Cuotas1", "INSERT INTO cuotas1 (id_l) VALUES ('y')")
        ' The autonumber keeps counting after the delete, so the second insert gets ID 2.
        Assert.Equal(2L, Sql("Cuotas1", "SELECT MAX(ID)FROM cuotas1").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Abrir_una_conexion_abierta_falla_y_cerrar_una_cerrada_no()
        Dim tipo = GetType(factura.Cuotas).Assembly.GetType("System.Data.OleDb.OleDbConnection")
        Dim conexion As Object = Activator.CreateInstance(tipo, "Data Source=C:\TM.NET\Bases\Cuotas.mdb;Jet OLEDB:Database Password=DB_PASSWORD")
        conexion.Close()
        conexion.Open()
        ' A second Open on an open connection must throw, while Close on a closed one does not.
        Assert.ThrowsAny(Of Exception)(Sub() conexion.Open())
        conexion.Close()
    End Sub

End Class
