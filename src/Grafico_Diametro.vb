''' <summary>
''' The straight-length loss against one input, as GraficoSeleccionado chooses: 1 diameter, 2 flow
''' rate, 3 rugosity, 4 dynamic viscosity. The other inputs keep the values that calcular left.
''' </summary>
Public Class Grafico_Diametro

    Private Sub Grafico_Diametro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Titulos() As String = {"PRESSURE DROP - INTERNAL DIAMETER", "PRESSURE DROP - FLOW RATE", "PRESSURE DROP - RUGOSITY", "PRESSURE DROP - DYNAMIC VISCOSITY"}
        Dim Ejes() As String = {"Internal Diameter (mm)", "Flow Rate (m3/h)", "Rugosity (mm)", "Dynamic Viscosity (Pa·s)"}
        Dim Valores() As Double = {Public_diametro, Public_Q, Public_Rugosidad, Vdin}
        Dim Variable As Integer = GraficoSeleccionado - 1
        Dim Longitud As Double = CDbl(L_Flow.Longitud.Text)

        Label1.Text = Titulos(Variable)
        Chart1.ChartAreas(0).AxisX.Title = Ejes(Variable)
        Chart1.ChartAreas(0).AxisY.Title = "Pressure Drop (mbar)"

        ' From half to one and a half times the value in MAIN; conta = 10 is that value itself.
        For conta As Integer = 5 To 15
            Dim Punto() As Double = CType(Valores.Clone(), Double())
            Punto(Variable) = Valores(Variable) * conta / 10
            Chart1.Series(0).Points.AddXY(Punto(Variable), PCargaMetro(Punto(0), Punto(1), Punto(2), Punto(3)) * Longitud)
        Next
    End Sub

    ''' <summary>
    ''' Loss per metre in mbar, with the friction factor chosen as calcular chooses it.
    ''' </summary>
    Private Function PCargaMetro(ByVal Diametro As Double, ByVal Q As Double, ByVal Rugosidad As Double, ByVal Viscosidad As Double) As Double
        Dim V As Double = FUNCION_VELOCIDAD(Diametro, Q)
        Dim NumReynolds As Double = FUNCION_REYNOLDS(V, Diametro, Viscosidad / dens)
        Dim f As Double

        If NumReynolds <= 2000 Then
            f = 64 / NumReynolds
        Else
            f = FUNCION_factorf_general(Rugosidad, Diametro, NumReynolds)
        End If
        Return FUNCION_Pcarga_metro(f, Diametro, dens, V)
    End Function

End Class
