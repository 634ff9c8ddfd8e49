''' <summary>
''' Turns a kinematic viscosity into the dynamic viscosity of MAIN: Vdin = Vcin × density.
''' </summary>
Public Class ViscosidadCinematica

    Private Sub ViscosidadCinematica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UdsVcinematica.Text = "cSt"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Valor As Double

        If L_Flow.Densidad.Text = "" Then
            MsgBox("Density Value is needed")
            Exit Sub
        End If
        If IsNumeric(Vcinematica.Text) = False Then Exit Sub

        Valor = CDbl(Vcinematica.Text)
        If UdsVcinematica.Text = "cSt" Then Valor = Valor / 1000000 '1 cSt = 1 mm2/s

        ' The density goes to kg/m3 first, so the result is in Pa·s whatever unit MAIN shows.
        L_Flow.ViscosidadDinamica.Text = FuncionesVariasGenerales.FORMATEA_NUMERO_TOTALDIGITOS(Valor * UdsConversion_Densidad(L_Flow.Densidad.Text, L_Flow.ComboBox2.Text, "kg/m3"), 4)
        L_Flow.UdsViscosidadDinamica.Text = "Pa·s"
        L_Flow.calcular()
        Me.Close()
    End Sub

End Class
