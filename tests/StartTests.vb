''' <summary>
''' Checks that a new form shows its four tabs in order and that the About text mentions 备份.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub OpensWithFourTabsAndAboutText()
        Using form = NewForm()
            Assert.Equal({"振金强化", "背包编辑", "背包继承", "关于"}, Find(Of TabControl)(form, "TabControl1").TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
            Assert.Contains("备份", Find(Of TextBox)(form, "TextBox2").Text)
        End Using
    End Sub
End Class
