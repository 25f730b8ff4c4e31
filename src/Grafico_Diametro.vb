' Plots a pipe's pressure loss against one variable at a time (inner diameter, flow, roughness or
' dynamic viscosity), chosen by GraficoSeleccionado, using the inputs entered on the L_Flow form.
' Button6_Click reads and converts those inputs into the Publica_ fields, works out the unit
' factor Funidades, clears every series, and calls one plotting method; Load does the same by
' clicking Button6 at its end. Each plotting method sweeps X between two percentages of the
' current value, set by the two scroll bars, and adds points to the laminar, transition,
' turbulent, fittings, elevation and total series according to the Reynolds number. Each method
' then marks the current value with a dotted red vertical line. Calcular_Accesorios sums the
' fitting losses from L_Flow's grid and writes per-row results back into it. The scroll handlers
' only relabel the range, so the chart changes only when Button6 runs again.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class Grafico_Diametro
	''' <summary>
	''' The Publica_ fields hold the inputs as Button6_Click converted them: flow in m3/h, density
	''' in kg/m3 and viscosity in Pa·s, with diameter, roughness and length copied unchanged. The
	''' plotting methods and Calcular_Accesorios read them, so Button6_Click must set them before
	''' any plot is drawn.
	''' </summary>
	Public Publica_Qpantalla As Double
	Public Publica_DensidadPantalla As Double
	Public Publica_VdinamicaPantalla As Double
	Public Publica_DiametroPantalla As Double
	Public Publica_RugosidadPantalla As Double
	Public Publica_LongitudPantalla As Double
	''' <summary>
	''' Set from L_Flow's Label8 after converting from the unit in ComboBox3 to mbar; a blank label
	''' counts as 0.
	''' </summary>
	Public Publica_PerdidaCPantalla As Double

	''' <summary>
	''' The flow unit text from L_Flow.ComboBox1, kept as it was when Button6_Click last ran.
	''' </summary>
	Public Publica_udsQpantalla As String

#Region "Calcula Pérdida de carga accesorios"

	''' <summary>
	''' Sums the loss through every fitting row of L_Flow's grid at the given diameter and flow
	''' (m3/h) and returns it in mbar. It writes into that grid as it goes, putting K in column 3
	''' and each row's loss in column 5. The plots call it once per point, so once a plot finishes
	''' those cells hold the values for the last point computed.
	''' </summary>
	Function Calcular_Accesorios(ByVal diametro As Double, caudal As Double)
		Dim FactorK As Double
		Dim Kv As Double
		Dim codigo, fila As Integer
		Dim sum As Double
		Dim cantidad As Double
		Dim CargaRes As Double
		' Every row of the grid is visited, the last one included.
		For fila = 0 To L_Flow.DataGridView1.Rows.Count - 1
			FactorK = 0
			CargaRes = 0
			' A null or empty code cell becomes an empty string, so the row gets code 0 and adds
			' nothing to the sum, because only a positive code looks up a K factor.
			If CStr(L_Flow.DataGridView1.Rows(fila).Cells(0).Value) > "" Then
				codigo = CType(L_Flow.DataGridView1.Rows(fila).Cells(0).Value, Integer)
			Else
				codigo = 0
			End If
			cantidad = L_Flow.DataGridView1.Rows(fila).Cells(2).Value
			' The velocity depends only on the diameter and flow, so it comes out the same for
			' every row in one call.
			Dim velocidad As Double = FUNCION_VELOCIDAD(diametro, caudal)
			If codigo > 0 Then
				FactorK = FUNCION_FactorK(codigo, diametro)
				L_Flow.DataGridView1.Rows(fila).Cells(3).Value = (FORMATEA_NUMERO_TOTALDIGITOS(FactorK, 4))
			End If

			If FactorK > 0 Then
				' Loss in metres of head is K·v²/(2g) times the quantity. For example, K = 0.5, v
				' = 2 m/s and 2 fittings give 0.5·4/19.613·2 ≈ 0.204 m.
				CargaRes = FactorK * velocidad ^ 2 / (2 * 9.80665) * cantidad
			End If
			If Kv > 0 Then
				CargaRes = caudal ^ 2 / (Kv ^ 2 * 9.80665) * cantidad
			End If
			L_Flow.DataGridView1.Rows(fila).Cells(5).Value = FORMATEA_NUMERO_TOTALDIGITOS(CargaRes, 4)
			sum = sum + CargaRes
		Next

		' sum is a head in metres; multiplying by g·rho/100 gives mbar. For example, 1 m with 1000
		' kg/m3 gives 98.07 mbar. The density is Publica_DensidadPantalla, in kg/m3.
		Return sum * 9.80655 * Publica_DensidadPantalla / 100
	End Function

#End Region

#Region "Calcula Pérdida de carga TODOS accesorios"

	''' <summary>
	''' Returns the summed fitting loss as a head in metres, with no conversion to mbar, for the
	''' flow given in m3/h and the diameter typed on L_Flow. Unlike Calcular_Accesorios, it also
	''' uses rows with no code, taking the K or Kv entered in columns 3 and 4, and it writes nothing
	''' back to the grid.
	''' </summary>
	Function Calcular_TodosLosAccesorios(ByVal caudal As Double)
		Dim FactorK As Double
		Dim Kv As Double
		Dim codigo, fila As Integer
		Dim sum As Double
		Dim cantidad As Double
		Dim CargaRes As Double
		' The extra minus one leaves out the grid's last row.
		For fila = 0 To L_Flow.DataGridView1.Rows.Count - 1 - 1
			FactorK = 0
			' Kv is reset on every row so that a value read from an earlier row cannot carry over.
			Kv = 0
			CargaRes = 0
			If CStr(L_Flow.DataGridView1.Rows(fila).Cells(0).Value) > "" Then
				codigo = CType(L_Flow.DataGridView1.Rows(fila).Cells(0).Value, Integer)
			Else
				codigo = 0
			End If
			cantidad = L_Flow.DataGridView1.Rows(fila).Cells(2).Value
			Dim velocidad As Double = FUNCION_VELOCIDAD(CDbl(L_Flow.Diametro.Text), caudal)
            If codigo > 0 Then
                ' Rows with a code get K from FUNCION_FactorK, and any K or Kv typed into their
                ' cells is ignored.
                FactorK = FUNCION_FactorK(codigo, CDbl(L_Flow.Diametro.Text))
            Else
                If CStr(L_Flow.DataGridView1.Rows(fila).Cells(3).Value) > "" Then
                    FactorK = L_Flow.DataGridView1.Rows(fila).Cells(3).Value
                End If
                If CStr(L_Flow.DataGridView1.Rows(fila).Cells(4).Value) > "" Then
                    Kv = L_Flow.DataGridView1.Rows(fila).Cells(4).Value
                End If
            End If
            If FactorK > 0 Then
                CargaRes = FactorK * velocidad ^ 2 / (2 * 9.80665) * cantidad
            End If
            ' When Kv is positive, its result replaces the K-based one for that row.
            If Kv > 0 Then
                ' A row with Kv = 10 and a quantity of 1 at 20 m3/h gives 400/(100·9.80665) ≈
                ' 0.408 here.
                CargaRes = caudal ^ 2 / (Kv ^ 2 * 9.80665) * cantidad
            End If
			sum = sum + CargaRes
		Next
		Return (sum)
	End Function

#End Region

#Region "Grafico de linea vs diametro"

	''' <summary>
	''' Plots the loss against inner diameter in mm. Flow, density, viscosity, roughness and length
	''' stay at their Publica_ values, and every loss is scaled by Funidades into the unit chosen on
	''' screen.
	''' </summary>
	Function Pcarga_Diametro(ByVal Funidades)

		'Valor inicial eje X
		'Valor final eje X (Es la mitad del diámetro)
		Dim Dinicial As Double = RedondeaNumero((Publica_DiametroPantalla * HScrollBar1.Value / 100), 1)
		' Both ends are percentages of the current diameter. With 100 mm and scroll values of 50
		' and 200, the axis runs from 50 to 200 mm.
		Dim Dfinal As Double = RedondeaNumero((Publica_DiametroPantalla * HScrollBar2.Value / 100), 1)
		' The tick spacing scales with the number of whole digits in the span. A span of 150 has 3
		' digits, giving 10^3/100 = 10 mm, and a span of 45 gives 1 mm.
		Dim Longitud_eje As Double = 10 ^ Len(CStr(Int(Dfinal - Dinicial))) / 100
		'-----------------------

        ChartDiametro.ChartAreas(0).AxisX.Minimum = RedondeaNumero(Dinicial, Longitud_eje)
		ChartDiametro.ChartAreas(0).AxisX.Maximum = RedondeaNumero(Dfinal, Longitud_eje)
		ChartDiametro.ChartAreas(0).AxisX.Interval = Longitud_eje
		ChartDiametro.ChartAreas(0).AxisX.MajorGrid.Interval = Longitud_eje
		' Five minor grid divisions fit in each major tick.
		ChartDiametro.ChartAreas(0).AxisX.MinorGrid.Interval = Longitud_eje / 5

		Dim CargaAccesorios As Double
		Dim Reynolds As Double
		Dim CargaTrectoTurb As Double
		Dim CargaTrectoLam As Double
		Dim PerdidaCelevacion As Double
		Dim VelocCriterio As Double
		Dim PerdidaCZonaTransic As Double

		Dim tamano As Double
		Dim diam As Double
		' The step is the rounded span divided by 50, giving about 51 points. A 150 mm span gives
		' 3 mm steps and a 20 mm span gives 0.4 mm.
		tamano = CInt((Dfinal - Dinicial) * 10 / 10) / 50
		' The loop stops once diam passes Dfinal, so Dfinal itself is plotted only when the steps
		' land on it exactly.
		For diam = Dinicial To Dfinal Step tamano

			' The fitting loss is recomputed at every diameter because the velocity changes with
			' it. It comes back in mbar and is scaled by Funidades only where it is plotted.
			CargaAccesorios = Calcular_Accesorios(diam, Publica_Qpantalla)
            ' The Reynolds number for this diameter, computed with Vcin. The thresholds below pick
            ' which curves get a point: 2000 or more adds turbulent, strictly between 2000 and 4000
            ' adds the transition estimate, 4000 or less adds laminar, and 4000 or more adds
            ' fittings and total. Between 2000 and 4000 three curves share the same X.
            Reynolds = FUNCION_REYNOLDS(FUNCION_VELOCIDAD(diam, Publica_Qpantalla), diam, Vcin)

            ' Both the turbulent and the laminar straight-pipe losses are computed at every
            ' diameter, and the Reynolds tests below decide which of them gets a point.
            CargaTrectoTurb = Funidades * FUNCION_PCarga_por_tRecto_turbulento(Publica_Qpantalla, Publica_DensidadPantalla, Publica_VdinamicaPantalla, diam, Publica_RugosidadPantalla, Publica_LongitudPantalla)
            CargaTrectoLam = Funidades * FUNCION_PCarga_por_tRecto_laminar(Publica_Qpantalla, Publica_DensidadPantalla, Publica_VdinamicaPantalla, diam, Publica_RugosidadPantalla, Publica_LongitudPantalla)

            If CheckBoxElevacion.Checked And CDbl(L_Flow.Elevacion.Text) <> 0 Then
                ' The elevation head in metres times g·rho/100 gives mbar. For example, 10 m of
                ' water at 1000 kg/m3 gives about 980.7 mbar before Funidades is applied. It does
                ' not depend on X, so it draws a flat line, and a negative elevation gives a
                ' negative value.
                PerdidaCelevacion = Funidades * CDbl(L_Flow.Elevacion.Text) * 9.80655 * Publica_DensidadPantalla / 100

                ChartDiametro.Series("Elevacion").Points.AddXY(diam, PerdidaCelevacion)
                ChartDiametro.Series("Elevacion").IsVisibleInLegend = True
            Else
                PerdidaCelevacion = 0
                ChartDiametro.Series("Elevacion").IsVisibleInLegend = False
            End If


            'Añades los punto a la serie free
            If Reynolds >= 2000 Then
                ChartDiametro.Series("Turbulento").Points.AddXY(diam, CargaTrectoTurb)
            End If

            If Reynolds > 2000 And Reynolds < 4000 Then
                'y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y' VELOCIDAD CRITERIO y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  
                'Publica_Qpantalla está en m3/h
                VelocCriterio = Publica_Qpantalla / 3600 / (3.141592 * (diam / 2000) ^ 2)
                ' The transition estimate applies the general friction factor at this Reynolds
                ' number to a per-metre loss, then multiplies it by the pipe length.
                PerdidaCZonaTransic = Funidades * (FUNCION_Pcarga_metro(FUNCION_factorf_general(Publica_RugosidadPantalla, diam, Reynolds), diam, Publica_DensidadPantalla, VelocCriterio) * Publica_LongitudPantalla)
                ChartDiametro.Series("ZonaTransicion").Points.AddXY(diam, PerdidaCZonaTransic)
                ChartDiametro.Series("ZonaTransicion").IsVisibleInLegend = True
            End If

            If Reynolds <= 4000 Then
                ChartDiametro.Series("Laminar").Points.AddXY(diam, CargaTrectoLam)
                ChartDiametro.Series("Laminar").IsVisibleInLegend = True
            End If


			If Reynolds >= 4000 Then
				' Here the fittings curve is gated by the loss shown on L_Flow, not by
				' CargaAccesorios as in the other plots. L_Flow leaves it blank when a row fails.
				If If(L_Flow.PCargaAccesorios.Text = "", 0, CDbl(L_Flow.PCargaAccesorios.Text)) > 0 Then
					ChartDiametro.Series("Accesorios").IsVisibleInLegend = True
					ChartDiametro.Series("Accesorios").Points.AddXY(diam, Funidades * CargaAccesorios)
				End If
				If CargaAccesorios > 0 Or PerdidaCelevacion <> 0 Then
					' CargaTrectoTurb and PerdidaCelevacion already include Funidades, so only the
					' fitting loss is scaled here. The total uses the turbulent pipe loss because
					' this branch needs Re ≥ 4000.
					ChartDiametro.Series("Total").Points.AddXY(diam, Funidades * CargaAccesorios + CargaTrectoTurb + PerdidaCelevacion)
					ChartDiametro.Series("Total").IsVisibleInLegend = True
				End If
			End If

		Next


		'---------------------------------------------------------------------
        'VER SI HAY ACCESORIOS QUE NO SON TIPO 1
        Dim Nfilas, fila As Integer
        Dim AccesoriosPropios As Integer

        ' RowCount minus one leaves out the grid's last row, as Calcular_TodosLosAccesorios does.
        Nfilas = L_Flow.DataGridView1.RowCount - 1
		AccesoriosPropios = 0
		If Nfilas > 0 Then
			For fila = 0 To (Nfilas - 1)
				' The code is compared as text. An empty cell or "0" counts, because both sort
				' before "1", while "1" or "25" do not. These are the rows that
				' Calcular_Accesorios leaves out of the plot.
				If CStr(L_Flow.DataGridView1.Rows(fila).Cells(0).Value) < "1" Then
					AccesoriosPropios = AccesoriosPropios + 1
				End If
			Next
		End If
        If AccesoriosPropios > 0 Then
            MsgBox("AVISO IMPORTANTE ! : Se han seleccionado un total de " & AccesoriosPropios & " accesorios que no pertenecen a la base de datos (no son Tipo1). En el gráfico que relaciona la pérdida de carga con el diámetro sólo se considerarán los accesorios procedentes de la base de datos, para el resto no es posible calcular la pérdida de carga (ver motivo y más información en la ayuda)")
        End If
        '---------------------------------------------------------------------


		Dim annotationX As New VerticalLineAnnotation
		With annotationX
			.AxisX = ChartDiametro.ChartAreas(0).AxisX
			.AxisY = ChartDiametro.ChartAreas(0).AxisY
			.ClipToChartArea = ChartDiametro.ChartAreas(0).Name
			.IsInfinitive = True
			.AnchorX = CDbl(L_Flow.Diametro.Text)
			.LineWidth = 2
			.LineColor = Color.Red
			.LineDashStyle = ChartDashStyle.Dot
		End With
		' The annotation is added to the chart's collection on each call to this method.
		ChartDiametro.Annotations.Add(annotationX)

	End Function

#End Region

#Region "Grafico de linea vs rugosidad"

	''' <summary>
	''' Plots only the turbulent, fittings, elevation and total curves. Diameter and flow are fixed,
	''' so the fitting loss is computed once before the loop and the Reynolds number is the same at
	''' every point. A roughness of zero, as for a smooth pipe, gives its one point.
	''' </summary>
	Function Pcarga_Rugosidad(ByVal Funidades)

		'Valor inicial eje X
		Dim Dinicial As Double = Int(((Publica_RugosidadPantalla) * HScrollBar1.Value / 100) * 100000) / 100000
		'Valor final eje X (Es la mitad del diámetro)
		Dim Dfinal As Double = Int(((Publica_RugosidadPantalla) * HScrollBar2.Value / 100) * 100000) / 100000
		' With a roughness span below 1 the integer part is 0, whose text has one digit, so this
		' gives 0.1. The axis below then gets ticks every 0.01 and minor lines every 0.001.
		Dim Longitud_eje As Double = 10 ^ Len(CStr(Int(Dfinal - Dinicial))) / 100
		'-----------------------


		ChartDiametro.ChartAreas(0).AxisX.Minimum = Dinicial
		ChartDiametro.ChartAreas(0).AxisX.Maximum = Dfinal
		ChartDiametro.ChartAreas(0).AxisX.Interval = Longitud_eje / 10
		ChartDiametro.ChartAreas(0).AxisX.MajorGrid.Interval = Longitud_eje / 10
		ChartDiametro.ChartAreas(0).AxisX.MinorGrid.Interval = Longitud_eje / 100

		Dim CargaAccesorios As Double
		Dim Reynolds As Double
		Dim CargaTrectoTurb As Double
		Dim PerdidaCelevacion As Double

		Dim tamano As Double
		Dim Rugosidad As Double
		' A hundredth of the span gives about 101 points. A zero span would give a zero step, so
		' the step falls back to 1.
		tamano = (Dfinal - Dinicial) / 100
		If tamano = 0 Then tamano = 1

		' Diameter and flow do not change in this plot, so one call gives the fitting loss for
		' every point.
		CargaAccesorios = Calcular_Accesorios(Publica_DiametroPantalla, Publica_Qpantalla)
		For Rugosidad = Dinicial To Dfinal Step tamano
			' This value is the same at every point because roughness does not enter the Reynolds
			' number. Either every point or none of them passes the Re ≥ 4000 test below.
			Reynolds = FUNCION_REYNOLDS(FUNCION_VELOCIDAD(Publica_DiametroPantalla, Publica_Qpantalla), Publica_DiametroPantalla, Vcin)
			CargaTrectoTurb = Funidades * FUNCION_PCarga_por_tRecto_turbulento(Publica_Qpantalla, Publica_DensidadPantalla, Publica_VdinamicaPantalla, Publica_DiametroPantalla, Rugosidad, Publica_LongitudPantalla)

            If CheckBoxElevacion.Checked And CDbl(L_Flow.Elevacion.Text) <> 0 Then
                PerdidaCelevacion = Funidades * CDbl(L_Flow.Elevacion.Text) * 9.80655 * Publica_DensidadPantalla / 100
                ChartDiametro.Series("Elevacion").Points.AddXY(Rugosidad, PerdidaCelevacion)
                ChartDiametro.Series("Elevacion").IsVisibleInLegend = True
            Else
                PerdidaCelevacion = 0
                ChartDiametro.Series("Elevacion").IsVisibleInLegend = False
            End If

			' Below 4000 nothing is plotted except the elevation line, because this plot has no
			' laminar or transition curve.
			If Reynolds >= 4000 Then
				ChartDiametro.Series("Turbulento").Points.AddXY(Rugosidad, CargaTrectoTurb)
				If CargaAccesorios > 0 Then
					ChartDiametro.Series("Accesorios").IsVisibleInLegend = True
					ChartDiametro.Series("Accesorios").Points.AddXY(Rugosidad, Funidades * CargaAccesorios)
				End If
				If CargaAccesorios > 0 Or PerdidaCelevacion <> 0 Then
					ChartDiametro.Series("Total").Points.AddXY(Rugosidad, Funidades * CargaAccesorios + CargaTrectoTurb + PerdidaCelevacion)
					ChartDiametro.Series("Total").IsVisibleInLegend = True
				End If
			End If

		Next

		Dim annotationX As New VerticalLineAnnotation
		With annotationX
			.AxisX = ChartDiametro.ChartAreas(0).AxisX
			.AxisY = ChartDiametro.ChartAreas(0).AxisY
			.ClipToChartArea = ChartDiametro.ChartAreas(0).Name
			.IsInfinitive = True
			' The vertical line marks the roughness currently typed on L_Flow.
			.AnchorX = CDbl(L_Flow.Rugosidad.Text)
			.LineWidth = 2
			.LineColor = Color.Red
			.LineDashStyle = ChartDashStyle.Dot
		End With
		ChartDiametro.Annotations.Add(annotationX)

	End Function

#End Region

#Region "Grafico de linea vs caudal"

	''' <summary>
	''' The X axis is in L_Flow's flow units. Each point is converted to m3/h for the Reynolds
	''' number, the straight-pipe and the fittings losses.
	''' </summary>
	Function PCarga_Caudal(ByVal Funidades)

		' The diameter is read straight from L_Flow's text box rather than from
		' Publica_DiametroPantalla.
		Dim dia As Double = CDbl(L_Flow.Diametro.Text)

		'Valor inicial eje X
		'Valor final eje X (Es la mitad del diámetro)
		Dim Dinicial As Double = RedondeaNumero(CDbl(L_Flow.Q.Text) * HScrollBar1.Value / 100, 1)
		Dim Dfinal As Double = RedondeaNumero(CDbl(L_Flow.Q.Text) * HScrollBar2.Value / 100, 1)
		' This divides by 10, where the diameter plot divides by 100, so the ticks are ten times
		' wider for the same span. A span of 45 gives ticks of 10 and minor lines of 2.
		Dim Longitud_eje As Double = 10 ^ Len(CStr(Int(Dfinal - Dinicial))) / 10
		'-----------------------

		ChartDiametro.ChartAreas(0).AxisX.Minimum = RedondeaNumero(Dinicial, Longitud_eje)
		ChartDiametro.ChartAreas(0).AxisX.Maximum = RedondeaNumero(Dfinal, Longitud_eje)
		ChartDiametro.ChartAreas(0).AxisX.Interval = Longitud_eje
		ChartDiametro.ChartAreas(0).AxisX.MajorGrid.Interval = Longitud_eje
		ChartDiametro.ChartAreas(0).AxisX.MinorGrid.Interval = Longitud_eje / 5

		Dim CargaAccesorios As Double
		Dim Reynolds As Double
		Dim CargaTrectoTurb As Double
		Dim CargaTrectoLam As Double
		Dim PerdidaCelevacion As Double
		Dim VelocCriterio As Double
		Dim PerdidaCZonaTransic As Double

		Dim tamano As Double ' Para el bucle
		Dim caudal As Double
		Dim Caudalm3h As Double

		' About 51 points, as in the diameter plot. A span of 100 gives a step of 2.
		tamano = CInt((Dfinal - Dinicial) * 10 / 10) / 50
		' A small flow can round both ends to the same whole number (2 gives 2 and 2), and a step
		' of 0 would never end the loop: that range gives its one point.
		If tamano = 0 Then tamano = 1

		For caudal = Dinicial To Dfinal Step tamano
            ' Every X value is converted to m3/h before any loss is computed, because the loss and
            ' Reynolds functions are given flows in m3/h elsewhere in this form.
            Caudalm3h = UdsConversion_Caudal(caudal, L_Flow.ComboBox1.Text, "m3/h")

			' The fitting loss is recomputed at every point because the flow and therefore the
			' velocity change.
			CargaAccesorios = Calcular_Accesorios(dia, Caudalm3h)

            Reynolds = FUNCION_REYNOLDS(FUNCION_VELOCIDAD(dia, Caudalm3h), dia, Vcin)

            CargaTrectoTurb = Funidades * FUNCION_PCarga_por_tRecto_turbulento(Caudalm3h, Publica_DensidadPantalla, Publica_VdinamicaPantalla, dia, Publica_RugosidadPantalla, Publica_LongitudPantalla)
			CargaTrectoLam = Funidades * FUNCION_PCarga_por_tRecto_laminar(Caudalm3h, Publica_DensidadPantalla, Publica_VdinamicaPantalla, dia, Publica_RugosidadPantalla, Publica_LongitudPantalla)
            
            If CheckBoxElevacion.Checked And CDbl(L_Flow.Elevacion.Text) <> 0 Then
                PerdidaCelevacion = Funidades * CDbl(L_Flow.Elevacion.Text) * 9.80655 * Publica_DensidadPantalla / 100
                ChartDiametro.Series("Elevacion").Points.AddXY(caudal, PerdidaCelevacion)
                ChartDiametro.Series("Elevacion").IsVisibleInLegend = True
            Else
                PerdidaCelevacion = 0
                ChartDiametro.Series("Elevacion").IsVisibleInLegend = False
            End If

            'Añades los punto a la serie free
            If Reynolds >= 2000 Then
                ChartDiametro.Series("Turbulento").Points.AddXY(caudal, CargaTrectoTurb)
            End If

            If Reynolds > 2000 And Reynolds < 4000 Then
                'y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y' VELOCIDAD CRITERIO y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  
                'Publica_Qpantalla está en m3/h
                VelocCriterio = Caudalm3h / 3600 / (3.141592 * (dia / 2000) ^ 2)
                PerdidaCZonaTransic = Funidades * (FUNCION_Pcarga_metro(FUNCION_factorf_general(Publica_RugosidadPantalla, dia, Reynolds), dia, Publica_DensidadPantalla, VelocCriterio) * Publica_LongitudPantalla)
                ChartDiametro.Series("ZonaTransicion").Points.AddXY(caudal, PerdidaCZonaTransic)
                ChartDiametro.Series("ZonaTransicion").IsVisibleInLegend = True
            End If
			If Reynolds <= 4000 Then
				ChartDiametro.Series("Laminar").Points.AddXY(caudal, CargaTrectoLam)
				ChartDiametro.Series("Laminar").IsVisibleInLegend = True
			End If


			If Reynolds >= 4000 Then
				If CargaAccesorios > 0 Then
					ChartDiametro.Series("Accesorios").Points.AddXY(caudal, Funidades * CargaAccesorios)
					ChartDiametro.Series("Accesorios").IsVisibleInLegend = True
				End If
				If CargaAccesorios > 0 Or PerdidaCelevacion <> 0 Then
					' As in the diameter plot, only the fitting loss still needs the Funidades
					' factor here.
					ChartDiametro.Series("Total").Points.AddXY(caudal, Funidades * CargaAccesorios + CargaTrectoTurb + PerdidaCelevacion)
					ChartDiametro.Series("Total").IsVisibleInLegend = True
				End If
			End If
		Next

		Dim annotationX As New VerticalLineAnnotation
		With annotationX
			.AxisX = ChartDiametro.ChartAreas(0).AxisX
			.AxisY = ChartDiametro.ChartAreas(0).AxisY
			.ClipToChartArea = ChartDiametro.ChartAreas(0).Name
			.IsInfinitive = True
			' The vertical line marks the current flow in L_Flow's units, the same units as the X
			' axis.
			.AnchorX = CDbl(L_Flow.Q.Text)
			.LineWidth = 2
			.LineColor = Color.Red
			.LineDashStyle = ChartDashStyle.Dot
		End With
		ChartDiametro.Annotations.Add(annotationX)

	End Function

#End Region

#Region "Grafico de linea vs viscosiad dinámica"

	''' <summary>
	''' The X axis is in L_Flow's viscosity units, with ticks every tenth of the span and a point
	''' every hundredth. A viscosity of zero gives its one point.
	''' </summary>
	Function PCarga_Viscosidad(ByVal Funidades)

		' The diameter is read from L_Flow's text box, as in the flow plot.
		Dim dia As Double = CDbl(L_Flow.Diametro.Text)

		'Valor inicial eje X
		'Valor final eje X (Es la mitad del diámetro)
		Dim Dinicial As Double = CDbl(L_Flow.ViscosidadDinamica.Text) * HScrollBar1.Value / 100
		Dim Dfinal As Double = CDbl(L_Flow.ViscosidadDinamica.Text) * HScrollBar2.Value / 100
		' A tenth of the span gives ten major ticks across the axis, whatever the size of the
		' viscosity.
		Dim Longitud_eje As Double = (Dfinal - Dinicial) / 10
		'-----------------------

		ChartDiametro.ChartAreas(0).AxisX.Minimum = RedondeaNumero(Dinicial, Longitud_eje)
		ChartDiametro.ChartAreas(0).AxisX.Maximum = RedondeaNumero(Dfinal, Longitud_eje)
		ChartDiametro.ChartAreas(0).AxisX.Interval = Longitud_eje
		ChartDiametro.ChartAreas(0).AxisX.MajorGrid.Interval = Longitud_eje
		ChartDiametro.ChartAreas(0).AxisX.MinorGrid.Interval = Longitud_eje / 5

		Dim CargaAccesorios As Double
		Dim Reynolds As Double
		Dim CargaTrectoTurb As Double
		Dim CargaTrectoLam As Double
		Dim PerdidaCelevacion As Double
		Dim VelocCriterio As Double
		Dim PerdidaCZonaTransic As Double

		Dim tamano As Double ' Para el bucle
		Dim Vdinamica As Double
		Dim VdinamicaPas As Double

		' A hundredth of the span gives about 101 points. A zero span falls back to a step of 1,
		' so the loop runs once.
		tamano = (Dfinal - Dinicial) / 100
		If tamano = 0 Then tamano = 1

		For Vdinamica = Dinicial To Dfinal Step tamano
			' With the diameter and flow fixed, this gives the same value at every point. Each
			' call still rewrites L_Flow's grid cells.
			CargaAccesorios = Calcular_Accesorios(dia, Publica_Qpantalla)
            VdinamicaPas = UdsConversion_ViscosidadDinamica(Vdinamica, L_Flow.UdsViscosidadDinamica.Text, "Pa·s")
            ' Dividing the dynamic viscosity in Pa·s by the density in kg/m3 gives the kinematic
            ' viscosity in m2/s. That makes the Reynolds number change along this axis instead of
            ' using Vcin.
            Reynolds = FUNCION_REYNOLDS(FUNCION_VELOCIDAD(dia, Publica_Qpantalla), dia, VdinamicaPas / Publica_DensidadPantalla)
            ' The converted point viscosity replaces Publica_VdinamicaPantalla in both
            ' straight-pipe losses.
            CargaTrectoTurb = Funidades * FUNCION_PCarga_por_tRecto_turbulento(Publica_Qpantalla, Publica_DensidadPantalla, VdinamicaPas, dia, Publica_RugosidadPantalla, Publica_LongitudPantalla)
            CargaTrectoLam = Funidades * FUNCION_PCarga_por_tRecto_laminar(Publica_Qpantalla, Publica_DensidadPantalla, VdinamicaPas, dia, Publica_RugosidadPantalla, Publica_LongitudPantalla)

            If CheckBoxElevacion.Checked And CDbl(L_Flow.Elevacion.Text) <> 0 Then
                PerdidaCelevacion = Funidades * CDbl(L_Flow.Elevacion.Text) * 9.80655 * Publica_DensidadPantalla / 100
                ChartDiametro.Series("Elevacion").Points.AddXY(Vdinamica, PerdidaCelevacion)
                ChartDiametro.Series("Elevacion").IsVisibleInLegend = True
            Else
                PerdidaCelevacion = 0
                ChartDiametro.Series("Elevacion").IsVisibleInLegend = False
            End If

            'Añades los punto a la serie free
            If Reynolds >= 2000 Then
                ChartDiametro.Series("Turbulento").Points.AddXY(Vdinamica, CargaTrectoTurb)
            End If
            If Reynolds > 2000 And Reynolds < 4000 Then
                'y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y' VELOCIDAD CRITERIO y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  y'  
                'Publica_Qpantalla está en m3/h
                VelocCriterio = Publica_Qpantalla / 3600 / (3.141592 * (dia / 2000) ^ 2)
                PerdidaCZonaTransic = Funidades * (FUNCION_Pcarga_metro(FUNCION_factorf_general(Publica_RugosidadPantalla, dia, Reynolds), dia, Publica_DensidadPantalla, VelocCriterio) * Publica_LongitudPantalla)
                ChartDiametro.Series("ZonaTransicion").Points.AddXY(Vdinamica, PerdidaCZonaTransic)
                ChartDiametro.Series("ZonaTransicion").IsVisibleInLegend = True
            End If

            If Reynolds <= 4000 Then
                ChartDiametro.Series("Laminar").Points.AddXY(Vdinamica, CargaTrectoLam)
                ChartDiametro.Series("Laminar").IsVisibleInLegend = True
            End If


            If Reynolds >= 4000 Then
                If CargaAccesorios > 0 Then
                    ChartDiametro.Series("Accesorios").IsVisibleInLegend = True
                    ChartDiametro.Series("Accesorios").Points.AddXY(Vdinamica, Funidades * CargaAccesorios)
                End If
                If CargaAccesorios > 0 Or PerdidaCelevacion <> 0 Then
                    ChartDiametro.Series("Total").Points.AddXY(Vdinamica, Funidades * CargaAccesorios + CargaTrectoTurb + PerdidaCelevacion)
                    ChartDiametro.Series("Total").IsVisibleInLegend = True
                End If

            End If

		Next

		Dim annotationX As New VerticalLineAnnotation
		With annotationX
			.AxisX = ChartDiametro.ChartAreas(0).AxisX
			.AxisY = ChartDiametro.ChartAreas(0).AxisY
			.ClipToChartArea = ChartDiametro.ChartAreas(0).Name
			.IsInfinitive = True
			' The vertical line marks the current viscosity in L_Flow's units.
			.AnchorX = CDbl(L_Flow.ViscosidadDinamica.Text)
			.LineWidth = 2
			.LineColor = Color.Red
			.LineDashStyle = ChartDashStyle.Dot
		End With
		ChartDiametro.Annotations.Add(annotationX)

	End Function

#End Region

#Region "Evento movimiento barra de desplazamiento máximo"

	''' <summary>
	''' Shows the upper end of the X range as the scroll bar moves, using the same percentage rule
	''' the plotting methods use. The chart itself is redrawn only when Button6 runs.
	''' </summary>
	Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
		' This sets the label from the diameter first. For every selection but 1, the Select below
		' then replaces it.
		Label29.Text = CStr(Int(CDbl(L_Flow.Diametro.Text) * HScrollBar2.Value / 100))
		Select Case GraficoSeleccionado
			Case 1
				Label29.Text = CStr(Int(CDbl(L_Flow.Diametro.Text) * HScrollBar2.Value / 100))
			Case 2
				Label29.Text = CStr(Int(CDbl(L_Flow.Q.Text) * HScrollBar2.Value / 100))
			Case 3
				' Int(R·V·100)/10000 equals R·V/100 truncated to four decimals. For example,
				' roughness 0.045 at 50 gives Int(225)/10000 = 0.0225.
				Label29.Text = CStr(Int((CDbl(L_Flow.Rugosidad.Text) * HScrollBar2.Value * 100)) / 10000)
			Case 4
				Label29.Text = CStr(Int((CDbl(L_Flow.ViscosidadDinamica.Text) * HScrollBar2.Value * 100)) / 10000)

		End Select

	End Sub


#End Region

#Region "Evento movimiento barra de desplazamiento mínimo"

	''' <summary>
	''' Shows the lower end of the X range with the same rules as HScrollBar2_Scroll, and leaves the
	''' chart untouched.
	''' </summary>
	Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
		Select Case GraficoSeleccionado
			Case 1
				Label28.Text = CStr(Int(CDbl(L_Flow.Diametro.Text) * HScrollBar1.Value / 100))
			Case 2
				Label28.Text = CStr(Int(CDbl(L_Flow.Q.Text) * HScrollBar1.Value / 100))
			Case 3
				Label28.Text = CStr(Int((CDbl(L_Flow.Rugosidad.Text) * HScrollBar1.Value * 100)) / 10000)
			Case 4
				Label28.Text = CStr(Int((CDbl(L_Flow.ViscosidadDinamica.Text) * HScrollBar1.Value * 100)) / 10000)

		End Select
	End Sub

#End Region

	''' <summary>
	''' Shows again the controls that Button1_Click hides for printing. GroupBox2 and
	''' CheckBoxElevacion are not among them here.
	''' </summary>
	Private Sub Grafico_Diametro_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus

		Button6.Visible = True
		GroupBox1.Visible = True
		Button1.Visible = True
		Label11.Visible = True
		ComboBox1.Visible = True
		Label9.Visible = True
		Label10.Visible = True
		HScrollBar1.Visible = True
		HScrollBar2.Visible = True
		Label28.Visible = True
		Label29.Visible = True


	End Sub

	''' <summary>
	''' Sets the range labels, axis titles and heading for the selected plot, copies L_Flow's inputs
	''' and units into this form's read-only fields, and fills the printer list. It then draws the
	''' chart by clicking Button6.
	''' </summary>
	Private Sub Grafico_Diametro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If GraficoSeleccionado = 1 Then
			Label28.Text = CStr(Int(CDbl(L_Flow.Diametro.Text) * HScrollBar1.Value / 100))
			Label29.Text = CStr(Int(CDbl(L_Flow.Diametro.Text) * HScrollBar2.Value / 100))
            ' ComboBox3 must hold a unit before Button6_Click runs, because that handler converts
            ' Publica_PerdidaCPantalla and builds Funidades from it.
            ComboBox3.Text = "mbar"

			ChartDiametro.ChartAreas(0).AxisX.Title = "Diámetro, mm"
			Label1.Text = "PÉRDIDA DE CARGA - DIÁMETRO INTERIOR"
		End If
		If GraficoSeleccionado = 2 Then
			Label28.Text = CStr(Int(CDbl(L_Flow.Q.Text) * HScrollBar1.Value / 100))
			Label29.Text = CStr(Int(CDbl(L_Flow.Q.Text) * HScrollBar2.Value / 100))
            ComboBox3.Text = "mbar"
			ChartDiametro.ChartAreas(0).AxisX.Title = "Caudal, " & L_Flow.ComboBox1.Text
			Label1.Text = "PÉRDIDA DE CARGA - CAUDAL"
		End If
		If GraficoSeleccionado = 3 Then
			Label28.Text = CStr(Int((CDbl(L_Flow.Rugosidad.Text) * HScrollBar1.Value * 100)) / 10000)
			Label29.Text = CStr(Int(((CDbl(L_Flow.Rugosidad.Text) * HScrollBar2.Value * 100))) / 10000)
            ComboBox3.Text = "mbar"
			ChartDiametro.ChartAreas(0).AxisX.Title = "Rugosidad, mm"
			Label1.Text = "PÉRDIDA DE CARGA - RUGOSIDAD"
		End If
		If GraficoSeleccionado = 4 Then
			' Unlike the other selections, the viscosity limits are shown unrounded.
			Label28.Text = CStr(CDbl(L_Flow.ViscosidadDinamica.Text) * HScrollBar1.Value / 100)
			Label29.Text = CStr(CDbl(L_Flow.ViscosidadDinamica.Text) * HScrollBar2.Value / 100)
            ComboBox3.Text = "mbar"
			ChartDiametro.ChartAreas(0).AxisX.Title = "Viscosidad Dinámica, " & L_Flow.UdsViscosidadDinamica.Text
			Label1.Text = "PÉRDIDA DE CARGA - VISCOSIDAD DINÁMICA"
		End If
		ChartDiametro.ChartAreas(0).AxisY.Title = "Pérdida de carga, m"
		Q.Text = L_Flow.Q.Text
		Densidad.Text = L_Flow.Densidad.Text
		Rugosidad.Text = L_Flow.Rugosidad.Text
		ViscosidadDinamica.Text = L_Flow.ViscosidadDinamica.Text
		Longitud.Text = L_Flow.Longitud.Text
		Diametro.Text = L_Flow.Diametro.Text
		Label2.Text = L_Flow.ComboBox1.Text
		Label4.Text = L_Flow.ComboBox2.Text
		Label5.Text = L_Flow.UdsViscosidadDinamica.Text

		If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count > 0 Then
			Dim j As Integer
			For j = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
				ComboBox1.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters.Item(j))
			Next
			' The first installed printer is preselected, so Button1_Click has a name to print to.
			ComboBox1.SelectedItem = System.Drawing.Printing.PrinterSettings.InstalledPrinters.Item(0)
		End If
		' PerformClick runs Button6_Click now, so the chart is drawn as soon as the form loads.
		Button6.PerformClick()

	End Sub

	''' <summary>
	''' Redraws the chart. It rereads L_Flow's inputs every time, so edits made there show up on the
	''' next click, and converts them to the units the loss functions take. It then picks the output
	''' factor, clears every series and hides their legend entries, and calls the plotting method
	''' for GraficoSeleccionado. Each plotting method turns on again the legend entries of the
	''' series it fills.
	''' </summary>
	Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        'Leer el el área de datos
        Publica_Qpantalla = UdsConversion_Caudal(CDbl(L_Flow.Q.Text), L_Flow.ComboBox1.Text, "m3/h")
		Publica_DensidadPantalla = UdsConversion_Densidad(CDbl(L_Flow.Densidad.Text), L_Flow.ComboBox2.Text, "kg/m3")     'Conviertes la densidad
        Publica_VdinamicaPantalla = UdsConversion_ViscosidadDinamica(CDbl(L_Flow.ViscosidadDinamica.Text), L_Flow.UdsViscosidadDinamica.Text, "Pa·s")     'Conviertes la Viscosidad
		Publica_DiametroPantalla = CDbl(L_Flow.Diametro.Text)
		Publica_RugosidadPantalla = CDbl(L_Flow.Rugosidad.Text)
		Publica_LongitudPantalla = CDbl(L_Flow.Longitud.Text)
		' L_Flow leaves the pipe loss blank for a smooth pipe (roughness 0) in turbulent flow.
		Publica_PerdidaCPantalla = UdsConversion_Presion(If(L_Flow.Label8.Text = "", 0, CDbl(L_Flow.Label8.Text)), ComboBox3.Text, "mbar")

        Publica_udsQpantalla = L_Flow.ComboBox1.Text

        If CheckBox1.Checked Then
            ChartDiametro.ChartAreas(0).AxisY.Title = "Pérdida de carga, m"
        End If
		If CheckBox2.Checked Then
            ChartDiametro.ChartAreas(0).AxisY.Title = "Pérdida de carga, " & ComboBox3.Text
		End If
		Dim Funidades As Double
		If CheckBox1.Checked Then
			' The plot functions return mbar, and 1 mbar = 100 Pa, so dividing by rho·g gives
			' metres of head. For water at 1000 kg/m3 that is 100/9806.65 ≈ 0.0102 m per mbar.
			Funidades = 100 / (Publica_DensidadPantalla * 9.80665)
		End If
		If CheckBox2.Checked Then
            ' The factor is the value of 1 mbar in the chosen pressure unit, so every mbar result
            ' is multiplied into that unit.
            Funidades = UdsConversion_Presion(1, "mbar", ComboBox3.Text)
		End If

		' Every series is emptied, including Punto, which none of the four plotting methods fills.
		ChartDiametro.Series("Turbulento").Points.Clear()
		ChartDiametro.Series("Punto").Points.Clear()
		ChartDiametro.Series("Laminar").Points.Clear()
		ChartDiametro.Series("ZonaTransicion").Points.Clear()
		ChartDiametro.Series("Accesorios").Points.Clear()
		ChartDiametro.Series("Total").Points.Clear()
		ChartDiametro.Series("Elevacion").Points.Clear()
		ChartDiametro.Series("ZonaTransicion").IsVisibleInLegend = False
		ChartDiametro.Series("Laminar").IsVisibleInLegend = False
		ChartDiametro.Series("Total").IsVisibleInLegend = False
		ChartDiametro.Series("Accesorios").IsVisibleInLegend = False
		ChartDiametro.Series("Elevacion").IsVisibleInLegend = False

		Select Case GraficoSeleccionado

            Case 1
                Pcarga_Diametro(Funidades)
            Case 2
                PCarga_Caudal(Funidades)
            Case 3
                Pcarga_Rugosidad(Funidades)
            Case 4
                PCarga_Viscosidad(Funidades)

        End Select

		' The warning appears only when some laminar points were plotted and the grid has at least
		' one row besides its last.
		If (ChartDiametro.Series("Laminar").IsVisibleInLegend Or ChartDiametro.Series("Laminar").IsVisibleInLegend) And L_Flow.DataGridView1.RowCount > 1 Then
			MsgBox("IMPORTANTE: La gráfica no incluirá pérdida de carga en accesorios para diámetros en los que el flujo no es turbulento (Flujo turbulento si Reynolds >4000). Ver ayuda para aclaraciones")
		End If

	End Sub

	'Impresion
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


		' The controls are hidden so that only the chart, the title and the data fields appear on
		' the printed form.
		Button6.Visible = False
		GroupBox1.Visible = False
		Button1.Visible = False
		Label11.Visible = False
		ComboBox1.Visible = False
		Label9.Visible = False
		Label10.Visible = False
		HScrollBar1.Visible = False
		HScrollBar2.Visible = False
		Label28.Visible = False
		Label29.Visible = False
		GroupBox2.Visible = False
		CheckBoxElevacion.Visible = False

		' Thread.Sleep blocks the UI thread for two seconds. Update then repaints the form without
		' the hidden controls before the form image is printed.
		System.Threading.Thread.Sleep(2000)
		Me.Update()

		PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 5
		PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 25
		' The print goes landscape, with small left and top margins, to the printer picked in
		' ComboBox1.
		PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
		PrintForm1.PrinterSettings.PrinterName = ComboBox1.Text
		PrintForm1.Print()

		' After printing, every control hidden above is restored, GroupBox2 and CheckBoxElevacion
		' included.
		Button6.Visible = True
		GroupBox1.Visible = True
		Button1.Visible = True
		Label11.Visible = True
		ComboBox1.Visible = True
		Label9.Visible = True
		Label10.Visible = True
		HScrollBar1.Visible = True
		HScrollBar2.Visible = True
		Label28.Visible = True
		Label29.Visible = True
		GroupBox2.Visible = True
		CheckBoxElevacion.Visible = True

	End Sub

	'Selecciona Unidades
	Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
		' CheckBox1 selects metres of head and CheckBox2 selects the pressure unit in ComboBox3.
		' Each handler clears the other box when its own box is checked and checks the other box
		' when its own is cleared, so after either one changes, exactly one of them is checked.
		' The nested change event finds the state already set and changes nothing more.
		If CheckBox1.Checked Then
			CheckBox2.Checked = False
			' The pressure-unit list matters only for CheckBox2, so it is disabled while metres
			' are selected.
			ComboBox3.Enabled = False
		Else
			CheckBox2.Checked = True
		End If
	End Sub

	Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
		If CheckBox2.Checked Then
			CheckBox1.Checked = False
			ComboBox3.Enabled = True
		Else
			CheckBox1.Checked = True
		End If
	End Sub

	Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

	End Sub

	Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click

	End Sub

	Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click

	End Sub

	Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

	End Sub
End Class
