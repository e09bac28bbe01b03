Imports System.Reflection

' The start and the menu's Sair.
Public Class MenuTests

    <Fact>
    Public Sub StartOpensMenuWithItsMenus()
        Dim app As New locadoraDVD.My.MyApplication
        GetType(locadoraDVD.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim menu = Assert.IsType(Of locadoraDVD.Menu)(GetType(locadoraDVD.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app))
        menu.Show()
        Application.DoEvents()
        Dim texts = Function(items As ToolStripItemCollection) items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray()
        Assert.Equal({"Cadastros", "Movimento", "Sair"}, texts(menu.MenuStrip1.Items))
        Assert.Equal({"Clientes", "DVDs", "Categorias"}, texts(menu.CadastrosToolStripMenuItem.DropDownItems))
        Assert.Equal({"Locação", "Consultas"}, texts(menu.MovimentoToolStripMenuItem.DropDownItems))
        Assert.Equal({"Locação por Cliente", "Locação por DVD"}, texts(menu.ConsultaToolStripMenuItem.DropDownItems))
        menu.Dispose()
    End Sub

    <Fact>
    Public Sub SairClosesTheMenuOnlyOnYes()
        Dim menu As New locadoraDVD.Menu
        menu.Show()
        AnswerNextMessageBox(DialogResult.No)
        menu.SairToolStripMenuItem.PerformClick()
        Assert.False(menu.IsDisposed)
        Assert.True(menu.Visible)
        AnswerNextMessageBox(DialogResult.Yes)
        menu.SairToolStripMenuItem.PerformClick()
        Assert.True(menu.IsDisposed)
    End Sub

    ' Answers the message box that the next click opens, from inside its modal loop.
    Private Sub AnswerNextMessageBox(answer As DialogResult)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If box Is Nothing Then Return
                                   timer.Stop()
                                   box.DialogResult = answer
                               End Sub
        timer.Start()
    End Sub

End Class
