Public Class DVDs

    Private Sub DVDsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DVDsBindingNavigatorSaveItem.Click
        ' Commits the focused field's pending edit before the row is saved.
        Me.Validate()
        Me.DVDsBindingSource.EndEdit()
        Me.DVDsTableAdapter.Update(Me.LocadoraDataSet.DVDs)

    End Sub

    Private Sub DVDs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Categories load first so the combo can match each DVD's categoria.
        Me.CategoriasTableAdapter.Fill(Me.LocadoraDataSet.Categorias)
        Me.DVDsTableAdapter.Fill(Me.LocadoraDataSet.DVDs)

    End Sub
End Class
