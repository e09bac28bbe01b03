Public Class Locacoes

    Private Sub LocacoesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocacoesBindingNavigatorSaveItem.Click
        ' Validate commits the price box, which updates the row only on validation.
        Me.Validate()
        Me.LocacoesBindingSource.EndEdit()
        Me.LocacoesTableAdapter.Update(Me.LocadoraDataSet.Locacoes)

    End Sub

    Private Sub Locacoes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lookup lists fill first so the combo boxes can show saved IDs.
        Me.ClientesTableAdapter.Fill(Me.LocadoraDataSet.Clientes)
        Me.DVDsTableAdapter.Fill(Me.LocadoraDataSet.DVDs)
        Me.LocacoesTableAdapter.Fill(Me.LocadoraDataSet.Locacoes)

    End Sub
End Class
