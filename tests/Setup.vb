Imports System.Configuration
Imports locadoraDVD.locadoraDataSetTableAdapters

Public Module Setup

    ' Mono's settings provider reads the entry assembly's config (the test host's), not this test
    ' assembly's, so the connection setting of src/App.config is handed to My.Settings here.
    Public Sub UseAppConfig()
        Dim section = CType(ConfigurationManager.GetSection("applicationSettings/locadoraDVD.My.MySettings"), ClientSettingsSection)
        locadoraDVD.My.MySettings.Default("locadoraConnectionString") = section.Settings.Get("locadoraConnectionString").Value.ValueXml.InnerText
    End Sub

    ' Names that no earlier run on the same database has used.
    Public Function Unique(name As String) As String
        Return name & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Public Function SaveCliente(nome As String) As Integer
        Dim ds As New locadoraDVD.locadoraDataSet
        Dim row = ds.Clientes.AddClientesRow("111-222-333-44", nome, "Rua", "Bairro", "Cidade", "(81) 1234-5678")
        Call New ClientesTableAdapter().Update(ds.Clientes)
        Return row.clienteID
    End Function

    Public Function SaveDVD(titulo As String) As Integer
        Dim ds As New locadoraDVD.locadoraDataSet
        Dim row = ds.DVDs.NewDVDsRow()
        row.titulo = titulo
        row.preco = 5D
        row.quantidade = 1
        ds.DVDs.AddDVDsRow(row)
        Call New DVDsTableAdapter().Update(ds.DVDs)
        Return row.dvdID
    End Function

    Public Sub SaveLocacao(dvdID As Integer, clienteID As Integer, preco As Decimal)
        Dim ds As New locadoraDVD.locadoraDataSet
        Dim row = ds.Locacoes.NewLocacoesRow()
        row.dvdID = dvdID
        row.clienteID = clienteID
        row.datalocacao = #12/1/2026#
        row.datadevolucao = #12/3/2026#
        row.preco = preco
        ds.Locacoes.AddLocacoesRow(row)
        Call New LocacoesTableAdapter().Update(ds.Locacoes)
    End Sub
End Module
