Imports locadoraDVD.locadoraDataSetTableAdapters

' The rules that every register's save rests on, through the program's own adapters and the stand-in.
Public Class AdapterTests

    Public Sub New()
        UseAppConfig()
    End Sub

    <Fact>
    Public Sub NewClienteGetsItsIdentityAndFillReturnsIt()
        Dim ds As New locadoraDVD.locadoraDataSet
        Dim row = ds.Clientes.AddClientesRow("123-456-789-00", "Adapter Ana", "Rua A, 1", "Centro", "Recife", "(81) 3333-4444")
        Dim temporaryId = row.clienteID
        Dim adapter As New ClientesTableAdapter
        adapter.Update(ds.Clientes)
        Assert.NotEqual(temporaryId, row.clienteID)
        Dim fresh As New locadoraDVD.locadoraDataSet
        adapter.Fill(fresh.Clientes)
        Dim saved = fresh.Clientes.FindByclienteID(row.clienteID)
        Assert.Equal("Adapter Ana", saved.nome)
        Assert.Equal("(81) 3333-4444", saved.telefone)
    End Sub

    <Fact>
    Public Sub SaveOverARowChangedMeanwhileIsRefused()
        Dim id = SaveCliente(Unique("Adapter Concorrente"))
        Dim adapter As New ClientesTableAdapter
        Dim mine As New locadoraDVD.locadoraDataSet
        Dim theirs As New locadoraDVD.locadoraDataSet
        adapter.Fill(mine.Clientes)
        adapter.Fill(theirs.Clientes)
        theirs.Clientes.FindByclienteID(id).cidade = "Natal"
        adapter.Update(theirs.Clientes)
        mine.Clientes.FindByclienteID(id).cidade = "Caruaru"
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(mine.Clientes))
    End Sub

    <Fact>
    Public Sub ReloadedRentalMatchesItsDatesAndPriceWhenChangedAndDeleted()
        Dim ds As New locadoraDVD.locadoraDataSet
        Dim row = ds.Locacoes.NewLocacoesRow()
        row.dvdID = SaveDVD(Unique("Adapter Filme"))
        row.clienteID = SaveCliente(Unique("Adapter Locatario"))
        row.datalocacao = New DateTime(2026, 12, 1, 10, 15, 30, 123)
        row.preco = 9.99D
        ds.Locacoes.AddLocacoesRow(row)
        Dim adapter As New LocacoesTableAdapter
        adapter.Update(ds.Locacoes)
        Dim fresh As New locadoraDVD.locadoraDataSet
        adapter.Fill(fresh.Locacoes)
        Dim saved = fresh.Locacoes.FindBylocacaoID(row.locacaoID)
        saved.preco = 12.35D
        Assert.Equal(1, adapter.Update(fresh.Locacoes))
        saved.Delete()
        Assert.Equal(1, adapter.Update(fresh.Locacoes))
        adapter.Fill(fresh.Locacoes)
        Assert.Null(fresh.Locacoes.FindBylocacaoID(row.locacaoID))
    End Sub

    <Fact>
    Public Sub ClientWithRentalsCannotBeDeleted()
        Dim id = SaveCliente(Unique("Adapter Devedor"))
        SaveLocacao(SaveDVD(Unique("Adapter Filme")), id, 3D)
        Dim ds As New locadoraDVD.locadoraDataSet
        Dim adapter As New ClientesTableAdapter
        adapter.Fill(ds.Clientes)
        ds.Clientes.FindByclienteID(id).Delete()
        Assert.Throws(Of SqlClient.SqlException)(Sub() adapter.Update(ds.Clientes))
        adapter.Fill(ds.Clientes)
        Assert.NotNull(ds.Clientes.FindByclienteID(id))
    End Sub

End Class
