Public Class ConsultaDVD

    ''' <summary>
    ''' The grid lists only the selected DVD's rentals, because LocacoesBindingSource follows the
    ''' FK_Locacoes_DVDs relation under DVDsBindingSource.
    ''' </summary>
    Private Sub ConsultaDVD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clientes is filled so the client column can turn each clienteID into a nome.
        Me.ClientesTableAdapter.Fill(Me.LocadoraDataSet.Clientes)
        Me.LocacoesTableAdapter.Fill(Me.LocadoraDataSet.Locacoes)
        Me.DVDsTableAdapter.Fill(Me.LocadoraDataSet.DVDs)
        Me.LocacoesTableAdapter.Fill(Me.LocadoraDataSet.Locacoes)
        Me.DVDsTableAdapter.Fill(Me.LocadoraDataSet.DVDs)
        Me.LocacoesTableAdapter.Fill(Me.LocadoraDataSet.Locacoes)
        ' Mono's grid doesn't follow this refill of the rentals it lists: list them again.
        DVDsBindingSource_CurrentChanged(Me, EventArgs.Empty)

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

    Private Sub DVDsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DVDsBindingSource.CurrentChanged
        ' Mono's BindingSource doesn't follow FK_Locacoes_DVDs under its parent BindingSource, as .NET's does.
        ' Mono's DataGridView keeps the columns it matched on the first list it saw, and fails on a list
        ' swapped under it: it lets go of the list while the rentals change.
        If Me.DVDsBindingSource.Current Is Nothing Then Return
        Me.LocacoesDataGridView.DataSource = Nothing
        Me.LocacoesBindingSource.DataSource = CType(Me.DVDsBindingSource.Current, DataRowView).CreateChildView("FK_Locacoes_DVDs")
        Me.LocacoesDataGridView.DataSource = Me.LocacoesBindingSource
    End Sub

    Private Sub LocacoesDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles LocacoesDataGridView.CellFormatting
        ' Mono's DataGridViewComboBoxCell shows the stored ID, where .NET's shows its DisplayMember.
        If e.ColumnIndex = 0 AndAlso Not IsDBNull(e.Value) AndAlso e.Value IsNot Nothing Then e.Value = Me.LocadoraDataSet.Clientes.FindByclienteID(e.Value).nome
    End Sub

End Class
