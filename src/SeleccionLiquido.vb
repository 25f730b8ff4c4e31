''' <summary>
''' Offers a fixed table of liquids, each row holding a name, a dynamic viscosity and a density, and
''' fills it when the form loads. Choosing a row and pressing Button1, or double-clicking the grid,
''' copies that row's density and viscosity into the L_Flow form's text boxes and sets its two unit
''' selectors. The form then closes. Double-clicking reuses Button1's handler, so both routes behave
''' the same.
''' </summary>
Public Class SeleccionLiquido
    Private Sub SeleccionLiquido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Column order is name, viscosity, density. Button1_Click reads Cells(1) and Cells(2) by
        ' position, so a new row must keep this order and use Pa·s and kg/m3.
        DataGridView1.Rows.Add("Agua 0ºC", 1.792E-03, 999.8)
        DataGridView1.Rows.Add("Agua 5ºC", 1.519E-03, 1000)
        DataGridView1.Rows.Add("Agua 10ºC", 1.3067E-03, 999.7)
        DataGridView1.Rows.Add("Agua 15ºC", 0.001139, 999.1)
        DataGridView1.Rows.Add("Agua 20ºC", 0.001002, 998.2)
        DataGridView1.Rows.Add("Agua 25ºC", 0.00089, 997)
        DataGridView1.Rows.Add("Agua 30ºC", 0.0007978, 995.7)
        DataGridView1.Rows.Add("Agua 40ºC", 0.0006527, 992.2)
        DataGridView1.Rows.Add("Agua 50ºC", 0.0005471, 988)
        DataGridView1.Rows.Add("Agua 60ºC", 0.0004668, 983.2)
        DataGridView1.Rows.Add("Agua 70ºC", 0.0004044, 977.8)
        DataGridView1.Rows.Add("Agua 80ºC", 0.000355, 971.8)
        DataGridView1.Rows.Add("Agua 90ºC", 0.000315, 965.3)
        DataGridView1.Rows.Add("Agua 100ºC", 0.000282, 958.4)
        DataGridView1.Rows.Add("Benceno 20ºC", 0.000653, 879)
        DataGridView1.Rows.Add("Glicerina 20ºC", 0.0178, 1261)
        DataGridView1.Rows.Add("Heptano 20ºC", 0.000409, 684)
        DataGridView1.Rows.Add("Hexano 20ºC", 0.00032, 658)
        DataGridView1.Rows.Add("n-Pentano 20ºC", 0.000226, 626)
        DataGridView1.Rows.Add("Queroseno 20ºC", 0.00248, 820)
        DataGridView1.Rows.Add("Salmuera de Cloruro Sódico (20% en masa) 20ºC", 0.00157, 1150)
        DataGridView1.Rows.Add("Salmuero de Cloruro Sódico (10% en masa) 20ºC", 0.00118, 1070)
    End Sub


    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' For example, selecting the "Agua 20ºC" row puts 998.2 in Densidad and 0.001002 in
        ' ViscosidadDinamica.
        L_Flow.Densidad.Text = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(2).Value
        L_Flow.ViscosidadDinamica.Text = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(1).Value
        L_Flow.ComboBox2.Text = "kg/m3"
        L_Flow.UdsViscosidadDinamica.Text = "Pa·s"
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentDoubleClick

    End Sub

    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick
        Button1.PerformClick()
    End Sub
End Class
