''' <summary>
''' The FITTINGS tab: "Add Fitting" through SeleccionAccesorio, "Delete Fitting", and the K and Kv
''' branches of Calcular_Accesorios.
''' </summary>
Public Class PruebasAccesorios

    ' Fills the dialog of "Add Fitting" as a user does: a catalogue row, or a K or a Kv, and a quantity.
    Private Shared Function Anadir(ByVal Cantidad As String, Optional ByVal Fila As Integer = 0, Optional ByVal K As String = "", Optional ByVal Kv As String = "") As Action(Of Form)
        ' Setting CurrentCell moves CurrentRow, which is the row the dialog's Accept copies when K
        ' and Kv are both empty. Catalogue row Fila holds code Fila + 1, so Fila 8 is code 9, the
        ' 90° standard elbow.
        Return Sub(f)
                   Dim Dialogo As SeleccionAccesorio = CType(f, SeleccionAccesorio)
                   Dialogo.DataGridView1.CurrentCell = Dialogo.DataGridView1.Rows(Fila).Cells(0)
                   Dialogo.Cantidad.Text = Cantidad
                   ' Leaving both empty takes the catalogue branch. A K or Kv value makes the
                   ' dialog add a code-0 row and ignore the selected row.
                   Dialogo.FactorK.Text = K
                   Dialogo.Kv.Text = Kv
                   Dialogo.Button1.PerformClick()
               End Sub
    End Function

    Private Shared Function Iniciar() As L_Flow
        ' The sample water and the tab are set inside Ejecutar because the form's controls belong
        ' to the UI thread. No answers are given, so any dialog that opened would make this step
        ' fail.
        Dim Principal As L_Flow = Programa.Iniciar()
        Programa.Ejecutar(Sub()
                              Programa.Agua(Principal)
                              Principal.Tabs.SelectedTab = Principal.Accesorios
                          End Sub)
        Return Principal
    End Function

    <Fact>
    Public Sub Accesorios_AnadirDosCodosDaSuPerdidaYBorrarlaQuitaLaFila()
        Dim Principal As L_Flow = Iniciar()
        Programa.Ejecutar(Sub()
                              Principal.BotonNuevoAccesorio.PerformClick()
                              Dim Fila As DataGridViewRow = Principal.DataGridView1.Rows(0)
                              ' K = 30·fT, with fT = 0.25/[log10(0.045/(3.7·35))]² ≈ 0.02089 at 35
                              ' mm, so 30 × 0.02089 ≈ 0.6268. The quantity 2 stays in its own cell
                              ' and does not change K.
                              Assert.Equal({"9", "90° standard elbow", "2", "0.6268"}, Enumerable.Range(0, 4).Select(Function(i) CStr(Fila.Cells(i).Value)))
                              Assert.Equal("0.5326", Fila.Cells(5).Value)
                              Assert.Equal("0.5326", Principal.PCargaAccesorios.Text)
                              ' 52.16 mbar matches 2 × 0.6268 × ρV²/2: V ≈ 2.887 m/s gives ρV²/2 ≈
                              ' 4160 Pa, and 2 × 0.6268 × 4160 ≈ 5216 Pa.
                              Assert.Equal("52.16", Principal.Label18.Text)

                              ' Button8 removes the row of the current cell; with the only fitting
                              ' gone, the total falls to 0.
                              Principal.DataGridView1.CurrentCell = Fila.Cells(1)
                              Principal.Button8.PerformClick()
                              Assert.Equal("0", Principal.PCargaAccesorios.Text)
                          End Sub,
                          Anadir("2", Fila:=8))
    End Sub

    <Fact>
    Public Sub Accesorios_PorKvYPorKSumanAlTotalYAlDeElevacion()
        Dim Principal As L_Flow = Iniciar()
        Programa.Ejecutar(Sub()
                              Principal.BotonNuevoAccesorio.PerformClick()
                              ' For Kv = 20 at 10 m3/h, (Q/Kv)² = 0.25 bar scaled by ρ/1000 =
                              ' 0.9982 gives about 0.2496 bar. Both this 2.548 and the 249.6 mbar
                              ' of the next test match that loss.
                              Assert.Equal("2.548", Principal.DataGridView1.Rows(0).Cells(5).Value)
                              Principal.BotonNuevoAccesorio.PerformClick()
                              ' K = 0.5 at V ≈ 2.887 m/s gives 0.5 × 4160 ≈ 2080 Pa. The row gets
                              ' code 0, like each fitting given by K or Kv.
                              Assert.Equal("0.2124", Principal.DataGridView1.Rows(1).Cells(5).Value)
                              Assert.Equal("0", CStr(Principal.DataGridView1.Rows(1).Cells(0).Value))
                              ' 2.548 + 0.2124 rounds to 2.761. In bar the two losses are about
                              ' 0.2496 + 0.0208 = 0.2704.
                              Assert.Equal("2.761", Principal.PCargaAccesorios.Text)
                              Principal.ComboBox5.Text = "bar"
                              Assert.Equal("0.2704", Principal.Label18.Text)
                              ' calcular runs again so that PC_TOTAL_m takes in the fittings' loss
                              ' as well as that of the 100 m of pipe.
                              Principal.calcular()
                              Assert.Equal("31.021", Principal.PC_TOTAL_m.Text)
                          End Sub,
                          Anadir("1", Kv:="20"),
                          Anadir("1", K:="0.5"))
    End Sub

    <Fact>
    Public Sub Accesorios_DensidadEnOtraUnidadDaLaMismaPerdida()
        Dim Principal As L_Flow = Iniciar()
        Programa.Ejecutar(Sub()
                              ' The same density in g/ml must give the same 2.548 and 249.6 mbar
                              ' as 998.2 kg/m3, so the result may not depend on the unit in
                              ' ComboBox2.
                              Principal.Densidad.Text = "0.9982"
                              Principal.ComboBox2.Text = "g/ml"
                              Principal.BotonNuevoAccesorio.PerformClick()
                              Assert.Equal("2.548", Principal.PCargaAccesorios.Text)
                              Assert.Equal("249.6", Principal.Label18.Text)
                          End Sub,
                          Anadir("1", Kv:="20"))
    End Sub

    <Fact>
    Public Sub Accesorios_CantidadCeroSeRechazaConUnAviso()
        Dim Principal As L_Flow = Iniciar()
        Dim Textos As New List(Of String)
        Programa.Ejecutar(Sub()
                              Principal.BotonNuevoAccesorio.PerformClick()
                              ' Only the grid's line for new rows remains, so no fitting went in.
                              Assert.Equal(1, Principal.DataGridView1.Rows.Count)
                          End Sub,
                          Sub(f)
                              ' Accept with 0 opens the message box while this answer is still
                              ' running. Because answers are posted, the Timer answers the box
                              ' with the next entry. Exit Sub leaves the dialog open, so f.Close()
                              ' is what ends the step.
                              Anadir("0")(f)
                              f.Close()
                          End Sub,
                          Programa.Mensaje(Textos, DialogResult.OK))
        Assert.Equal({"Quantity must be greater than 0"}, Textos)
    End Sub

    <Fact>
    Public Sub FactorK_EsNPorFTDelDiametroYCeroParaUnCodigoDesconocido()
        ' Code 9 has n = 30 and fT at 35 mm is about 0.02089; precision 3 allows for that rounding
        ' of fT.
        Assert.Equal(30 * 0.02089, FUNCION_FactorK(9, 35), 3)
        Assert.Equal(0, FUNCION_FactorK(99, 35))
    End Sub

End Class
