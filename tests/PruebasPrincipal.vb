Imports System.Reflection

''' <summary>
''' The main window: start, straight pipe, transition zone, liquids, elevation and
''' total, reset and About.
''' </summary>
Public Class PruebasPrincipal

    ''' <summary>
    ''' Starts the program the way the executable does and checks the units and demo diameter the
    ''' main window opens with.
    ''' </summary>
    <Fact>
    Public Sub Inicio_DialogoModalLuegoVentanaConSusUnidadesYElDiametroDeLaDemo()
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              ' My.Application's main form, as the exe starts it.
                              Dim Aplicacion As Object = Global.WindowsApplication1.My.MyProject.Application
                              ' OnCreateMainForm and MainForm are non-public instance members of
                              ' the Visual Basic application framework, so reflection with
                              ' NonPublic Or Instance is the only way a test can reach them;
                              ' invoking the method is what assigns MainForm.
                              Aplicacion.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Aplicacion, Nothing)
                              ' This is a reference check, so it fails if the framework builds a
                              ' second window instead of the very instance Iniciar returned.
                              Assert.Same(Principal, Aplicacion.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Aplicacion))
                              Assert.True(Principal.Visible)
                              Assert.Equal("m3/h", Principal.ComboBox1.Text)
                              Assert.Equal("Pa·s", Principal.UdsViscosidadDinamica.Text)
                              Assert.Equal("mbar", Principal.ComboBox6.Text)
                              Assert.Equal("35", Principal.Diametro.Text)
                              ' The diameter box is read-only, so the user cannot type over the
                              ' demo value of 35.
                              Assert.True(Principal.Diametro.ReadOnly)
                          End Sub)
    End Sub

    <Fact>
    Public Sub TramoRecto_AguaDaLosValoresDeComprobacion()
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              Programa.Agua(Principal)
                              ' 10 m3/h is 0.002778 m3/s, and a 35 mm bore has an area of 0.000962
                              ' m2, giving 2.887 m/s, which is shown as 2.89.
                              Assert.Equal("2.89", Principal.Velocidad.Text)
                              ' 998.2 × 2.887 × 0.035 / 0.001002 ≈ 100 670, which is shown rounded
                              ' to four significant figures.
                              Assert.Equal("100700", Principal.Reynolds.Text)
                              Assert.Equal("Flujo Turbulento", Principal.TipoFlujo.Text)
                              Assert.Equal("0.023273", Principal.FactorFriccion.Text)
                              ' This label is compared as a number to two decimals rather than as
                              ' exact text.
                              Assert.Equal(27.66, CDbl(Principal.Label9.Text), 2)
                              Assert.Equal("0.282606", Principal.Label30.Text)
                              ' 28.261 m of head × 998.2 kg/m3 × 9.80665 m/s2 ≈ 276 650 Pa, which
                              ' is 2766 in the default mbar unit.
                              Assert.Equal("2766", Principal.Label8.Text)
                              ' Label30 and Label9 above are exactly one hundredth of this head
                              ' and of Label8's pressure.
                              Assert.Equal("28.261", Principal.Label6.Text)
                          End Sub)
    End Sub

    <Fact>
    Public Sub TramoRecto_OtraUnidadCambiaElResultadoPorSuFactor()
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              Programa.Agua(Principal)
                              ' Setting a unit combo is enough to recalculate, since calcular is
                              ' never called in this test.
                              Principal.ComboBox3.Text = "bar"
                              Principal.UdsPresion.Text = "psi"
                              ' 2766 mbar expressed in bar.
                              Assert.Equal("2.766", Principal.Label8.Text)
                              ' 27.664 mbar is 2766.4 Pa, and one psi is 6894.757 Pa, so the
                              ' expected value is about 0.4012.
                              Assert.Equal(27.664 * 100 / 6894.757, CDbl(Principal.Label9.Text), 5)
                              Principal.ComboBox1.Text = "l/s"
                              ' 10 l/s is 0.01 m3/s, and 0.01 / 0.000962 ≈ 10.4 m/s, so the flow
                              ' unit is reapplied to the same number 10.
                              Assert.Equal("10.4", Principal.Velocidad.Text)
                          End Sub)
    End Sub

    <Fact>
    Public Sub TramoRecto_ReynoldsHasta2000EsLaminarCon64EntreRe()
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              Programa.Agua(Principal)
                              ' A hundredth of the flow gives Re ≈ 1007, which is inside the
                              ' laminar limit of 2000.
                              Principal.Q.Text = "0.1"
                              Principal.calcular()
                              Assert.Equal("Flujo Laminar", Principal.TipoFlujo.Text)
                              ' This reads the module-level Reynolds number and friction factor
                              ' instead of the rounded labels, so 64/Re can be checked to 12
                              ' decimals.
                              Assert.Equal(64 / Public_Reynolds, Public_ffriccion, 12)
                          End Sub)
    End Sub

    <Fact>
    Public Sub ZonaDeTransicion_SeAbreUnaVezConTresFilasYSuBotonLaOcultaYRecalcula()
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              ' The reference is taken before calcular, so the asserts check the
                              ' same window instance that calcular shows.
                              Dim Zona As SeleccionTipoFlujo = Programa.Formularios.SeleccionTipoFlujo
                              Programa.Agua(Principal)
                              ' 0.3 m3/h gives Re ≈ 3020, which is above 2000, and that opens the
                              ' transition window.
                              Principal.Q.Text = "0.3"
                              Principal.calcular()
                              Assert.True(Zona.Visible)
                              Assert.Equal("3020", Principal.Reynolds.Text)
                              Assert.Equal("Zona de transición", Principal.TipoFlujo.Text)
                              Assert.Equal({"Laminar", "Turbulent", "Estimate"}, Zona.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
                              ' The laminar row holds 64/3020 ≈ 0.02119.
                              Assert.Equal(64 / 3020, CDbl(Zona.DataGridView1.Rows(0).Cells(1).Value), 4)
                              ' The Estimate row is the value the main window adopts as its
                              ' friction factor.
                              Assert.Equal(CDbl(Principal.FactorFriccion.Text), CDbl(Zona.DataGridView1.Rows(2).Cells(1).Value), 4)

                              Zona.Hide()
                              ' A recalculation at the same flow leaves the hidden window closed,
                              ' because it opens only once.
                              Principal.calcular()
                              Assert.False(Zona.Visible)

                              Zona.Show()
                              ' Putting junk in Velocidad proves the button recalculates: 0.0866
                              ' is 2.887 × 0.03, the velocity for 0.3 m3/h.
                              Principal.Velocidad.Text = "x"
                              Zona.Button1.PerformClick()
                              Assert.False(Zona.Visible)
                              Assert.Equal("0.0866", Principal.Velocidad.Text)
                          End Sub)
    End Sub

    <Fact>
    Public Sub Liquidos_ElElegidoPoneDensidadYViscosidadEnUnidadesSI()
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              ' The density unit starts as g/ml, so the later check shows that
                              ' picking a liquid switches it back to kg/m3.
                              Principal.ComboBox2.Text = "g/ml"
                              Principal.Button1.PerformClick()
                              Dim Liquidos As SeleccionLiquido = Programa.Formularios.SeleccionLiquido
                              ' Selecting the current cell is how the table knows which liquid is
                              ' chosen before its button is clicked.
                              Liquidos.DataGridView1.CurrentCell = Liquidos.DataGridView1.Rows(4).Cells(0)
                              Liquidos.Button1.PerformClick()
                              Assert.False(Liquidos.Visible)
                              Assert.Equal("998.2", Principal.Densidad.Text)
                              ' The viscosity is compared as a number because its text format is
                              ' not fixed here.
                              Assert.Equal(0.001002, CDbl(Principal.ViscosidadDinamica.Text), 12)
                              Assert.Equal("kg/m3", Principal.ComboBox2.Text)
                              Assert.Equal("Pa·s", Principal.UdsViscosidadDinamica.Text)

                              Principal.Button1.PerformClick()
                              Liquidos = Programa.Formularios.SeleccionLiquido
                              ' A second pick replaces both density and viscosity rather than
                              ' keeping the first liquid's values.
                              Liquidos.DataGridView1.CurrentCell = Liquidos.DataGridView1.Rows(15).Cells(0)
                              Liquidos.Button1.PerformClick()
                              Assert.Equal("1261", Principal.Densidad.Text)
                              Assert.Equal(1.412, CDbl(Principal.ViscosidadDinamica.Text), 6)
                          End Sub)
    End Sub

    <Fact>
    Public Sub Elevacion_DaSuPresionYSumaAlTotalTambienNegativa()
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              Programa.Agua(Principal)
                              Principal.Elevacion.Text = "10"
                              Principal.calcular()
                              ' 10 m × 998.2 kg/m3 × 9.80665 m/s2 = 97 890 Pa, which is 978.9
                              ' mbar.
                              Assert.Equal("978.9", Principal.PCdesnivel.Text)
                              ' The total head is the friction head 28.261 plus the 10 m rise.
                              Assert.Equal("38.261", Principal.PC_TOTAL_m.Text)
                              ' 2766 + 978.9 ≈ 3745 mbar.
                              Assert.Equal("3745", Principal.PC_TOTAL.Text)
                              Principal.ComboBox6.Text = "bar"
                              Principal.Elevacion.Text = "-5"
                              Principal.calcular()
                              ' A negative elevation subtracts: 28.261 − 5 = 23.261 m.
                              Assert.Equal("23.261", Principal.PC_TOTAL_m.Text)
                              ' 23.261 m × 9789 Pa/m ≈ 227 700 Pa, which is 2.277 bar.
                              Assert.Equal("2.277", Principal.PC_TOTAL.Text)
                          End Sub)
    End Sub

    <Fact>
    Public Sub Elevacion_TextoNoNumericoSeBorraYCuentaComoCero()
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              Programa.Agua(Principal)
                              ' A lone minus sign is not a number, so the field is emptied and the
                              ' total falls back to the friction head alone.
                              Principal.Elevacion.Text = "-"
                              Principal.calcular()
                              Assert.Equal("", Principal.Elevacion.Text)
                              Assert.Equal("28.261", Principal.PC_TOTAL_m.Text)
                          End Sub)
    End Sub

    <Fact>
    Public Sub Reinicio_PreguntaAntes_CancelarConservaYAceptarBorraTodo()
        Dim Principal As L_Flow = Programa.Iniciar()
        Dim Textos As New List(Of String)
        Programa.Ejecutar(Sub()
                              Programa.Agua(Principal)
                              ' A fitting row is added so the reset can be seen to clear the grid.
                              Principal.DataGridView1.Rows.Add(0, "Valve", "1", "0.5")
                              ' The first confirmation is answered by the first handler, Cancel,
                              ' so the flow keeps its value.
                              Principal.Button2.PerformClick()
                              Assert.Equal("10", Principal.Q.Text)
                              ' The second confirmation is answered OK, which clears the inputs
                              ' and results.
                              Principal.Button2.PerformClick()
                              Assert.Equal("", Principal.Q.Text)
                              Assert.Equal("", Principal.Densidad.Text)
                              Assert.Equal("", Principal.Longitud.Text)
                              ' Elevation returns to "0", not to an empty box.
                              Assert.Equal("0", Principal.Elevacion.Text)
                              Assert.Equal(1, Principal.DataGridView1.Rows.Count)
                              Assert.Equal("", Principal.Velocidad.Text)
                          End Sub,
                          Programa.Mensaje(Textos, DialogResult.Cancel),
                          Programa.Mensaje(Textos, DialogResult.OK))
        ' The text of the first prompt was recorded by the Cancel handler.
        Assert.StartsWith("All the information will be deleted", Textos(0))
    End Sub

    <Fact>
    Public Sub Acerca_MuestraElTextoYLaDireccion()
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              ' Selecting the About tab is enough to have its text and link box
                              ' filled.
                              Principal.Tabs.SelectedTab = Principal.TabPage6
                              Assert.Contains("pressure drop", Principal.RichTextBox1.Text)
                              Assert.Equal("www.pipetools.example", Principal.TextBox1.Text)
                          End Sub)
    End Sub

End Class
