Public Class SeleccionAccesorio

    Private Sub SeleccionAccesorio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list keeps the catalogue's order, so SelectedIndex + 1 is the fitting's code.
        For codigo = 1 To DescripcionAccesorio.Length - 1
            ListBox1.Items.Add(DescripcionAccesorio(codigo))
        Next
    End Sub

    ''' <summary>
    ''' A K or a Kv typed here makes a row of the user's own, code 0. Otherwise the fitting picked in
    ''' the list is added with its code, and Calcular_Accesorios writes its K for the diameter.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Cantidad.Text = "" Or (ListBox1.SelectedIndex < 0 And FactorK.Text = "" And Kv.Text = "") Then
            MsgBox("Seleccionar un accesorio de la lista, o indicar su Factor K o su Kv, y la cantidad")
            Exit Sub
        End If
        If FactorK.Text = "" And Kv.Text = "" Then
            L_Flow.DataGridView1.Rows.Add(ListBox1.SelectedIndex + 1, ListBox1.Text, Cantidad.Text)
        Else
            L_Flow.DataGridView1.Rows.Add(0, Descripcion.Text, Cantidad.Text, FactorK.Text, Kv.Text)
        End If
        Me.Close()
        L_Flow.calcular()
    End Sub

End Class
