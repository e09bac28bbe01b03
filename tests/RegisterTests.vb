Imports locadoraDVD.locadoraDataSetTableAdapters

' Each register as the program shows it: Load fills from the stand-in, a row is added through the
' form's controls, the save button sends it, and a fresh adapter reads what the database holds.
Public Class RegisterTests

    Public Sub New()
        UseAppConfig()
    End Sub

    <Fact>
    Public Sub ClientesSavesANewClient()
        Dim form = locadoraDVD.My.MyProject.Forms.Clientes
        form.Show()
        Application.DoEvents()
        form.BindingNavigatorAddNewItem.PerformClick()
        form.NomeTextBox.Text = "Registro Bruno"
        form.CpfMaskedTextBox.Text = "98765432100"
        form.EnderecoTextBox.Text = "Rua B, 2"
        form.BairroTextBox.Text = "Boa Vista"
        form.CidadeTextBox.Text = "Olinda"
        form.TelefoneMaskedTextBox.Text = "8132221111"
        form.ClientesBindingNavigatorSaveItem.PerformClick()
        form.Close()
        Dim saved = New ClientesTableAdapter().GetData().Cast(Of locadoraDVD.locadoraDataSet.ClientesRow)().Single(Function(c) c.nome = "Registro Bruno")
        Assert.Equal("987-654-321-00", saved.cpf)
        Assert.Equal("(81) 3222-1111", saved.telefone)
        Assert.Equal("Olinda", saved.cidade)
    End Sub

    <Fact>
    Public Sub DVDsSavesCategoryPriceAndQuantity()
        Dim categorias As New locadoraDVD.locadoraDataSet
        Dim categoria = categorias.Categorias.AddCategoriasRow("Registro Drama")
        Dim categoriasAdapter As New CategoriasTableAdapter
        categoriasAdapter.Update(categorias.Categorias)
        Dim form = locadoraDVD.My.MyProject.Forms.DVDs
        form.Show()
        Application.DoEvents()
        form.BindingNavigatorAddNewItem.PerformClick()
        form.CategoriaComboBox.SelectedValue = categoria.categoriaID
        form.TituloTextBox.Text = "Registro Filme"
        form.PrecoTextBox.Text = (12.5D).ToString("C2")
        form.QuantidadeTextBox.Text = "3"
        form.DVDsBindingNavigatorSaveItem.PerformClick()
        form.Close()
        Dim saved = New DVDsTableAdapter().GetData().Cast(Of locadoraDVD.locadoraDataSet.DVDsRow)().Single(Function(d) d.titulo = "Registro Filme")
        Assert.Equal(categoria.categoriaID, saved.categoria)
        Assert.Equal(12.5D, saved.preco)
        Assert.Equal(3, saved.quantidade)
    End Sub

End Class
