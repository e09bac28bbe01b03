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

End Class
