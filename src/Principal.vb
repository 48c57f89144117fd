''' <summary>
''' The main window: an MDI container whose menu opens each screen inside it.
''' </summary>
Public Class Principal

    Private Sub CuotasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CuotasToolStripMenuItem.Click
        Cuotas.MdiParent = Me
        Cuotas.Show()
    End Sub

    Private Sub PresupuestosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PresupuestosToolStripMenuItem.Click
        Presupuestos.MdiParent = Me
        Presupuestos.Show()
    End Sub

    Private Sub RemitosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemitosToolStripMenuItem.Click
        Remitos.MdiParent = Me
        Remitos.Show()
    End Sub

End Class
