Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Grafico_Bomba, from the BOMBA tab's fields (the tab itself leaves once the main tab is entered).
''' </summary>
Public Class BombaTests
    Inherits Programa

    ''' <summary>
    ''' The pump's three points, flow and head, on the BOMBA tab.
    ''' </summary>
    Private Sub Curva(ByVal x0 As String, ByVal y0 As String, ByVal x1 As String, ByVal y1 As String, ByVal x2 As String, ByVal y2 As String)
        Principal.X0.Text = x0
        Principal.Y0.Text = y0
        Principal.X1.Text = x1
        Principal.Y1.Text = y1
        Principal.X2.Text = x2
        Principal.Y2.Text = y2
    End Sub

    ''' <summary>
    ''' Opens the pump chart; a timer accepts and counts the message box that refuses its scale.
    ''' </summary>
    Private Function Abrir(ByRef avisos As Integer) As Grafico_Bomba
        Dim cuenta As Integer
        Dim cierre As New Timer With {.Interval = 200}
        AddHandler cierre.Tick, Sub()
                                    For Each aviso In Application.OpenForms.OfType(Of Form)().Where(Function(f) f IsNot Principal AndAlso Not TypeOf f Is Grafico_Bomba).ToList()
                                        cuenta += 1
                                        aviso.Close()
                                    Next
                                End Sub
        cierre.Start()
        Dim grafico As Grafico_Bomba = Formularios.Grafico_Bomba
        grafico.Show()
        cierre.Stop()
        avisos = cuenta
        Return grafico
    End Function

    <Fact>
    Sub Punto_de_trabajo_donde_se_cortan_la_curva_de_la_bomba_y_la_del_sistema()
        ' Pump H = 40 - 0.05·Q² through its three points; system: 10 m of elevation plus 20 m of
        ' 35 mm pipe carrying water. They cross at 16.925 m3/h and 25.68 m; the sweep from 0 to
        ' 30 m3/h (1.5 times the flow) in 400 steps finds it up to one step of 0.075 later.
        Principal.Elevacion.Text = "10"
        Datos("20", "1000", "0.001", "0.046", "20")
        Curva("0", "40", "10", "35", "20", "20")
        Principal.CheckBoxBombaAccesorios.Checked = True
        Dim grafico As Grafico_Bomba = Formularios.Grafico_Bomba
        grafico.Show()

        Assert.Equal("Q (m3/h)", grafico.Label4.Text)
        Dim series As SeriesCollection = grafico.Chart1.Series
        Dim punto As DataPoint = series("PtoTrabajo").Points.Single()
        Assert.InRange(punto.XValue, 16.925, 16.925 + 0.075)
        Cerca(25.68, punto.YValues(0), 0.01)
        Assert.Matches("^Caudal=1[67]\.?\d* m3/h\. Altura=25\.\d m\.$", grafico.DescripciónPtoTrabajo.Text)

        Assert.Equal(3, series("Puntos").Points.Count)
        Dim bomba As DataPoint = series("CurvaBomba").Points.OrderBy(Function(p) Math.Abs(p.XValue - 10)).First()
        Cerca(35, bomba.YValues(0), 0.002)
        Cerca(40, series("CurvaBomba").Points.First().YValues(0), 0.000001)
        Assert.InRange(series("CurvaBomba").Points.Last().XValue, 19.9, 20)
        Cerca(10, series("Total").Points(1).YValues(0))
        Cerca(31.697, series("Total").Points.First(Function(p) p.XValue >= 20).YValues(0), 0.002)
        ' Only the curves whose boxes are ticked are drawn beside the system curve.
        Assert.NotEmpty(series("Accesorios").Points)
        Assert.Empty(series("Elevacion").Points)
        Assert.Empty(series("Turbulento").Points)
    End Sub

    <Theory>
    <InlineData("kg/m3", "1000")>
    <InlineData("g/ml", "1")>
    Sub Kv_en_litros_por_segundo(ByVal unidad As String, ByVal densidad As String)
        ' A Kv 10 valve at 2 l/s (7.2 m3/h) loses (0.72)² bar, 5.284 m of water.
        Principal.ComboBox1.Text = "l/s"
        Principal.ComboBox2.Text = unidad
        Datos("2", densidad, "0.001", "0.046", "20")
        Principal.DataGridView1.Rows.Add(0, "Válvula", "1", "", "10")
        Curva("0", "12", "1", "10", "2", "4")
        Principal.CheckBoxBombaAccesorios.Checked = True
        Formularios.Grafico_Bomba.Show()
        Dim valvula As DataPoint = Formularios.Grafico_Bomba.Chart1.Series("Accesorios").Points.OrderBy(Function(p) Math.Abs(p.XValue - 2)).First()
        Cerca(5.284 * (valvula.XValue / 2) ^ 2, valvula.YValues(0))
    End Sub

    ''' <summary>
    ''' The automatic scale of a flow under 2/3 keeps 1.5 times the flow, not its whole part 0.
    ''' Pump H = 12 - 20·Q² against 10 m of elevation: they cross near 0.32 m3/h.
    ''' </summary>
    <Fact>
    Sub Escala_automatica_de_un_caudal_pequeno()
        Principal.Elevacion.Text = "10"
        Datos("0.5", "1000", "0.001", "0.046", "20")
        Curva("0", "12", "0.3", "10.2", "0.6", "4.8")
        Dim avisos As Integer
        Dim grafico As Grafico_Bomba = Abrir(avisos)
        Assert.Equal(0, avisos)
        Assert.Equal(0.75, grafico.Chart1.ChartAreas(0).AxisX.Maximum)
        Assert.InRange(grafico.Chart1.Series("PtoTrabajo").Points.Single().XValue, 0.31, 0.33)
    End Sub

    ''' <summary>
    ''' Limits typed on the BOMBA tab: a negative one, or a maximum flow equal to the minimum,
    ''' bring a message and close the chart undrawn.
    ''' </summary>
    <Theory>
    <InlineData("-5", "30")>
    <InlineData("10", "10")>
    Sub Limites_de_escala_no_validos(ByVal qmin As String, ByVal qmax As String)
        Datos("20", "1000", "0.001", "0.046", "20")
        Curva("0", "40", "10", "35", "20", "20")
        Principal.CheckBox1.Checked = False
        Principal.GraficoBombaQMin.Text = qmin
        Principal.GraficoBombaQMax.Text = qmax
        Principal.GraficoBombaHmin.Text = "0"
        Principal.GraficoBombaHmax.Text = "50"
        Dim avisos As Integer
        Dim grafico As Grafico_Bomba = Abrir(avisos)
        Assert.Equal(1, avisos)
        Assert.False(grafico.Visible)
        Assert.Empty(grafico.Chart1.Series("Total").Points)
    End Sub
End Class
