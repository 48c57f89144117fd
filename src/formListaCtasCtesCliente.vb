' STAND-IN for a report of the report engine the program printed with, which is not to be had here (see README).
Imports System.Data.OleDb
''' <summary>
''' STAND-IN for the account statement the program printed through its report engine, which is not
''' to be had here: every instalment of every plan of the customer whose code is in Cuotas.mdb's
''' consultas.codigo, with what was paid.
''' </summary>
Public Class formListaCtasCtesCliente

    Dim conexcuo As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Cuotas.mdb;Jet OLEDB:Database Password=DB_PASSWORD")

    Private Sub formListaCtasCtesCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        conexcuo.Open()
        Dim TablaRes As New DataTable
        Dim DB As New OleDbDataAdapter("SELECT * FROM cuotas2 WHERE codcli IN (SELECT codigo FROM consultas) ORDER BY nrorem, nrocuo", conexcuo)
        DB.Fill(TablaRes)
        conexcuo.Close()
        DataGridView1.DataSource = TablaRes

    End Sub

End Class
