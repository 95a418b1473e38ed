''' <summary>
''' Checks, on a single fresh program start, that the version window opens both from its menu item
''' and from a double-click on label 5 while unlinked, and that the registration window opens from
''' its own menu item.
''' </summary>
Public Class AboutTests

    <Fact>
    Public Sub MenuAndLabelOpenTheirWindows()
        InNewFolder(
            Sub()
                Dim Main = StartProgram()
                Main.バージョン情報ToolStripMenuItem.PerformClick()
                Assert.True(Program.frmAbout.Visible)
                ' Hide it again, so that the next assertion proves the double-click showed it.
                Program.frmAbout.Visible = False
                'double-clicking label 5 while unlinked
                GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main.Label7(5), {EventArgs.Empty})
                Assert.True(Program.frmAbout.Visible)
                Main.ユーザー登録ToolStripMenuItem.PerformClick()
                Assert.True(Program.Form_User.Visible)
            End Sub)
    End Sub

End Class
