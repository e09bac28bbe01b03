Public Class Clientes

    Private Sub ClientesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesBindingNavigatorSaveItem.Click
        ' Validate then EndEdit push the focused field's text and the open row edit into the table
        ' before Update.
        Me.Validate()
        Me.ClientesBindingSource.EndEdit()
        Me.ClientesTableAdapter.Update(Me.LocadoraDataSet.Clientes)

    End Sub

    Private Sub Clientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientesTableAdapter.Fill(Me.LocadoraDataSet.Clientes)

    End Sub
End Class
