''' <summary>
''' The GRAPHS tab: Grafico_Diametro for each of the four inputs.
''' </summary>
Public Class PruebasGraficos

    ' Opens the graph of a button as a user does and keeps what it shows.
    Private Shared Function Grafico(ByVal Principal As L_Flow, ByVal Boton As Func(Of L_Flow, Button)) As (Titulo As String, EjeX As String, X As Double(), Y As Double())
        ' The answer fills this while Ejecutar waits on the step, so it is set before Return. The
        ' answer also closes the modal window, which is what lets PerformClick return.
        Dim Resultado As (Titulo As String, EjeX As String, X As Double(), Y As Double())
        Programa.Ejecutar(Sub()
                              Principal.Tabs.SelectedTab = Principal.Graficas
                              Boton(Principal).PerformClick()
                          End Sub,
                          Sub(f)
                              Dim Ventana As Grafico_Diametro = CType(f, Grafico_Diametro)
                              Dim Puntos = Ventana.Chart1.Series(0).Points
                              Resultado = (Ventana.Label1.Text, Ventana.Chart1.ChartAreas(0).AxisX.Title, Puntos.Select(Function(p) p.XValue).ToArray(), Puntos.Select(Function(p) p.YValues(0)).ToArray())
                              f.Close()
                          End Sub)
        Return Resultado
    End Function

    Private Shared Function Iniciar(ByVal Q As String) As L_Flow
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              Programa.Agua(Principal)
                              ' calcular runs again after Q changes because the graph takes
                              ' diameter, flow, rugosity and viscosity from the shared values that
                              ' calcular sets, not from the text boxes.
                              Principal.Q.Text = Q
                              Principal.calcular()
                          End Sub)
        Return Principal
    End Function

    <Fact>
    Public Sub Diametro_CurvaQueBajaYPasaPorLaPerdidaDeMAIN()
        Dim Principal As L_Flow = Iniciar("10")
        Dim Curva = Grafico(Principal, Function(p) p.Button_Diametro)
        Assert.Equal("PRESSURE DROP - INTERNAL DIAMETER", Curva.Titulo)
        Assert.Equal("Internal Diameter (mm)", Curva.EjeX)
        ' conta 5 to 15 gives eleven points; index 5 is conta 10, the value in MAIN, so X(5) is
        ' the 35 mm diameter.
        Assert.Equal(35, Curva.X(5))
        ' At the MAIN point the curve must give the loss over 100 m of pipe, 2766 mbar to four
        ' digits.
        Assert.Equal("2766", FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Curva.Y(5), 4))
        ' Each point must lie below the one before, since a wider pipe lowers the velocity and the
        ' loss.
        Assert.True(Curva.Y.Zip(Curva.Y.Skip(1), Function(a, b) b < a).All(Function(Baja) Baja))
    End Sub

    <Fact>
    Public Sub CaudalRugosidadViscosidad_CadaUnaConSuTituloYUnaCurvaQueSube()
        Dim Principal As L_Flow = Iniciar("10")
        Dim Casos = {(Boton:=Function(p As L_Flow) p.Button_Caudal, Titulo:="PRESSURE DROP - FLOW RATE", Actual:=10.0),
                     (Boton:=Function(p As L_Flow) p.Button_Rugosidad, Titulo:="PRESSURE DROP - RUGOSITY", Actual:=0.045),
                     (Boton:=Function(p As L_Flow) p.Button_Viscosidad, Titulo:="PRESSURE DROP - DYNAMIC VISCOSITY", Actual:=0.001002)}
        For Each Caso In Casos
            Dim Curva = Grafico(Principal, Caso.Boton)
            Assert.Equal(Caso.Titulo, Curva.Titulo)
            ' Valores × 10 / 10 may differ from the value in its last bits, hence precision 12.
            Assert.Equal(Caso.Actual, Curva.X(5), 12)
            Assert.Equal("2766", FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Curva.Y(5), 4))
            ' The loss must rise with each of flow, rugosity and viscosity over the whole range
            ' from half to one and a half times the value.
            Assert.True(Curva.Y.Zip(Curva.Y.Skip(1), Function(a, b) b > a).All(Function(Sube) Sube))
        Next
    End Sub

    <Fact>
    Public Sub Laminar_ElPuntoActualUsa64EntreReComoMAIN()
        ' 0.1 m3/h gives V ≈ 0.02887 m/s and Re ≈ 1007, at most 2000, so both the graph and MAIN
        ' use f = 64/Re.
        Dim Principal As L_Flow = Iniciar("0.1")
        Dim Curva = Grafico(Principal, Function(p) p.Button_Viscosidad)
        ' Label8 is read inside Ejecutar because the controls belong to the UI thread.
        Programa.Ejecutar(Sub() Assert.Equal(Principal.Label8.Text, FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Curva.Y(5), 4)))
    End Sub

    <Fact>
    Public Sub Botones_DesactivadosMientrasFalteUnDato()
        Dim Principal As L_Flow = Iniciar("10")
        Programa.Ejecutar(Sub()
                              ' With Longitud empty, calcular must disable all four graph buttons;
                              ' the window multiplies each loss by CDbl of Longitud.
                              Principal.Longitud.Text = ""
                              Principal.calcular()
                              Assert.False(Principal.Button_Diametro.Enabled Or Principal.Button_Caudal.Enabled Or Principal.Button_Rugosidad.Enabled Or Principal.Button_Viscosidad.Enabled)
                              Principal.Longitud.Text = "100"
                              Principal.calcular()
                              ' With 100 m back, calcular enables the buttons again.
                              Assert.True(Principal.Button_Diametro.Enabled And Principal.Button_Viscosidad.Enabled)
                          End Sub)
    End Sub

End Class
