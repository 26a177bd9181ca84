''' <summary>
''' Checks the help menu and the exit paths shared by Form1 and Form4. The help test runs once for
''' each entry of menus, a function that returns a menu's items: the first reads Form1's Ajuda menu
''' directly, and the second first clicks Form1.Button1 so that Form4 is open, then returns Form4's
''' items. Both menus must list the same five items in the same order. The first two items each
''' answer with a single message naming its document, and the other three make Form3, Form2 and
''' Form20 visible. Sair on either form leaves neither form alive, and Form4.Button1 shows the same
''' Form1 instance again while Form4 is gone.
''' </summary>
Public Class HelpTests

    <Fact>
    Sub EachHelpItemOnForm1AndForm4OpensItsWindowOrMessage()
        Dim menus As Func(Of ToolStripMenuItem())() = {
            Function() Program(Of Form1)().AjudaToolStripMenuItem.DropDownItems.Cast(Of ToolStripMenuItem)().ToArray(),
            Function()
                Program(Of Form1)().Button1.PerformClick()
                Return Program(Of Form4)().AjudaToolStripMenuItem.DropDownItems.Cast(Of ToolStripMenuItem)().ToArray()
            End Function}
        For Each menu As Func(Of ToolStripMenuItem()) In menus
            Run(Sub()
                    Program(Of Form1)().Show()
                    Dim items As ToolStripMenuItem() = menu()
                    Assert.Equal({"&Fundamentação teórica", "&Manual", "&Sobre o ProBio", "&Créditos", "&Legenda"}, items.Select(Function(item) item.Text).ToArray())
                    Assert.Contains("Fundamentação Teórica", Answering(Sub() items(0).PerformClick()).Single())
                    Assert.Contains("Manual do Usuário", Answering(Sub() items(1).PerformClick()).Single())
                    items(2).PerformClick()
                    Assert.True(Program(Of Form3)().Visible)
                    items(3).PerformClick()
                    Assert.True(Program(Of Form2)().Visible)
                    items(4).PerformClick()
                    Assert.True(Program(Of Form20)().Visible)
                End Sub)
        Next
    End Sub

    <Fact>
    Sub SairOnForm1AndOnForm4EndsTheProgram()
        Run(Sub()
                Dim start As Form1 = Program(Of Form1)()
                start.Show()
                start.SairToolStripMenuItem.PerformClick()
                Assert.False(Alive(Of Form1)())
            End Sub)
        Run(Sub()
                Dim start As Form1 = Program(Of Form1)()
                start.Show()
                start.Button1.PerformClick()
                Program(Of Form4)().SairToolStripMenuItem.PerformClick()
                Assert.False(Alive(Of Form1)() Or Alive(Of Form4)())
            End Sub)
    End Sub

    <Fact>
    Sub Form4Button1ShowsForm1Again()
        Run(Sub()
                Dim start As Form1 = Program(Of Form1)()
                start.Show()
                start.Button1.PerformClick()
                Program(Of Form4)().Button1.PerformClick()
                Assert.True(start.Visible)
                Assert.False(Alive(Of Form4)())
            End Sub)
    End Sub

End Class
