Public Class BagFieldTests
    <Fact>
    Public Sub CodeOutJoinsFieldsInSlotOrder()
        Using form = NewForm()
            For I = 0 To 39
                Find(Of NumericUpDown)(form, SlotNames(I)).Value = I + 1
            Next
            ' An empty list means the click opened no message box.
            Assert.Empty(Click(form, "ButtonCodeOUT"))
            Assert.Equal(String.Join("|", Enumerable.Range(1, 40)), Find(Of TextBox)(form, "TextBoxCode").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CodeInSetsFieldsByPosition()
        Using form = NewForm()
            Find(Of TextBox)(form, "TextBoxCode").Text = String.Join("|", Enumerable.Range(1, 40))
            Assert.Empty(Click(form, "ButtonCodeIN"))
            Assert.Equal(Enumerable.Range(1, 40).Select(Function(i) CDec(i)), SlotValues(form))
        End Using
    End Sub

    <Theory>
    <InlineData("", "代码文本为空")>
    <InlineData("5", "代码无法解析")>
    <InlineData("1|x|3", "代码包含如下非法字符")>
    Public Sub BadCodeStopsAndChangesNoField(code As String, message As String)
        Using form = NewForm()
            ' Slot 0 holds 5 first, so the check also shows that a rejected code leaves a
            ' non-default value in place.
            Find(Of NumericUpDown)(form, "NumericUpDown00").Value = 5
            Find(Of TextBox)(form, "TextBoxCode").Text = code
            Assert.StartsWith(message, Assert.Single(Click(form, "ButtonCodeIN")))
            Dim expected = Enumerable.Repeat(1D, 40).ToArray()
            expected(0) = 5
            Assert.Equal(expected, SlotValues(form))
        End Using
    End Sub

    <Fact>
    Public Sub CopyFirstSlotFillsSlots2To36Only()
        Using form = NewForm()
            Find(Of NumericUpDown)(form, "NumericUpDown00").Value = 5
            ' Index 36 holds 3, so the assertion can see that copying stops after index 35.
            Find(Of NumericUpDown)(form, "NumericUpDown64").Value = 3
            Click(form, "ButtonCopy1stSlot")
            Assert.Equal(Enumerable.Repeat(5D, 36).Concat({3D, 1D, 1D, 1D}), SlotValues(form))
        End Using
    End Sub

    <Fact>
    Public Sub AllNegativeAndPositiveFlipSlots1To36Only()
        Using form = NewForm()
            Find(Of NumericUpDown)(form, "NumericUpDown00").Value = 5
            Find(Of NumericUpDown)(form, "NumericUpDown0A").Value = -6
            Find(Of NumericUpDown)(form, "NumericUpDown64").Value = 7
            Find(Of NumericUpDown)(form, "NumericUpDown65").Value = -8
            Dim expected = Enumerable.Repeat(-1D, 36).Concat({7D, -8D, 1D, 1D}).ToArray()
            expected(0) = -5 : expected(10) = -6
            ' The second click shows that flipping already negative fields changes nothing, while
            ' indexes 36 to 39 keep 7, -8, 1 and 1 throughout.
            Click(form, "ButtonBagALLminus")
            Click(form, "ButtonBagALLminus")
            Assert.Equal(expected, SlotValues(form))
            For I = 0 To 35
                expected(I) = -expected(I)
            Next
            Click(form, "ButtonBagALLplus")
            Assert.Equal(expected, SlotValues(form))
        End Using
    End Sub
End Class
