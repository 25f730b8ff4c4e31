Module FuncionesVariasGenerales

    '----------------------------------------------------------------------------------
    Function FORMATEA_NUMERO_TOTALDIGITOS(valor As Double, digitos As Integer) As String
        ' The integer digits are always kept; the remaining digits go after the decimal point,
        ' and trailing zeros are dropped. Example: 2.88675 with 3 digits gives "2.89", 1234.5
        ' gives "1235" and 0.00179246 with 4 gives "0.001792".
        Dim enteros As Double = Math.Floor(Math.Log10(Math.Abs(valor))) + 1
        Dim decimales As Integer = 0
        If digitos - enteros > 0 Then decimales = Math.Min(15, digitos - enteros)
        FORMATEA_NUMERO_TOTALDIGITOS = Format(valor, "0." & New String("#"c, decimales))
    End Function
    '----------------------------------------------------------------------------------
    Function RedondeaNumero(valor As Double, paso As Double) As Double
        ' The nearest multiple of paso. Example: 26.4 with a step of 5 gives 25.
        RedondeaNumero = Math.Round(valor / paso) * paso
    End Function
    '----------------------------------------------------------------------------------

End Module
