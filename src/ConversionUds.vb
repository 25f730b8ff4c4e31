''' <summary>
''' Converts a numeric value between units for flow, density, dynamic and kinematic viscosity,
''' pressure, volume and temperature. Each function stands alone: it takes a value plus source and
''' target unit strings and returns the converted Double. Flow, density and both viscosities look up
''' how many of each unit make one reference unit and scale by their ratio. Pressure and volume
''' convert in two steps through bar and litres. Temperature uses offset formulas through Celsius.
''' Unit strings must match the listed spellings exactly, and an unlisted string leaves its factor
''' or intermediate value at 0 rather than raising an error.
''' </summary>
Module ConversionUds

    'Para poder convertir de unas unidades a otras, es
    'necesario saber cuántas unidades de base posee una
    'unidad determinada, bien sea la de Sistema Internacional
    'o bien del Sistema Métrico. A continuacón se muestran las
    'unidades de base de cada unidad para las propiedades físicas:

    '-CAUDAL: m3/h.
    '-DENSIDAD: kg/m3.
    '-VISCOSIDAD DINAMICA: Pa*s.
    '-VISCOSIDAD CINEMATICA: m2/s.
    '-PRESION: bar.
    '-VOLUMEN: L.
    '-TEMPERATURA: ºc

    '----------------------------------------------------------------------------------
    Function UdsConversion_Caudal(valor As Double, unidad_de As String, unidad_resultado As String) As Double

        ' dato1 is the number of source units in one m3/h and dato2 the number of target units in
        ' one m3/h; a unit that is not listed leaves its factor at 0.
        Dim dato1, dato2 As Double

        Select Case unidad_de
            Case "m3/h"
                dato1 = 1
            Case "l/s"
                dato1 = 0.277777777777
            Case "l/min"
                dato1 = 16.66666666666
            Case "ft3/min"
                dato1 = 0.58857778
            Case "ft3/h"
                dato1 = 35.3146668
            Case "US gallon/min"
                dato1 = 4.4028812455
        End Select

        Select Case unidad_resultado
            Case "m3/h"
                dato2 = 1
            Case "l/s"
                dato2 = 0.277777777777
            Case "l/min"
                dato2 = 16.66666666666
            Case "ft3/min"
                dato2 = 0.58857778
            Case "ft3/h"
                dato2 = 35.3146668
            Case "US gallon/min"
                dato2 = 4.4028812455
        End Select

        ' Dividing by the source factor gives m3/h, and multiplying by the target factor gives the
        ' result, e.g. 10 l/s gives 10 * 1 / 0.277777777777 = 36 m3/h. An unlisted source makes
        ' the divisor 0, so the Double result is infinity or NaN instead of an exception; an
        ' unlisted target gives 0.
        UdsConversion_Caudal = valor * dato2 / dato1

    End Function
    '----------------------------------------------------------------------------------
    Function UdsConversion_Densidad(valor As Double, unidad_de As String, unidad_resultado As String) As Double

        ' Same ratio scheme as flow, with the factors counted per kg/m3.
        Dim dato1, dato2 As Double

        Select Case unidad_de
            Case "kg/m3"
                dato1 = 1
            Case "g/ml"
                dato1 = 0.001
            Case "lb/ft3"
                dato1 = 0.062428
            Case "lb/in3"
                dato1 = 0.0000361272
        End Select

        Select Case unidad_resultado
            Case "kg/m3"
                dato2 = 1
            Case "g/ml"
                dato2 = 0.001
            Case "lb/ft3"
                dato2 = 0.062428
            Case "lb/in3"
                dato2 = 0.0000361272
        End Select

        ' Example: 1 g/ml to kg/m3 gives 1 * 1 / 0.001 = 1000.
        UdsConversion_Densidad = valor * dato2 / dato1

    End Function
    '----------------------------------------------------------------------------------
    Function UdsConversion_ViscosidadDinamica(valor As Double, unidad_de As String, unidad_resultado As String) As Double

        ' Factors are units per Pa·s; the unit string contains a middle dot, so a caller passing
        ' "Pa.s" or "Pa*s" matches nothing and gets factor 0.
        Dim dato1, dato2 As Double

        Select Case unidad_de
            Case "Pa·s"
                dato1 = 1
            Case "cp"
                dato1 = 1000
            Case "poise"
                dato1 = 10
        End Select

        Select Case unidad_resultado
            Case "Pa·s"
                dato2 = 1
            Case "cp"
                dato2 = 1000
            Case "poise"
                dato2 = 10
        End Select


        ' Example: 2 poise to cp gives 2 * 1000 / 10 = 200.
        UdsConversion_ViscosidadDinamica = valor * dato2 / dato1

    End Function
    '----------------------------------------------------------------------------------
    Function UdsConversion_ViscosidadCinematica(valor As Double, unidad_de As String, unidad_resultado As String) As Double

        ' Factors are units per m2/s, so cSt takes 1000000 and cm2/s takes 10000.
        Dim dato1, dato2 As Double

        Select Case unidad_de
            Case "m2/s"
                dato1 = 1
            Case "cSt"
                dato1 = 1000000
            Case "cm2/s"
                dato1 = 10000
            Case "ft2/s"
                dato1 = 10.76391
        End Select

        Select Case unidad_resultado
            Case "m2/s"
                dato2 = 1
            Case "cSt"
                dato2 = 1000000
            Case "cm2/s"
                dato2 = 10000
            Case "ft2/s"
                dato2 = 10.76391
        End Select


        ' Example: 5 cSt to cm2/s gives 5 * 10000 / 1000000 = 0.05.
        UdsConversion_ViscosidadCinematica = valor * dato2 / dato1

    End Function
    '----------------------------------------------------------------------------------
    Function UdsConversion_Presion(valor As Double, unidad_de As String, unidad_resultado As String) As Double

        ' Here the variable roles are reversed from the other functions: dato2 holds the
        ' intermediate value in bar and dato1 the final result. The factors are bar per unit, so
        ' the source is multiplied and the target divided.
        Dim dato1 As Double
        Dim dato2 As Double

        'Para llevarlo a bares: 

        If unidad_de = "bar" Then dato2 = valor * 1
        ' Each If is tested on its own; at most one matches because the strings differ, and an
        ' unlisted source leaves dato2 at 0, so the result is 0.
        If unidad_de = "psi" Then dato2 = valor * 0.06894759
        If unidad_de = "kPa" Then dato2 = valor * 0.01
        If unidad_de = "MPa" Then dato2 = valor * 10
        If unidad_de = "kgf/cm2" Then dato2 = valor * 0.9806652
        If unidad_de = "mmHg" Then dato2 = valor * 0.001333219
        If unidad_de = "atm" Then dato2 = valor * 1.01324997
        If unidad_de = "mH2O" Then dato2 = valor * 0.098063827
        If unidad_de = "ftH2O" Then dato2 = valor * 0.0298889841
        If unidad_de = "cmHg" Then dato2 = valor * 0.013332199
        If unidad_de = "inHg" Then dato2 = valor * 0.033863789
        If unidad_de = "inH2O" Then dato2 = valor * 0.00249082
        If unidad_de = "Pa" Then dato2 = valor * 0.00001
        If unidad_de = "mmH2O" Then dato2 = valor * 0.000098063
        If unidad_de = "mbar" Then dato2 = valor * 0.001


        'Ahora, desde bar, lo llevo a unidades requeridas

        If unidad_resultado = "bar" Then dato1 = dato2 / 1
        ' Example: 100 kPa becomes 100 * 0.01 = 1 bar, then 1 / 0.06894759 ≈ 14.50 psi. An
        ' unlisted target leaves dato1 at 0.
        If unidad_resultado = "psi" Then dato1 = dato2 / 0.06894759
        If unidad_resultado = "kPa" Then dato1 = dato2 / 0.01
        If unidad_resultado = "MPa" Then dato1 = dato2 / 10
        If unidad_resultado = "kgf/cm2" Then dato1 = dato2 / 0.9806652
        If unidad_resultado = "mmHg" Then dato1 = dato2 / 0.001333219
        If unidad_resultado = "atm" Then dato1 = dato2 / 1.01324997
        If unidad_resultado = "mH2O" Then dato1 = dato2 / 0.098063827
        If unidad_resultado = "ftH2O" Then dato1 = dato2 / 0.0298889841
        If unidad_resultado = "cmHg" Then dato1 = dato2 / 0.013332199
        If unidad_resultado = "inHg" Then dato1 = dato2 / 0.033863789
        If unidad_resultado = "inH2O" Then dato1 = dato2 / 0.00249082
        If unidad_resultado = "Pa" Then dato1 = dato2 / 0.00001
        If unidad_resultado = "mmH2O" Then dato1 = dato2 / 0.000098063
        If unidad_resultado = "mbar" Then dato1 = dato2 / 0.001


        UdsConversion_Presion = dato1

    End Function
    '----------------------------------------------------------------------------------
    Function UdsConversion_Volumen(valor As Double, unidad_de As String, unidad_resultado As String) As Double

        ' dato2 holds the intermediate value in litres and dato1 the result; the factors are units
        ' per litre, the reverse of pressure, so the source is divided and the target multiplied.
        Dim dato1, dato2 As Double

        'Primero llevamos todo a L (Nuestra unidad de referencia):

        If unidad_de = "cm3" Then dato2 = valor / 1000
        ' An unlisted source unit leaves dato2 at 0, so the result is 0 whatever the target.
        If unidad_de = "m3" Then dato2 = valor / 0.001
        If unidad_de = "L" Then dato2 = valor / 1
        If unidad_de = "in3" Then dato2 = valor / 61.0239824250931
        If unidad_de = "ft3" Then dato2 = valor / 0.035314662471285
        If unidad_de = "US Gal" Then dato2 = valor / 0.264172052358148
        If unidad_de = "Imp Gal" Then dato2 = valor / 0.21978021978022

        'Ahora, desde L, lo llevo a unidades requeridas
        If unidad_resultado = "cm3" Then dato1 = dato2 * 1000
        ' Example: 2 m3 becomes 2 / 0.001 = 2000 L, then 2000 * 0.264172052358148 ≈ 528.34 US Gal.
        If unidad_resultado = "m3" Then dato1 = dato2 * 0.001
        If unidad_resultado = "L" Then dato1 = dato2 * 1
        If unidad_resultado = "in3" Then dato1 = dato2 * 61.0239824250931
        If unidad_resultado = "ft3" Then dato1 = dato2 * 0.035314662471285
        If unidad_resultado = "US Gal" Then dato1 = dato2 * 0.264172052358148
        If unidad_resultado = "Imp Gal" Then dato1 = dato2 * 0.21978021978022

        UdsConversion_Volumen = dato1

    End Function
    '----------------------------------------------------------------------------------
    Function UdsConversion_Temperatura(ByVal valor As Double, ByVal unidadInicial As String, ByVal unidadFinal As String) As Double

        ' Temperature scales have offsets, so a single ratio cannot work; each scale gets its own
        ' formula into Celsius (dato1) and back out of it (dato2).
        Dim dato1, dato2 As Double

        'Primero paso a ºC

        Select Case unidadInicial
            ' Accepted codes are "C", "F", "K", "Re" and "Ra"; an unlisted source leaves dato1 at
            ' 0, which is then read as 0 °C.
            Case "C"
                dato1 = valor
            Case "F"
                dato1 = (valor - 32) * 5 / 9
            Case "K"
                dato1 = valor - 273.15
            Case "Re"
                dato1 = 5 * valor / 4
            Case "Ra"
                ' Rankine first drops 459.67 to reach Fahrenheit, then applies the Fahrenheit
                ' formula, e.g. 671.67 Ra gives (671.67 - 459.67 - 32) * 5 / 9 = 100 °C.
                dato1 = (valor - 459.67 - 32) * 5 / 9
        End Select

        'Ahora desde ºC a otra cualquiera

        Select Case unidadFinal
            Case "C"
                dato2 = dato1
            Case "F"
                ' Example: 100 °C gives 100 * 9 / 5 + 32 = 212 F, and through the next case 100 +
                ' 273.15 = 373.15 K.
                dato2 = dato1 * 9 / 5 + 32
            Case "K"
                dato2 = dato1 + 273.15
            Case "Re"
                dato2 = 4 * dato1 / 5
            Case "Ra"
                dato2 = dato1 * 9 / 5 + 32 + 459.67
        End Select

        ' An unlisted target leaves dato2 at 0, so 0 is returned.
        UdsConversion_Temperatura = dato2


    End Function
    '----------------------------------------------------------------------------------

End Module
