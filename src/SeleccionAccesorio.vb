''' <summary>
''' The dialog of "Add Fitting": a catalogue fitting, or one given by its own K or Kv (code 0).
''' </summary>
Public Class SeleccionAccesorio

    ''' <summary>
    ''' Load runs at every ShowDialog of the same form, so each opening starts from the defaults.
    ''' </summary>
    Private Sub SeleccionAccesorio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cantidad.Text = "1"
        Descripcion.Text = ""
        FactorK.Text = ""
        Kv.Text = ""
        DataGridView1.Rows.Clear()
        For conta As Integer = 0 To CatalogoAccesorios.GetUpperBound(0)
            DataGridView1.Rows.Add(CatalogoAccesorios(conta, 0), CatalogoAccesorios(conta, 1))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If IsNumeric(Cantidad.Text) = False OrElse CDbl(Cantidad.Text) <= 0 Then
            MsgBox("Quantity must be greater than 0")
            Exit Sub
        End If

        ' Calcular_Accesorios compares the K and Kv cells with "", so they go in as text.
        If FactorK.Text <> "" Or Kv.Text <> "" Then
            L_Flow.DataGridView1.Rows.Add(0, Descripcion.Text, Cantidad.Text, FactorK.Text, Kv.Text)
        Else
            Dim Fila As DataGridViewRow = DataGridView1.CurrentRow
            L_Flow.DataGridView1.Rows.Add(Fila.Cells(0).Value, Fila.Cells(1).Value, Cantidad.Text)
        End If
        L_Flow.Calcular_Accesorios()
        Me.Close()
    End Sub

End Class
