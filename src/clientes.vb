Public Class Clientes

    Private Sub ClientesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesBindingNavigatorSaveItem.Click
        ' Validate then EndEdit push the focused field's text and the open row edit into the table
        ' before Update.
        ' Mono's ContainerControl.Validate is a stub that validates nothing; ValidateChildren pushes every field.
        Me.ValidateChildren()
        Me.ClientesBindingSource.EndEdit()
        Me.ClientesTableAdapter.Update(Me.LocadoraDataSet.Clientes)
        ' Mono's bound controls don't show what Update read back, such as the new ID, as .NET's do.
        Me.ClientesBindingSource.ResetBindings(False)

    End Sub

    Private Sub BindingNavigatorItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMoveLastItem.Click
        ' Mono's BindingNavigator moves or adds without first validating the field being edited, as .NET's does.
        Me.ValidateChildren()
    End Sub

    Private Sub ClientesBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ClientesBindingSource.ListChanged
        ' Mono's BindingSource.AddNew leaves Position on the old row, where .NET moves it to the new one.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.ClientesBindingSource(e.NewIndex), DataRowView).IsNew Then Me.ClientesBindingSource.Position = e.NewIndex
    End Sub

    Private Sub Clientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientesTableAdapter.Fill(Me.LocadoraDataSet.Clientes)

    End Sub
End Class
