''' <summary>
''' Values shared by L_Flow, ViscosidadCinematica and Grafico_Diametro. calcular refills the
''' physical ones in the units it converts to: kg/m3, Pa·s, m2/s, mm, m3/h and m/s; the fittings'
''' loss is in metres.
''' </summary>
Module VariablesPublicas
    Public Vdin As Double
    Public Vcin As Double
    Public dens As Double
    Public Public_Rugosidad As Double
    Public Public_diametro As Double
    Public Public_Reynolds As Double
    Public Public_Q As Double
    Public Public_V As Double
    Public Public_ffriccion As Double
    Public Public_PCargaMetro As Double
    Public Public_PCargaAccesorios As Double
    Public GraficoSeleccionado As Integer
    Public Public_AdvertenciaZonacrítica As Boolean
End Module
