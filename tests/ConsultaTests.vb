' The two rental look-ups, on data saved through the stand-in.
Public Class ConsultaTests

    Public Sub New()
        UseAppConfig()
    End Sub

    <Fact>
    Public Sub ConsultaClienteTotalsTheSelectedClientsOwnRentals()
        ' A deleted client earlier in the list leaves this one's ID past its list position plus one.
        Dim gone = SaveCliente(Unique("Consulta Apagado"))
        Dim nome = Unique("Consulta Cliente")
        Dim cliente = SaveCliente(nome)
        Dim ds As New locadoraDVD.locadoraDataSet
        Dim adapter As New locadoraDVD.locadoraDataSetTableAdapters.ClientesTableAdapter
        adapter.Fill(ds.Clientes)
        ds.Clientes.FindByclienteID(gone).Delete()
        adapter.Update(ds.Clientes)
        Dim titulo = Unique("Consulta Filme")
        Dim dvd = SaveDVD(titulo)
        SaveLocacao(dvd, cliente, 7.25D)
        SaveLocacao(dvd, cliente, 3.5D)
        Dim form = locadoraDVD.My.MyProject.Forms.ConsultaCliente
        form.Show()
        Application.DoEvents()
        form.ClientesComboBox.SelectedValue = cliente
        Application.DoEvents()
        Dim grid = form.LocacoesDataGridView
        Dim total = form.lblTotal.Text
        Dim rows = grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
        Dim shown = rows.Select(Function(r) CStr(r.Cells(1).FormattedValue)).ToList()
        form.Close()
        Assert.Equal(FormatCurrency(10.75D, 2), total)
        Assert.Equal({titulo, titulo}, shown)
    End Sub

    <Fact>
    Public Sub ConsultaClienteShownAgainWithNoClientLeftShowsNoTotal()
        Dim cliente = SaveCliente(Unique("Consulta Ultimo"))
        SaveLocacao(SaveDVD(Unique("Consulta Filme")), cliente, 5D)
        ' The menu shows the same form each time, and its Load fills it again.
        Dim form = locadoraDVD.My.MyProject.Forms.ConsultaCliente
        Dim totals As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   If totals.Count = 0 Then form.ClientesComboBox.SelectedValue = cliente
                                   totals.Add(form.lblTotal.Text)
                                   form.Close()
                               End Sub
        timer.Start()
        form.ShowDialog()
        form.LocacoesTableAdapter = New NoLocacoesTableAdapter
        form.ClientesTableAdapter = New NoClientesTableAdapter
        timer.Start()
        form.ShowDialog()
        form.Dispose()
        Assert.Equal({FormatCurrency(5D, 2), ""}, totals)
    End Sub

    ' The database once every client, and first their rentals, is deleted.
    Private Class NoLocacoesTableAdapter
        Inherits locadoraDVD.locadoraDataSetTableAdapters.LocacoesTableAdapter
        Public Overrides Function Fill(ByVal dataTable As locadoraDVD.locadoraDataSet.LocacoesDataTable) As Integer
            dataTable.Clear()
            Return 0
        End Function
    End Class

    Private Class NoClientesTableAdapter
        Inherits locadoraDVD.locadoraDataSetTableAdapters.ClientesTableAdapter
        Public Overrides Function Fill(ByVal dataTable As locadoraDVD.locadoraDataSet.ClientesDataTable) As Integer
            dataTable.Clear()
            Return 0
        End Function
    End Class

    <Fact>
    Public Sub ConsultaDVDListsTheSelectedDVDsRentalsWithClientNames()
        Dim ana = Unique("Consulta Ana")
        Dim beto = Unique("Consulta Beto")
        Dim dvd = SaveDVD(Unique("Consulta Filme"))
        SaveLocacao(dvd, SaveCliente(ana), 4D)
        SaveLocacao(dvd, SaveCliente(beto), 6D)
        ' Chosen first, with the grid's current cell on a row past the end of the next list.
        Dim other = SaveDVD(Unique("Consulta Outro"))
        For Each preco In {1D, 2D, 3D}
            SaveLocacao(other, SaveCliente(Unique("Consulta Outro")), preco)
        Next
        Dim form = locadoraDVD.My.MyProject.Forms.ConsultaDVD
        form.Show()
        Application.DoEvents()
        form.DVDsComboBox.SelectedValue = other
        form.LocacoesDataGridView.CurrentCell = form.LocacoesDataGridView.Rows(2).Cells(0)
        form.DVDsComboBox.SelectedValue = dvd
        Application.DoEvents()
        Dim rows = form.LocacoesDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
        Dim shown = rows.Select(Function(r) CStr(r.Cells(0).FormattedValue)).ToList()
        form.Close()
        Assert.Equal({ana, beto}, shown)
    End Sub

End Class
