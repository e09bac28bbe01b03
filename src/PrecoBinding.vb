' Mono's Binding neither applies the C2 format string to a price nor reads the currency text back,
' as .NET's does: DVDs and Locacoes hand their price box's binding these two handlers.
Module PrecoBinding

    Public Sub FormatPreco(ByVal sender As System.Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is Decimal Then e.Value = CDec(e.Value).ToString("C2")
    End Sub

    Public Sub ParsePreco(ByVal sender As System.Object, ByVal e As ConvertEventArgs)
        Dim preco As Decimal
        If Decimal.TryParse(CStr(e.Value), Globalization.NumberStyles.Currency, Nothing, preco) Then e.Value = preco Else ParseVazio(sender, e)
    End Sub

    ' Mono's Binding doesn't turn an empty number box into the column's DBNull, as .NET's does,
    ' and won't let the focus leave the box: DVDs' quantidade box also hands its binding this handler.
    Public Sub ParseVazio(ByVal sender As System.Object, ByVal e As ConvertEventArgs)
        If CStr(e.Value) = "" Then e.Value = DBNull.Value
    End Sub
End Module
