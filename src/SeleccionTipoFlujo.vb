''' <summary>
''' Hides this form instead of closing it when Button1 is pressed, then asks L_Flow to recalculate
''' through its calcular method. The other handlers do nothing.
''' </summary>
Public Class SeleccionTipoFlujo

    Private Sub SeleccionTipoFlujo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        L_Flow.calcular()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub
End Class
