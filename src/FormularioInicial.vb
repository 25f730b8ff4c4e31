''' <summary>
''' Start-up dialog, opened by L_Flow's Load. It only shows the program's name.
''' </summary>
Public Class FormularioInicial

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
