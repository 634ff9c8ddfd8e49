''' <summary>
''' "Calculate from Cinematic Viscosity" and "Rugosity Table".
''' </summary>
Public Class PruebasViscosidadRugosidad

    ''' <summary>
    ''' Three ways of giving the same kinematic viscosity must all end in the same dynamic
    ''' viscosity, in Pa·s.
    ''' </summary>
    <Fact>
    Public Sub ViscosidadCinematica_PorLaDensidadDaLaDinamicaEnPaS()
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              Programa.Agua(Principal)
                              ' The dynamic unit starts as cp, so each case shows that the result
                              ' is written back in Pa·s.
                              Principal.UdsViscosidadDinamica.Text = "cp"
                              ' 1.0038 cSt is 1.0038E-06 m2/s, and × 998.2 kg/m3 that is 0.001002
                              ' Pa·s; 0.9982 g/ml is the same 998.2 kg/m3.
                              For Each Caso In {({"998.2", "kg/m3", "1.0038", "cSt"}), ({"998.2", "kg/m3", "1.0038E-06", "m2/s"}), ({"0.9982", "g/ml", "1.0038", "cSt"})}
                                  Principal.Densidad.Text = Caso(0)
                                  Principal.ComboBox2.Text = Caso(1)
                                  ' The field is cleared on each pass, so a value left by the
                                  ' previous case cannot satisfy the assertion.
                                  Principal.ViscosidadDinamica.Text = ""
                                  Principal.Button4.PerformClick()
                                  Dim Cinematica As ViscosidadCinematica = Programa.Formularios.ViscosidadCinematica
                                  Cinematica.Vcinematica.Text = Caso(2)
                                  Cinematica.UdsVcinematica.Text = Caso(3)
                                  Cinematica.Button1.PerformClick()
                                  Assert.False(Cinematica.Visible)
                                  Assert.Equal("0.001002", Principal.ViscosidadDinamica.Text)
                                  Assert.Equal("Pa·s", Principal.UdsViscosidadDinamica.Text)
                                  ' An unchanged Reynolds number shows that the main window
                                  ' recalculated with the new viscosity.
                                  Assert.Equal("100700", Principal.Reynolds.Text)
                              Next
                          End Sub)
    End Sub

    <Fact>
    Public Sub ViscosidadCinematica_SinDensidadAvisaYNoEscribeNada()
        Dim Principal As L_Flow = Programa.Iniciar()
        Dim Textos As New List(Of String)
        Programa.Ejecutar(Sub()
                              Principal.ViscosidadDinamica.Text = "0.002"
                              Principal.Button4.PerformClick()
                              Dim Cinematica As ViscosidadCinematica = Programa.Formularios.ViscosidadCinematica
                              Cinematica.Vcinematica.Text = "1"
                              ' With no density set, the button warns and leaves the existing
                              ' 0.002 untouched.
                              Cinematica.Button1.PerformClick()
                              Assert.Equal("0.002", Principal.ViscosidadDinamica.Text)
                              Principal.Densidad.Text = "998.2"
                              Cinematica.Vcinematica.Text = "abc"
                              ' With a density but a non-numeric viscosity, nothing is written and
                              ' no second message appears, since only one text is recorded.
                              Cinematica.Button1.PerformClick()
                              Assert.Equal("0.002", Principal.ViscosidadDinamica.Text)
                              ' The window stays open after the failed attempts, so it is closed
                              ' here.
                              Cinematica.Close()
                          End Sub,
                          Programa.Mensaje(Textos, DialogResult.OK))
        Assert.Equal({"Density Value is needed"}, Textos)
    End Sub

    <Fact>
    Public Sub Rugosidades_ElMaterialElegidoPoneSuRugosidadYElFactorLaSigue()
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              Programa.Agua(Principal)
                              Principal.Rugosidad.Text = ""
                              ' Each click is answered by the next handler in order: commercial
                              ' steel first, then cast iron.
                              Principal.Button6.PerformClick()
                              Assert.Equal("0.045", Principal.Rugosidad.Text)
                              Principal.calcular()
                              ' A roughness of 0.045 gives the same factor as the straight-pipe
                              ' water case.
                              Assert.Equal("0.023273", Principal.FactorFriccion.Text)
                              Principal.Button6.PerformClick()
                              Assert.Equal("0.26", Principal.Rugosidad.Text)
                              Principal.calcular()
                              ' The rougher value of 0.26 raises the factor to 0.03532.
                              Assert.Equal("0.03532", Principal.FactorFriccion.Text)
                          End Sub,
                          Elegir("Commercial steel"),
                          Elegir("Cast iron"))
    End Sub

    ' Chooses a material in the rugosity table and accepts, as a user does.
    Private Shared Function Elegir(ByVal Material As String) As Action(Of Form)
        Return Sub(f)
                   Dim Tabla As Rugosidades = CType(f, Rugosidades)
                   ' Single throws if the material is missing or listed twice, so a renamed or
                   ' duplicated row makes the test fail.
                   Dim Fila As DataGridViewRow = Tabla.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = Material)
                   Tabla.DataGridView1.CurrentCell = Fila.Cells(0)
                   Tabla.Button1.PerformClick()
               End Sub
    End Function

End Class
