' Computes the pressure loss of a liquid flowing through a pipe from the flow, density, viscosity,
' diameter, roughness, length and elevation typed on the form, plus a grid of fittings. calcular
' is the main recompute path. It clears the results, converts the inputs to base units, and
' derives velocity, Reynolds number and friction factor. It then works out the per-metre, length,
' elevation and fitting losses and a total. Leaving an input, changing a unit, deleting fittings
' and moving the mouse over the main tab all call it again, so it must be repeatable. Results
' reach other forms through shared Public_ variables, and a flag keeps the transition-zone dialog
' from reopening on each recompute.
Partial Public Class L_Flow
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxBombaRectos As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents BombaUdsCaudal As System.Windows.Forms.Label

    ''' <summary>
    ''' Rebuilds every result from scratch on each call. It blanks the outputs and zeroes the shared
    ''' values first, so an input left empty yields zero rather than a stale figure.
    ''' Calcular_Accesorios must run before the total, because the total reads
    ''' Public_PCargaAccesorios, which that method sets.
    ''' </summary>
    Public Function calcular()

        'Calcular Perdida de Carga

        If Not (IsNumeric(Elevacion.Text)) Then
            Elevacion.Text = ""
        End If

        Velocidad.Text = ""

        ' While the transition warning flag is set, the Reynolds text is left in place. Clearing
        ' it would fire Reynolds_TextChanged, reset the flag and reopen the dialog on every
        ' recompute, including each mouse move.
        If Public_AdvertenciaZonacrítica = True Then
        Else
            Reynolds.Text = ""
        End If

        FactorFriccion.Text = ""
        Label30.Text = ""
        Label9.Text = ""
        Label6.Text = ""
        Label8.Text = ""
        PCdesnivel.Text = ""
        PC_TOTAL_m.Text = ""
        PC_TOTAL.Text = ""
        Label18.Text = ""
        ' Resets the shared values that other forms read, so they only hold figures derived in
        ' this pass. GraficoSeleccionado is cleared here too, once a chart dialog has closed and
        ' calcular runs again.
        Vdin = 0
        Vcin = 0
        dens = 0
        Public_Rugosidad = 0
        Public_diametro = 0
        Public_Reynolds = 0
        Public_Q = 0
        Public_V = 0
        Public_ffriccion = 0
        Public_PCargaMetro = 0
        GraficoSeleccionado = 0

        Dim Var_Caudal_m3h As Double
        If Not (Q.Text = "") Then
            ' Flow, density and dynamic viscosity are converted from the units chosen in their
            ' selectors to m3/h, kg/m3 and Pa·s, the units the formulas below are fed with.
            Var_Caudal_m3h = ConversionUds.UdsConversion_Caudal(Q.Text, ComboBox1.Text, "m3/h")
            Public_Q = Var_Caudal_m3h
        End If

        If Not (Densidad.Text = "") Then
            dens = ConversionUds.UdsConversion_Densidad(Densidad.Text, ComboBox2.Text, "kg/m3")
        End If

        If Not (ViscosidadDinamica.Text = "") Then
            Vdin = ConversionUds.UdsConversion_ViscosidadDinamica(ViscosidadDinamica.Text, UdsViscosidadDinamica.Text, "Pa·s")
        End If

        Dim Var_diametro As Double

        If Not (Diametro.Text = "") Then
            ' The diameter is used as typed, with no unit conversion. The same number feeds the
            ' velocity, Reynolds and per-metre loss functions.
            Var_diametro = CDbl(Diametro.Text)
            Public_diametro = Var_diametro
        End If
        Dim Var_Rugosidad As Double
        Dim Var_elevacion As Double
        Dim Var_Velocidad As Double
        Dim Var_PC_metro As Double
        Dim Var_Reynolds As Double

        If Not (Rugosidad.Text = "") Then
            ' Roughness and elevation text convert implicitly to Double. Empty fields leave the
            ' locals at 0, which the later tests treat as not given.
            Var_Rugosidad = Rugosidad.Text
        End If
        If Not (Elevacion.Text = "") Then
            Var_elevacion = Elevacion.Text
        End If

        If Not (Rugosidad.Text = "") Then
            Public_Rugosidad = Rugosidad.Text
        End If
        'Calcular velocidad de la tubería

        If Not (Q.Text = "") And Not (Diametro.Text = "") Then
            Var_Velocidad = FuncionesPerdidaCarga.FUNCION_VELOCIDAD(Var_diametro, Var_Caudal_m3h)
            Velocidad.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Var_Velocidad, 3)
            Public_V = Var_Velocidad
        End If

        ' Kinematic viscosity is ν = μ/ρ. Double division never throws: with both inputs empty,
        ' 0/0 gives NaN, which fails the > 0 test below and skips Reynolds.
        Vcin = Vdin / dens
        'END Calcular velocidad

        'CALCULAR REYNOLDS
        'Var_Velocidad, diametro, viscosidad cinematica
        TipoFlujo.Text = ""
        TipoFlujo.ForeColor = Color.Black

        If Vcin > 0 And Var_Velocidad > 0 And Var_diametro > 0 Then
            Var_Reynolds = FuncionesPerdidaCarga.FUNCION_REYNOLDS(Var_Velocidad, Var_diametro, Vcin)
            Public_Reynolds = Var_Reynolds
            Reynolds.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Var_Reynolds, 4)

            ' The thresholds are Re ≤ 2000 laminar and Re ≥ 4000 turbulent; anything strictly
            ' between is the transition zone, shown in light coral. For example, Re 3000 takes the
            ' transition branch.
            If Var_Reynolds >= 4000 Then
                TipoFlujo.Text = "Flujo Turbulento"
            End If
            If Var_Reynolds <= 2000 Then
                TipoFlujo.Text = "Flujo Laminar"
            End If
            If Var_Reynolds > 2000 And Var_Reynolds < 4000 Then
                TipoFlujo.Text = "Zona de transición"
                TipoFlujo.ForeColor = Color.LightCoral
            End If
        Else
            ' With no Reynolds number to show, the one kept by the flag goes too, which re-arms it.
            Reynolds.Text = ""
        End If
        'Fin Calcular Reynolds

        '--------------------------------------------------------------------------------------------------
        '       ESTIMAR FACTOR FRICCION

        If Var_Reynolds > 2000 And Var_Rugosidad <> 0 And Var_diametro <> 0 Then
            Public_ffriccion = FUNCION_factorf_general(Var_Rugosidad, Var_diametro, Var_Reynolds)
            ' In the transition zone the user gets a comparison dialog once per Reynolds value.
            ' The flag set at the end stops it from reopening until Reynolds_TextChanged clears
            ' it.
            If Var_Reynolds > 2000 And Var_Reynolds < 4000 Then
                If Public_AdvertenciaZonacrítica = False Then
                    SeleccionTipoFlujo.Show()
                    SeleccionTipoFlujo.Reynolds.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Var_Reynolds, 5)

                    SeleccionTipoFlujo.DataGridView1.Rows.Clear()
                    ' Builds three rows: laminar f = 64/Re (Re 2500 gives 0.0256), the turbulent
                    ' factor with FUNCION_PCarga_por_tRecto_turbulento called with 1 as its last
                    ' argument, and the general estimate. The last column is the loss for that
                    ' factor.
                    SeleccionTipoFlujo.DataGridView1.Rows.Add("Laminar", FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(64 / Var_Reynolds, 5), FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(FUNCION_Pcarga_metro(64 / Var_Reynolds, Var_diametro, dens, Var_Velocidad), 4))
                    SeleccionTipoFlujo.DataGridView1.Rows.Add("Turbulento", FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(FUNCION_factorf_turbulento(Public_Rugosidad, Public_diametro, Public_Reynolds), 5), FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(FUNCION_PCarga_por_tRecto_turbulento(Public_Q, dens, Vdin, Public_diametro, Public_Rugosidad, 1), 4))
                    SeleccionTipoFlujo.DataGridView1.Rows.Add("Estimación", FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Public_ffriccion, 4), FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(FUNCION_Pcarga_metro(Public_ffriccion, Var_diametro, dens, Var_Velocidad), 4))
                    SeleccionTipoFlujo.DataGridView1.ClearSelection()
                    ' Row 2 is the Estimación row, which matches the factor this form goes on to
                    ' use.
                    SeleccionTipoFlujo.DataGridView1.Rows(2).Selected = True

                    Public_AdvertenciaZonacrítica = True
                End If
            End If
            FactorFriccion.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Public_ffriccion, 5)
        End If
        ' The laminar friction factor is f = 64/Re; for example, Re 1000 gives 0.064. The lower
        ' bound of 1 keeps a zero Reynolds number out of the division.
        If Var_Reynolds <= 2000 And Var_Reynolds >= 1 Then
            Public_ffriccion = 64 / Var_Reynolds
            FactorFriccion.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Public_ffriccion, 5)
        End If
        '-----------------------------------------------------------------------------------------------------------------

        'CALCULA PERDIDA DE CARGA (metro de agua)
        If Not (Public_diametro = 0) And Not (dens = 0) And Not (Public_V = 0) Then
            If Var_diametro <> 0 Then
                ' The result is handled as mbar per metre. Label9 converts it from mbar, and
                ' Label30 uses ×100/(ρ·9.80665) to turn mbar into Pa and then into metres of
                ' liquid column. For example, 1 mbar/m with ρ 1000 gives 100/9806.65 ≈ 0.0102 m
                ' per metre.
                Var_PC_metro = FUNCION_Pcarga_metro(Public_ffriccion, Public_diametro, dens, Public_V)
                Label9.Text = ConversionUds.UdsConversion_Presion(FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Var_PC_metro, 5), "mbar", UdsPresion.Text)
                Label30.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Var_PC_metro * 100 / (dens * 9.80665), 6)
            End If
        Else
            Label9.Text = ""
        End If

        'CALCULAR LONGITUD DE TUBERIA
        Dim Var_PC_totaltuberia As Double
        ' The length text is multiplied implicitly. For example, 2 mbar/m over 50 m gives 100 mbar
        ' for Label8, and with ρ 1000 it gives 50·2·100/(1000·9.80665) ≈ 1.02 m of head for
        ' Label6.
        If Not (Longitud.Text = "") And Not (Var_PC_metro = 0) Then
            Var_PC_totaltuberia = Var_PC_metro * Longitud.Text

            Label8.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(ConversionUds.UdsConversion_Presion(Var_PC_totaltuberia, "mbar", ComboBox3.Text), 4)

            Dim Var_PC_metro2 As Double
            Var_PC_metro2 = Longitud.Text * Var_PC_metro * 100 / (dens * 9.80665)
            Label6.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Var_PC_metro2, 5)
        End If
        '-----------------------------------------------------------------

        'CALCULAR PERDIDA DE CARGA EN METROS POR EL DESNIVEL
        If dens > 0 Then
            ' The elevation loss comes back in mbar from FUNCION_Pcarga_desnivel and is shown in
            ' ComboBox4's unit. An empty elevation gives Var_elevacion 0.
            PCdesnivel.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(ConversionUds.UdsConversion_Presion(FUNCION_Pcarga_desnivel(dens, Var_elevacion), "mbar", ComboBox4.Text), 6)

        End If

        ' Recomputes the fittings grid from the text boxes. It must run here so that
        ' Public_PCargaAccesorios is current for the total below.
        Calcular_Accesorios()

        '-------------------------------------------------------------------------------------------------
        'CALCULAR PERDIDA DE CARGA TOTAL
        Dim Var_PC_metro_Accesorios As Double
        Dim Var_Elevacion_metro As Double
        Dim Var_PC_metro_Tuberia As Double


        ' Total head in metres is elevation plus fittings head plus pipe head, for example 5 + 0.3
        ' + 1.02 = 6.32 m. The same sum is turned into a pressure by FUNCION_Pcarga_desnivel, used
        ' here as a head-to-mbar conversion, and then shown in ComboBox6's unit.
        If dens > 0 Then
            If Not (Elevacion.Text = "") Then
                Var_Elevacion_metro = Elevacion.Text
            Else
                Var_Elevacion_metro = 0
            End If

            If Not (PCargaAccesorios.Text = "") Then
                Var_PC_metro_Accesorios = Public_PCargaAccesorios
            Else
                Var_PC_metro_Accesorios = 0
            End If
            ' An empty or non-numeric length leaves the pipe term at 0, so the total still shows
            ' the elevation and fittings.
            If IsNumeric(Longitud.Text) And IsNumeric(Var_PC_metro) And dens > 0.0001 Then
                Var_PC_metro_Tuberia = (Longitud.Text * Var_PC_metro) * 100 / (dens * 9.80665)
            End If

            PC_TOTAL_m.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Var_Elevacion_metro + Var_PC_metro_Accesorios + Var_PC_metro_Tuberia, 5)
            PC_TOTAL.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(ConversionUds.UdsConversion_Presion(FUNCION_Pcarga_desnivel(dens, (Var_Elevacion_metro + Var_PC_metro_Accesorios + Var_PC_metro_Tuberia)), "mbar", ComboBox6.Text), 4)
        End If

        ' Button and tab availability is refreshed after every recompute, so it always follows
        ' which inputs are currently empty.
        HabilitarBotones()

    End Function

    ''' <summary>
    ''' Fills columns 3 and 5 of each fittings row and sums the row losses, in metres, into
    ''' PCargaAccesorios, Label18 and Public_PCargaAccesorios. Diametro_TextChanged calls it on its
    ''' own, and calcular calls it partway through.
    ''' </summary>
    Public Function Calcular_Accesorios()

        ' Any error, such as empty Q or Diametro text failing to convert, jumps to the end.
        ' PCargaAccesorios.Text is then blank and Public_PCargaAccesorios 0, as calcular leaves
        ' its own results, and only the rows already processed are updated.
        PCargaAccesorios.Text = ""
        Public_PCargaAccesorios = 0
        On Error GoTo L0
        Dim Var_codigointernoAccesorio As Integer
        Dim Var_numeroAccesorios As Double
        Dim Var_FactorK As Double
        Dim Var_factorTotaltuberia As Double
        Dim Var_PCARGA_metro_Accesorios As Double

        Dim Var_PCargaMetroResultadosAccesorios As Double
        Dim FilasDataGrid As Integer
        ' Rows.Count can include the grid's empty new row. Its blank cells convert to code 0 and a
        ' count of 0, so it adds nothing to the sum.
        FilasDataGrid = DataGridView1.Rows.Count

        Dim Var_VelocidadTuberia As Double
        For i = 0 To FilasDataGrid - 1
            Var_FactorK = 0
            Var_factorTotaltuberia = 0
            Var_PCARGA_metro_Accesorios = 0

            ' Column 0 holds a fitting's internal code. When it is blank the code is 0, and the
            ' row's own K in column 3 or factor in column 4 is used instead.
            If Not CStr(DataGridView1.Rows(i).Cells(0).Value) = "" Then
                Var_codigointernoAccesorio = DataGridView1.Rows(i).Cells(0).Value
            Else
                Var_codigointernoAccesorio = 0
            End If

            ' Column 2 is the number of identical fittings, and it multiplies the row's loss.
            Var_numeroAccesorios = DataGridView1.Rows(i).Cells(2).Value
            'Calcular velocidad de la tubería
            Var_VelocidadTuberia = FUNCION_VELOCIDAD(Diametro.Text, ConversionUds.UdsConversion_Caudal(Q.Text, ComboBox1.Text, "m3/h"))


            If Var_codigointernoAccesorio > 0 Then
                ' For a coded fitting, K depends on the code and the diameter. It is written back
                ' to column 3 so the grid shows the value used, and any column 4 factor is ignored
                ' for such rows.
                Var_FactorK = Funciones_Fittings.FUNCION_FactorK(Var_codigointernoAccesorio, CDbl(Diametro.Text))
                DataGridView1.Rows(i).Cells(3).Value = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Var_FactorK, 4)
            Else
                If CStr(DataGridView1.Rows(i).Cells(3).Value) <> "" Then  'Comprobar tabla de valores numéricos
                    Var_FactorK = DataGridView1.Rows(i).Cells(3).Value
                End If
                If CStr(DataGridView1.Rows(i).Cells(4).Value) <> "" Then  'Comprobar tabla de valores numéricos
                    Var_factorTotaltuberia = DataGridView1.Rows(i).Cells(4).Value
                End If
            End If


            ' Uses head = K·v²/(2g)·n. For example, K 0.5, v 2 and n 2 give 0.5·4/19.6133·2 ≈
            ' 0.204.
            If Var_FactorK > 0 Then
                Var_PCARGA_metro_Accesorios = Var_FactorK * Var_VelocidadTuberia ^ 2 / (2 * 9.80665) * Var_numeroAccesorios

            End If
            ' When both K and a column 4 factor are given, this assignment replaces the K result
            ' rather than adding to it. Density cancels out, leaving (Q/F)²·n·100/9.81 with Q in
            ' m3/h; for example, Q 10, F 20 and n 1 give 0.25·10.19 ≈ 2.55.
            If Var_factorTotaltuberia > 0 Then
                'Si es un tramo recto de tubería, no aplicar si el código correspone a un fitting
                Var_PCARGA_metro_Accesorios = (ConversionUds.UdsConversion_Caudal(Q.Text, ComboBox1.Text, "m3/h") ^ 2) / (Var_factorTotaltuberia ^ 2) * ConversionUds.UdsConversion_Densidad(Densidad.Text, ComboBox2.Text, "kg/m3") * Var_numeroAccesorios / 1000 * (100000 / (ConversionUds.UdsConversion_Densidad(Densidad.Text, ComboBox2.Text, "kg/m3") * 9.81))
            End If

            DataGridView1.Rows(i).Cells(5).Value = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Var_PCARGA_metro_Accesorios, 4)

            ' The running total starts at the Double default of 0.
            Var_PCargaMetroResultadosAccesorios = Var_PCargaMetroResultadosAccesorios + Var_PCARGA_metro_Accesorios

        Next

        PCargaAccesorios.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Var_PCargaMetroResultadosAccesorios, 4)
        ' Head in metres × 9.81 × ρ gives Pa, with ρ converted from ComboBox2's unit to kg/m3.
        ' Example: 0.306 m with ρ 1000 kg/m3 (or 1 g/ml) gives about 3002 Pa.
        Label18.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(ConversionUds.UdsConversion_Presion(Var_PCargaMetroResultadosAccesorios * 9.81 * ConversionUds.UdsConversion_Densidad(Densidad.Text, ComboBox2.Text, "kg/m3"), "Pa", ComboBox5.Text), 4)

        Public_PCargaAccesorios = Var_PCargaMetroResultadosAccesorios

L0:
    End Function

    ''' <summary>
    ''' The chart buttons need all six main inputs filled. The Accesorios tab needs only flow and
    ''' diameter, the two values Calcular_Accesorios converts for every row.
    ''' </summary>
    Sub HabilitarBotones()
        If Not (Q.Text = "") And Not (Densidad.Text = "") And Not (ViscosidadDinamica.Text = "") And Not (Diametro.Text = "") And Not (Rugosidad.Text = "") And Not (Longitud.Text = "") Then
            Button_Diametro.Enabled = True
            Button_Caudal.Enabled = True
            Button_Rugosidad.Enabled = True
            Button_Viscosidad.Enabled = True
        Else
            Button_Diametro.Enabled = False
            Button_Caudal.Enabled = False
            Button_Rugosidad.Enabled = False
            Button_Viscosidad.Enabled = False
        End If
        If Not (Q.Text = "") And Not (Diametro.Text = "") Then
            Tabs.TabPages("Accesorios").Enabled = True
        Else
            Tabs.TabPages("Accesorios").Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Sets every unit selector to the base unit the conversions target, so the first recompute
    ''' converts nothing. It then shows FormularioInicial modally before this form appears.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Text = "m3/h"
        ComboBox2.Text = "kg/m3"
        UdsViscosidadDinamica.Text = "Pa·s"
        UdsPresion.Text = "mbar"
        ComboBox3.Text = "mbar"
        ComboBox4.Text = "mbar"
        ComboBox5.Text = "mbar"
        ComboBox6.Text = "mbar"

        FormularioInicial.ShowDialog()
    End Sub

    Private Sub LabelQmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Diametro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Diametro.Click
        ' Clicking a read-only diameter box shows a licence notice instead of allowing an edit.
        If Diametro.ReadOnly = True Then
            MsgBox("Versión Demo. El diámetro no puede modificarse en esta versión. Si desea modificarlo deberá comprar una licencia. Visitar www.vendedor.example ")
        End If
    End Sub

    ''' <summary>
    ''' Shared by the six numeric inputs. A key is dropped unless it is a digit, comma, period or
    ''' backspace, and any other key is also dropped if appending it to the current text would not
    ''' be numeric. The check appends at the end, whatever the caret position.
    ''' </summary>
    Private Sub Q_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Diametro.KeyPress, Rugosidad.KeyPress, Q.KeyPress, Densidad.KeyPress, ViscosidadDinamica.KeyPress, Longitud.KeyPress
        If InStr(1, "0123456789,." & Chr(8), e.KeyChar) = 0 Or (e.KeyChar <> Chr(8) And Not IsNumeric(sender.text & e.KeyChar)) Then e.KeyChar = ""
        ' Whichever separator was typed is swapped for the current culture's, so a period becomes
        ' a comma where the culture uses a comma.
        Dim SeparadorDecimal As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

        If SeparadorDecimal = "." And e.KeyChar = "," Then
            e.KeyChar = "."
        End If

        If SeparadorDecimal = "," And e.KeyChar = "." Then
            e.KeyChar = ","
        End If

    End Sub

    Private Sub Diametro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Diametro.TextChanged
        ' Only the fittings grid is refreshed while typing, because coded fittings' K factors
        ' depend on the diameter. The full recompute waits for LostFocus.
        Calcular_Accesorios()
    End Sub

    Private Sub Q_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Diametro.LostFocus, Rugosidad.LostFocus, Q.LostFocus, Densidad.LostFocus, ViscosidadDinamica.LostFocus, Longitud.LostFocus, Elevacion.LostFocus
        ' Leaving any of the input fields recomputes everything.
        calcular()

    End Sub

    Private Sub VerificacionRangoCaudales(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q.TextChanged


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SeleccionLiquido.Show()

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub ComboBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, UdsViscosidadDinamica.SelectedIndexChanged, UdsPresion.SelectedIndexChanged, ComboBox4.SelectedIndexChanged, ComboBox5.SelectedIndexChanged, ComboBox6.SelectedIndexChanged
        ' The pump's flows on the BOMBA tab are in the flow unit of the main tab.
        BombaUdsCaudal.Text = ComboBox1.Text
        ' Changing any unit re-runs the conversions and reformats every result in the new units.
        calcular()
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub TabPrincipal_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPrincipal.Enter
        ' The Bomba tab page is taken out of the tab control each time the main tab is entered.
        Tabs.TabPages.Remove(Bomba)

    End Sub

    ''' <summary>
    ''' Resets the dependency highlights, making inputs white and results light blue, and then
    ''' recomputes. Because this runs on every mouse move, calcular runs very often, and its flag
    ''' keeps the transition dialog from reopening on each call.
    ''' </summary>
    Private Sub MoverRaton(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPrincipal.MouseMove, GroupBox1.MouseMove, GroupBox2.MouseMove, GroupBox3.MouseMove, GroupBox4.MouseMove, GroupBox5.MouseMove
        Q.BackColor = Color.White
        Densidad.BackColor = Color.White
        ViscosidadDinamica.BackColor = Color.White
        ViscosidadCinematica.BackColor = Color.White
        Diametro.BackColor = Color.White
        Velocidad.BackColor = Color.LightBlue
        Reynolds.BackColor = Color.LightBlue
        Rugosidad.BackColor = Color.White
        FactorFriccion.BackColor = Color.LightBlue
        Label9.BackColor = Color.LightBlue
        Longitud.BackColor = Color.White
        Label8.BackColor = Color.LightBlue
        Elevacion.BackColor = Color.White
        PCdesnivel.BackColor = Color.LightBlue
        Label18.BackColor = Color.LightBlue
        PC_TOTAL_m.BackColor = Color.LightBlue
        PC_TOTAL.BackColor = Color.LightBlue

        calcular()

    End Sub

    Private Sub Velocidad_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Q.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
    End Sub

    ''' <summary>
    ''' Hovering a result paints the inputs it is derived from in light coral. Velocity depends on
    ''' flow and diameter.
    ''' </summary>
    Private Sub Velocidad_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Velocidad.MouseMove
        Q.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral

    End Sub

    ''' <summary>
    ''' The Reynolds number depends on density and viscosity through ν, and on diameter and flow
    ''' through the velocity.
    ''' </summary>
    Private Sub Reynolds_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Reynolds.MouseMove
        Densidad.BackColor = Color.LightCoral
        ViscosidadDinamica.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
        Q.BackColor = Color.LightCoral
    End Sub

    ''' <summary>
    ''' The friction factor depends on roughness, diameter and the Reynolds number.
    ''' </summary>
    Private Sub FactorFriccion_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FactorFriccion.MouseMove
        Rugosidad.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
        Reynolds.BackColor = Color.LightCoral
    End Sub
    ''' <summary>
    ''' The per-metre loss uses density, diameter, velocity and the friction factor.
    ''' </summary>
    Private Sub Label9_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label9.MouseMove
        Densidad.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
        Velocidad.BackColor = Color.LightCoral
        FactorFriccion.BackColor = Color.LightCoral
    End Sub

    ''' <summary>
    ''' The pipe loss adds the length to the per-metre inputs.
    ''' </summary>
    Private Sub Label8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label8.MouseMove
        Densidad.BackColor = Color.LightCoral
        Diametro.BackColor = Color.LightCoral
        Velocidad.BackColor = Color.LightCoral
        FactorFriccion.BackColor = Color.LightCoral
        Longitud.BackColor = Color.LightCoral
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If dens > 0 Then
            dens = Densidad.Text
            ViscosidadCinematica.Show()
        Else
            MsgBox("Se necesita un valor para la densidad")
        End If
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label19_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Densidad.BackColor = Color.LightCoral
        Elevacion.BackColor = Color.LightCoral
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Rugosidades.Show()
    End Sub

    Private Sub ChartDiametro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ChartDiametro_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub TrackBar1_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CurvaD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ViscosidadCinematica.Show()
    End Sub

    Private Sub Reynolds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reynolds.TextChanged
        ' Any change to the Reynolds text clears the flag, including a new value written by
        ' calcular. This lets the transition dialog open again for that value.
        Public_AdvertenciaZonacrítica = False


    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        e.Graphics.DrawString(TabPrincipal.Text, Label1.Font, Brushes.Black, 100, 100)
        e.Graphics.PageUnit = GraphicsUnit.Inch

    End Sub

    ''' <summary>
    ''' GraficoSeleccionado = 1 tells the chart form that the diameter chart is wanted. calcular
    ''' runs after the modal chart closes, which refills the shared values from the inputs and
    ''' clears GraficoSeleccionado.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Diametro.Click
        GraficoSeleccionado = 1
        Grafico_Diametro.Close()
        Grafico_Diametro.ShowDialog()
        calcular()
        Grafico_Diametro.Label1.Text = "PÉRDIDA DE CARGA - DIÁMETRO INTERNO"

    End Sub

    ''' <summary>
    ''' Empties the inputs typed on the main tab. The diameter stays, since it is read-only in the
    ''' demo.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Q.Text = ""
        Densidad.Text = ""
        ViscosidadDinamica.Text = ""
        Rugosidad.Text = ""
        Longitud.Text = ""
        ' Recomputes with the emptied inputs. This blanks the results, disables the chart buttons
        ' and, because Q is empty, disables the Accesorios tab.
        calcular()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The empty row at the end of the grid is not a fitting and cannot be removed.
        For Each fila As DataGridViewRow In DataGridView1.SelectedRows
            If Not fila.IsNewRow Then DataGridView1.Rows.Remove(fila)
        Next
        ' Recomputes so the removed rows drop out of the fittings loss and the total.
        calcular()
    End Sub

    ''' <summary>
    ''' Opens the flow (2), roughness (3) or viscosity (4) chart the way Button12_Click opens the
    ''' diameter one.
    ''' </summary>
    Private Sub Button_Graficas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Caudal.Click, Button_Rugosidad.Click, Button_Viscosidad.Click
        ' Array.IndexOf gives 0, 1 or 2 in array order, so the array's order fixes the chart
        ' numbers. For example, Button_Rugosidad gives 1 + 2 = 3.
        GraficoSeleccionado = Array.IndexOf({Button_Caudal, Button_Rugosidad, Button_Viscosidad}, sender) + 2
        Grafico_Diametro.Close()
        Grafico_Diametro.ShowDialog()
        calcular()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Grafico_Bomba.Close()
        Grafico_Bomba.ShowDialog()
    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter

    End Sub

    Private Sub BotonNuevoAccesorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonNuevoAccesorio.Click
        SeleccionAccesorio.Close()
        SeleccionAccesorio.ShowDialog()
    End Sub

    Private Sub Densidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Densidad.TextChanged

    End Sub
End Class
