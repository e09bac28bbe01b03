Imports locadoraDVD.locadoraDataSetTableAdapters

' Each register as the program shows it: Load fills from the stand-in, rows are added or changed
' through the form's controls, the save button sends them, and a fresh adapter reads the database.
Public Class RegisterTests

    Public Sub New()
        UseAppConfig()
    End Sub

    <Fact>
    Public Sub ClientesSavesANewClient()
        Dim nome = Unique("Registro Bruno")
        ' A client deleted from the end makes the database's next ID differ from the DataSet's.
        Dim gone As New locadoraDVD.locadoraDataSet
        Dim adapter As New ClientesTableAdapter
        Dim apagado = gone.Clientes.AddClientesRow("", Unique("Registro Apagado"), "", "", "", "")
        adapter.Update(gone.Clientes)
        apagado.Delete()
        adapter.Update(gone.Clientes)
        Dim form = locadoraDVD.My.MyProject.Forms.Clientes
        form.Show()
        Application.DoEvents()
        form.BindingNavigatorAddNewItem.PerformClick()
        form.NomeTextBox.Text = nome
        form.CpfMaskedTextBox.Text = "98765432100"
        form.EnderecoTextBox.Text = "Rua B, 2"
        form.BairroTextBox.Text = "Boa Vista"
        form.CidadeTextBox.Text = "Olinda"
        form.TelefoneMaskedTextBox.Text = "8132221111"
        form.ClientesBindingNavigatorSaveItem.PerformClick()
        Dim shownID = form.ClienteIDTextBox.Text
        form.Close()
        Dim saved = adapter.GetData().Cast(Of locadoraDVD.locadoraDataSet.ClientesRow)().Single(Function(c) c.nome = nome)
        Assert.Equal("987-654-321-00", saved.cpf)
        Assert.Equal("(81) 3222-1111", saved.telefone)
        Assert.Equal("Olinda", saved.cidade)
        Assert.Equal(saved.clienteID.ToString(), shownID)
    End Sub

    <Fact>
    Public Sub CategoriasSavesNewThenEditedAndDeletedRows()
        Dim first = Unique("Registro Acao")
        Dim second = Unique("Registro Comedia")
        Dim form = locadoraDVD.My.MyProject.Forms.Categorias
        form.Show()
        Application.DoEvents()
        For Each descricao In {first, second}
            form.BindingNavigatorAddNewItem.PerformClick()
            form.DescricaoTextBox.Text = descricao
        Next
        form.CategoriasBindingNavigatorSaveItem.PerformClick()
        form.BindingNavigatorMoveLastItem.PerformClick()
        form.BindingNavigatorDeleteItem.PerformClick()
        form.BindingNavigatorMoveLastItem.PerformClick()
        form.DescricaoTextBox.Text = first & " editada"
        form.CategoriasBindingNavigatorSaveItem.PerformClick()
        form.Close()
        Dim fresh As New locadoraDVD.locadoraDataSet
        Call New CategoriasTableAdapter().Fill(fresh.Categorias)
        Dim saved = fresh.Categorias.Cast(Of locadoraDVD.locadoraDataSet.CategoriasRow)().Select(Function(c) c.descricao).ToList()
        Assert.Contains(first & " editada", saved)
        Assert.DoesNotContain(first, saved)
        Assert.DoesNotContain(second, saved)
    End Sub

    <Fact>
    Public Sub DVDsSavesCategoryPriceAndQuantity()
        Dim titulo = Unique("Registro Filme")
        Dim categorias As New locadoraDVD.locadoraDataSet
        Dim categoria = categorias.Categorias.AddCategoriasRow(Unique("Registro Drama"))
        Call New CategoriasTableAdapter().Update(categorias.Categorias)
        SaveDVD(Unique("Registro Anterior"))
        Dim form = locadoraDVD.My.MyProject.Forms.DVDs
        form.Show()
        Application.DoEvents()
        form.BindingNavigatorAddNewItem.PerformClick()
        ' A new row's empty number boxes let the focus go, as on .NET.
        Assert.True(form.ValidateChildren())
        form.CategoriaComboBox.SelectedValue = categoria.categoriaID
        form.TituloTextBox.Text = titulo
        form.PrecoTextBox.Text = (12.5D).ToString("C2")
        form.QuantidadeTextBox.Text = "3"
        form.DVDsBindingNavigatorSaveItem.PerformClick()
        Dim shownPreco = form.PrecoTextBox.Text
        form.Close()
        Dim saved = New DVDsTableAdapter().GetData().Cast(Of locadoraDVD.locadoraDataSet.DVDsRow)().Single(Function(d) d.titulo = titulo)
        Assert.Equal(categoria.categoriaID, saved.categoria)
        Assert.Equal(12.5D, saved.preco)
        Assert.Equal((12.5D).ToString("C2"), shownPreco)
        Assert.Equal(3, saved.quantidade)
    End Sub

    <Fact>
    Public Sub LocacoesSavesDvdClientDatesAndPrice()
        Dim cliente = SaveCliente(Unique("Registro Locatario"))
        Dim dvd = SaveDVD(Unique("Registro Alugado"))
        SaveLocacao(dvd, SaveCliente(Unique("Registro Anterior")), 3.5D)
        Dim form = locadoraDVD.My.MyProject.Forms.Locacoes
        form.Show()
        Application.DoEvents()
        form.BindingNavigatorAddNewItem.PerformClick()
        ' The new rental's price box is empty, not the previous rental's, and can be left empty.
        Assert.Equal("", form.PrecoTextBox.Text)
        Assert.True(form.ValidateChildren())
        form.DvdIDComboBox.SelectedValue = dvd
        form.ClienteIDComboBox.SelectedValue = cliente
        form.DatalocacaoDateTimePicker.Value = #12/10/2026 9:30:00 AM#
        form.DatadevolucaoDateTimePicker.Value = #12/12/2026 6:00:00 PM#
        form.PrecoTextBox.Text = (4.75D).ToString("C2")
        form.LocacoesBindingNavigatorSaveItem.PerformClick()
        form.Close()
        Dim saved = New LocacoesTableAdapter().GetData().Cast(Of locadoraDVD.locadoraDataSet.LocacoesRow)().Single(Function(l) l.clienteID = cliente)
        Assert.Equal(dvd, saved.dvdID)
        Assert.Equal(#12/10/2026 9:30:00 AM#, saved.datalocacao)
        Assert.Equal(#12/12/2026 6:00:00 PM#, saved.datadevolucao)
        Assert.Equal(4.75D, saved.preco)
    End Sub

End Class
