''' <summary>
''' Head-loss formulas. Diameter and roughness are in mm, flow in m3/h, density in kg/m3, dynamic
''' viscosity in Pa·s, kinematic viscosity in m2/s, velocity in m/s and losses in mbar.
''' </summary>
Module FuncionesPerdidaCarga

    '----------------------------------------------------------------------------------
    Function FUNCION_VELOCIDAD(diametro As Double, caudal As Double) As Double
        ' Flow in m3/s over the bore area in m2. Example: 10 m3/h in 35 mm gives 2.887 m/s.
        FUNCION_VELOCIDAD = caudal / 3600 / (Math.PI * (diametro / 2000) ^ 2)
    End Function
    '----------------------------------------------------------------------------------
    Function FUNCION_REYNOLDS(velocidad As Double, diametro As Double, viscosidad_cinematica As Double) As Double
        FUNCION_REYNOLDS = velocidad * diametro / 1000 / viscosidad_cinematica
    End Function
    '----------------------------------------------------------------------------------
    Function FUNCION_Pcarga_metro(factor_friccion As Double, diametro As Double, densidad As Double, velocidad As Double) As Double
        ' Darcy–Weisbach, f/D·ρv²/2 in Pa per metre, divided by 100 to give mbar per metre.
        FUNCION_Pcarga_metro = factor_friccion / (diametro / 1000) * densidad * velocidad ^ 2 / 2 / 100
    End Function
    '----------------------------------------------------------------------------------
    Function FUNCION_factorf_turbulento(rugosidad As Double, diametro As Double, reynolds As Double) As Double
        ' Colebrook–White, 1/√f = -2·log10(ε/(3.7·D) + 2.51/(Re·√f)), solved for x = 1/√f by
        ' repeating the substitution, which settles well within 30 rounds.
        Dim x As Double = 8
        For i = 1 To 30
            x = -2 * Math.Log10(rugosidad / (3.7 * diametro) + 2.51 * x / reynolds)
        Next
        FUNCION_factorf_turbulento = 1 / x ^ 2
    End Function
    '----------------------------------------------------------------------------------
    Function FUNCION_factorf_general(rugosidad As Double, diametro As Double, reynolds As Double) As Double
        ' Churchill (1977): one expression for the laminar, transition and turbulent regimes.
        Dim A As Double = (-2.457 * Math.Log((7 / reynolds) ^ 0.9 + 0.27 * rugosidad / diametro)) ^ 16
        Dim B As Double = (37530 / reynolds) ^ 16
        FUNCION_factorf_general = 8 * ((8 / reynolds) ^ 12 + 1 / (A + B) ^ 1.5) ^ (1 / 12)
    End Function
    '----------------------------------------------------------------------------------
    Function FUNCION_PCarga_por_tRecto_turbulento(caudal As Double, densidad As Double, viscosidad As Double, diametro As Double, rugosidad As Double, longitud As Double) As Double
        Dim velocidad As Double = FUNCION_VELOCIDAD(diametro, caudal)
        Dim reynolds As Double = FUNCION_REYNOLDS(velocidad, diametro, viscosidad / densidad)
        FUNCION_PCarga_por_tRecto_turbulento = FUNCION_Pcarga_metro(FUNCION_factorf_turbulento(rugosidad, diametro, reynolds), diametro, densidad, velocidad) * longitud
    End Function
    '----------------------------------------------------------------------------------
    Function FUNCION_PCarga_por_tRecto_laminar(caudal As Double, densidad As Double, viscosidad As Double, diametro As Double, rugosidad As Double, longitud As Double) As Double
        ' The roughness plays no part in laminar flow, where f = 64/Re.
        Dim velocidad As Double = FUNCION_VELOCIDAD(diametro, caudal)
        Dim reynolds As Double = FUNCION_REYNOLDS(velocidad, diametro, viscosidad / densidad)
        FUNCION_PCarga_por_tRecto_laminar = FUNCION_Pcarga_metro(64 / reynolds, diametro, densidad, velocidad) * longitud
    End Function
    '----------------------------------------------------------------------------------
    Function FUNCION_Pcarga_desnivel(densidad As Double, elevacion As Double) As Double
        ' ρ·g·h in Pa, divided by 100 to give mbar. Example: 10 m of water gives 980.7 mbar.
        FUNCION_Pcarga_desnivel = densidad * 9.80665 * elevacion / 100
    End Function
    '----------------------------------------------------------------------------------

End Module
