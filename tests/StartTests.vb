Imports System.Reflection

Public Class StartTests

    <Fact>
    Sub StartMakesForm1TheMainFormWithItsButtonsAndMenus()
        Run(Sub()
                ' Finds the generated application class by its full name because it is not public;
                ' passing True lets Activator use its nonpublic constructor.
                Dim appType As Type = GetType(Form1).Assembly.GetType("ProBio_1._0.My.MyApplication")
                Dim app As Object = Activator.CreateInstance(appType, True)
                ' Runs the startup hook that sets the main form, so that MainForm can be read back
                ' below.
                appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
                Dim main As Form1 = CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(app), Form1)
                ' The main form must be the same default instance that My.Forms gives on this
                ' thread.
                Assert.Same(Program(Of Form1)(), main)
                main.Show()
                Assert.True(main.Button1.Visible)
                ' The ampersand marks the access key and stays part of Text.
                Assert.Equal("&Análise detalhada", main.Button1.Text)
                Assert.Equal("&Análise rápida", main.Button2.Text)
                Assert.Equal({"&Análises", "&Ajuda"}, main.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(item) item.Text).ToArray())
                Assert.Equal(3, main.ArquivoToolStripMenuItem.DropDownItems.Count)
                Assert.Equal(5, main.AjudaToolStripMenuItem.DropDownItems.Count)
                Assert.NotNull(main.PictureBox1.Image)
            End Sub)
    End Sub

End Class
