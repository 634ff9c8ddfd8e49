''' <summary>
''' Startup dialog that Form1_Load shows modally. It only informs: the diameter stays locked.
''' </summary>
Public Class FormularioInicial

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
