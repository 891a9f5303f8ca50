''' <summary>
''' Runs the 修改 button against real packed saves built by TestHelpers and compares the unpacked
''' result byte for byte. Rewrite wraps each run: it writes the save gzipped, sets every slot field,
''' requires that no message box opens, and checks that the unpacked copy is gone before reading the
''' new save back.
''' </summary>
Public Class BagRewriteTests
    Const Name As String = "mite_test_bag"

    ''' <summary>Sets the slot fields (0 where not given), clicks 修改 on the packed save and returns the save unpacked again.</summary>
    Private Function Rewrite(raw As Byte(), slots As IDictionary(Of String, Decimal), Optional random As Boolean = False) As Byte()
        WriteSave(Name, raw)
        Try
            Using form = NewForm()
                Find(Of TextBox)(form, "TextBox1").Text = Name
                For Each slot In SlotNames
                    Find(Of NumericUpDown)(form, slot).Value = If(slots.ContainsKey(slot), slots(slot), 0)
                Next
                Find(Of CheckBox)(form, "CheckBoxRandom").Checked = random
                Assert.Empty(Click(form, "ButtonBagCode"))
            End Using
            Assert.False(IO.File.Exists(SavePath(Name, "")))
            Return ReadSave(Name)
        Finally
            ' Removes the .dat, .gz and unpacked files even when an assertion fails.
            DeleteSave(Name)
        End Try
    End Function

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub WritesOneItemPerSlotAndKeepsTheRest(mite As Boolean)
        Dim slots As New Dictionary(Of String, Decimal) From {{"NumericUpDown00", 276}, {"NumericUpDown01", -3}, {"NumericUpDown05", 58}, {"NumericUpDown64", 12}}
        Dim after = Rewrite(Save({Item(2, 7, 9), Item(3, 8, 1)}, mite), slots)
        ' Slot 01 holds -3, so its count comes from LabelBagCount, which is expected to read 64.
        ' ID 58 gets subtype 10, and index 36 is written with slot byte 64 in hex.
        Assert.Equal(Save({Item(0, 276, 1), Item(1, 3, 64), Item(5, 58, 1, 10), Item(&H64, 12, 1)}, mite), after)
    End Sub

    <Fact>
    Public Sub RandomCountOnlyForListedIds()
        Dim slots = Enumerable.Range(0, 40).ToDictionary(Function(i) SlotNames(i), Function(i) If(i < 36, 3D, 276D))
        Dim after = Rewrite(Save({Item(0, 1, 1)}), slots, random:=True)
        Dim first = Text.Encoding.ASCII.GetString(after).IndexOf("Inventory") + 14
        Dim counts = Enumerable.Range(0, 40).Select(Function(k) after(first + 50 * k + 48)).ToArray()
        Assert.All(counts.Take(36), Sub(c) Assert.InRange(c, 1, 64))
        ' The chance that all 36 draws from 1 to 64 come out as 1 is negligible, so this catches
        ' counts that were never randomised.
        Assert.Contains(counts.Take(36), Function(c) c <> 1)
        Assert.Equal({1, 1, 1, 1}, counts.Skip(36).Select(Function(c) CInt(c)))
    End Sub

    ''' <summary>An empty bag, and a .dat that is not gzip (unpacking fails): both stop with one message and keep the save as it was, under its name.</summary>
    <Theory>
    <InlineData(True, "检测到背包为空")>
    <InlineData(False, "0x1:解密失败！")>
    Public Sub EmptyBagOrDamagedSaveStopsAndLeavesSave(packed As Boolean, message As String)
        If packed Then WriteSave(Name, Save({})) Else IO.File.WriteAllBytes(SavePath(Name), Save({Item(0, 276, 1)}))
        Dim before = IO.File.ReadAllBytes(SavePath(Name))
        Try
            Using form = NewForm()
                Find(Of TextBox)(form, "TextBox1").Text = Name
                ' Slot 00 is non-empty, so the empty-bag stop comes from the save's zero item
                ' count, not from the fields.
                Find(Of NumericUpDown)(form, "NumericUpDown00").Value = 5
                Assert.StartsWith(message, Assert.Single(Click(form, "ButtonBagCode")))
            End Using
            Assert.Equal(before, IO.File.ReadAllBytes(SavePath(Name)))
            Assert.False(IO.File.Exists(SavePath(Name, ".gz")))
            If packed Then Assert.False(IO.File.Exists(SavePath(Name, "")))
        Finally
            DeleteSave(Name)
        End Try
    End Sub
End Class
