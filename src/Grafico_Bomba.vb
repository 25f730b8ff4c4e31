Imports System.Windows.Forms.DataVisualization.Charting

Public Class Grafico_Bomba

    Public Function CalcularBomba()

        '--- DEFINICIÓN DE VARIABLES LOCALES ---
        Dim Ha As Double
        Dim HaMem As Double
        Dim Hd As Double
        Dim Alt As Double
        Dim QPtoTrabajo As Double
        Dim HPtoTrabajo As Double
        Dim CaudalPtoRecta As Double
        Dim CaudalPtoSimulation As Double
        Dim VelocidadPtoSimulation As Double
        Dim HTurbulentoSimulation As Double
        Dim FactorFPtoSimulation As Double
        Dim ReynoldsSimulation As Double
        Dim DensidadPtoSimulation As Double
        Dim HAccesoriosSimulation As Double
        Dim HTotalSimulation As Double
        Dim IncrCaudalSimulacion As Double

        '***************************************************************************
        Dim XminDcha, XmaxDcha As Double
        Dim X0, X1, X2, X3, X4, Y0, Y1, Y2, Y3, Y4 As Double

        X0 = L_Flow.X0.Text
        X1 = L_Flow.X1.Text
        X2 = L_Flow.X2.Text
        X3 = L_Flow.X3.Text
        X4 = L_Flow.X4.Text
        Y0 = L_Flow.Y0.Text
        Y1 = L_Flow.Y1.Text
        Y2 = L_Flow.Y2.Text
        Y3 = L_Flow.Y3.Text
        Y4 = L_Flow.Y4.Text

        ' The sweep range comes from the axis limits set in Load, so those limits must be assigned
        ' before this method runs.
        XminDcha = Chart1.ChartAreas(0).AxisX.Minimum
        XmaxDcha = Chart1.ChartAreas(0).AxisX.Maximum

        '**************************************************************************

        '***********************************
        '--- DIBUJAR TRAMO DERECHA -----
        '***********************************

        IncrCaudalSimulacion = ((XmaxDcha - XminDcha)) / 400 'DIVIDIMOS 400 se podría utilizar MOD para controlar limitar el nº máximo de divisiones

        Me.Cursor = Cursors.WaitCursor

        ' 400 divisions give about 401 flow values. Points are appended and no series is cleared
        ' here, so each call adds to what is already plotted.
        For CaudalPtoRecta = XminDcha To XmaxDcha Step IncrCaudalSimulacion
            '*************************

            'CÁLCULO DEL PTO_Q DE LA BOMBA
            Ha = FuncionInterpolLagrange.Lagrange3Puntos(X0, X1, X2, Y0, Y1, Y2, CaudalPtoRecta)
            'CÁLCULO PTO_Q DE LA BOMBA

            If CaudalPtoRecta >= X0 And CaudalPtoRecta <= X2 Then
                Chart1.Series("CurvaBomba").Points.AddXY(CaudalPtoRecta, Ha)
            End If

            VelocidadPtoSimulation = FuncionesPerdidaCarga.FUNCION_VELOCIDAD(L_Flow.Diametro.Text, ConversionUds.UdsConversion_Caudal(CaudalPtoRecta, L_Flow.BombaUdsCaudal.Text, "m3/h"))
            ' Reynolds receives kinematic viscosity, which is dynamic viscosity in Pa·s divided by
            ' density in kg/m3.
            ReynoldsSimulation = FuncionesPerdidaCarga.FUNCION_REYNOLDS(VelocidadPtoSimulation, L_Flow.Diametro.Text, ConversionUds.UdsConversion_ViscosidadDinamica(L_Flow.ViscosidadDinamica.Text, L_Flow.UdsViscosidadDinamica.Text, "Pa·s") / ConversionUds.UdsConversion_Densidad(L_Flow.Densidad.Text, L_Flow.ComboBox2.Text, "kg/m3"))
            FactorFPtoSimulation = FuncionesPerdidaCarga.FUNCION_factorf_general(L_Flow.Rugosidad.Text, L_Flow.Diametro.Text, ReynoldsSimulation)
            DensidadPtoSimulation = ConversionUds.UdsConversion_Densidad(L_Flow.Densidad.Text, L_Flow.ComboBox2.Text, "kg/m3")

            'ESTE ES EL HTurbulentoSimulation (en m). es decir la PcargaMetro
            '******************************* al dividir por g hay que cambiar las unidades (que sea en m)

            HTurbulentoSimulation = (CDbl(L_Flow.Longitud.Text) * FuncionesPerdidaCarga.FUNCION_Pcarga_metro(FactorFPtoSimulation, L_Flow.Diametro.Text, DensidadPtoSimulation, VelocidadPtoSimulation) * 100) / (DensidadPtoSimulation * 9.80665)
            '**********************************

            If L_Flow.CheckBoxBombaRectos.Checked Then

                Chart1.Series("Turbulento").Points.AddXY(CaudalPtoRecta, HTurbulentoSimulation)
                Chart1.Series("Turbulento").IsVisibleInLegend = True

            End If

            ' Alt is read on every step, whatever the checkbox says, so elevation always enters
            ' the total.
            Alt = L_Flow.Elevacion.Text

            'ELEVACION
            If L_Flow.CheckBoxBombaDesnivel.Checked And L_Flow.Elevacion.Text <> 0 Then

                Chart1.Series("Elevacion").Points.AddXY(CaudalPtoRecta, Alt)
                Chart1.Series("Elevacion").IsVisibleInLegend = True

            End If

            '*********************************************************'
            '*** ATENCIÓN 2010-03-13

            HAccesoriosSimulation = Calc_Acces(L_Flow.Diametro.Text, ConversionUds.UdsConversion_Caudal(CaudalPtoRecta, L_Flow.BombaUdsCaudal.Text, "m3/h"))

            ' This only controls plotting. The fitting loss is added to the total in every case.
            If L_Flow.CheckBoxBombaAccesorios.Checked Then
                Chart1.Series("Accesorios").Points.AddXY(CaudalPtoRecta, HAccesoriosSimulation)
                Chart1.Series("Accesorios").IsVisibleInLegend = True
            End If
            '*********************************************************

            HTotalSimulation = HTurbulentoSimulation + Alt + HAccesoriosSimulation


            ' The system curve is always the sum of the three terms, whatever the checkboxes say.
            Chart1.Series("Total").Points.AddXY(CaudalPtoRecta, HTotalSimulation) '** CURVA DE SISTEMAAAAAAAAAAAAAA


            '**************************************************************'
            '*** ESTO ES PARA ENCONTRAR PTO DE TRABAJO
            '***************************************************************'
            Hd = Ha - HTotalSimulation 'Busco cambio de signo en Hd para aproximar el pto trabajo

            'Controlo que el ensayo vaya entre X0 y X2 de la bomba. Además de Hd
            'inferior a 0 y HaMem mayor que 0.
            If CaudalPtoRecta >= X0 And CaudalPtoRecta <= X2 Then

                ' HaMem holds the previous step's Hd, so this catches pump head dropping from
                ' above to below system head between two steps. It starts at 0, so the first step
                ' never matches. The found point lies up to one step past the true crossing. With
                ' an axis of 0 to 60 the step is 0.15. If the curves cross more than once, each
                ' crossing adds a marker and the last one wins.
                If Hd < 0 And HaMem > 0 Then

                    QPtoTrabajo = CaudalPtoRecta
                    HPtoTrabajo = HTotalSimulation

                    Chart1.Series("PtoTrabajo").Points.AddXY(QPtoTrabajo, HPtoTrabajo)

                End If
            End If

            ' This runs on every step, including those outside X0..X2, so a crossing just after X0
            ' is still compared with the step before it.
            HaMem = Hd  'Memorizo Hd para el próximo ciclo. 

        Next

        Me.Cursor = Cursors.Default

        ' The label is built before the check, so it shows zeros when no crossing is found.
        DescripciónPtoTrabajo.Text = "Caudal=" & FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(QPtoTrabajo, 3) & " " & L_Flow.BombaUdsCaudal.Text & ". Altura=" & _
        FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(HPtoTrabajo, 3) & " m."
        ' Zero means "not found", because QPtoTrabajo and HPtoTrabajo keep their initial 0 when no
        ' crossing occurs. A real crossing at zero flow would also show this message.
        If QPtoTrabajo = 0 Or HPtoTrabajo = 0 Then
            MsgBox("No se ha podido encontrar el corte entre la curva del sistema y la curva de la bomba")
        End If

    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '*******ESTA ES LA QUE FUNCIONA BIEN 2010-03-13
    '*********************************************
    Public Function Calc_Acces(ByVal diametro As Double, ByVal caudal As Double)

        Dim cantidad, densidadms, Le, PcargaLoc, Kv As Double
        Dim kk, kkFilas As Integer

        kkFilas = L_Flow.DataGridView1.Rows.Count

        '************
        densidadms = ConversionUds.UdsConversion_Densidad(L_Flow.Densidad.Text, L_Flow.ComboBox2.Text, "kg/m3") 'UdsConversion_Densidad()


        '*****************************************************************'
        '***   PARA CALCULAR LAS PÉRDIDAS LOCALIZADAS TOMAMOS VELOCIDAD MEDIA
        '*****************************************************************'
        For kk = 0 To kkFilas - 1 'HASTA FILAS TABLA3 o DATAGRID3
            cantidad = L_Flow.DataGridView1.Rows(kk).Cells(2).Value
            ' The same test guards both the assignment and the use of Le and Kv, so each row only
            ' uses values read from that row.
            If L_Flow.DataGridView1.Rows(kk).Cells(3).Value > "0" Then Le = L_Flow.DataGridView1.Rows(kk).Cells(3).Value  '******************************** PASAR A UNIDADES INTERNACIONALES
            If L_Flow.DataGridView1.Rows(kk).Cells(4).Value > "0" Then Kv = L_Flow.DataGridView1.Rows(kk).Cells(4).Value


            Dim Velocidad As Double
            '**************************************************************************************
            Velocidad = FuncionesPerdidaCarga.FUNCION_VELOCIDAD(L_Flow.Diametro.Text, caudal) 'FUNCIÓN_VELOCIDAD()
            '**************************************************************************************

            '******LA Ps nominal (Le) (tabla 3) está medida en metros de tubería recta según la metodología de PC
            '*************************************************************************************************''
            If L_Flow.DataGridView1.Rows(kk).Cells(3).Value > "0" Then 'daba fallo cuando era nulo
                ' The K·v²/2g term in metres. With v = 2 m/s and cantidad·Le = 1, it adds 4/19.6133
                ' ≈ 0.204 m.
                PcargaLoc = PcargaLoc + cantidad * Le * (Velocidad ^ 2) / (2 * 9.80665)  '***************** SE DIVIDE POR 2g SIN CONVERTIR A PASCALES (BARES)
            End If

            '*******************************************************************************************


            '''''''PÉRDIDAS LOCALIZADAS (REFERIDAS AL DIÁMETRO DE LA TUBERÍA) !!!!!!!

            If L_Flow.DataGridView1.Rows(kk).Cells(4).Value > "0" Then
                ' A row whose cells 3 and 4 are both positive adds both terms.
                PcargaLoc = PcargaLoc + (caudal ^ 2) / (Kv ^ 2) * densidadms * cantidad / 1000 * (100000 / (densidadms * 9.81))  '***************** SE DIVIDE POR 2g SIN CONVERTIR A PASCALES (BARES)
            End If
            '''''''''''''''''''''''''''''''''''''''''''''''''
        Next

        ' The total is the sum over all grid rows, and 0 when the grid is empty.
        Calc_Acces = PcargaLoc
    End Function
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Public Publica_Qpantalla As Double
    Public Publica_DensidadPantalla As Double
    Public Publica_VdinamicaPantalla As Double
    Public Publica_DiametroPantalla As Double
    Public Publica_RugosidadPantalla As Double
    Public Publica_LongitudPantalla As Double
    Public Publica_PerdidaCPantalla As Double
    Public Publica_udsQpantalla As String


    Private Sub Gráfico_Bomba_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Label1.Text = L_Flow.TextBox2.Text
        Label3.Text = L_Flow.TextBox3.Text

        Label4.Text = "Q (" + L_Flow.BombaUdsCaudal.Text + ")"

        Dim hmax As Double
        Dim hmin As Double
        Dim qmax As Double
        Dim qmin As Double

        'Carga las impresoras instaladas **********************
        If Drawing.Printing.PrinterSettings.InstalledPrinters.Count > 0 Then
            For i As Integer = 0 To Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
                ComboBox1.Items.Add(Drawing.Printing.PrinterSettings.InstalledPrinters(i))
            Next
            ' Preselects the first installed printer. The list stays empty when none is installed.
            ComboBox1.SelectedItem = Drawing.Printing.PrinterSettings.InstalledPrinters(0)
        End If
        '*******************************************************

        If L_Flow.CheckBox1.Checked = False Then

            qmin = L_Flow.GraficoBombaQMin.Text
            qmax = L_Flow.GraficoBombaQMax.Text
            hmin = L_Flow.GraficoBombaHmin.Text
            hmax = L_Flow.GraficoBombaHmax.Text

        End If

        ' This automatic scale runs from zero to 1.5 times the design value, truncated. Q = 40
        ' gives 60, and 12.7 m gives Int(19.05) = 19. A flow under 2/3 keeps its fraction, since
        ' truncating would give 0: 0.5 gives 0.75.
        If L_Flow.CheckBox1.Checked = True Then
            qmin = 0
            qmax = Int(L_Flow.Q.Text * 1.5)
            If qmax = 0 Then qmax = L_Flow.Q.Text * 1.5
            hmin = 0
            hmax = Int(L_Flow.PC_TOTAL_m.Text * 1.5)

        End If

        '***Corrige la altura máxima si es inferior al valor de Y0

        If L_Flow.Y0.Text > hmax Then hmax = L_Flow.Y0.Text

        ' The sweep step is derived from these limits, so they have to be set before
        ' CalcularBomba, with the maximum flow above the minimum or the step is 0 or less.
        If qmin > -1 And qmax > 0 And qmax > qmin And hmin > -1 And hmax > 0 Then
            Chart1.ChartAreas(0).AxisX.Minimum = qmin
            Chart1.ChartAreas(0).AxisX.Maximum = qmax
            Chart1.ChartAreas(0).AxisY.Minimum = hmin
            Chart1.ChartAreas(0).AxisY.Maximum = hmax
        Else
            MsgBox("Deben definirse valores positivos para los límites de las escalas de los ejes, con el caudal máximo mayor que el mínimo")
            ' The chart closes undrawn, and the limits can be corrected on the BOMBA tab.
            Me.Close()
            Exit Sub
        End If

        'CALIBRAR LA ESCALA DEL EJE X ****************

        If qmax - qmin > 0 And qmax - qmin < 1 Then Chart1.ChartAreas(0).AxisX.Interval = 0.025
        ' The grid interval scales with the span's decade. A span of 60 gives 2.5, which is 24
        ' divisions. Spans of 100000 or more leave the interval unchanged.
        If qmax - qmin >= 1 And qmax - qmin < 10 Then Chart1.ChartAreas(0).AxisX.Interval = 0.25
        If qmax - qmin >= 10 And qmax - qmin < 100 Then Chart1.ChartAreas(0).AxisX.Interval = 2.5
        If qmax - qmin >= 100 And qmax - qmin < 1000 Then Chart1.ChartAreas(0).AxisX.Interval = 25
        If qmax - qmin >= 1000 And qmax - qmin < 10000 Then Chart1.ChartAreas(0).AxisX.Interval = 250
        If qmax - qmin >= 10000 And qmax - qmin < 100000 Then Chart1.ChartAreas(0).AxisX.Interval = 2500

        'CALIBRAR LA ESCALA DEL EJE Y *****************

        If hmax - hmin > 0 And hmax - hmin < 1 Then Chart1.ChartAreas(0).AxisY.Interval = 0.025
        If hmax - hmin >= 1 And hmax - hmin < 10 Then Chart1.ChartAreas(0).AxisY.Interval = 0.25
        If hmax - hmin >= 10 And hmax - hmin < 100 Then Chart1.ChartAreas(0).AxisY.Interval = 2.5
        If hmax - hmin >= 100 And hmax - hmin < 1000 Then Chart1.ChartAreas(0).AxisY.Interval = 25
        If hmax - hmin >= 1000 And hmax - hmin < 10000 Then Chart1.ChartAreas(0).AxisY.Interval = 250
        If hmax - hmin >= 10000 And hmax - hmin < 100000 Then Chart1.ChartAreas(0).AxisY.Interval = 2500


        ' These are the same three points that the interpolation passes through.
        Chart1.Series("Puntos").Points.AddXY(CDbl(L_Flow.X0.Text), CDbl(L_Flow.Y0.Text)) 'DIBUJO PUNTOS DE LA CURVA ORIGINAL 
        Chart1.Series("Puntos").Points.AddXY(CDbl(L_Flow.X1.Text), CDbl(L_Flow.Y1.Text))
        Chart1.Series("Puntos").Points.AddXY(CDbl(L_Flow.X2.Text), CDbl(L_Flow.Y2.Text))


        ' Must run after the axis limits above are assigned.
        CalcularBomba()

    End Sub

    Private Sub Chart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart1.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' PrintForm prints the form as shown, so the print controls are hidden first.
        ComboBox1.Visible = False
        GroupBox1.Visible = False
        Button1.Visible = False

        'Esta pausa hace que se vea la pantalla sin el combobox
        System.Threading.Thread.Sleep(2000)
        ' Repaints now, so the hidden controls are gone from the screen before printing.
        Me.Update()

        'Define algunas características del documento a imprimir
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 5
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 25
        ' The form is wider than it is tall, so the page is set to landscape.
        PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True

        '*** ESCOGE LA IMPRESORA SELECCIONADA (PRINTERNAME)
        PrintForm1.PrinterSettings.PrinterName = ComboBox1.Text

        '*** COMANDO DE IMPRESIÓN
        PrintForm1.Print()

        ' Restored after Print returns.
        ComboBox1.Visible = True
        GroupBox1.Visible = True
        Button1.Visible = True


        '*******************************
    End Sub

End Class
