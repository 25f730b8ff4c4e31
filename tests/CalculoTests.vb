''' <summary>
''' The start and the PRINCIPAL tab: 10 m3/h of water (1000 kg/m3, 0.001 Pa·s) in the demo
''' diameter of 35 mm with 0.046 mm of roughness gives 2.887 m/s and Re = 101051.
''' </summary>
Public Class CalculoTests
    Inherits Programa

    <Fact>
    Sub Arranca_tras_el_dialogo_inicial_con_las_unidades_y_los_textos()
        Assert.True(DialogoInicialVisto)
        Assert.Equal({"m3/h", "kg/m3", "Pa·s", "mbar", "mbar"}, {Principal.ComboBox1.Text, Principal.ComboBox2.Text, Principal.UdsViscosidadDinamica.Text, Principal.UdsPresion.Text, Principal.ComboBox3.Text})
        ' In the demo the diameter field cannot be edited, and its 35 mm is the value that every
        ' calculation in this class relies on.
        Assert.True(Principal.Diametro.ReadOnly)
        Assert.Equal("35", Principal.Diametro.Text)
        Assert.Contains("Demo", Principal.RichTextBox1.Text)
        Assert.NotEmpty(Principal.RichTextBox3.Text)
    End Sub

    <Fact>
    Sub Flujo_turbulento()
        ' Datos fills the fields and calls calcular, so every check that follows reads results
        ' that have already been computed for the base case.
        Datos("10", "1000", "0.001", "0.046", "100")
        ' The velocity of 2.8872 m/s is shown to three significant figures, just as the formatter
        ' test below turns 2.88716 into "2.89".
        Assert.Equal("2.89", Principal.Velocidad.Text)
        Assert.Equal("101051", Principal.Reynolds.Text)
        Assert.Equal("Flujo Turbulento", Principal.TipoFlujo.Text)
        ' Churchill's factor; Colebrook–White gives 0.02316 here.
        Cerca(0.023356, Principal.FactorFriccion.Text)
        ' This value is in mbar per metre: the total of 2781.2 mbar divided by the 100 m length.
        Cerca(27.812, Principal.Label9.Text)
        ' This is the 28.361 m head loss divided by the 100 m length.
        Cerca(0.28361, Principal.Label30.Text)
        ' The head converted to pressure: 1000 × 9.80665 × 28.361 = 278130 Pa, or 2781.2 mbar.
        Cerca(2781.2, Principal.Label8.Text)
        Cerca(28.361, Principal.Label6.Text)
        Cerca(28.361, Principal.PC_TOTAL_m.Text)
    End Sub

    <Fact>
    Sub Flujo_laminar_con_64_entre_Reynolds()
        ' Here Re = 1260 × 0.28872 × 0.035 / 0.5 = 25.465, which is far below the transition zone.
        Datos("1", "1260", "0.5", "0.046", "10")
        Assert.Equal("Flujo Laminar", Principal.TipoFlujo.Text)
        Cerca(25.465, Principal.Reynolds.Text)
        Cerca(64 / 25.4648, Principal.FactorFriccion.Text)
        ' With f = 2.5133, the head is 3.052 m over 10 m. That gives 1260 × 9.80665 × 3.052 / 10
        ' Pa, or 37.71 mbar per metre.
        Cerca(37.71, Principal.Label9.Text)
        ' In laminar flow no choice of friction factor is needed, so the dialog stays hidden.
        Assert.False(Formularios.SeleccionTipoFlujo.Visible)
    End Sub

    <Fact>
    Sub Zona_de_transicion_abre_el_dialogo_una_vez_y_Aceptar_recalcula()
        ' 0.3 m3/h gives v = 0.08662 m/s and Re = 3031.5, which is inside the transition band, so
        ' calcular opens the dialog.
        Datos("0.3", "1000", "0.001", "0.046", "1")
        Dim dialogo As SeleccionTipoFlujo = Formularios.SeleccionTipoFlujo
        Assert.True(dialogo.Visible)
        Assert.Equal("Zona de transición", Principal.TipoFlujo.Text)
        Assert.Equal(3, dialogo.DataGridView1.Rows.Count)
        Assert.Equal({"Laminar", "Turbulento", "Estimación"}, dialogo.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(f) CStr(f.Cells(0).Value)))
        ' The candidates run from 64/Re = 0.02111 up to the turbulent 0.044554. The estimate of
        ' 0.04406 lies between them.
        Cerca(64 / 3031.52, dialogo.DataGridView1.Rows(0).Cells(1).Value)
        Cerca(0.044554, dialogo.DataGridView1.Rows(1).Cells(1).Value)
        Cerca(0.04406, dialogo.DataGridView1.Rows(2).Cells(1).Value)
        ' The third cell is the loss per metre for that factor. With 1 m of pipe it comes to 4.722
        ' Pa, or 0.04722 mbar.
        Cerca(0.04722, dialogo.DataGridView1.Rows(2).Cells(2).Value)

        dialogo.DataGridView1.Rows.Clear()
        ' Recomputing while the dialog is still open does not fill the grid again, which shows
        ' that it is filled only once for each entry into the zone.
        Principal.calcular()
        Assert.Equal(0, dialogo.DataGridView1.Rows.Count)

        ' Even with the grid emptied, Accept leaves the estimate's factor on the main tab and
        ' updates the loss to match it.
        dialogo.Button1.PerformClick()
        Assert.False(dialogo.Visible)
        Cerca(0.04406, Principal.FactorFriccion.Text)
        Cerca(0.04722, Principal.Label9.Text)
    End Sub

    <Fact>
    Sub Otras_unidades_de_entrada_y_de_salida()
        Principal.ComboBox1.Text = "l/s"
        Principal.ComboBox2.Text = "g/ml"
        Principal.UdsViscosidadDinamica.Text = "cp"
        Principal.UdsPresion.Text = "bar"
        Principal.ComboBox3.Text = "bar"
        ' 2.7777777777 l/s is 10 m3/h, 1 g/ml is 1000 kg/m3 and 1 cp is 0.001 Pa·s, so this is the
        ' same case as the turbulent test.
        Datos("2.7777777777", "1", "1", "0.046", "100")
        Assert.Equal("2.89", Principal.Velocidad.Text)
        Assert.Equal("101051", Principal.Reynolds.Text)
        ' In bar, 27.812 mbar/m and 2781.2 mbar become 0.027812 and 2.7812. The head in metres
        ' stays at 28.361.
        Cerca(0.027812, Principal.Label9.Text)
        Cerca(2.7812, Principal.Label8.Text)
        Cerca(28.361, Principal.Label6.Text)
    End Sub

    ''' <summary>
    ''' The DESNIVEL tab recomputes when the elevation is left and when its units change.
    ''' </summary>
    <Fact>
    Sub Desnivel_suma_la_elevacion_a_la_perdida_total()
        Datos("10", "1000", "0.001", "0.046", "100")
        Principal.Tabs.SelectedTab = Principal.TabPage3
        Principal.Elevacion.Focus()
        Principal.Elevacion.Text = "10"
        Principal.ComboBox4.Focus()
        ' 10 m of elevation is 1000 × 9.80665 × 10 = 98066.5 Pa, or 980.665 mbar. It adds 10 m to
        ' the 28.361 m head.
        Cerca(980.665, Principal.PCdesnivel.Text)
        Cerca(38.361, Principal.PC_TOTAL_m.Text)
        Principal.ComboBox4.Text = "bar"
        Principal.ComboBox6.Text = "bar"
        Cerca(0.980665, Principal.PCdesnivel.Text)
        ' The total is 2.7812 bar of friction plus 0.980665 bar of elevation.
        Cerca(3.7619, Principal.PC_TOTAL.Text)
    End Sub

    <Fact>
    Sub Base_de_datos_de_liquidos_rellena_densidad_viscosidad_y_unidades()
        Principal.ComboBox2.Text = "g/ml"
        Principal.UdsViscosidadDinamica.Text = "cp"
        Principal.Button1.PerformClick()
        Dim tabla As SeleccionLiquido = Formularios.SeleccionLiquido
        ' Choosing row 4 returns the fields to kg/m3 and Pa·s, whatever units were set before.
        tabla.DataGridView1.CurrentCell = tabla.DataGridView1.Rows(4).Cells(0)
        tabla.Button1.PerformClick()
        Assert.Equal("998.2", Principal.Densidad.Text)
        Assert.Equal("0.001002", Principal.ViscosidadDinamica.Text)
        Assert.Equal("kg/m3", Principal.ComboBox2.Text)
        Assert.Equal("Pa·s", Principal.UdsViscosidadDinamica.Text)
    End Sub

    <Fact>
    Sub Viscosidad_cinematica_en_cSt_pasa_a_Pa_s_con_la_densidad()
        Principal.UdsViscosidadDinamica.Text = "cp"
        ' The viscosity is left blank, and the density of 1200 must be in place before the dialog
        ' converts the value.
        Datos("10", "1200", "", "0.046", "100")
        Principal.Button4.PerformClick()
        Dim dialogo As ViscosidadCinematica = Formularios.ViscosidadCinematica
        dialogo.TextBox1.Text = "1"
        dialogo.UdsViscosidadCinematica.Text = "cSt"
        dialogo.Button1.PerformClick()
        ' 1 cSt is 1e-6 m²/s, and multiplied by 1200 kg/m3 it gives 0.0012 Pa·s.
        Cerca(0.0012, Principal.ViscosidadDinamica.Text, 0.000001)
        Assert.Equal("Pa·s", Principal.UdsViscosidadDinamica.Text)
    End Sub

    <Fact>
    Sub Tabla_de_rugosidades_escribe_la_rugosidad()
        Principal.Button6.PerformClick()
        Dim tabla As Rugosidades = Formularios.Rugosidades
        Assert.True(tabla.Visible)
        tabla.ListBox1.SelectedIndex = 1
        tabla.Button1.PerformClick()
        Assert.Equal("0.15", Principal.Rugosidad.Text)
        Assert.False(tabla.Visible)
    End Sub

    ''' <summary>
    ''' After the transition-zone dialog, the clear button blanks Reynolds too, and the next flow in
    ''' the transition zone opens the dialog again.
    ''' </summary>
    <Fact>
    Sub Borrar_vacia_los_datos_menos_el_diametro_demo()
        Datos("0.3", "1000", "0.001", "0.046", "1")
        Formularios.SeleccionTipoFlujo.Button1.PerformClick()
        Principal.Button2.PerformClick()
        Assert.Equal({"", "", "", "", ""}, {Principal.Q.Text, Principal.Densidad.Text, Principal.ViscosidadDinamica.Text, Principal.Rugosidad.Text, Principal.Longitud.Text})
        Assert.Equal("35", Principal.Diametro.Text)
        Assert.Equal({"", "", ""}, {Principal.Velocidad.Text, Principal.Reynolds.Text, Principal.Label8.Text})
        ' Once cleared, the chart buttons stay disabled until the next calculation.
        Assert.False(Principal.Button_Diametro.Enabled)
        Datos("0.3", "1000", "0.001", "0.046", "1")
        Assert.True(Formularios.SeleccionTipoFlujo.Visible)
    End Sub

    <Fact>
    Sub Formato_conserva_las_cifras_enteras_y_no_usa_exponente()
        ' Integer digits are never cut: six figures are kept even though four were asked for.
        Assert.Equal("101051", FORMATEA_NUMERO_TOTALDIGITOS(101050.76, 4))
        Assert.Equal("2.89", FORMATEA_NUMERO_TOTALDIGITOS(2.88716, 3))
        ' The figures are counted from the first nonzero digit, so 0.001792 keeps four of them.
        Assert.Equal("0.001792", FORMATEA_NUMERO_TOTALDIGITOS(0.00179246, 4))
        Assert.Equal("-0.5", FORMATEA_NUMERO_TOTALDIGITOS(-0.5, 3))
        Assert.Equal("0", FORMATEA_NUMERO_TOTALDIGITOS(0, 4))
    End Sub

    <Fact>
    Sub Factores_de_friccion_Colebrook_y_Churchill()
        ' Colebrook–White at Re 1e5 in a smooth pipe gives 0.01799; Churchill stays within 2 %
        ' of it, and meets 64/Re in laminar flow.
        Cerca(0.01799, FUNCION_factorf_turbulento(0, 35, 100000), 0.002)
        Cerca(0.01799, FUNCION_factorf_general(0, 35, 100000), 0.02)
        ' At Re = 500, 64/Re is 0.128, and Churchill's formula must match it within 0.1 %.
        Cerca(64 / 500, FUNCION_factorf_general(0.046, 35, 500), 0.001)
    End Sub
End Class
