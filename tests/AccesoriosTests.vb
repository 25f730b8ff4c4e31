''' <summary>
''' The ACCESORIOS tab on 10 m3/h of water over 100 m of 35 mm pipe: v²/2g = 0.42501 m, and the
''' straight runs lose 28.361 m.
''' </summary>
Public Class AccesoriosTests
    Inherits Programa

    Public Sub New()
        Datos("10", "1000", "0.001", "0.046", "100")
    End Sub

    ''' <summary>
    ''' Adds a fitting through "Añadir Accesorio": a catalogue entry by its place in the list, or
    ''' one of the user's own with a K or a Kv. The dialog is modal, so a timer fills in what is
    ''' given, and only that, once it shows, and accepts it.
    ''' </summary>
    Private Sub Anadir(ByVal posicion As Integer, ByVal cantidad As String, Optional ByVal k As String = "", Optional ByVal kv As String = "", Optional ByVal descripcion As String = "")
        Principal.Tabs.SelectedTab = Principal.Accesorios
        Dim relleno As New Timer With {.Interval = 50}
        AddHandler relleno.Tick, Sub()
                                     Dim dialogo As SeleccionAccesorio = Formularios.SeleccionAccesorio
                                     If Not dialogo.Visible Then Exit Sub
                                     relleno.Stop()
                                     If posicion >= 0 Then dialogo.ListBox1.SelectedIndex = posicion
                                     If k <> "" Then dialogo.FactorK.Text = k
                                     If kv <> "" Then dialogo.Kv.Text = kv
                                     If descripcion <> "" Then dialogo.Descripcion.Text = descripcion
                                     dialogo.Cantidad.Text = cantidad
                                     dialogo.Button1.PerformClick()
                                 End Sub
        relleno.Start()
        Principal.BotonNuevoAccesorio.PerformClick()
    End Sub

    Private Function Celda(ByVal fila As Integer, ByVal columna As Integer) As Object
        Return Principal.DataGridView1.Rows(fila).Cells(columna).Value
    End Function

    <Fact>
    Sub Accesorios_de_la_base_de_datos_con_K_por_diametro()
        Anadir(0, "2")
        Anadir(14, "1")
        Assert.Equal({"1", "Codo estándar 90°", "2"}, {CStr(Celda(0, 0)), CStr(Celda(0, 1)), CStr(Celda(0, 2))})
        ' K = 30·fT, with fT = 0.02101 at 35 mm; the pipe entrance keeps its K of 0.5.
        Cerca(0.6303, Celda(0, 3))
        Cerca(0.6303 * 0.42501 * 2, Celda(0, 5))
        Assert.Equal("0.5", Celda(1, 3))
        Cerca(0.2125, Celda(1, 5))
        Cerca(0.7483, Principal.PCargaAccesorios.Text)
        Cerca(0.7483 * 9.81 * 1000 / 100, Principal.Label18.Text)
        Cerca(28.361 + 0.7483, Principal.PC_TOTAL_m.Text)

        ' Without a flow the fittings loss is blank and leaves the total.
        Principal.Q.Text = ""
        Principal.calcular()
        Assert.Equal("", Principal.PCargaAccesorios.Text)
        Assert.Equal("0", Principal.PC_TOTAL_m.Text)
    End Sub

    <Fact>
    Sub Accesorios_propios_con_K_o_con_Kv()
        Anadir(-1, "3", k:="0.5")
        Anadir(-1, "1", kv:="10")
        Assert.Equal("0", CStr(Celda(0, 0)))
        Cerca(0.5 * 0.42501 * 3, Celda(0, 5))
        ' Kv: (Q/Kv)² bar for water, 1 bar here, that is 100000/(1000·9.81) = 10.194 m.
        Cerca(10.194, Celda(1, 5))
        Cerca(0.6375 + 10.194, Principal.PCargaAccesorios.Text)
    End Sub

    ''' <summary>
    ''' The same water as 1 g/ml: elbows 0.5358 m, Kv 20 (0.5)² bar = 2.548 m.
    ''' </summary>
    <Fact>
    Sub Densidad_en_g_ml_da_las_mismas_perdidas()
        Principal.ComboBox2.Text = "g/ml"
        Datos("10", "1", "0.001", "0.046", "100")
        Anadir(0, "2")
        Anadir(-1, "1", kv:="20")
        Cerca(2.548, Celda(1, 5))
        Cerca(302.6, Principal.Label18.Text)
        Cerca(31.445, Principal.PC_TOTAL_m.Text)
    End Sub

    <Fact>
    Sub Cada_apertura_del_dialogo_empieza_vacia()
        Anadir(-1, "1", k:="2.5", descripcion:="Filtro")
        Anadir(1, "1")
        Assert.Equal({"2", "Codo estándar 45°"}, {CStr(Celda(1, 0)), CStr(Celda(1, 1))})
        Assert.Equal(3, Principal.DataGridView1.Rows.Count)
    End Sub

    <Fact>
    Sub Eliminar_quita_el_accesorio_seleccionado_y_recalcula()
        Anadir(0, "2")
        Anadir(-1, "1", k:="1")
        Principal.Tabs.SelectedTab = Principal.Accesorios
        Principal.DataGridView1.CurrentCell = Principal.DataGridView1.Rows(0).Cells(1)
        Principal.Button8.PerformClick()
        Assert.Equal("0", CStr(Celda(0, 0)))
        Cerca(0.42501, Principal.PCargaAccesorios.Text)
        Cerca(28.361 + 0.42501, Principal.PC_TOTAL_m.Text)
    End Sub
End Class
