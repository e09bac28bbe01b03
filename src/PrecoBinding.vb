' Mono's Binding neither applies the C2 format string to a price nor reads the currency text back,
' as .NET's does: DVDs and Locacoes hand their price box's binding these two handlers.
Module PrecoBinding

    Public Sub FormatPreco(ByVal sender As System.Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is Decimal Then e.Value = CDec(e.Value).ToString("C2")
    End Sub

    Public Sub ParsePreco(ByVal sender As System.Object, ByVal e As ConvertEventArgs)
        Dim preco As Decimal
        If Decimal.TryParse(CStr(e.Value), Globalization.NumberStyles.Currency, Nothing, preco) Then e.Value = preco
    End Sub
End Module
