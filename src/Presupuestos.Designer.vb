Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Presupuestos
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers in this class attach through Handles clauses. Assigning a
    ''' new control to one of these fields moves those handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents btnImprimir As Button
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents btnCancelar As Button
    Friend WithEvents btnPresupuesto As Button
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents btnCerrar As Button
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents Label31 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents btnReImprimir As Button
    Friend WithEvents btnEliminar As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents btnVentaDiaria As Button
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents txt4pagos As TextBox
    Friend WithEvents btnGuardar As Button
    Friend WithEvents btnOcultar As Button
    Friend WithEvents txt3pagos As TextBox
    Friend WithEvents txt2pagos As TextBox
    Friend WithEvents txt1pagos As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents btn3pagos As Button
    Friend WithEvents Text9 As TextBox
    Friend WithEvents btn6pagos As Button
    Friend WithEvents btn2pagos As Button
    Friend WithEvents btnMostar As Button
    Friend WithEvents Label23 As Label
    Friend WithEvents DataGridView4 As DataGridView
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents btnBorrar As Button
    Friend WithEvents Label26 As Label
    Friend WithEvents btnCartel As Button
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Button6 As Button
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents btnAgregarCliente As Button
    ''' <summary>
    ''' The btnNpagos and txtNpagos fields pair up for installment counts one to twelve. The number
    ''' in each name is the count, not the order in which the fields are declared.
    ''' </summary>
    Friend WithEvents btn1pagos As Button
    Friend WithEvents btn4pagos As Button
    Friend WithEvents btn5pagos As Button
    Friend WithEvents btn11pagos As Button
    Friend WithEvents btn10pagos As Button
    Friend WithEvents btn7pagos As Button
    Friend WithEvents btn9pagos As Button
    Friend WithEvents btn12pagos As Button
    Friend WithEvents btn8pagos As Button
    Friend WithEvents txt8pagos As TextBox
    Friend WithEvents txt7pagos As TextBox
    Friend WithEvents txt6pagos As TextBox
    Friend WithEvents txt5pagos As TextBox
    Friend WithEvents txt12pagos As TextBox
    Friend WithEvents txt11pagos As TextBox
    Friend WithEvents txt10pagos As TextBox
    Friend WithEvents txt9pagos As TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(667, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(102, 22)
        Me.TextBox1.TabIndex = 0
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox10.Location = New System.Drawing.Point(12, 30)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(78, 26)
        Me.TextBox10.TabIndex = 1
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.Location = New System.Drawing.Point(12, 64)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.Size = New System.Drawing.Size(757, 300)
        Me.DataGridView3.TabIndex = 2
        '
        'Presupuestos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 376)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.DataGridView3)
        Me.KeyPreview = True
        Me.Name = "Presupuestos"
        Me.Text = "Presupuestos"
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Dim l As LoginClass

End Class
