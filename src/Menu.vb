''' <summary>
''' Main menu form in which each menu item handler opens another form modally through that form's
''' default instance, and the Sair item closes this form only after a Yes/No confirmation.
''' </summary>
Public Class Menu

    Private Sub ClientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesToolStripMenuItem.Click
        ' ShowDialog blocks this menu until the opened form closes, so the menu cannot open a
        ' second form while one is showing.
        Clientes.ShowDialog()

    End Sub

    Private Sub DVDsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DVDsToolStripMenuItem.Click
        DVDs.ShowDialog()
    End Sub

    Private Sub CategoriasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoriasToolStripMenuItem.Click
        Categorias.ShowDialog()
    End Sub

    Private Sub LocaçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocaçãoToolStripMenuItem.Click
        Locacoes.ShowDialog()
    End Sub

    Private Sub ConsultaLocaçaoPorClienteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsultaLocaçaoPorClienteToolStripMenuItem.Click
        ConsultaCliente.ShowDialog()
    End Sub

    Private Sub LocaçãoPorDVDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocaçãoPorDVDToolStripMenuItem.Click
        ConsultaDVD.ShowDialog()
    End Sub

    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        ' A No answer leaves this form open and does nothing else.
        If MsgBox("Confirma Encerramento do sistema ? ", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
