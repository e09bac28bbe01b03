Imports System.Windows.Forms
Public Class ConsultaCliente

    Private Sub ClientesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ConsultaCliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DVDsTableAdapter.Fill(Me.LocadoraDataSet.DVDs)
        Me.LocacoesTableAdapter.Fill(Me.LocadoraDataSet.Locacoes)
        Me.ClientesTableAdapter.Fill(Me.LocadoraDataSet.Clientes)
        ' Mono's ComboBox doesn't follow the filled list's position, as .NET's does.
        Me.ClientesComboBox.SelectedIndex = Me.ClientesBindingSource.Position
        consultaValorTotal()
    End Sub
    Private Sub consultaValorTotal()
        ' Position is -1 when there are no customers; the total label is then left empty.
        lblTotal.Text = ""
        If ClientesBindingSource.Position > -1 Then
            Dim intID As Int32
            ClientesBindingSource.Position = ClientesComboBox.SelectedIndex
            intID = ClientesComboBox.SelectedValue
            Dim locacoesTA As New locadoraDataSetTableAdapters.LocacoesTableAdapter
            lblTotal.Text = FormatCurrency(locacoesTA.getValorTotal(intID), 2)
        End If
    End Sub

    Private Sub ClientesComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesComboBox.SelectedIndexChanged
        consultaValorTotal()
    End Sub

    Private Sub ClientesBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesBindingSource.CurrentChanged
        ' Mono's BindingSource doesn't follow FK_Locacoes_Clientes under its parent BindingSource, as .NET's does.
        ' Mono's DataGridView keeps the columns it matched on the first list it saw, and fails on a list
        ' swapped under it: it lets go of the list while the rentals change.
        If Me.ClientesBindingSource.Current Is Nothing Then Return
        Me.LocacoesDataGridView.DataSource = Nothing
        Me.LocacoesBindingSource.DataSource = CType(Me.ClientesBindingSource.Current, DataRowView).CreateChildView("FK_Locacoes_Clientes")
        Me.LocacoesDataGridView.DataSource = Me.LocacoesBindingSource
    End Sub

    Private Sub LocacoesDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles LocacoesDataGridView.CellFormatting
        ' Mono's DataGridViewComboBoxCell shows the stored ID, where .NET's shows its DisplayMember.
        If e.ColumnIndex = 1 AndAlso Not IsDBNull(e.Value) AndAlso e.Value IsNot Nothing Then e.Value = Me.LocadoraDataSet.DVDs.FindBydvdID(e.Value).titulo
    End Sub

End Class
