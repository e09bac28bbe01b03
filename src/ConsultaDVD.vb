Public Class ConsultaDVD

    ''' <summary>
    ''' The grid lists only the selected DVD's rentals, because LocacoesBindingSource follows the
    ''' FK_Locacoes_DVDs relation under DVDsBindingSource.
    ''' </summary>
    Private Sub ConsultaNome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clientes is filled so the client column can turn each clienteID into a nome.
        Me.ClientesTableAdapter.Fill(Me.LocadoraDataSet.Clientes)
        Me.LocacoesTableAdapter.Fill(Me.LocadoraDataSet.Locacoes)
        Me.DVDsTableAdapter.Fill(Me.LocadoraDataSet.DVDs)
        Me.LocacoesTableAdapter.Fill(Me.LocadoraDataSet.Locacoes)
        Me.DVDsTableAdapter.Fill(Me.LocadoraDataSet.DVDs)
        Me.LocacoesTableAdapter.Fill(Me.LocadoraDataSet.Locacoes)

    End Sub

    Private Sub FillByNomeClienteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.LocacoesTableAdapter.FillByNomeCliente(Me.LocadoraDataSet.Locacoes)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub DVDsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.DVDsBindingSource.EndEdit()
        Me.DVDsTableAdapter.Update(Me.LocadoraDataSet.DVDs)

    End Sub

End Class
