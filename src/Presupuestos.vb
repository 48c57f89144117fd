' Shows a budget-entry form backed by Access databases opened through OleDb connections. On load,
' it centers itself horizontally over the Principal form, fills the date box with today's date and
' fills a grid with every row of the clients table. While it is open, releasing the Down or Up
' arrow moves focus forward or backward as Tab and Shift+Tab would.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports Newtonsoft

Partial Public Class Presupuestos
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Private conexart As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Articulos.mdb;Jet OLEDB:Database Password=<ARTICULOS_DB_PASSWORD>")
    Private conexcli As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Clientes.mdb")
    Private conexpre As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Presupuestos.mdb;Jet OLEDB:Database Password=<PRESUPUESTOS_DB_PASSWORD>")
    Private conexopc As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Opcion.mdb;Jet OLEDB:Database Password=<OPCION_DB_PASSWORD>")
    Private conexcar As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Cartel.mdb;Jet OLEDB:Database Password=<PRESUPUESTOS_DB_PASSWORD>")

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub Presupuestos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' With Principal 1200 wide and this form 800 wide, the form sits at X = 200, two pixels
        ' from the top.
        Location = New Point((Principal.Width - Me.Width) / 2, 2)
        ' Day first, for example 05/03/2024.
        TextBox1.Text = Date.Now.ToString("dd/MM/yyyy")
        ' The connection is opened only for the fill and closed right after, so the grid keeps a
        ' disconnected copy of the rows.
        conexcli.Open()
        Dim TablaRes As New DataTable
        Dim DB As New OleDbDataAdapter("SELECT * FROM clientes", conexcli)
        DB.Fill(TablaRes)
        conexcli.Close()
        DataGridView3.DataSource = TablaRes
        TextBox10.Select()

    End Sub

    Private Sub Presupuestos_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode

            Case Keys.Down
                e.Handled = True
                ' "+" is the SendKeys code for Shift.
                SendKeys.Send("{TAB}")

            Case Keys.Up
                e.Handled = True
                SendKeys.Send("+{TAB}")

        End Select

    End Sub

End Class
