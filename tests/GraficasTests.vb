Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Grafico_Diametro, from the GRÁFICAS buttons or shown as they show it, on 10 m3/h of water over 100 m of 35 mm pipe.
''' The turbulent curve uses Colebrook–White: 27.58 mbar/m, 28.126 m over the length.
''' </summary>
Public Class GraficasTests
    Inherits Programa

    Private Function Abrir(ByVal seleccionado As Integer) As Grafico_Diametro
        Datos("10", "1000", "0.001", "0.046", "100")
        GraficoSeleccionado = seleccionado
        Formularios.Grafico_Diametro.Show()
        Return Formularios.Grafico_Diametro
    End Function

    ''' <summary>
    ''' Clicks a chart button on the GRÁFICAS tab. The chart opens as a modal dialog, which a timer
    ''' closes once it is drawn; the closed form keeps its series.
    ''' </summary>
    Private Function Pulsar(ByVal boton As Button, Optional ByVal viscosidad As String = "0.001", Optional ByVal densidad As String = "1000", Optional ByVal caudal As String = "10", Optional ByVal rugosidad As String = "0.046") As Grafico_Diametro
        Datos(caudal, densidad, viscosidad, rugosidad, "100")
        Principal.Tabs.SelectedTab = Principal.Graficas
        Dim cierre As New Timer With {.Interval = 200}
        AddHandler cierre.Tick, Sub()
                                    ' A warning of the chart's is a message box over it: accepted first.
                                    For Each aviso In Application.OpenForms.OfType(Of Form)().Where(Function(f) f IsNot Principal AndAlso Not TypeOf f Is Grafico_Diametro).ToList()
                                        aviso.Close()
                                    Next
                                    If Not Formularios.Grafico_Diametro.Visible Then Exit Sub
                                    cierre.Stop()
                                    Formularios.Grafico_Diametro.Close()
                                End Sub
        cierre.Start()
        boton.PerformClick()
        Return Formularios.Grafico_Diametro
    End Function

    ''' <summary>
    ''' The loss at the point of the series nearest x, which lies within 0.1 % of x.
    ''' </summary>
    Private Shared Function Punto(ByVal serie As Series, ByVal x As Double) As Double
        Dim cercano As DataPoint = serie.Points.OrderBy(Function(p) Math.Abs(p.XValue - x)).First()
        Assert.InRange(cercano.XValue, 0.999 * x, 1.001 * x)
        Return cercano.YValues(0)
    End Function

    <Theory>
    <InlineData(1, 35.0, "Diámetro, mm")>
    <InlineData(2, 10.0, "Caudal, m3/h")>
    <InlineData(3, 0.046, "Rugosidad, mm")>
    <InlineData(4, 0.001, "Viscosidad Dinámica, Pa·s")>
    Sub Perdida_de_carga_frente_a_cada_variable(ByVal seleccionado As Integer, ByVal actual As Double, ByVal titulo As String)
        Dim boton As Button = {Principal.Button_Diametro, Principal.Button_Caudal, Principal.Button_Rugosidad, Principal.Button_Viscosidad}(seleccionado - 1)
        Dim grafico As Grafico_Diametro = Pulsar(boton)
        Dim area As ChartArea = grafico.ChartDiametro.ChartAreas(0)
        Dim turbulento As Series = grafico.ChartDiametro.Series("Turbulento")
        Assert.Equal(titulo, area.AxisX.Title)
        Assert.Equal("Pérdida de carga, m", area.AxisY.Title)
        Cerca(28.126, Punto(turbulento, actual))
        ' The range runs from 75 % to 125 % of the current value, rounded to the axis step.
        Assert.InRange(turbulento.Points.First().XValue, 0.74 * actual, 0.81 * actual)
        Assert.InRange(turbulento.Points.Last().XValue, 1.18 * actual, 1.26 * actual)
        Assert.True(turbulento.Points.Last().YValues(0) < turbulento.Points.First().YValues(0) Xor seleccionado <> 1)
        Assert.Equal(0, grafico.ChartDiametro.Series("Total").Points.Count)
    End Sub

    ''' <summary>
    ''' A range that rounds to nothing, 2 m3/h on the flow chart or a smooth pipe on the roughness
    ''' one, draws its one point: Colebrook gives 1.3839 m and 21.797 m.
    ''' </summary>
    <Theory>
    <InlineData(2, "2", "0.046", 2.0, 1.3839)>
    <InlineData(3, "10", "0", 0.0, 21.797)>
    Sub Un_rango_nulo_da_un_solo_punto(ByVal seleccionado As Integer, ByVal caudal As String, ByVal rugosidad As String, ByVal x As Double, ByVal perdida As Double)
        Dim boton As Button = {Principal.Button_Caudal, Principal.Button_Rugosidad}(seleccionado - 2)
        Dim turbulento As Series = Pulsar(boton, caudal:=caudal, rugosidad:=rugosidad).ChartDiametro.Series("Turbulento")
        Assert.Equal(x, turbulento.Points.Single().XValue)
        Cerca(perdida, turbulento.Points.Single().YValues(0))
    End Sub

    <Fact>
    Sub Viscosidad_en_cp_se_calcula_en_Pa_s()
        Principal.UdsViscosidadDinamica.Text = "cp"
        Dim grafico As Grafico_Diametro = Pulsar(Principal.Button_Viscosidad, "1")
        Cerca(28.126, Punto(grafico.ChartDiametro.Series("Turbulento"), 1))
    End Sub

    ''' <summary>
    ''' Only catalogue fittings count on the chart: two 90° elbows, and an own K of 2.5 after them
    ''' that must not take their K. L_Flow's grid shows its own 35 mm values again afterwards.
    ''' </summary>
    <Fact>
    Sub Accesorios_del_catalogo_y_la_tabla_de_L_Flow_al_volver()
        Principal.DataGridView1.Rows.Add(1, "Codo estándar 90°", "2")
        Principal.DataGridView1.Rows.Add(0, "Filtro", "1", "2.5")
        Dim grafico As Grafico_Diametro = Pulsar(Principal.Button_Diametro)
        Cerca(0.5358, Punto(grafico.ChartDiametro.Series("Accesorios"), 35))
        Cerca(0.6303, Principal.DataGridView1.Rows(0).Cells(3).Value)
        Cerca(0.5358, Principal.DataGridView1.Rows(0).Cells(5).Value)
        Cerca(1.0625, Principal.DataGridView1.Rows(1).Cells(5).Value)
    End Sub

    <Fact>
    Sub Accesorios_con_la_densidad_en_g_ml()
        Principal.ComboBox2.Text = "g/ml"
        Principal.DataGridView1.Rows.Add(1, "Codo estándar 90°", "2")
        Dim grafico As Grafico_Diametro = Pulsar(Principal.Button_Diametro, densidad:="1")
        Cerca(0.5358, Punto(grafico.ChartDiametro.Series("Accesorios"), 35))
    End Sub

    ''' <summary>
    ''' The flow chart in l/s: its fittings curve at the current flow is L_Flow's own total.
    ''' </summary>
    <Fact>
    Sub Accesorios_frente_al_caudal_en_l_s()
        Principal.ComboBox1.Text = "l/s"
        Principal.DataGridView1.Rows.Add(1, "Codo estándar 90°", "2")
        Dim grafico As Grafico_Diametro = Pulsar(Principal.Button_Caudal)
        Cerca(CDbl(Principal.PCargaAccesorios.Text), Punto(grafico.ChartDiametro.Series("Accesorios"), 10))
    End Sub

    <Fact>
    Sub En_unidades_de_presion()
        Dim grafico As Grafico_Diametro = Abrir(1)
        grafico.CheckBox2.Checked = True
        grafico.ComboBox3.Text = "bar"
        grafico.Button6.PerformClick()
        Assert.Equal("Pérdida de carga, bar", grafico.ChartDiametro.ChartAreas(0).AxisY.Title)
        Cerca(2.7582, Punto(grafico.ChartDiametro.Series("Turbulento"), 35))
    End Sub

    <Fact>
    Sub Con_la_elevacion()
        Principal.Elevacion.Text = "10"
        Dim grafico As Grafico_Diametro = Abrir(1)
        Cerca(10, Punto(grafico.ChartDiametro.Series("Elevacion"), 35))
        Cerca(38.126, Punto(grafico.ChartDiametro.Series("Total"), 35))

        grafico.CheckBoxElevacion.Checked = False
        grafico.Button6.PerformClick()
        Assert.Equal(0, grafico.ChartDiametro.Series("Elevacion").Points.Count)
        Assert.Equal(0, grafico.ChartDiametro.Series("Total").Points.Count)
    End Sub

    <Fact>
    Sub La_barra_de_rango_cambia_el_eje_al_actualizar()
        Dim grafico As Grafico_Diametro = Abrir(1)
        grafico.HScrollBar2.Value = 200
        grafico.Button6.PerformClick()
        Assert.Equal(70, grafico.ChartDiametro.ChartAreas(0).AxisX.Maximum)
        Dim turbulento As Series = grafico.ChartDiametro.Series("Turbulento")
        Assert.InRange(turbulento.Points.Last().XValue, 69, 70.001)
        Assert.True(turbulento.Points.Last().YValues(0) < Punto(turbulento, 26))
    End Sub
End Class
