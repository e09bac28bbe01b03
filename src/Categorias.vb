Public Class Categorias
   
    Private Sub CategoriasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoriasBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the record being edited, or Update would not send it.
        ' Mono's ContainerControl.Validate is a stub that validates nothing; ValidateChildren pushes every field.
        Me.ValidateChildren()
        Me.CategoriasBindingSource.EndEdit()
        Me.CategoriasTableAdapter.Update(Me.LocadoraDataSet.Categorias)
        ' Mono's bound controls don't show what Update read back, such as the new ID, as .NET's do.
        Me.CategoriasBindingSource.ResetBindings(False)

    End Sub
    
    Private Sub BindingNavigatorItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMoveLastItem.Click
        ' Mono's BindingNavigator moves or adds without first validating the field being edited, as .NET's does.
        Me.ValidateChildren()
    End Sub

    Private Sub CategoriasBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles CategoriasBindingSource.ListChanged
        ' Mono's BindingSource.AddNew leaves Position on the old row, where .NET moves it to the new one.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.CategoriasBindingSource(e.NewIndex), DataRowView).IsNew Then Me.CategoriasBindingSource.Position = e.NewIndex
    End Sub

    Private Sub Categorias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CategoriasTableAdapter.Fill(Me.LocadoraDataSet.Categorias)

    End Sub
End Class
