''' <summary>
''' Acts as an intermediate window whose Button1 first hides the form and then starts
''' L_Flow.calcular, so the calculation runs once this window is out of view. Hide keeps the form
''' instance and its controls' state instead of disposing them. The two checkbox handlers carry no
''' Handles clause.
''' </summary>
Public Class SeleccionTipoFlujo

    Private Sub SeleccionTipoFlujo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        L_Flow.calcular()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
