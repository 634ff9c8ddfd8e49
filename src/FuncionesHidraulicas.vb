''' <summary>
''' Pipe-flow formulas in SI units, with the Darcy friction factor. Diameter and rugosity are in mm,
''' flow rate in m3/h, density in kg/m3, dynamic viscosity in Pa·s and pressure drops in mbar.
''' </summary>
Public Module FuncionesHidraulicas

    ''' <summary>
    ''' Fitting catalogue: code, description and n, with K = n·fT. SeleccionAccesorio lists it and
    ''' FUNCION_FactorK reads it. Code 0 is kept for fittings given by their own K or Kv.
    ''' </summary>
    Public ReadOnly CatalogoAccesorios(,) As Object = {
        {1, "Gate valve", 8}, {2, "Globe valve", 340}, {3, "Angle valve", 150}, {4, "Ball valve", 3},
        {5, "Butterfly valve", 45}, {6, "Plug valve", 18}, {7, "Swing check valve", 100}, {8, "Lift check valve", 600},
        {9, "90° standard elbow", 30}, {10, "45° standard elbow", 16}, {11, "90° long-radius elbow", 20},
        {12, "180° close return bend", 50}, {13, "Standard tee, flow through run", 20}, {14, "Standard tee, flow through branch", 60}}

    ''' <summary>
    ''' Mean velocity (m/s) of Q m3/h in a pipe of Diametro mm.
    ''' </summary>
    Public Function FUNCION_VELOCIDAD(ByVal Diametro As Double, ByVal Q As Double) As Double
        Return (Q / 3600) / (Math.PI * (Diametro / 1000) ^ 2 / 4)
    End Function

    ''' <summary>
    ''' Reynolds number from the velocity (m/s), the diameter (mm) and the kinematic viscosity (m2/s).
    ''' </summary>
    Public Function FUNCION_REYNOLDS(ByVal V As Double, ByVal Diametro As Double, ByVal Vcin As Double) As Double
        Return V * (Diametro / 1000) / Vcin
    End Function

    ''' <summary>
    ''' Colebrook–White, 1/√f = −2·log10(ε/(3.7·D) + 2.51/(Re·√f)), solved by iteration from f = 0.02.
    ''' </summary>
    Public Function FUNCION_factorf_turbulento(ByVal Rugosidad As Double, ByVal Diametro As Double, ByVal Reynolds As Double) As Double
        Dim f As Double = 0.02
        For Iteracion As Integer = 1 To 50
            f = (-2 * Math.Log10(Rugosidad / (3.7 * Diametro) + 2.51 / (Reynolds * Math.Sqrt(f)))) ^ -2
        Next
        Return f
    End Function

    ''' <summary>
    ''' Churchill (1977): one formula for laminar, transition and turbulent flow.
    ''' </summary>
    Public Function FUNCION_factorf_general(ByVal Rugosidad As Double, ByVal Diametro As Double, ByVal Reynolds As Double) As Double
        Dim A As Double = (2.457 * Math.Log(1 / ((7 / Reynolds) ^ 0.9 + 0.27 * Rugosidad / Diametro))) ^ 16
        Dim B As Double = (37530 / Reynolds) ^ 16
        Return 8 * ((8 / Reynolds) ^ 12 + 1 / (A + B) ^ 1.5) ^ (1 / 12)
    End Function

    ''' <summary>
    ''' Darcy–Weisbach loss per metre of straight pipe in mbar: f/D·ρV²/2 in Pa, divided by 100.
    ''' </summary>
    Public Function FUNCION_Pcarga_metro(ByVal f As Double, ByVal Diametro As Double, ByVal dens As Double, ByVal V As Double) As Double
        Return f / (Diametro / 1000) * dens * V ^ 2 / 2 / 100
    End Function

    ''' <summary>
    ''' Loss in mbar over Longitud metres of straight pipe, with the Colebrook–White friction factor.
    ''' </summary>
    Public Function FUNCION_PCarga_por_tRecto_turbulento(ByVal Q As Double, ByVal dens As Double, ByVal Vdin As Double, ByVal Diametro As Double, ByVal Rugosidad As Double, ByVal Longitud As Double) As Double
        Dim V As Double = FUNCION_VELOCIDAD(Diametro, Q)
        Dim f As Double = FUNCION_factorf_turbulento(Rugosidad, Diametro, FUNCION_REYNOLDS(V, Diametro, Vdin / dens))
        Return FUNCION_Pcarga_metro(f, Diametro, dens, V) * Longitud
    End Function

    ''' <summary>
    ''' Pressure in mbar of a liquid column h metres high: ρ·g·h in Pa, divided by 100.
    ''' </summary>
    Public Function FUNCION_Pcarga_desnivel(ByVal dens As Double, ByVal h As Double) As Double
        Return dens * 9.80665 * h / 100
    End Function

    ''' <summary>
    ''' K factor of a catalogue fitting at a diameter in mm: n·fT, where fT is the fully turbulent
    ''' friction factor of commercial steel, 0.25/[log10(0.045/(3.7·D))]². An unknown code gives 0.
    ''' </summary>
    Public Function FUNCION_FactorK(ByVal CodAccesorio As Integer, ByVal Diametro As Double) As Double
        Dim fT As Double = 0.25 / Math.Log10(0.045 / (3.7 * Diametro)) ^ 2
        For conta As Integer = 0 To CatalogoAccesorios.GetUpperBound(0)
            If CatalogoAccesorios(conta, 0) = CodAccesorio Then Return CatalogoAccesorios(conta, 2) * fT
        Next
        Return 0
    End Function

End Module
