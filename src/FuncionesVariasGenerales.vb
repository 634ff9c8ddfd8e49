Public Module FuncionesVariasGenerales

    ''' <summary>
    ''' Text of Numero rounded to TotalDigitos significant digits, in the current culture so that
    ''' CDbl reads it back. Example: 100676 with 4 digits is "100700", 0.0232703 with 5 is "0.02327".
    ''' </summary>
    Public Function FORMATEA_NUMERO_TOTALDIGITOS(ByVal Numero As Double, ByVal TotalDigitos As Integer) As String
        If Numero = 0 Then Return "0"
        Dim Decimales As Integer = TotalDigitos - 1 - Math.Floor(Math.Log10(Math.Abs(Numero)))
        If Decimales >= 0 Then Return CStr(Math.Round(Numero, Math.Min(Decimales, 15)))
        Return CStr(Math.Round(Numero / 10 ^ -Decimales) * 10 ^ -Decimales)
    End Function

End Module
