''' <summary>
''' Covers ButtonTest, which writes a level and experience into the save's tool_level and tool_exp
''' tags, and its input checks. Each case compares the whole file afterwards, so every byte outside
''' those two values must stay as before.
''' </summary>
Public Class LevelTests
    Const Name As String = "mite_test_level"

    <Fact>
    Public Sub LevelFillsExperienceAndBoomWritesBoth()
        WriteSave(Name, Save({Item(0, 276, 1)}))
        Try
            Using form = NewForm()
                Find(Of TextBox)(form, "TextBox1").Text = Name
                Find(Of ComboBox)(form, "ComboBoxZJ").SelectedIndex = 1
                Find(Of TextBox)(form, "TextBoxZJlvl").Text = "4"
                ' The experience box fills itself from the chosen combo entry and the level, here
                ' giving 749 for level 4.
                Assert.Equal("749", Find(Of TextBox)(form, "TextBoxZJexp").Text)
                Assert.Empty(Click(form, "ButtonTest"))
            End Using
            Assert.Equal(Save({Item(0, 276, 1)}, level:=4, exp:=749), ReadSave(Name))
            Assert.False(IO.File.Exists(SavePath(Name, "")))
            Assert.False(IO.File.Exists(SavePath(Name, ".gz")))
        Finally
            DeleteSave(Name)
        End Try
    End Sub

    <Theory>
    <InlineData("4", "abc", "输入的内容不是数字")>
    <InlineData("-1", "0", "输入的数字过大或过小")>
    <InlineData("4", "2147483646", "输入的数字过大或过小")>
    <InlineData("4", "49", "存档中找不到", False)>
    Public Sub BadInputStopsAndLeavesSave(level As String, exp As String, message As String, Optional tool As Boolean = True)
        ' The last case builds a save without the tool tags, so the form cannot find them.
        WriteSave(Name, Save({Item(0, 276, 1)}, tool:=tool))
        Dim packed = IO.File.ReadAllBytes(SavePath(Name))
        Try
            Using form = NewForm()
                Find(Of TextBox)(form, "TextBox1").Text = Name
                Find(Of TextBox)(form, "TextBoxZJlvl").Text = level
                Find(Of TextBox)(form, "TextBoxZJexp").Text = exp
                Assert.StartsWith(message, Assert.Single(Click(form, "ButtonTest")))
            End Using
            ' The packed .dat must be byte-identical, so a rejected run must not repack the save
            ' at all.
            Assert.Equal(packed, IO.File.ReadAllBytes(SavePath(Name)))
        Finally
            DeleteSave(Name)
        End Try
    End Sub

    <Fact>
    Public Sub MissingSaveStops()
        Using form = NewForm()
            Find(Of TextBox)(form, "TextBox1").Text = "mite_test_missing"
            Assert.StartsWith("程序目录找不到 mite_test_missing.dat", Assert.Single(Click(form, "ButtonTest")))
        End Using
    End Sub
End Class
