''' <summary>
''' The rules the calculations rest on: unit conversions, rounding and the friction factors.
''' </summary>
Public Class PruebasFunciones

    <Fact>
    Public Sub Conversiones_PasanPorLaUnidadBase()
        Assert.Equal(3.6, UdsConversion_Caudal(1, "l/s", "m3/h"), 12)
        ' 60 US gallon/min is 60 × 0.2271247 ≈ 13.63 m3/h in the base unit, then ÷ 3.6 ≈ 3.785
        ' l/s.
        Assert.Equal(60 * 0.2271247 / 3.6, UdsConversion_Caudal(60, "US gallon/min", "l/s"), 12)
        Assert.Equal(1000, UdsConversion_Densidad(1, "g/ml", "kg/m3"), 12)
        Assert.Equal(0.001, UdsConversion_ViscosidadDinamica(1, "cp", "Pa·s"), 12)
        Assert.Equal(100000 / 6894.757, UdsConversion_Presion(1, "bar", "psi"), 12)
        ' With the same unit on both sides the factors cancel to exactly 1, so no precision
        ' argument is needed.
        Assert.Equal(27.663, UdsConversion_Presion(27.663, "mbar", "mbar"))
    End Sub

    <Fact>
    Public Sub Formatea_RedondeaACifrasSignificativasAAmbosLadosDeLaComa()
        Assert.Equal("100700", FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(100676.4, 4))
        Assert.Equal("0.02327", FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(0.0232703, 5))
        ' floor(log10 489.4499) = 2, so 6 − 1 − 2 = 3 decimals: −489.450, written as −489.45.
        Assert.Equal("-489.45", FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(-489.4499, 6))
        Assert.Equal("0", FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(0, 4))
    End Sub

    <Fact>
    Public Sub ColebrookWhite_CumpleSuEcuacion()
        Dim f As Double = FUNCION_factorf_turbulento(0.045, 35, 100676)
        ' After 50 iterations, f must satisfy Colebrook–White to nine decimals.
        Assert.Equal(1 / Math.Sqrt(f), -2 * Math.Log10(0.045 / (3.7 * 35) + 2.51 / (100676 * Math.Sqrt(f))), 9)
        Assert.InRange(FUNCION_PCarga_por_tRecto_turbulento(10, 998.2, 0.001002, 35, 0.045, 100), 2740, 2800)
    End Sub

    <Fact>
    Public Sub Churchill_SigueAColebrookEnTurbulentoYA64EntreReEnLaminar()
        Assert.Equal(FUNCION_factorf_turbulento(0.045, 35, 100676), FUNCION_factorf_general(0.045, 35, 100676), 3)
        ' At Re = 500, B = (37530/500)^16 is huge, so the second term vanishes and 8 × (8/500) =
        ' 0.128 = 64/500.
        Assert.Equal(64 / 500, FUNCION_factorf_general(0.045, 35, 500), 6)
    End Sub

End Class
