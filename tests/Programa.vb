Imports System.Globalization
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts L_Flow as the program does: its Load opens the start-up dialog, which is accepted with
''' its own button. Every test runs in the invariant culture, in which the program reads "0.5" as
''' a half, and ends with the program's forms closed.
''' </summary>
Public MustInherit Class Programa
    Implements IDisposable

    Friend ReadOnly Formularios As WindowsApplication1.My.MyProject.MyForms = WindowsApplication1.My.MyProject.Forms
    Protected ReadOnly Principal As L_Flow
    Protected DialogoInicialVisto As Boolean

    Protected Sub New()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        AddHandler Formularios.FormularioInicial.Shown, Sub()
                                                           DialogoInicialVisto = True
                                                           Formularios.FormularioInicial.Button1.PerformClick()
                                                       End Sub
        Principal = Formularios.L_Flow
        Principal.Show()
    End Sub

    ''' <summary>
    ''' Fills the main tab: flow in m3/h, density, dynamic viscosity in Pa·s, roughness in mm and
    ''' length in m, on the demo diameter of 35 mm, and recomputes.
    ''' </summary>
    Protected Sub Datos(ByVal caudal As String, ByVal densidad As String, ByVal viscosidad As String, ByVal rugosidad As String, ByVal longitud As String)
        Principal.Q.Text = caudal
        Principal.Densidad.Text = densidad
        Principal.ViscosidadDinamica.Text = viscosidad
        Principal.Rugosidad.Text = rugosidad
        Principal.Longitud.Text = longitud
        Principal.calcular()
    End Sub

    Protected Shared Sub Cerca(ByVal esperado As Double, ByVal valor As Object, Optional ByVal tolerancia As Double = 0.001)
        Assert.InRange(CDbl(valor), esperado - Math.Abs(esperado) * tolerancia, esperado + Math.Abs(esperado) * tolerancia)
    End Sub

    ''' <summary>
    ''' Setting a default form instance to Nothing disposes it, so the next test gets new ones.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each propiedad In GetType(WindowsApplication1.My.MyProject.MyForms).GetProperties()
            propiedad.SetValue(Formularios, Nothing)
        Next
        Public_AdvertenciaZonacrítica = False
    End Sub
End Class
