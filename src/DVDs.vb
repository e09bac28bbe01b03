Public Class DVDs

    Public Sub New()
        ' The bindings get their handlers here, once: Load runs again each time the menu reopens the form.
        InitializeComponent()
        AddHandler Me.PrecoTextBox.DataBindings("Text").Parse, AddressOf ParsePreco
        AddHandler Me.PrecoTextBox.DataBindings("Text").Format, AddressOf FormatPreco
        AddHandler Me.QuantidadeTextBox.DataBindings("Text").Parse, AddressOf ParseVazio
    End Sub

    Private Sub DVDsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DVDsBindingNavigatorSaveItem.Click
        ' Commits the focused field's pending edit before the row is saved.
        ' Mono's ContainerControl.Validate is a stub that validates nothing; ValidateChildren pushes every field.
        Me.ValidateChildren()
        Me.DVDsBindingSource.EndEdit()
        Me.DVDsTableAdapter.Update(Me.LocadoraDataSet.DVDs)
        ' Mono's bound controls don't show what Update read back, such as the new ID, as .NET's do.
        Me.DVDsBindingSource.ResetBindings(False)

    End Sub

    Private Sub BindingNavigatorItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMoveLastItem.Click
        ' Mono's BindingNavigator moves or adds without first validating the field being edited, as .NET's does.
        Me.ValidateChildren()
    End Sub

    Private Sub DVDsBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DVDsBindingSource.ListChanged
        ' Mono's BindingSource.AddNew leaves Position on the old row, where .NET moves it to the new one.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.DVDsBindingSource(e.NewIndex), DataRowView).IsNew Then Me.DVDsBindingSource.Position = e.NewIndex
    End Sub

    Private Sub DVDs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Categories load first so the combo can match each DVD's categoria.
        Me.CategoriasTableAdapter.Fill(Me.LocadoraDataSet.Categorias)
        Me.DVDsTableAdapter.Fill(Me.LocadoraDataSet.DVDs)

    End Sub
End Class
