Imports System.Windows.Forms
Public Class ConsultaCliente

    Private Sub ClientesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Consultas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DVDsTableAdapter.Fill(Me.LocadoraDataSet.DVDs)
        Me.LocacoesTableAdapter.Fill(Me.LocadoraDataSet.Locacoes)
        Me.ClientesTableAdapter.Fill(Me.LocadoraDataSet.Clientes)
        consultaValorTotal()
    End Sub
    Private Sub consultaValorTotal()
        ' Position is -1 when there are no customers; the total label then stays empty.
        If ClientesBindingSource.Position > -1 Then
            Dim intID As Int32
            ClientesBindingSource.Position = ClientesComboBox.SelectedIndex
            ' Takes the customer ID as list position plus one, so position 0 queries ID 1.
            intID = ClientesBindingSource.Position + 1
            Dim locacoesTA As New locadoraDataSetTableAdapters.LocacoesTableAdapter
            lblTotal.Text = FormatCurrency(locacoesTA.getValorTotal(intID), 2)
        End If
    End Sub

    Private Sub ClientesComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesComboBox.SelectedIndexChanged
        consultaValorTotal()
    End Sub

End Class
