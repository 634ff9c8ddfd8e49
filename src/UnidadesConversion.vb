''' <summary>
''' Unit conversions. Units are the combo-box item texts, and every value goes through the base unit
''' of its quantity: m3/h for flow, kg/m3 for density, Pa·s for dynamic viscosity and Pa for pressure.
''' </summary>
Public Module UnidadesConversion

    ' How many base units one unit holds.
    Private ReadOnly FactoresUnidad As New Dictionary(Of String, Double) From {
        {"m3/h", 1}, {"l/s", 3.6}, {"l/min", 0.06}, {"ft3/min", 1.699011}, {"ft3/h", 0.02831685}, {"US gallon/min", 0.2271247},
        {"kg/m3", 1}, {"g/ml", 1000}, {"lb/ft3", 16.01846}, {"lb/in3", 27679.9},
        {"Pa·s", 1}, {"cp", 0.001}, {"poise", 0.1},
        {"Pa", 1}, {"bar", 100000.0}, {"mbar", 100}, {"psi", 6894.757}, {"kPa", 1000.0}, {"MPa", 1000000.0},
        {"kgf/cm2", 98066.5}, {"mmHg", 133.3224}, {"cmHg", 1333.224}, {"inHg", 3386.389}, {"atm", 101325},
        {"mH2O", 9806.65}, {"mmH2O", 9.80665}, {"ftH2O", 2989.067}}

    Private Function Convertir(ByVal Valor As Double, ByVal UdOrigen As String, ByVal UdDestino As String) As Double
        Return Valor * (FactoresUnidad(UdOrigen) / FactoresUnidad(UdDestino))
    End Function

    Public Function UdsConversion_Caudal(ByVal Valor As Double, ByVal UdOrigen As String, ByVal UdDestino As String) As Double
        Return Convertir(Valor, UdOrigen, UdDestino)
    End Function

    Public Function UdsConversion_Densidad(ByVal Valor As Double, ByVal UdOrigen As String, ByVal UdDestino As String) As Double
        Return Convertir(Valor, UdOrigen, UdDestino)
    End Function

    Public Function UdsConversion_ViscosidadDinamica(ByVal Valor As Double, ByVal UdOrigen As String, ByVal UdDestino As String) As Double
        Return Convertir(Valor, UdOrigen, UdDestino)
    End Function

    Public Function UdsConversion_Presion(ByVal Valor As Double, ByVal UdOrigen As String, ByVal UdDestino As String) As Double
        Return Convertir(Valor, UdOrigen, UdDestino)
    End Function

End Module
