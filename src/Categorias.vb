Public Class Categorias
   
    Private Sub CategoriasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoriasBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the record being edited, or Update would not send it.
        Me.Validate()
        Me.CategoriasBindingSource.EndEdit()
        Me.CategoriasTableAdapter.Update(Me.LocadoraDataSet.Categorias)

    End Sub
    
    Private Sub Categorias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CategoriasTableAdapter.Fill(Me.LocadoraDataSet.Categorias)

    End Sub
End Class
