''' <summary>
''' Read-only table of pipe materials and their absolute rugosity in mm, the unit of MAIN.
''' </summary>
Public Class Rugosidades

    ''' <summary>
    ''' Load runs at every ShowDialog of the same form, hence the Clear.
    ''' </summary>
    Private Sub Rugosidades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Rows.Clear()
        DataGridView1.Rows.Add("Drawn tubing (copper, brass, glass, PVC)", 0.0015)
        DataGridView1.Rows.Add("Stainless steel", 0.015)
        DataGridView1.Rows.Add("Commercial steel", 0.045)
        DataGridView1.Rows.Add("Asphalted cast iron", 0.12)
        DataGridView1.Rows.Add("Galvanized iron", 0.15)
        DataGridView1.Rows.Add("Cast iron", 0.26)
        DataGridView1.Rows.Add("Wood stave", 0.5)
        DataGridView1.Rows.Add("Concrete", 1.0)
        DataGridView1.Rows.Add("Riveted steel", 3.0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        L_Flow.Rugosidad.Text = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(1).Value
        Me.Close()
    End Sub

    ''' <summary>
    ''' Double-clicking reuses Accept.
    ''' </summary>
    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        Button1.PerformClick()
    End Sub

End Class
