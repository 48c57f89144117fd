' Drives the instalment-plan screen: a customer is picked by code, their plans from cuotas1 fill
' DataGridView2, and the instalments of the selected plan's remito from cuotas2 fill
' DataGridView3, with owed, paid and balance totals shown below. Payments go through the
' CajaDiaria1, CajaDiaria1a, CajaDiaria2 and CajaDiaria3 forms, which are prefilled with the
' customer and amount. The Agregar, Cobrar and Guardar functions then write plan rows, instalment
' rows, print rows and cash-register rows from this form's boxes and from those forms' labels and
' boxes. Those functions read the controls at the moment they run, so the boxes and current grid
' rows must already hold the customer, plan and instalment being recorded. All database access
' goes through four form-level Jet connections, each opened and closed within a single method.
Imports System.Data.OleDb
Imports System.Drawing
''' <summary>
''' Holds no plan or payment state of its own beyond the public fields below; the data lives in the
''' bound grids and text boxes, which every write method reads directly.
''' </summary>
Public Class Cuotas
    Inherits Form
    Private l As LoginClass
    ''' <summary>
    ''' Each connection targets its own Jet file (Clientes, Cuotas, Cuotas1, CajaDiaria) and is
    ''' shared by every method of the form. OleDbConnection.Open throws on a connection that is
    ''' already open, so each method opens and closes it around one command and must not call
    ''' another method using the same connection in between.
    ''' </summary>
    Dim conexcli As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Clientes.mdb")
    Dim conexcuo As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Cuotas.mdb;Jet OLEDB:Database Password=DB_PASSWORD")
    ''' <summary>
    ''' conexcuo1 reaches the cuotas1 table that the Impre functions fill for printing, plus its
    ''' consultas table; it is a different cuotas1 from the plan table behind conexcuo.
    ''' </summary>
    Dim conexcuo1 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Cuotas1.mdb;Jet OLEDB:Database Password=DB_PASSWORD")
    Dim conexcaj As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\CajaDiaria.mdb;Jet OLEDB:Database Password=DB_PASSWORD")
    ''' <summary>
    ''' Numerocuota, ImporteCuota and FechaCuota describe one instalment row for AgregarCuotas2 and
    ''' AgregarCuotas2entrega, which read them on each call, so they must be set before every
    ''' insert.
    ''' </summary>
    Public Numerocuota As Integer
    Public ImporteCuota As Double
    Public FechaCuota As Date
    Public ImprimirEntrega As Boolean

    ''' <summary>
    ''' Turns Down and Up arrows into Tab and Shift+Tab ("+" means Shift in SendKeys syntax), so the
    ''' arrows step through the fields in tab order.
    ''' </summary>
    Private Sub Cuotas_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode

            Case Keys.Down
                e.Handled = True
                SendKeys.Send("{TAB}")

            Case Keys.Up
                e.Handled = True
                SendKeys.Send("+{TAB}")

        End Select

    End Sub

    Private Sub Cuotas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Customer names are converted to upper case as they are entered.
        TextBox11.CharacterCasing = CharacterCasing.Upper

        ' Centres the form horizontally over the main window, 2 pixels from the top; the division
        ' gives a Double that is converted to Integer for Point.
        Location = New Point((Principal.Width - Me.Width) / 2, 2)
        ' Binding has to come before the Ocultar, Nombrar and Ajustar calls below, which look
        ' columns up by name and position and would fail on a grid that has no columns yet.
        DataGridView1.DataSource = CargoCliente(TextBox10.Text)
        ' Two spaces as search text still binds both tables so their columns exist; the plan grid
        ' then lists only codes containing two spaces (pattern '%  %'), and the instalment grid
        ' only remitos equal to two spaces.
        DataGridView2.DataSource = CargoCuotasCliente("  ")
        DataGridView3.DataSource = CargoCuotasCliente2("  ")
        DataGridView2.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Regular)
        DataGridView3.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        ' This text is the record date of every insert and of both cuotas2 updates below, so
        ' editing the box changes the date stored.
        TextBox1.Text = Date.Now.ToString("dd/MM/yyyy")
        TextBox10.Select()
        ' CargoCuotas appends its twelve items on each call, so it must run only once per form
        ' instance, as it does here.
        CargoCuotas()
        OcultarColumnas2()
        NombrarColumnas2()
        AjustarAnchoColumnas2()
        OcultarColumnas3()
        NombrarColumnas3()
        AjustarAnchoColumnas3()
        ImprimirEntrega = False

    End Sub


    ''' <summary>
    ''' Fills the plan-length list with the zero-padded values 01 to 12; the chosen text goes
    ''' straight into nrocuotas, so "03" is stored as shown.
    ''' </summary>
    Function CargoCuotas()

        ComboBox2.Items.Add("01")
        ComboBox2.Items.Add("02")
        ComboBox2.Items.Add("03")
        ComboBox2.Items.Add("04")
        ComboBox2.Items.Add("05")
        ComboBox2.Items.Add("06")
        ComboBox2.Items.Add("07")
        ComboBox2.Items.Add("08")
        ComboBox2.Items.Add("09")
        ComboBox2.Items.Add("10")
        ComboBox2.Items.Add("11")
        ComboBox2.Items.Add("12")


    End Function

    ''' <summary>
    ''' Returns the customers whose cod_client contains the text in TextBox10; LIKE with % on both
    ''' sides is a substring match. At Load the box is empty, the pattern is '%%' and every customer
    ''' is loaded, which is the list TextBox10_KeyDown scans.
    ''' </summary>
    Function CargoCliente(busqueda As String) As DataTable
        conexcli.Open()
        Dim TablaRes As New DataTable
        Dim DB As New OleDbDataAdapter("SELECT * FROM clientes WHERE cod_client LIKE @busqueda", conexcli)
        DB.SelectCommand.Parameters.AddWithValue("@busqueda", "%" + TextBox10.Text + "%")
        DB.Fill(TablaRes)
        conexcli.Close()
        Return TablaRes
    End Function

    ''' <summary>
    ''' Plans from cuotas1 whose codclie contains the search text, so "12" matches both "0012" and
    ''' "1203".
    ''' </summary>
    Function CargoCuotasCliente(busqueda As String) As DataTable
        conexcuo.Open()
        Dim TablaRes As New DataTable
        Dim DB As New OleDbDataAdapter("SELECT * FROM cuotas1 WHERE codclie LIKE @busqueda", conexcuo)
        DB.SelectCommand.Parameters.AddWithValue("@busqueda", "%" + busqueda + "%")
        DB.Fill(TablaRes)
        conexcuo.Close()
        Return TablaRes
    End Function

    ''' <summary>
    ''' Instalments of one remito from cuotas2; with no % added, LIKE compares nrorem against the
    ''' whole text. Finally closes the connection even when Fill throws, and the exception still
    ''' reaches the caller.
    ''' </summary>
    Function CargoCuotasCliente2(busqueda As String) As DataTable
        conexcuo.Open()
        Dim TablaRes As New DataTable
        Dim DB As New OleDbDataAdapter("SELECT * FROM cuotas2 WHERE nrorem LIKE @busqueda", conexcuo)
        DB.SelectCommand.Parameters.AddWithValue("@busqueda", busqueda)
        Try
            DB.Fill(TablaRes)
        Finally
            conexcuo.Close()
        End Try
        Return TablaRes
    End Function

    Function BlanquearCli()

        TextBox10.Text = ""
        TextBox11.Text = ""

    End Function

    Function BlanquearGrillas()

        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()

    End Function

    Friend Sub TextBox10_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox10.KeyDown
        ' dondeBuscaCliente is assigned before Show, so it already holds "Cuotas" when the search
        ' form appears.
        If e.KeyCode = Keys.Escape Then
            dondeBuscaCliente = "Cuotas"
            buscaCliente.Show()
        End If
        If e.KeyCode = Keys.Enter Then

            ' Codes are compared four digits wide, so "7" becomes "0007" before the lookup; text
            ' of four or more characters is left as typed.
            TextBox10.Text = TextBox10.Text.PadLeft(4, "0")

            ' Scans the customer list loaded at Load, comparing column 11 with the padded code and
            ' taking the name from column 0. The first match wins and Exit For stops the scan;
            ' with no match nothing on the screen changes.
            For I = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(I).Cells(11).Value = TextBox10.Text Then
                    DataGridView1.CurrentCell = Me.DataGridView1.Item(11, I)
                    TextBox11.Text = DataGridView1.Rows(I).Cells(0).Value
                    TextBox11.Select()
                    ' The instalments of the previous customer go by binding no rows, as Load does:
                    ' removing the rows one by one makes Mono's grid add a pending row in their place.
                    DataGridView3.DataSource = CargoCuotasCliente2("  ")
                    DataGridView2.DataSource = CargoCuotasCliente(TextBox10.Text)
                    ' The count includes the empty last row, so more than 1 means at least one
                    ' plan; the instalments of the plan under the current cell are then loaded by
                    ' its remito in column 3.
                    If DataGridView2.Rows.Count > 1 Then
                        DataGridView3.DataSource = CargoCuotasCliente2(DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(3).Value)
                    End If
                    ' Totals are recomputed because the instalment grid was just rebound; with no
                    ' plan the grid holds no instalments and all three totals show 0.00.
                    SumarCuotasPagadas()
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub btnBuscarCli_Click(sender As Object, e As EventArgs) Handles btnBuscarCli.Click
        dondeBuscaCliente = "Cuotas"
        buscaCliente.Show()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Enter and Leave pairs below shade the focused box light gray and restore white when
    ''' focus leaves, for TextBox10, TextBox11, TextBox2, TextBox3 and ComboBox2.
    ''' </summary>
    Private Sub TextBox10_Enter(sender As Object, e As EventArgs) Handles TextBox10.Enter

        TextBox10.BackColor = Color.LightGray

    End Sub

    Private Sub TextBox10_Leave(sender As Object, e As EventArgs) Handles TextBox10.Leave

        TextBox10.BackColor = Color.White

    End Sub

    Private Sub TextBox11_Enter(sender As Object, e As EventArgs) Handles TextBox11.Enter

        TextBox11.BackColor = Color.LightGray

    End Sub

    Private Sub TextBox11_Leave(sender As Object, e As EventArgs) Handles TextBox11.Leave

        TextBox11.BackColor = Color.White

    End Sub

    Private Sub TextBox2_Enter(sender As Object, e As EventArgs) Handles TextBox2.Enter

        TextBox2.BackColor = Color.LightGray

    End Sub

    Private Sub TextBox2_Leave(sender As Object, e As EventArgs) Handles TextBox2.Leave

        TextBox2.BackColor = Color.White

    End Sub

    Private Sub TextBox3_Enter(sender As Object, e As EventArgs) Handles TextBox3.Enter

        TextBox3.BackColor = Color.LightGray

    End Sub

    Private Sub TextBox3_Leave(sender As Object, e As EventArgs) Handles TextBox3.Leave

        TextBox3.BackColor = Color.White

    End Sub

    Private Sub ComboBox2_Enter(sender As Object, e As EventArgs) Handles ComboBox2.Enter

        ComboBox2.BackColor = Color.LightGray

    End Sub

    Private Sub ComboBox2_Leave(sender As Object, e As EventArgs) Handles ComboBox2.Leave

        ComboBox2.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' A typed dot is replaced by a comma before it reaches the box, so decimals are entered the
    ''' same way whichever key is pressed; TextBox2, TextBox3, TextBox4 and TextBox7 each do this.
    ''' </summary>
    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress

        If e.KeyChar.ToString = "." Then

            e.KeyChar = Chr(44) ' (coma)

        End If

    End Sub

    Private Sub TextBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox3.KeyPress

        If e.KeyChar.ToString = "." Then

            e.KeyChar = Chr(44) ' (coma)

        End If

    End Sub

    Private Sub TextBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox4.KeyPress

        If e.KeyChar.ToString = "." Then

            e.KeyChar = Chr(44) ' (coma)

        End If

    End Sub

    Private Sub TextBox7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox7.KeyPress

        If e.KeyChar.ToString = "." Then

            e.KeyChar = Chr(44) ' (coma)

        End If

    End Sub


    Private Sub btnGenerarCuotas_Click(sender As Object, e As EventArgs) Handles btnGenerarCuotas.Click

        ' CajaDiaria3 receives name, plan length, down payment and instalment amount. The down
        ' payment goes to both Label10 and TextBox1, and since GuardarCajaDiaria3 and
        ' GuardarCajaDiariaEntrega store Label10 as total and TextBox1 as contado, the whole
        ' amount starts out under contado.
        CajaDiaria3.Label9.Text = TextBox11.Text
        CajaDiaria3.Label11.Text = ComboBox2.Text
        CajaDiaria3.Label10.Text = TextBox3.Text
        CajaDiaria3.TextBox1.Text = TextBox3.Text
        CajaDiaria3.Label13.Text = TextBox4.Text
        ' Set as an MDI child of Principal before Show, so it opens inside the main window.
        CajaDiaria3.MdiParent = Principal
        CajaDiaria3.Show()

    End Sub


    Function AgregarCuotas1()

        Try
            conexcuo.Open()
            ' Writes the plan header to cuotas1 of the Cuotas database. OleDb binds parameters by
            ' position, not by name, so the AddWithValue calls must stay in the order of the
            ' column list.
            Dim consulta As String = "insert into cuotas1 (codclie,descli,fecha,nrorem,nrorem_l,entrega,nrocuotas,impcuota,desart1,desart2,desart3,desart4,desart5,desart6,desart7,desart8,desart9,desart10) values (@codclie,@descli,@fecha,@nrorem,@nrorem_l,@entrega,@nrocuotas,@impcuota,@desart1,@desart2,@desart3,@desart4,@desart5,@desart6,@desart7,@desart8,@desart9,@desart10)"
            Dim comando As New OleDbCommand(consulta, conexcuo)

            comando.Parameters.AddWithValue("@codclie", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@nrorem", TextBox2.Text)
            ' nrorem_l is the remito padded to eight digits, "123" giving "00000123", while nrorem
            ' keeps it as typed.
            comando.Parameters.AddWithValue("@nrorem_l", TextBox2.Text.PadLeft(8, "0"))
            comando.Parameters.AddWithValue("@entrega", TextBox3.Text)
            comando.Parameters.AddWithValue("@nrocuotas", ComboBox2.Text)
            comando.Parameters.AddWithValue("@impcuotas", TextBox4.Text)
            ' Empty article boxes are stored as NULL rather than empty text, for all ten article
            ' columns.
            If txt1.Text <> "" Then
                comando.Parameters.AddWithValue("@desart1", txt1.Text)
            Else
                comando.Parameters.AddWithValue("@desart1", DBNull.Value)
            End If
            If txt2.Text <> "" Then
                comando.Parameters.AddWithValue("@desart2", txt2.Text)
            Else
                comando.Parameters.AddWithValue("@desart2", DBNull.Value)
            End If
            If txt3.Text <> "" Then
                comando.Parameters.AddWithValue("@desart3", txt3.Text)
            Else
                comando.Parameters.AddWithValue("@desart3", DBNull.Value)
            End If
            If txt4.Text <> "" Then
                comando.Parameters.AddWithValue("@desart4", txt4.Text)
            Else
                comando.Parameters.AddWithValue("@desart4", DBNull.Value)
            End If
            If txt5.Text <> "" Then
                comando.Parameters.AddWithValue("@desart5", txt5.Text)
            Else
                comando.Parameters.AddWithValue("@desart5", DBNull.Value)
            End If
            If txt6.Text <> "" Then
                comando.Parameters.AddWithValue("@desart6", txt6.Text)
            Else
                comando.Parameters.AddWithValue("@desart6", DBNull.Value)
            End If
            If txt7.Text <> "" Then
                comando.Parameters.AddWithValue("@desart7", txt7.Text)
            Else
                comando.Parameters.AddWithValue("@desart7", DBNull.Value)
            End If
            If txt8.Text <> "" Then
                comando.Parameters.AddWithValue("@desart8", txt8.Text)
            Else
                comando.Parameters.AddWithValue("@desart8", DBNull.Value)
            End If
            If txt9.Text <> "" Then
                comando.Parameters.AddWithValue("@desart9", txt9.Text)
            Else
                comando.Parameters.AddWithValue("@desart9", DBNull.Value)
            End If
            If txt10.Text <> "" Then
                comando.Parameters.AddWithValue("@desart10", txt10.Text)
            Else
                comando.Parameters.AddWithValue("@desart10", DBNull.Value)
            End If
            comando.ExecuteNonQuery()
            conexcuo.Close()
        Catch ex As Exception
            ' Any failure closes the connection and shows a message; the function returns the same
            ' way whether the insert succeeded or not.
            conexcuo.Close()
            MsgBox("NO SE PUDO GENERAR LOS REGISTROS DE LAS CUOTAS", MsgBoxStyle.Critical, "ERROR")
        End Try

    End Function

    ''' <summary>
    ''' Adds one instalment row from the public fields and also marks it paid: pagocuo takes the
    ''' amount in CajaDiaria3.Label10 and pagofech the date in TextBox1.
    ''' </summary>
    Function AgregarCuotas2entrega()

        Try
            conexcuo.Open()
            Dim consulta As String = "insert into cuotas2 (codcli,descli,fecha,nrorem,nrorem_l,nrocuo,impcuo,fechcuo,pagocuo,pagofech) values (@codcli,@descli,@fecha,@nrorem,@nrorem_l,@nrocuo,@impcuo,@fechcuo,@pagocuo,@pagofech)"
            Dim comando As New OleDbCommand(consulta, conexcuo)

            comando.Parameters.AddWithValue("@codcli", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@nrorem", TextBox2.Text)
            comando.Parameters.AddWithValue("@nrorem_l", TextBox2.Text.PadLeft(8, "0"))
            comando.Parameters.AddWithValue("@nrocuo", Numerocuota)
            comando.Parameters.AddWithValue("@impcuo", ImporteCuota)
            comando.Parameters.AddWithValue("@fechcuo", FechaCuota)
            comando.Parameters.AddWithValue("@pagocuo", CajaDiaria3.Label10.Text)
            comando.Parameters.AddWithValue("@pagofech", TextBox1.Text)
            comando.ExecuteNonQuery()
            conexcuo.Close()
        Catch ex As Exception
            conexcuo.Close()
            MsgBox("NO SE PUDO GENERAR LOS REGISTROS DE LAS CUOTAS", MsgBoxStyle.Critical, "ERROR")
        End Try

    End Function

    ''' <summary>
    ''' The same row as AgregarCuotas2entrega without pagocuo and pagofech, so the instalment is
    ''' left unpaid; SumarCuotasPagadas counts a NULL payment as 0.
    ''' </summary>
    Function AgregarCuotas2()

        Try
            conexcuo.Open()
            Dim consulta As String = "insert into cuotas2 (codcli,descli,fecha,nrorem,nrorem_l,nrocuo,impcuo,fechcuo) values (@codcli,@descli,@fecha,@nrorem,@nrorem_l,@nrocuo,@impcuo,@fechcuo)"
            Dim comando As New OleDbCommand(consulta, conexcuo)

            comando.Parameters.AddWithValue("@codcli", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@nrorem", TextBox2.Text)
            comando.Parameters.AddWithValue("@nrorem_l", TextBox2.Text.PadLeft(8, "0"))
            comando.Parameters.AddWithValue("@nrocuo", Numerocuota)
            comando.Parameters.AddWithValue("@impcuo", ImporteCuota)
            comando.Parameters.AddWithValue("@fechcuo", FechaCuota)
            comando.ExecuteNonQuery()
            conexcuo.Close()
        Catch ex As Exception
            conexcuo.Close()
            MsgBox("NO SE PUDO GENERAR LOS REGISTROS DE LAS CUOTAS", MsgBoxStyle.Critical, "ERROR")
        End Try

    End Function

    ''' <summary>
    ''' Adds an extra row to the remito of the selected plan (columns 3 and 4 of DataGridView2) with
    ''' impcuo 0. It adds nothing to the owed total in SumarCuotasPagadas, while its pagocuo from
    ''' CajaDiaria2.Label10 adds to the paid total: a payment of 500 leaves owed unchanged and
    ''' lowers the balance by 500.
    ''' </summary>
    Function AgregarCuotas2Extra()

        Try
            conexcuo.Open()
            Dim consulta As String = "insert into cuotas2 (codcli,descli,fecha,nrorem,nrorem_l,nrocuo,impcuo,fechcuo,pagocuo,pagofech,impint,imptot) values (@codcli,@descli,@fecha,@nrorem,@nrorem_l,@nrocuo,@impcuo,@fechcuo,@pagocuo,@pagofech,@impint,@imptot)"
            Dim comando As New OleDbCommand(consulta, conexcuo)

            comando.Parameters.AddWithValue("@codcli", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@nrorem", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(3).Value)
            comando.Parameters.AddWithValue("@nrorem_l", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(4).Value)
            ' The instalment number comes from TextBox5, which DataGridView3_Click fills from the
            ' clicked row.
            comando.Parameters.AddWithValue("@nrocuo", TextBox5.Text)
            comando.Parameters.AddWithValue("@impcuo", "0")
            comando.Parameters.AddWithValue("@fechcuo", TextBox1.Text)
            comando.Parameters.AddWithValue("@pagocuo", CajaDiaria2.Label10.Text)
            comando.Parameters.AddWithValue("@pagofech", TextBox1.Text)
            comando.Parameters.AddWithValue("@impint", TextBox7.Text)
            comando.Parameters.AddWithValue("@imptot", TextBox8.Text)
            comando.ExecuteNonQuery()
            conexcuo.Close()
        Catch ex As Exception
            conexcuo.Close()
            MsgBox("NO SE PUDO GENERAR EL REGISTRO DE LA CUOTA EXTRA", MsgBoxStyle.Critical, "ERROR")
        End Try

    End Function

    ''' <summary>
    ''' Records a payment on the instalment under DataGridView3's current cell, found by its id in
    ''' column 10: paid amount TextBox6, interest TextBox7, total TextBox8 (their sum, kept by
    ''' SumarIntereses) and the date in TextBox1.
    ''' </summary>
    Function CobrarCuotas2()

        Try
            conexcuo.Open()
            Dim consulta As String = "UPDATE cuotas2 SET pagocuo = @pagocuo ,pagofech = @pagofech ,impint = @impint ,imptot = @imptot WHERE id = @id"
            Dim comando As New OleDbCommand(consulta, conexcuo)

            comando.Parameters.AddWithValue("@pagocuo", TextBox6.Text)
            comando.Parameters.AddWithValue("@pagofech", TextBox1.Text)
            comando.Parameters.AddWithValue("@impint", TextBox7.Text)
            comando.Parameters.AddWithValue("@imptot", TextBox8.Text)
            comando.Parameters.AddWithValue("@id", DataGridView3.Rows(DataGridView3.CurrentCellAddress.Y).Cells(10).Value)
            comando.ExecuteNonQuery()
            conexcuo.Close()
        Catch ex As Exception
            conexcuo.Close()
            MsgBox("NO SE PUDO GENERAR EL PAGO DE LA CUOTA", MsgBoxStyle.Critical, "ERROR")
        End Try

    End Function

    ''' <summary>
    ''' Undoes a payment on the current instalment by writing 0 to paid, interest and total, so
    ''' SumarCuotasPagadas counts it as unpaid again; pagofech gets the date in TextBox1.
    ''' </summary>
    Function CobrarCuotas2Anular()

        Try
            conexcuo.Open()
            Dim consulta As String = "UPDATE cuotas2 SET pagocuo = @pagocuo ,pagofech = @pagofech ,impint = @impint ,imptot = @imptot WHERE id = @id"
            Dim comando As New OleDbCommand(consulta, conexcuo)

            comando.Parameters.AddWithValue("@pagocuo", 0)
            comando.Parameters.AddWithValue("@pagofech", TextBox1.Text)
            comando.Parameters.AddWithValue("@impint", 0)
            comando.Parameters.AddWithValue("@imptot", 0)
            comando.Parameters.AddWithValue("@id", DataGridView3.Rows(DataGridView3.CurrentCellAddress.Y).Cells(10).Value)
            comando.ExecuteNonQuery()
            conexcuo.Close()
        Catch ex As Exception
            conexcuo.Close()
            MsgBox("NO SE PUDO GENERAR EL PAGO DE LA CUOTA", MsgBoxStyle.Critical, "ERROR")
        End Try

    End Function


    ''' <summary>
    ''' Hides by name the customer code, name, raw remito and id; the remito stays visible in its
    ''' padded form in column 4.
    ''' </summary>
    Private Sub OcultarColumnas2()

        With DataGridView2
            .Columns("codclie").Visible = False
            .Columns("descli").Visible = False
            .Columns("nrorem").Visible = False
            .Columns("id").Visible = False
        End With


    End Sub

    ''' <summary>
    ''' Hides the columns repeated from the plan and the id, leaving number, amount, due date,
    ''' payment, payment date, interest and total visible.
    ''' </summary>
    Private Sub OcultarColumnas3()

        With DataGridView3
            .Columns("codcli").Visible = False
            .Columns("descli").Visible = False
            .Columns("fecha").Visible = False
            .Columns("nrorem").Visible = False
            .Columns("nrorem_l").Visible = False
            .Columns("id").Visible = False
        End With


    End Sub

    ''' <summary>
    ''' Headers are set by position and assume the plan table's column order: 2 fecha, 4 nrorem_l
    ''' shown as Remito while nrorem at 3 stays hidden, 5 entrega, 6 nrocuotas, 7 impcuota, 8 to 17
    ''' desart1 to desart10.
    ''' </summary>
    Function NombrarColumnas2()

        With DataGridView2

            .Columns(2).HeaderText = "Fecha"
            .Columns(4).HeaderText = "Remito"
            .Columns(5).HeaderText = "Entrega"
            .Columns(6).HeaderText = "Cuotas"
            .Columns(7).HeaderText = "Importe"
            .Columns(8).HeaderText = "Articulo 1"
            .Columns(9).HeaderText = "Articulo 2"
            .Columns(10).HeaderText = "Articulo 3"
            .Columns(11).HeaderText = "Articulo 4"
            .Columns(12).HeaderText = "Articulo 5"
            .Columns(13).HeaderText = "Articulo 6"
            .Columns(14).HeaderText = "Articulo 7"
            .Columns(15).HeaderText = "Articulo 8"
            .Columns(16).HeaderText = "Articulo 9"
            .Columns(17).HeaderText = "Articulo 10"
        End With

    End Function

    ''' <summary>
    ''' Positions match the cuotas2 columns as the other methods read them: 5 nrocuo, 6 impcuo, 7
    ''' fechcuo, 8 pagocuo, 9 pagofech, 10 id (hidden), 11 impint, 12 imptot.
    ''' </summary>
    Function NombrarColumnas3()

        With DataGridView3

            .Columns(5).HeaderText = "Cuota N°"
            .Columns(6).HeaderText = "Cuota $"
            .Columns(7).HeaderText = "Fecha"
            .Columns(8).HeaderText = "Pago $"
            .Columns(9).HeaderText = "Fecha Pago"
            .Columns(11).HeaderText = "Interes $"
            .Columns(12).HeaderText = "Total $"

        End With

    End Function

    ''' <summary>
    ''' Sets widths for the first three article columns only; articles 4 to 10 keep the grid's
    ''' default width.
    ''' </summary>
    Function AjustarAnchoColumnas2()

        With DataGridView2

            .Columns(2).Width = 120 'Fecha
            .Columns(4).Width = 100 'Remito
            .Columns(5).Width = 100 'Entrega
            .Columns(6).Width = 100 'Cuotas
            .Columns(7).Width = 100 'Importe
            .Columns(8).Width = 200 'Articulo 1
            .Columns(9).Width = 200 'Articulo 2
            .Columns(10).Width = 200 'Articulo 3

        End With

    End Function

    ''' <summary>
    ''' Interest and total, columns 11 and 12, keep the default width.
    ''' </summary>
    Function AjustarAnchoColumnas3()

        With DataGridView3

            .Columns(5).Width = 120  'Nro cuota
            .Columns(6).Width = 120  'Imp cuota
            .Columns(7).Width = 120  'Fecha
            .Columns(8).Width = 120  'Pago
            .Columns(9).Width = 140 'Fecha Pago

        End With

    End Function

    ''' <summary>
    ''' Mono's grid makes new columns each time DataSource is set, so the setup of Load is done again
    ''' after every binding.
    ''' </summary>
    Private Sub DataGridView2_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles DataGridView2.DataBindingComplete

        OcultarColumnas2()
        NombrarColumnas2()
        AjustarAnchoColumnas2()

    End Sub

    ''' <summary>
    ''' The instalment grid gets the same treatment after each binding, since its columns are hidden
    ''' by name and renamed by position.
    ''' </summary>
    Private Sub DataGridView3_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles DataGridView3.DataBindingComplete

        OcultarColumnas3()
        NombrarColumnas3()
        AjustarAnchoColumnas3()

    End Sub

    ''' <summary>
    ''' Removes rows whose column 1 (descli) is empty, walking from the last index down so a removal
    ''' does not shift rows still to be visited; the grid's new row is skipped because it cannot be
    ''' removed.
    ''' </summary>
    Function BorrarRenglones3()

        For i = DataGridView3.Rows.Count - 1 To 0 Step -1
            If (DataGridView3.Rows(i).Cells(1).Value = Nothing) Then
                If DataGridView3.Rows(i).IsNewRow = False Then
                    DataGridView3.Rows.Remove(DataGridView3.Rows(i))
                End If
            End If
        Next

    End Function

    ''' <summary>
    ''' Reloads the instalments of the remito in column 3 of the clicked plan row and recomputes the
    ''' totals. A row without a remito, such as the empty last one, changes nothing.
    ''' </summary>
    Friend Sub DataGridView2_Click(sender As Object, e As EventArgs) Handles DataGridView2.Click

        If DataGridView2.CurrentRow Is Nothing OrElse IsDBNull(DataGridView2.CurrentRow.Cells(3).Value) Then Exit Sub

        BorrarRenglones3()

        DataGridView3.DataSource = CargoCuotasCliente2(DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(3).Value)
        SumarCuotasPagadas()

    End Sub

    ''' <summary>
    ''' Does nothing without a current instalment: no current cell, as for a customer without plans,
    ''' or the empty last row, which has no id.
    ''' </summary>
    Private Sub DataGridView3_Click(sender As Object, e As EventArgs) Handles DataGridView3.Click

        If DataGridView3.CurrentRow Is Nothing OrElse IsDBNull(DataGridView3.CurrentRow.Cells(10).Value) Then Exit Sub

        ' Column 5 is the instalment number and column 6 its amount, shown with two decimals;
        ' setting TextBox6 fires its TextChanged, which already refreshes TextBox8.
        TextBox5.Text = DataGridView3.Rows(DataGridView3.CurrentCellAddress.Y).Cells(5).Value
        TextBox6.Text = Format(DataGridView3.Rows(DataGridView3.CurrentCellAddress.Y).Cells(6).Value, "0.00")

        ' An interest that was never charged is NULL and shows as 0.00 rather than blank.
        If DataGridView3.Rows(DataGridView3.CurrentCellAddress.Y).Cells(11).Value IsNot DBNull.Value Then
            TextBox7.Text = Format(DataGridView3.Rows(DataGridView3.CurrentCellAddress.Y).Cells(11).Value, "0.00")
        Else
            TextBox7.Text = "0.00"
        End If

        ' SacarUltimo puts the next receipt number in txtid for the click's instalment; the two
        ' Sumar calls then refresh the totals and TextBox8.
        SacarUltimo()
        SumarCuotasPagadas()
        SumarIntereses()

    End Sub

    ''' <summary>
    ''' Opens CajaDiaria1 for the selected instalment with the total including interest (TextBox8)
    ''' as amount and, in TextBox1, as contado; GuardarCajaDiaria1 and AgregarCuotaImpreCD1 read the
    ''' amount back from its Label10.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        CajaDiaria1.Label9.Text = TextBox11.Text
        CajaDiaria1.Label11.Text = TextBox5.Text
        CajaDiaria1.Label10.Text = TextBox8.Text
        CajaDiaria1.TextBox1.Text = TextBox8.Text
        CajaDiaria1.MdiParent = Principal
        CajaDiaria1.Show()

    End Sub

    ''' <summary>
    ''' Empties the print table cuotas1 in the Cuotas1 database (Jet SQL accepts "delete *");
    ''' SacarUltimo reads MAX(ID) from this same table, so the number it gives depends on whether
    ''' this ran first.
    ''' </summary>
    Function EliminarCuotaImpre()
        conexcuo1.Open()
        Dim comando As New OleDbCommand("delete * from cuotas1", conexcuo1)
        comando.ExecuteNonQuery()
        conexcuo1.Close()
    End Function

    ''' <summary>
    ''' Adds one print row for a CajaDiaria1 payment: plan data from the current row of
    ''' DataGridView2 (3 remito, 4 padded remito, 6 plan length, 7 instalment amount, 8 to 10
    ''' articles 1 to 3), instalment number TextBox5, receipt number txtid, and CajaDiaria1.Label10
    ''' as both pagocuo and imptotal.
    ''' </summary>
    Function AgregarCuotaImpreCD1()
        Try
            conexcuo1.Open()
            Dim consulta As String = "insert into cuotas1 (codclie,descli,fecha,nrorem,nrorem_l,nrocuota,nrocuotas,impcuota,pagocuo,impinteres,imptotal,pagofech,art1,art2,art3,id_l) values (@codclie,@descli,@fecha,@nrorem,@nrorem_l,@nrocuota,@nrocuotas,@impcuota,@pagocuo,@impinteres,@imptotal,@pagofech,@art1,@art2,@art3,@id_l)"
            Dim comando As New OleDbCommand(consulta, conexcuo1)

            comando.Parameters.AddWithValue("@codclie", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@nrorem", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(3).Value.ToString)
            comando.Parameters.AddWithValue("@nrorem_l", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(4).Value.ToString)
            comando.Parameters.AddWithValue("@nrocuota", TextBox5.Text)
            comando.Parameters.AddWithValue("@nrocuotas", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(6).Value.ToString)
            comando.Parameters.AddWithValue("@impcuota", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(7).Value.ToString)
            comando.Parameters.AddWithValue("@pagocuo", CajaDiaria1.Label10.Text)
            comando.Parameters.AddWithValue("@impinteres", TextBox7.Text)
            comando.Parameters.AddWithValue("@imptotal", CajaDiaria1.Label10.Text)
            comando.Parameters.AddWithValue("@pagofecha", TextBox1.Text)
            ' ToString turns a NULL article cell (DBNull) into empty text, so blank articles are
            ' stored as empty strings here, unlike the NULLs AgregarCuotas1 writes.
            comando.Parameters.AddWithValue("@art1", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(8).Value.ToString)
            comando.Parameters.AddWithValue("@art2", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(9).Value.ToString)
            comando.Parameters.AddWithValue("@art3", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(10).Value.ToString)
            comando.Parameters.AddWithValue("@id_l", txtid.Text)
            comando.ExecuteNonQuery()
            conexcuo1.Close()
        Catch ex As Exception
            conexcuo1.Close()
            MsgBox("NO SE PUDO GENERAR EL REGISTRO PARA LA IMPRESION", MsgBoxStyle.Critical, "ERROR")
        End Try
    End Function

    ''' <summary>
    ''' Same print row with the amounts negated: unary minus on a String first converts it to
    ''' Double, so an instalment of "1500" is stored as -1500, and an empty box fails that
    ''' conversion and ends in the Catch.
    ''' </summary>
    Function AgregarCuotaImpreCD1Anular()
        Try
            conexcuo1.Open()
            Dim consulta As String = "insert into cuotas1 (codclie,descli,fecha,nrorem,nrorem_l,nrocuota,nrocuotas,impcuota,pagocuo,impinteres,imptotal,pagofech,art1,art2,art3,id_l) values (@codclie,@descli,@fecha,@nrorem,@nrorem_l,@nrocuota,@nrocuotas,@impcuota,@pagocuo,@impinteres,@imptotal,@pagofech,@art1,@art2,@art3,@id_l)"
            Dim comando As New OleDbCommand(consulta, conexcuo1)

            comando.Parameters.AddWithValue("@codclie", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@nrorem", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(3).Value.ToString)
            comando.Parameters.AddWithValue("@nrorem_l", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(4).Value.ToString)
            comando.Parameters.AddWithValue("@nrocuota", TextBox5.Text)
            comando.Parameters.AddWithValue("@nrocuotas", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(6).Value.ToString)
            comando.Parameters.AddWithValue("@impcuota", -DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(7).Value.ToString)
            ' The paid amount comes from CajaDiaria1a, the form Button6 opens, while the total is
            ' TextBox8 negated.
            comando.Parameters.AddWithValue("@pagocuo", -CajaDiaria1a.Label10.Text)
            comando.Parameters.AddWithValue("@impinteres", -TextBox7.Text)
            comando.Parameters.AddWithValue("@imptotal", -TextBox8.Text)
            comando.Parameters.AddWithValue("@pagofecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@art1", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(8).Value.ToString)
            comando.Parameters.AddWithValue("@art2", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(9).Value.ToString)
            comando.Parameters.AddWithValue("@art3", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(10).Value.ToString)
            comando.Parameters.AddWithValue("@id_l", txtid.Text)
            comando.ExecuteNonQuery()
            conexcuo1.Close()
        Catch ex As Exception
            conexcuo1.Close()
            MsgBox("NO SE PUDO GENERAR EL REGISTRO PARA LA IMPRESION", MsgBoxStyle.Critical, "ERROR")
        End Try
    End Function

    ''' <summary>
    ''' As AgregarCuotaImpreCD1, but the paid amount comes from CajaDiaria2.Label10, which Button3
    ''' fills with the instalment amount without interest.
    ''' </summary>
    Function AgregarCuotaImpreCD2()
        Try
            conexcuo1.Open()
            Dim consulta As String = "insert into cuotas1 (codclie,descli,fecha,nrorem,nrorem_l,nrocuota,nrocuotas,impcuota,pagocuo,impinteres,imptotal,pagofech,art1,art2,art3,id_l) values (@codclie,@descli,@fecha,@nrorem,@nrorem_l,@nrocuota,@nrocuotas,@impcuota,@pagocuo,@impinteres,@imptotal,@pagofech,@art1,@art2,@art3,@id_l)"
            Dim comando As New OleDbCommand(consulta, conexcuo1)

            comando.Parameters.AddWithValue("@codclie", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@nrorem", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(3).Value.ToString)
            comando.Parameters.AddWithValue("@nrorem_l", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(4).Value.ToString)
            comando.Parameters.AddWithValue("@nrocuota", TextBox5.Text)
            comando.Parameters.AddWithValue("@nrocuotas", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(6).Value.ToString)
            comando.Parameters.AddWithValue("@impcuota", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(7).Value.ToString)
            comando.Parameters.AddWithValue("@pagocuo", CajaDiaria2.Label10.Text)
            comando.Parameters.AddWithValue("@impinteres", TextBox7.Text)
            comando.Parameters.AddWithValue("@imptotal", CajaDiaria2.Label10.Text)
            comando.Parameters.AddWithValue("@pagofecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@art1", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(8).Value.ToString)
            comando.Parameters.AddWithValue("@art2", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(9).Value.ToString)
            comando.Parameters.AddWithValue("@art3", DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(10).Value.ToString)
            comando.Parameters.AddWithValue("@id_l", txtid.Text)
            comando.ExecuteNonQuery()
            conexcuo1.Close()
        Catch ex As Exception
            conexcuo1.Close()
            MsgBox("NO SE PUDO GENERAR EL REGISTRO PARA LA IMPRESION", MsgBoxStyle.Critical, "ERROR")
        End Try
    End Function

    ''' <summary>
    ''' Print row for a new plan's down payment: the remito as typed in TextBox2 for both nrorem and
    ''' nrorem_l, instalment number 0, interest 0, paid and total from CajaDiaria3.Label10, and
    ''' articles 1 to 3 from txt1 to txt3 as typed.
    ''' </summary>
    Function AgregarCuotaImpreEntrega()
        Try
            conexcuo1.Open()
            Dim consulta As String = "insert into cuotas1 (codclie,descli,fecha,nrorem,nrorem_l,entrega,nrocuota,nrocuotas,impcuota,pagocuo,impinteres,imptotal,pagofech,art1,art2,art3,id_l) values (@codclie,@descli,@fecha,@nrorem,@nrorem_l,@entrega,@nrocuota,@nrocuotas,@impcuota,@pagocuo,@impinteres,@imptotal,@pagofech,@art1,@art2,@art3,@id_l)"
            Dim comando As New OleDbCommand(consulta, conexcuo1)

            comando.Parameters.AddWithValue("@codclie", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@nrorem", TextBox2.Text)
            comando.Parameters.AddWithValue("@nrorem_l", TextBox2.Text)
            comando.Parameters.AddWithValue("@entrega", TextBox3.Text)
            comando.Parameters.AddWithValue("@nrocuota", 0)
            comando.Parameters.AddWithValue("@nrocuotas", ComboBox2.Text)
            comando.Parameters.AddWithValue("@impcuota", TextBox4.Text)
            comando.Parameters.AddWithValue("@pagocuo", CajaDiaria3.Label10.Text)
            comando.Parameters.AddWithValue("@impinteres", 0)
            comando.Parameters.AddWithValue("@imptotal", CajaDiaria3.Label10.Text)
            comando.Parameters.AddWithValue("@pagofecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@art1", txt1.Text)
            comando.Parameters.AddWithValue("@art2", txt2.Text)
            comando.Parameters.AddWithValue("@art3", txt3.Text)
            comando.Parameters.AddWithValue("@id_l", txtid.Text)
            comando.ExecuteNonQuery()
            conexcuo1.Close()
        Catch ex As Exception
            conexcuo1.Close()
            MsgBox("NO SE PUDO GENERAR EL REGISTRO PARA LA IMPRESION", MsgBoxStyle.Critical, "ERROR")
        End Try
    End Function


    ''' <summary>
    ''' Writes one cash-register row to varios: total from CajaDiaria1.Label10, the six payment
    ''' columns contado to otros from its TextBox1 to TextBox6, tipocomp "Cuota" and txtid as
    ''' nrocomp. ExecuteScalar runs the insert and its result is not used.
    ''' </summary>
    Function GuardarCajaDiaria1()
        Try
            conexcaj.Open()
            Dim consulta As String = "INSERT INTO varios (fecha,hora,codcli,descli,total,nrocomp,tipocomp,estado,contado,transferencia,debito,credito,cheque,otros) VALUES (@fecha,@hora,@codcli,@descli,@total,@nrocomp,@tipocomp,@estado,@contado,@transferencia,@debito,@credito,@cheque,@otros)"
            Dim comando As New OleDbCommand(consulta, conexcaj)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            ' hora is the clock time at the moment of the insert, while fecha is the date text in
            ' TextBox1.
            comando.Parameters.AddWithValue("@hora", Date.Now.ToString("HH:mm:ss"))
            comando.Parameters.AddWithValue("@codcli", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@total", CajaDiaria1.Label10.Text)
            comando.Parameters.AddWithValue("@nrocomp", txtid.Text)
            comando.Parameters.AddWithValue("@tipocomp", "Cuota")
            comando.Parameters.AddWithValue("@estado", "Emitido")
            comando.Parameters.AddWithValue("@contado", CajaDiaria1.TextBox1.Text)
            comando.Parameters.AddWithValue("@transferencia", CajaDiaria1.TextBox2.Text)
            comando.Parameters.AddWithValue("@debito", CajaDiaria1.TextBox3.Text)
            comando.Parameters.AddWithValue("@credito", CajaDiaria1.TextBox4.Text)
            comando.Parameters.AddWithValue("@cheque", CajaDiaria1.TextBox5.Text)
            comando.Parameters.AddWithValue("@otros", CajaDiaria1.TextBox6.Text)
            comando.ExecuteScalar()
            conexcaj.Close()
        Catch ex As Exception
            conexcaj.Close()
            MsgBox("NO SE PUDO GUARDAR LA CAJA DIARIA")
        End Try
    End Function

    ''' <summary>
    ''' Counter-entry for an annulment: the total and all six payment amounts from CajaDiaria1a are
    ''' negated, so 1000 in contado and 650 in debito with a total of 1650 are stored as -1000, -650
    ''' and -1650, with tipocomp "Anular".
    ''' </summary>
    Function GuardarCajaDiaria1Anular()
        Try
            conexcaj.Open()
            Dim consulta As String = "INSERT INTO varios (fecha,hora,codcli,descli,total,nrocomp,tipocomp,estado,contado,transferencia,debito,credito,cheque,otros) VALUES (@fecha,@hora,@codcli,@descli,@total,@nrocomp,@tipocomp,@estado,@contado,@transferencia,@debito,@credito,@cheque,@otros)"
            Dim comando As New OleDbCommand(consulta, conexcaj)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@hora", Date.Now.ToString("HH:mm:ss"))
            comando.Parameters.AddWithValue("@codcli", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@total", -CajaDiaria1a.Label10.Text)
            comando.Parameters.AddWithValue("@nrocomp", txtid.Text)
            comando.Parameters.AddWithValue("@tipocomp", "Anular")
            comando.Parameters.AddWithValue("@estado", "Emitido")
            comando.Parameters.AddWithValue("@contado", -CajaDiaria1a.TextBox1.Text)
            comando.Parameters.AddWithValue("@transferencia", -CajaDiaria1a.TextBox2.Text)
            comando.Parameters.AddWithValue("@debito", -CajaDiaria1a.TextBox3.Text)
            comando.Parameters.AddWithValue("@credito", -CajaDiaria1a.TextBox4.Text)
            comando.Parameters.AddWithValue("@cheque", -CajaDiaria1a.TextBox5.Text)
            comando.Parameters.AddWithValue("@otros", -CajaDiaria1a.TextBox6.Text)
            comando.ExecuteScalar()
            conexcaj.Close()
        Catch ex As Exception
            conexcaj.Close()
            MsgBox("NO SE PUDO GUARDAR LA CAJA DIARIA")
        End Try
    End Function

    ''' <summary>
    ''' Same as GuardarCajaDiaria1 with the amounts taken from CajaDiaria2.
    ''' </summary>
    Function GuardarCajaDiaria2()
        Try
            conexcaj.Open()
            Dim consulta As String = "INSERT INTO varios (fecha,hora,codcli,descli,total,nrocomp,tipocomp,estado,contado,transferencia,debito,credito,cheque,otros) VALUES (@fecha,@hora,@codcli,@descli,@total,@nrocomp,@tipocomp,@estado,@contado,@transferencia,@debito,@credito,@cheque,@otros)"
            Dim comando As New OleDbCommand(consulta, conexcaj)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@hora", Date.Now.ToString("HH:mm:ss"))
            comando.Parameters.AddWithValue("@codcli", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@total", CajaDiaria2.Label10.Text)
            comando.Parameters.AddWithValue("@nrocomp", txtid.Text)
            comando.Parameters.AddWithValue("@tipocomp", "Cuota")
            comando.Parameters.AddWithValue("@estado", "Emitido")
            comando.Parameters.AddWithValue("@contado", CajaDiaria2.TextBox1.Text)
            comando.Parameters.AddWithValue("@transferencia", CajaDiaria2.TextBox2.Text)
            comando.Parameters.AddWithValue("@debito", CajaDiaria2.TextBox3.Text)
            comando.Parameters.AddWithValue("@credito", CajaDiaria2.TextBox4.Text)
            comando.Parameters.AddWithValue("@cheque", CajaDiaria2.TextBox5.Text)
            comando.Parameters.AddWithValue("@otros", CajaDiaria2.TextBox6.Text)
            comando.ExecuteScalar()
            conexcaj.Close()
        Catch ex As Exception
            conexcaj.Close()
            MsgBox("NO SE PUDO GUARDAR LA CAJA DIARIA")
        End Try
    End Function

    ''' <summary>
    ''' Same again with CajaDiaria3 and tipocomp "Cuota".
    ''' </summary>
    Function GuardarCajaDiaria3()
        Try
            conexcaj.Open()
            Dim consulta As String = "INSERT INTO varios (fecha,hora,codcli,descli,total,nrocomp,tipocomp,estado,contado,transferencia,debito,credito,cheque,otros) VALUES (@fecha,@hora,@codcli,@descli,@total,@nrocomp,@tipocomp,@estado,@contado,@transferencia,@debito,@credito,@cheque,@otros)"
            Dim comando As New OleDbCommand(consulta, conexcaj)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@hora", Date.Now.ToString("HH:mm:ss"))
            comando.Parameters.AddWithValue("@codcli", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@total", CajaDiaria3.Label10.Text)
            comando.Parameters.AddWithValue("@nrocomp", txtid.Text)
            comando.Parameters.AddWithValue("@tipocomp", "Cuota")
            comando.Parameters.AddWithValue("@estado", "Emitido")
            comando.Parameters.AddWithValue("@contado", CajaDiaria3.TextBox1.Text)
            comando.Parameters.AddWithValue("@transferencia", CajaDiaria3.TextBox2.Text)
            comando.Parameters.AddWithValue("@debito", CajaDiaria3.TextBox3.Text)
            comando.Parameters.AddWithValue("@credito", CajaDiaria3.TextBox4.Text)
            comando.Parameters.AddWithValue("@cheque", CajaDiaria3.TextBox5.Text)
            comando.Parameters.AddWithValue("@otros", CajaDiaria3.TextBox6.Text)
            comando.ExecuteScalar()
            conexcaj.Close()
        Catch ex As Exception
            conexcaj.Close()
            MsgBox("NO SE PUDO GUARDAR LA CAJA DIARIA")
        End Try
    End Function

    ''' <summary>
    ''' Identical to GuardarCajaDiaria3 except for tipocomp "Entrega", which tells a down payment
    ''' apart from an instalment payment in varios.
    ''' </summary>
    Function GuardarCajaDiariaEntrega()
        Try
            conexcaj.Open()
            Dim consulta As String = "INSERT INTO varios (fecha,hora,codcli,descli,total,nrocomp,tipocomp,estado,contado,transferencia,debito,credito,cheque,otros) VALUES (@fecha,@hora,@codcli,@descli,@total,@nrocomp,@tipocomp,@estado,@contado,@transferencia,@debito,@credito,@cheque,@otros)"
            Dim comando As New OleDbCommand(consulta, conexcaj)
            comando.Parameters.AddWithValue("@fecha", TextBox1.Text)
            comando.Parameters.AddWithValue("@hora", Date.Now.ToString("HH:mm:ss"))
            comando.Parameters.AddWithValue("@codcli", TextBox10.Text)
            comando.Parameters.AddWithValue("@descli", TextBox11.Text)
            comando.Parameters.AddWithValue("@total", CajaDiaria3.Label10.Text)
            comando.Parameters.AddWithValue("@nrocomp", txtid.Text)
            comando.Parameters.AddWithValue("@tipocomp", "Entrega")
            comando.Parameters.AddWithValue("@estado", "Emitido")
            comando.Parameters.AddWithValue("@contado", CajaDiaria3.TextBox1.Text)
            comando.Parameters.AddWithValue("@transferencia", CajaDiaria3.TextBox2.Text)
            comando.Parameters.AddWithValue("@debito", CajaDiaria3.TextBox3.Text)
            comando.Parameters.AddWithValue("@credito", CajaDiaria3.TextBox4.Text)
            comando.Parameters.AddWithValue("@cheque", CajaDiaria3.TextBox5.Text)
            comando.Parameters.AddWithValue("@otros", CajaDiaria3.TextBox6.Text)
            comando.ExecuteScalar()
            conexcaj.Close()
        Catch ex As Exception
            conexcaj.Close()
            MsgBox("NO SE PUDO GUARDAR LA CAJA DIARIA")
        End Try
    End Function

    ''' <summary>
    ''' Shows the wait form while the plan search opens, filters it by this customer's code through
    ''' its Filtrar, and closes the wait form once the grid is bound.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        esperePlis.Show()
        buscaCuotasCliente.MdiParent = Principal
        buscaCuotasCliente.Show()
        buscaCuotasCliente.TextBox1.Text = TextBox10.Text
        buscaCuotasCliente.DataGridView1.DataSource = buscaCuotasCliente.Filtrar(buscaCuotasCliente.TextBox1.Text)
        esperePlis.Close()
    End Sub

    ''' <summary>
    ''' Stores txtid in nro1 of consultas in the Cuotas1 database; with no WHERE clause every row of
    ''' that table is updated.
    ''' </summary>
    Function GuardarNumeroCuota()
        'Preparamos la sentencia sql para guardar los datos
        Try
            'Abrimos la conexion
            conexcuo1.Open()
            'Preparamos la sentencia SQL
            Dim consulta As String = "UPDATE consultas set nro1=@nro1"
            'Preparamos el comando
            Dim comando As New OleDbCommand(consulta, conexcuo1)
            'Mandamos los parametros
            comando.Parameters.AddWithValue("@nro1", txtid.Text)
            'Ejecutamos la sentencia
            comando.ExecuteScalar()
            'cerramos la conexion
            conexcuo1.Close()
        Catch ex As Exception
            MsgBox("NO SE PUDO GUARDAR EL NUMERO DE CUOTA")
        End Try
    End Function

    ''' <summary>
    ''' Stores the customer code in codigo of every row of consultas in the Cuotas database; Button5
    ''' runs it before opening formListaCtasCtesCliente.
    ''' </summary>
    Function GuardarNumeroCliente()
        'Preparamos la sentencia sql para guardar los datos
        Try
            'Abrimos la conexion
            conexcuo.Open()
            'Preparamos la sentencia SQL
            Dim consulta As String = "UPDATE consultas set codigo=@codigo"
            'Preparamos el comando
            Dim comando As New OleDbCommand(consulta, conexcuo)
            'Mandamos los parametros
            comando.Parameters.AddWithValue("@codigo", TextBox10.Text)
            'Ejecutamos la sentencia
            comando.ExecuteScalar()
            'cerramos la conexion
            conexcuo.Close()
        Catch ex As Exception
            MsgBox("NO SE PUDO GUARDAR EL NUMERO DE CLIENTE EN CUOTA")
        End Try
    End Function

    ''' <summary>
    ''' The next receipt id is MAX(ID) of the print table plus one. Val turns the text from ToString
    ''' into a number, 0 for an empty table, so 41 gives 42, which is padded below to "000042", and
    ''' an empty table gives "000001".
    ''' </summary>
    Function SacarUltimo()

        Dim numero As String = ""
        Dim sql As String = "SELECT MAX(ID)FROM cuotas1"

        conexcuo1.Open()

        Dim comando As New OleDbCommand(sql, conexcuo1)
        Dim resp As OleDbDataReader = comando.ExecuteReader

        If resp.Read Then
            numero = (Val(resp.Item(0).ToString) + 1)
        End If
        resp.Close()
        conexcuo1.Close()

        ' txtid is written as nrocomp and id_l by the Guardar and Impre functions and saved by
        ' GuardarNumeroCuota, so it has to be refreshed before those run.
        txtid.Text = numero.PadLeft(6, "0")

    End Function

    ''' <summary>
    ''' Label7 is the sum of instalment amounts (column 6), Label8 the sum of payments (column 8,
    ''' NULL as 0) and Label12 the balance; three instalments of 1000 with one paid give 3000.00,
    ''' 1000.00 and 2000.00. The sums use Single precision.
    ''' </summary>
    Function SumarCuotasPagadas()

        Dim impcuo As Single
        Dim pagocuo As Single
        Dim total As Single
        Dim total2 As Single

        For r = 0 To DataGridView3.Rows.Count - 1

            ' The grid's empty last row holds Nothing, which converts to 0 and adds nothing.
            impcuo = DataGridView3.Rows(r).Cells(6).Value
            total = total + impcuo

        Next
        Label7.Text = Format(total, "0.00")

        For r = 0 To DataGridView3.Rows.Count - 1

            ' Unpaid rows hold DBNull in pagocuo and count as 0, as does a payment annulled to 0
            ' by CobrarCuotas2Anular.
            If DataGridView3.Rows(r).Cells(8).Value IsNot DBNull.Value Then
                pagocuo = DataGridView3.Rows(r).Cells(8).Value
            Else
                pagocuo = 0
            End If
            total2 = total2 + pagocuo

        Next
        Label8.Text = Format(total2, "0.00")

        Label12.Text = Format(total - total2, "0.00")


    End Function

    ''' <summary>
    ''' Opens CajaDiaria2 to collect the instalment amount in TextBox6 without interest, prefilled
    ''' under contado like the other CajaDiaria forms.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        CajaDiaria2.Label9.Text = TextBox11.Text
        CajaDiaria2.Label11.Text = TextBox5.Text
        CajaDiaria2.Label10.Text = TextBox6.Text
        CajaDiaria2.TextBox1.Text = TextBox6.Text
        CajaDiaria2.MdiParent = Principal
        CajaDiaria2.Show()


    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        CuotasPagas.MdiParent = Principal
        CuotasPagas.Show()
        CuotasPagas.Label1.Text = TextBox10.Text + " - " + TextBox11.Text

    End Sub

    ''' <summary>
    ''' GuardarNumeroCliente runs first so the customer code is in consultas before the list form is
    ''' shown; the wait form stays up while the list form loads.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        GuardarNumeroCliente()
        esperePlis.Show()
        formListaCtasCtesCliente.MdiParent = Principal

        formListaCtasCtesCliente.Show()

        esperePlis.Close()

    End Sub

    ''' <summary>
    ''' Any change to payment or interest recomputes TextBox8, so the total follows the two boxes as
    ''' they are typed.
    ''' </summary>
    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged

        SumarIntereses()

    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged

        SumarIntereses()

    End Sub

    ''' <summary>
    ''' Selecting the whole text on click lets a new amount replace the old one by typing.
    ''' </summary>
    Private Sub TextBox6_Click(sender As Object, e As EventArgs) Handles TextBox6.Click

        TextBox6.SelectAll()

    End Sub

    Private Sub TextBox7_Click(sender As Object, e As EventArgs) Handles TextBox7.Click

        TextBox7.SelectAll()

    End Sub

    ''' <summary>
    ''' TextBox8 is TextBox6 plus TextBox7 with two decimals, so 1500 and 150 give 1650 shown with
    ''' the culture's decimal separator.
    ''' </summary>
    Function SumarIntereses()

        ' Blank boxes become 0 first; writing "0" fires TextChanged, which calls this method again
        ' before this call continues, and since the nested call sees the box already filled, the
        ' recursion ends there.
        If TextBox6.Text = "" Then
            TextBox6.Text = 0
        End If
        If TextBox7.Text = "" Then
            TextBox7.Text = 0
        End If

        Dim val1 As Double = TextBox6.Text
        Dim val2 As Double = TextBox7.Text
        TextBox8.Text = Format(val1 + val2, "0.00")

    End Function

    ''' <summary>
    ''' Opens CajaDiaria1a, whose amounts the Anular functions negate, prefilled with the total
    ''' including interest.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        CajaDiaria1a.Label9.Text = TextBox11.Text
        CajaDiaria1a.Label11.Text = TextBox5.Text
        CajaDiaria1a.Label10.Text = TextBox8.Text
        CajaDiaria1a.TextBox1.Text = TextBox8.Text
        CajaDiaria1a.MdiParent = Principal
        CajaDiaria1a.Show()

    End Sub

    ''' <summary>
    ''' Every KeyDown is marked handled, which keeps keys such as the arrows from being processed by
    ''' the combo; this does not suppress KeyPress.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox2.KeyDown
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Enter applies TextBox9 as a percentage of the payment in TextBox6: 1500 at 10 gives 150 in
    ''' TextBox7, whose TextChanged then sets TextBox8 to 1650.
    ''' </summary>
    Private Sub TextBox9_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox9.KeyDown

        If e.KeyCode = Keys.Enter Then
            Dim val1 As Double = TextBox6.Text
            Dim val2 As Double = TextBox9.Text
            Dim porcentaje As Double = (val1 * val2) / 100
            TextBox7.Text = Format(porcentaje, "0.00")

        End If

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        FacturaElectronica.MdiParent = Principal
        FacturaElectronica.Show()

        ' Fixed values for the invoice form's TextBox2, TextBox3 and TextBox9, set before its
        ' line-item routines run.
        FacturaElectronica.TextBox2.Text = "00001"
        FacturaElectronica.TextBox3.Text = "1"
        FacturaElectronica.TextBox9.Text = "21"

        ' The total including interest (TextBox8) goes into TextBox4 and TextBox5, and TextBox7
        ' gets the line text built from TextBox5 and the plan's remito, such as "Pago Cuota N° 3
        ' del Remito N° 123".
        FacturaElectronica.TextBox4.Text = TextBox8.Text
        FacturaElectronica.TextBox5.Text = TextBox8.Text
        FacturaElectronica.TextBox7.Text = "Pago Cuota N° " + TextBox5.Text + " del Remito N° " + DataGridView2.Rows(DataGridView2.CurrentCellAddress.Y).Cells(3).Value.ToString

        FacturaElectronica.MultiplicarArt()
        FacturaElectronica.AgregarArt()
        FacturaElectronica.BlanquearArt()
        FacturaElectronica.SumarGrilla()
        FacturaElectronica.SumarIva()
        FacturaElectronica.SumarNeto()

        ' Customer "0001" is looked up in the invoice form's DataGridView3 by column 11, the same
        ' way TextBox10_KeyDown finds a customer here, and columns 0, 10, 2, 3, 4, 14 and 7 fill
        ' its customer fields; with no match those fields keep their values.
        FacturaElectronica.TextBox10.Text = "0001"

        For r = 0 To FacturaElectronica.DataGridView3.Rows.Count - 1
            If FacturaElectronica.DataGridView3.Rows(r).Cells(11).Value = FacturaElectronica.TextBox10.Text Then
                FacturaElectronica.DataGridView3.CurrentCell = FacturaElectronica.DataGridView3.Item(11, r)
                FacturaElectronica.TextBox11.Text = FacturaElectronica.DataGridView3.Rows(r).Cells(0).Value
                FacturaElectronica.TextBox12.Text = FacturaElectronica.DataGridView3.Rows(r).Cells(10).Value
                FacturaElectronica.TextBox13.Text = FacturaElectronica.DataGridView3.Rows(r).Cells(2).Value
                FacturaElectronica.TextBox14.Text = FacturaElectronica.DataGridView3.Rows(r).Cells(3).Value
                FacturaElectronica.TextBox15.Text = FacturaElectronica.DataGridView3.Rows(r).Cells(4).Value
                FacturaElectronica.TextBox8.Text = FacturaElectronica.DataGridView3.Rows(r).Cells(14).Value
                FacturaElectronica.ComboBox1.Text = FacturaElectronica.DataGridView3.Rows(r).Cells(7).Value
                Exit For
            End If
        Next

        ' Set after the loop, so the invoice shows this screen's customer name in place of the one
        ' found for "0001", while the other fields come from that row.
        FacturaElectronica.TextBox11.Text = TextBox11.Text

        FacturaElectronica.SumarRenglones()

        FacturaElectronica.GroupBox2.Show()

    End Sub
End Class
