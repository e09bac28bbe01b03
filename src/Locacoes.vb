Public Class Locacoes

    Public Sub New()
        ' The bindings get their handlers here, once: Load runs again each time the menu reopens the form.
        InitializeComponent()
        AddHandler Me.PrecoTextBox.DataBindings("Text").Parse, AddressOf ParsePreco
        AddHandler Me.PrecoTextBox.DataBindings("Text").Format, AddressOf FormatPreco
        AddHandler Me.DatalocacaoDateTimePicker.DataBindings("Value").Format, AddressOf DataBinding_Format
        AddHandler Me.DatadevolucaoDateTimePicker.DataBindings("Value").Format, AddressOf DataBinding_Format
    End Sub

    Private Sub LocacoesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocacoesBindingNavigatorSaveItem.Click
        ' Validate commits the price box, which updates the row only on validation.
        ' Mono's ContainerControl.Validate is a stub that validates nothing; ValidateChildren pushes every field.
        Me.ValidateChildren()
        Me.LocacoesBindingSource.EndEdit()
        Me.LocacoesTableAdapter.Update(Me.LocadoraDataSet.Locacoes)
        ' Mono's bound controls don't show what Update read back, such as the new ID, as .NET's do.
        Me.LocacoesBindingSource.ResetBindings(False)

    End Sub

    Private Sub BindingNavigatorItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMoveLastItem.Click
        ' Mono's BindingNavigator moves or adds without first validating the field being edited, as .NET's does.
        Me.ValidateChildren()
    End Sub

    Private Sub LocacoesBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles LocacoesBindingSource.ListChanged
        ' Mono's BindingSource.AddNew leaves Position on the old row, where .NET moves it to the new one.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.LocacoesBindingSource(e.NewIndex), DataRowView).IsNew Then Me.LocacoesBindingSource.Position = e.NewIndex
    End Sub

    Private Sub DataBinding_Format(ByVal sender As System.Object, ByVal e As ConvertEventArgs)
        ' Mono's Binding throws on a new row's empty date and stops refreshing the boxes bound after it (the price);
        ' .NET's reports it and goes on, leaving the picker's date, which is the one saved.
        If e.Value Is DBNull.Value Then e.Value = CType(CType(sender, Binding).Control, DateTimePicker).Value
    End Sub

    Private Sub Locacoes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lookup lists fill first so the combo boxes can show saved IDs.
        Me.ClientesTableAdapter.Fill(Me.LocadoraDataSet.Clientes)
        Me.DVDsTableAdapter.Fill(Me.LocadoraDataSet.DVDs)
        Me.LocacoesTableAdapter.Fill(Me.LocadoraDataSet.Locacoes)

    End Sub
End Class
