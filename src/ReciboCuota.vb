' STAND-IN for a report of the report engine the program printed with, which is not to be had here (see README).
Imports System.Data.OleDb
''' <summary>
''' STAND-IN for the receipt the program printed through its report engine, which is not to be had
''' here: shows the rows of the print table in Cuotas1.mdb whose id_l is the receipt number kept in
''' its consultas.nro1.
''' </summary>
Public Class ReciboCuota

    Dim conexcuo1 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Cuotas1.mdb;Jet OLEDB:Database Password=DB_PASSWORD")

    Function CargoRecibo() As DataTable
        conexcuo1.Open()
        Dim TablaRes As New DataTable
        Dim DB As New OleDbDataAdapter("SELECT * FROM cuotas1 WHERE id_l IN (SELECT nro1 FROM consultas)", conexcuo1)
        DB.Fill(TablaRes)
        conexcuo1.Close()
        Return TablaRes
    End Function

    ''' <summary>
    ''' Shows the receipt last written, in Principal; an open receipt is loaded again.
    ''' </summary>
    Public Function Mostrar()

        Me.MdiParent = Principal
        Me.Show()
        DataGridView1.DataSource = CargoRecibo()
        Me.BringToFront()

    End Function

End Class
