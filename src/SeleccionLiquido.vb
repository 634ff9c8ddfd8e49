' Offers a fixed table of liquids so the user can pick one and pass its properties to the L_Flow
' form. Load fills the grid with one row per liquid: a name, its dynamic viscosity in Pa·s and its
' density in kg/m3. Pressing Button1, or double-clicking the grid, copies the current row's two
' numbers into L_Flow's input boxes. It then sets L_Flow's matching unit selectors and closes this
' form.
Imports System.Windows
Imports System.Windows.Forms.DataVisualization

Public Class SeleccionLiquido

    Private Sub SeleccionLiquido_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Viscosities are written as multiples of 10 ^ -6, so 1792 * 10 ^ -6 stores 0.001792 Pa·s.
        ' The cell positions set here are the ones Button1_Click reads back by index.
        DataGridView1.Rows.Add("Water 0ºC", 1792 * 10 ^ -6, 999.8)
        DataGridView1.Rows.Add("Water 5ºC", 1519 * 10 ^ -6, 1000)
        DataGridView1.Rows.Add("Water 10ºC", 1306.7 * 10 ^ -6, 999.7)
        DataGridView1.Rows.Add("Water 15ºC", 1139 * 10 ^ -6, 999.1)
        DataGridView1.Rows.Add("Water 20ºC", 1002 * 10 ^ -6, 998.2)
        DataGridView1.Rows.Add("Water 25ºC", 890 * 10 ^ -6, 997)
        DataGridView1.Rows.Add("Water 30ºC", 797.8 * 10 ^ -6, 995.7)
        DataGridView1.Rows.Add("Water 40ºC", 652.7 * 10 ^ -6, 992.2)
        DataGridView1.Rows.Add("Water 50ºC", 547.1 * 10 ^ -6, 988)
        DataGridView1.Rows.Add("Water 60ºC", 466.8 * 10 ^ -6, 983.2)
        DataGridView1.Rows.Add("Water 70ºC", 404.4 * 10 ^ -6, 977.8)
        DataGridView1.Rows.Add("Water 80ºC", 355 * 10 ^ -6, 971.8)
        DataGridView1.Rows.Add("Water 90ºC", 315 * 10 ^ -6, 965.3)
        DataGridView1.Rows.Add("Water 100ºC", 282 * 10 ^ -6, 958.4)
        DataGridView1.Rows.Add("Benzene 20ºC", 653 * 10 ^ -6, 879)
        ' Scaled by 10 ^ -3, not 10 ^ -6: 1412 * 10 ^ -3 is 1.412 Pa·s.
        DataGridView1.Rows.Add("Glycerin 20ºC", 1412 * 10 ^ -3, 1261)
        DataGridView1.Rows.Add("Heptane 20ºC", 409 * 10 ^ -6, 684)
        DataGridView1.Rows.Add("Hexane 20ºC", 320 * 10 ^ -6, 658)
        DataGridView1.Rows.Add("n-Pentane 20ºC", 226 * 10 ^ -6, 626)
        DataGridView1.Rows.Add("Kerosene 20ºC", 2480 * 10 ^ -6, 820)
        DataGridView1.Rows.Add("Sodium chloride brine (20% by mass) 20ºC", 1570 * 10 ^ -6, 1150)
        DataGridView1.Rows.Add("Sodium chloride (10% by mass) 20ºC", 1180 * 10 ^ -6, 1070)
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Cell 2 is density and cell 1 is viscosity, following the column order used on Load. The
        ' Double values are turned into text when assigned to Text.
        L_Flow.Densidad.Text = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(2).Value
        L_Flow.ViscosidadDinamica.Text = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(1).Value
        ' The units are fixed because every row in the table uses kg/m3 and Pa·s, so L_Flow reads
        ' the copied numbers in those units.
        L_Flow.ComboBox2.Text = "kg/m3"
        L_Flow.UdsViscosidadDinamica.Text = "Pa·s"
        Me.Close()
    End Sub
    Private Sub DataGridView1_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentDoubleClick

    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        ' Sends double-clicks through Button1 so both ways of choosing a liquid do the same copy
        ' and close.
        Button1.PerformClick()
    End Sub

End Class
