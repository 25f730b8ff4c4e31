Module FuncionInterpolLagrange

    ''' <summary>
    ''' The value at x of the parabola through (x0, y0), (x1, y1) and (x2, y2), the three points
    ''' of the pump curve.
    ''' </summary>
    Function Lagrange3Puntos(x0 As Double, x1 As Double, x2 As Double, y0 As Double, y1 As Double, y2 As Double, x As Double) As Double
        Lagrange3Puntos = y0 * (x - x1) * (x - x2) / ((x0 - x1) * (x0 - x2)) _
                        + y1 * (x - x0) * (x - x2) / ((x1 - x0) * (x1 - x2)) _
                        + y2 * (x - x0) * (x - x1) / ((x2 - x0) * (x2 - x1))
    End Function

End Module
