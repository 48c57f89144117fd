' Data-entry form for delivery notes that holds one connection per database file. On load it sits
' near the top of the screen, horizontally centred on Principal, shows today's date, fills
' DataGridView3 with every client row and puts focus on TextBox10. Up and Down arrow keys move
' focus between controls like Shift+Tab and Tab.
Imports System.Data.OleDb
Partial Public Class Remitos
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Dim conexart As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Articulos.mdb;Jet OLEDB:Database Password=ART_DB_PASSWORD")
    ''' <summary>
    ''' Each field is a separate connection, and code opens and closes it around each query rather
    ''' than keeping it open.
    ''' </summary>
    Dim conexcli As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Clientes.mdb")
    Dim conexrem As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Remitos.mdb;Jet OLEDB:Database Password=DATA_DB_PASSWORD")
    Dim conexopc As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Opcion.mdb;Jet OLEDB:Database Password=OPC_DB_PASSWORD")
    Dim conexhis As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Historial1.mdb;Jet OLEDB:Database Password=DATA_DB_PASSWORD")
    Dim conexcaj As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\CajaDiaria.mdb;Jet OLEDB:Database Password=DATA_DB_PASSWORD")
    Dim conexcuo As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Cuotas.mdb;Jet OLEDB:Database Password=DATA_DB_PASSWORD")

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the designer components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub Remitos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' For example, if Principal is 1000 wide and this form is 600, the form goes to X = 200, Y
        ' = 2.
        Location = New Point((Principal.Width - Me.Width) / 2, 2)
        TextBox1.Text = Date.Now.ToString("dd/MM/yyyy")
        conexcli.Open()
        Dim TablaRes As New DataTable
        ' The adapter copies every column and row of the clients table into memory, so the grid
        ' binds to a copy.
        Dim DB As New OleDbDataAdapter("SELECT * FROM clientes", conexcli)
        DB.Fill(TablaRes)
        conexcli.Close()
        DataGridView3.DataSource = TablaRes
        TextBox10.Select()

    End Sub

    Private Sub Remitos_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode

            Case Keys.Down
                e.Handled = True
                ' A plus sign in SendKeys means Shift, so the Up case sends Shift+Tab and moves
                ' focus backwards.
                SendKeys.Send("{TAB}")

            Case Keys.Up
                e.Handled = True
                SendKeys.Send("+{TAB}")

        End Select

    End Sub

End Class
