Partial Public Class MITETrainer
    Inherits System.Windows.Forms.Form

    ' Tag headers written before each record's value: the low byte of the name's length, then the name.
    Public BAGdamage() As String = {"06", "44", "61", "6D", "61", "67", "65"}
    Public BAGsubtype() As String = {"07", "73", "75", "62", "74", "79", "70", "65"}
    Public BAGSlot() As String = {"04", "53", "6C", "6F", "74"}
    Public BAGid() As String = {"02", "69", "64"}
    Public BAGCount() As String = {"05", "43", "6F", "75", "6E", "74"}
    ' IDs whose count is drawn from 1 to 64 when 数量随机 is ticked.
    Public ItemIDOnly() As Integer = {1, 3, 4, 5, 12, 13, 17, 20, 263, 264, 265, 266, 280, 331}
    ' The save's own 51 bytes before the sacred_ name, put back after the items when they hold the mite block.
    Public MagicMod(50) As Byte

    ''' <summary>
    ''' Output is the bytes up to HeadEnd, then one rebuilt record group per non-empty slot, then
    ''' an optional 51-byte block, then every byte from TailStart to the end of the old data.
    ''' </summary>
    Private Sub ButtonBagCode_Click(sender As Object, e As EventArgs) Handles ButtonBagCode.Click
        Dim startDateTime As DateTime = Now
        TextBoxInfo.Text = ""
        TextBoxInfo.AppendText("信息读取" + vbCrLf)
        PathA = Application.StartupPath
        NameA = TextBox1.Text
        '解压
        Dim RawPath As String = PathA + "\" + NameA
        Dim DatPath As String = PathA & "\" & NameA & ".dat"
        Dim BagCountAt As Long, HeadEnd As Long, BagEnd As Long, TailStart As Long
        Try
            ' The .dat is renamed to .gz only so DecompressFile can take it, then renamed back, so
            ' the packed save keeps its name; if any step throws, the message is shown, a .gz left
            ' by the first step is renamed back to .dat and the run stops.
            My.Computer.FileSystem.RenameFile(DatPath, NameA & ".gz")
            DecompressFile(PathA & "\" & NameA & ".gz", RawPath)
            My.Computer.FileSystem.RenameFile(PathA & "\" & NameA & ".gz", NameA & ".dat")
        Catch ex As Exception
            MsgBox("0x1:解密失败！")
            If My.Computer.FileSystem.FileExists(PathA & "\" & NameA & ".gz") And Not My.Computer.FileSystem.FileExists(DatPath) Then My.Computer.FileSystem.RenameFile(PathA & "\" & NameA & ".gz", NameA & ".dat")
            Exit Sub
        End Try
        TextBoxInfo.AppendText(TimeOfDay & " 解密" + vbCrLf)
        If My.Computer.FileSystem.FileExists(Application.StartupPath + "\" + NameA) = False Then
            MsgBox("没有发现缓存文件" + NameA, , "错误3")
            Exit Sub
        End If
        ' Every byte becomes a two-digit uppercase hex string so the searches below can compare
        ' text, e.g. byte 10 gives Hex "A", padded to "0A".
        Dim M(0) As Byte
        M = My.Computer.FileSystem.ReadAllBytes(RawPath)
        Dim LastIndex As Long
        Dim aa1End As Long, aa3Start As Long
        Dim c As Long, d As Long
        Dim ByteHex As String
        Dim SlotIndex As Integer, Counting1 As Integer, RepeatTime As Integer, NeedSet As Integer
        LastIndex = UBound(M)
        Dim HEXs(LastIndex) As String
        For a As Long = 0 To LastIndex
            ByteHex = Hex(M(a))
            If Len(ByteHex) = 1 Then ByteHex = "0" + ByteHex
            HEXs(a) = ByteHex
        Next
        aa1End = 0
        ' Starting at 50 keeps the SlotIndex - 42 lookup in range; the loop stops 50 bytes before
        ' the end and has no exit on a hit, so the last match wins.
        For SlotIndex = 50 To UBound(M)
            If SlotIndex + 50 = UBound(M) Then Exit For
            If HEXs(SlotIndex) = "04" And HEXs(SlotIndex + 1) = "53" And HEXs(SlotIndex + 2) = "6C" And HEXs(SlotIndex + 3) = "6F" And HEXs(SlotIndex + 4) = "74" And HEXs(SlotIndex + 5) = "00" And HEXs(SlotIndex - 42) = "09" Then
                aa1End = SlotIndex + 11
                aa3Start = SlotIndex - 15
                c = SlotIndex - 3
            End If
        Next
        TailStart = 0
        HeadEnd = 0
        ' Both patterns are checked at every position and the last hit of each wins; stopping 50
        ' bytes short keeps a + 7 inside the table.
        For a As Integer = 0 To UBound(M)
            If a + 50 = UBound(M) Then Exit For
            If HEXs(a) = "09" And HEXs(a + 1) = "49" And HEXs(a + 2) = "6E" And HEXs(a + 3) = "76" And HEXs(a + 4) = "65" And HEXs(a + 5) = "6E" And HEXs(a + 6) = "74" And HEXs(a + 7) = "6F" Then
                HeadEnd = a + 16 'byte值：CoinBag数目结束
                BagCountAt = a + 14
                BagEnd = HeadEnd + 55 'byte值：结束值
            End If
            If HEXs(a) = "14" And HEXs(a + 1) = "73" And HEXs(a + 2) = "61" And HEXs(a + 3) = "63" And HEXs(a + 4) = "72" And HEXs(a + 5) = "65" And HEXs(a + 6) = "64" And HEXs(a + 7) = "5F" Then
                TailStart = a 'byte值：背包开始
            End If
        Next
        TextBoxInfo.AppendText(TimeOfDay & " 读取" + vbCrLf)
        ' A 00 count byte means nothing is to be rebuilt, so the unpacked copy is deleted and the
        ' run stops before anything is written; the .dat was already renamed back above.
        If HEXs(BagCountAt) = "00" Then
            TextBoxInfo.AppendText(TimeOfDay & " 中断" + vbCrLf)
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\" + NameA) Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\" + NameA)
            End If
            MsgBox("检测到背包为空，写入过程中断", 1, "中断")
            Exit Sub
        End If
        ' Tail keeps TailUBound + 1 bytes, from TailStart through the last byte; the
        ' truncation below then drops everything after HeadEnd, so the old slot bytes between
        ' the two marks are never copied.
        Dim TailUBound = LastIndex - TailStart
        Dim Tail(TailUBound) As Byte
        For d = 0 To TailUBound
            Tail(d) = M(TailStart + d)
        Next
        Array.Copy(M, TailStart - 51, MagicMod, 0, 51)
        ReDim Preserve M(HeadEnd)
        LastIndex = HeadEnd
        '开始循环写入
        Dim BagSize As Integer = 0
        Dim Texts As String = ""
        Dim Randoms As New Random
        ' Each record below appends a header array (hex strings turned into bytes), then grows M
        ' by a few more bytes that ReDim Preserve fills with zeros, and sets some of those bytes
        ' by their offset from the new end LastIndex.
        For SlotIndex = 0 To 39 '直接循环40下，写入各个栏位的属性
            If NEUD(SlotIndex).Value <> 0 Then
                BagSize = BagSize + 1
                '增加hexs缓存长度
                Counting1 = UBound(BAGdamage)
                ' Damage record: header, then 6 extra bytes that stay zero apart from 7E in the
                ' last one.
                ReDim Preserve M(LastIndex + Counting1 + 1)
                For RepeatTime = 0 To Counting1
                    M(LastIndex + RepeatTime + 1) = Convert.ToByte(BAGdamage(RepeatTime), 16)
                Next
                LastIndex = LastIndex + Counting1 + 1 + 6 'last bytes's'
                ReDim Preserve M(LastIndex)
                M(LastIndex - 1) = Convert.ToByte("7E", 16)
                '增加hexs缓存长度
                Counting1 = UBound(BAGsubtype)
                ' Subtype record: header, then 4 extra bytes ending in 7F; only ID 58 also sets
                ' the byte before it to 0A.
                ReDim Preserve M(LastIndex + Counting1 + 1)
                For RepeatTime = 0 To Counting1
                    M(LastIndex + RepeatTime + 1) = Convert.ToByte(BAGsubtype(RepeatTime), 16)
                Next
                LastIndex = LastIndex + Counting1 + 1 + 4 'last bytes's'
                ReDim Preserve M(LastIndex)
                M(LastIndex - 1) = Convert.ToByte("7F", 16)
                '写入slot属性
                If Math.Abs(NEUD(SlotIndex).Value) = 58 Then M(LastIndex - 2) = Convert.ToByte("0A", 16)
                Counting1 = UBound(BAGSlot)
                ReDim Preserve M(LastIndex + Counting1 + 1)
                For RepeatTime = 0 To Counting1
                    M(LastIndex + RepeatTime + 1) = Convert.ToByte(BAGSlot(RepeatTime), 16)
                Next
                LastIndex = LastIndex + Counting1 + 1 + 3 'last bytes's'
                ReDim Preserve M(LastIndex)
                M(LastIndex - 1) = Convert.ToByte("7E", 16)
                ' Slot byte: slots 0 to 35 give 00 to 23 in hex, e.g. slot 10 gives "A", padded to
                ' "0A"; slots 36 to 39 jump to 64 to 67.
                If SlotIndex < 36 Then
                    Texts = Hex(SlotIndex)
                ElseIf SlotIndex = 36 Then
                    Texts = "64"
                ElseIf SlotIndex = 37 Then
                    Texts = "65"
                ElseIf SlotIndex = 38 Then
                    Texts = "66"
                ElseIf SlotIndex = 39 Then
                    Texts = "67"
                End If
                If Len(Texts) = 1 Then Texts = "0" + Texts
                M(LastIndex - 2) = Convert.ToByte(Texts, 16)
                '增加hexs缓存长度
                Counting1 = UBound(BAGid)
                ReDim Preserve M(LastIndex + Counting1 + 1)
                For RepeatTime = 0 To Counting1
                    M(LastIndex + RepeatTime + 1) = Convert.ToByte(BAGid(RepeatTime), 16)
                Next
                LastIndex = LastIndex + Counting1 + 1 + 4 'last bytes's'
                ReDim Preserve M(LastIndex)
                M(LastIndex - 1) = Convert.ToByte("7F", 16)
                ' The ID is padded to four hex digits and split big-endian into LastIndex - 3 and
                ' LastIndex - 2, e.g. 58 gives "003A": step 1 writes 00 at LastIndex - 3, and step 3
                ' writes 3A at LastIndex - 2.
                Texts = Hex(Math.Abs(NEUD(SlotIndex).Value))
                For RepeatTime = 1 To 4 - Len(Texts)
                    Texts = "0" + Texts
                Next
                For RepeatTime = 1 To 4 Step 2
                    M(LastIndex - (7 - RepeatTime) / 2) = Convert.ToByte(Mid(Texts, RepeatTime, 2), 16)
                Next
                '增加hexs缓存长度
                Counting1 = UBound(BAGCount)
                ReDim Preserve M(LastIndex + Counting1 + 1)
                For RepeatTime = 0 To Counting1
                    M(LastIndex + RepeatTime + 1) = Convert.ToByte(BAGCount(RepeatTime), 16)
                Next
                LastIndex = LastIndex + Counting1 + 1 + 4 'last bytes's'
                ReDim Preserve M(LastIndex)
                M(LastIndex - 1) = Convert.ToByte("7D", 16)
                ' Count record: header, then 4 extra bytes ending in 7D, with the count at
                ' LastIndex - 3; two-digit padding covers 0 to 15, and one byte holds up to 255.
                If NEUD(SlotIndex).Value > 0 Then
                    M(LastIndex - 3) = Convert.ToByte("01", 16)
                Else
                    Texts = Hex(CInt(LabelBagCount.Text))
                    If Len(Texts) = 1 Then Texts = "0" + Texts
                    M(LastIndex - 3) = Convert.ToByte(Texts, 16)
                End If
                ' NeedSet counts matches in ItemIDOnly, so duplicate entries only raise it; any
                ' match above zero is enough.
                NeedSet = 0 '检查是否符号要求的ID
                For RepeatTime = 0 To UBound(ItemIDOnly)
                    If Math.Abs(NEUD(SlotIndex).Value) = ItemIDOnly(RepeatTime) Then NeedSet = NeedSet + 1
                Next
                ' When the box is ticked and the ID is listed, the count chosen above is replaced
                ' by Random.Next(1, 65), which gives 1 to 64.
                If CheckBoxRandom.Checked = True And NeedSet > 0 Then
                    Texts = Hex(Randoms.Next(1, 65))
                    If Len(Texts) = 1 Then Texts = "0" + Texts
                    M(LastIndex - 3) = Convert.ToByte(Texts, 16)
                End If
            End If
            '循环写入结束
        Next
        ' BagSize counts only the non-empty slots, so 40 full slots write 28 in hex.
        Texts = Hex(BagSize)
        If Len(Texts) = 1 Then Texts = "0" + Texts
        M(BagCountAt) = Convert.ToByte(Texts, 16) '背包写入上限为40 00


        '检查是否存在魔法属性
        If HEXs(TailStart - 51) = "04" And HEXs(TailStart - 50) = "6D" And HEXs(TailStart - 49) = "69" And HEXs(TailStart - 48) = "74" And HEXs(TailStart - 47) = "65" Then
            M(LastIndex - 1) = Convert.ToByte("76", 16)
            LastIndex = LastIndex + 51
            ReDim Preserve M(LastIndex)
            For RepeatTime = 0 To 50
                M(LastIndex - (50 - RepeatTime)) = MagicMod(RepeatTime)
            Next
        End If

        ' Writing is sized to hold both arrays, since UBound(M) + UBound(Tail) + 1 is one less than
        ' their total length.
        Dim Writing(UBound(M) + UBound(Tail) + 1) As Byte '缓存空间检查
        For Counting1 = 0 To UBound(M)
            Writing(Counting1) = M(Counting1)
        Next
        For Counting1 = 0 To UBound(Tail)
            Writing(UBound(M) + 1 + Counting1) = Tail(Counting1)
        Next
        TextBoxInfo.AppendText(TimeOfDay & " 写入" + vbCrLf)
        If My.Computer.FileSystem.FileExists(Application.StartupPath + "\" + NameA) Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\" + NameA)
        End If
        ' The old file was deleted just before, so appending here writes a fresh file.
        My.Computer.FileSystem.WriteAllBytes(Application.StartupPath + "\" + NameA, Writing, True)
        Try
            ' Packing mirrors unpacking: the raw file is packed to .gz, the old .dat is removed,
            ' the .gz is renamed to .dat, and then the raw copy is deleted.
            CompressFile(RawPath, PathA & "\" & NameA & ".gz")
            If My.Computer.FileSystem.FileExists(DatPath) Then My.Computer.FileSystem.DeleteFile(DatPath)
            My.Computer.FileSystem.RenameFile(PathA & "\" & NameA & ".gz", NameA & ".dat")
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\" + NameA) Then My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\" + NameA)
        Catch ex As Exception
            TextBoxInfo.AppendText(TimeOfDay & " 中断：加密失败")
            MsgBox("0x2:加密失败！")
            Exit Sub
        End Try
        TextBoxInfo.AppendText(TimeOfDay & " 完成" + vbCrLf)
        Dim endDateTime As DateTime = Now
        Dim dtSpan1 As TimeSpan = endDateTime - startDateTime
        Dim dtSpan2 As String = dtSpan1.ToString()
        Dim timeHours, timeMinutes, timeSeconds, timeMilliseconds As String
        ' For spans under a day, TimeSpan text reads hh:mm:ss.fffffff, so the fixed Mid offsets
        ' pick out hours, minutes, seconds and the first four fraction digits.
        timeHours = Mid(dtSpan2, 1, 2)
        timeMinutes = Mid(dtSpan2, 4, 2)
        timeSeconds = Mid(dtSpan2, 7, 2)
        timeMilliseconds = Mid(dtSpan2, 10, 4)
        If timeHours = "00" Then
            timeHours = ""
        Else
            timeHours = timeHours & "时"
        End If
        If timeMinutes = "00" Then
            timeMinutes = ""
        Else
            timeMinutes = timeMinutes & "分"
        End If
        If timeSeconds = "00" Then
            timeSeconds = ""
        Else
            timeSeconds = timeSeconds & "秒"
        End If
        ' The four digits are ten-thousandths of a second, so dividing by 10 gives milliseconds,
        ' e.g. "00:00:01.2345678" shows 01秒234.5毫秒 with the hours and minutes dropped.
        timeMilliseconds = CInt(timeMilliseconds) / 10 & "毫秒"
        TextBoxInfo.AppendText("耗时:" & timeHours & timeMinutes & timeSeconds & timeMilliseconds)
    End Sub

    Private Sub ButtonBagALLminus_Click(sender As Object, e As EventArgs) Handles ButtonBagALLminus.Click
        ' Only slots 0 to 35 are flipped; slots 36 to 39 keep their sign. Negating the absolute
        ' value keeps the ID and switches the slot to the label's count, and repeat clicks change
        ' nothing.
        For SlotIndex = 0 To 35 '直接循环36下，写入各个栏位的属性
            NEUD(SlotIndex).Value = 0 - Math.Abs(NEUD(SlotIndex).Value)
        Next
    End Sub

    Private Sub ButtonBagALLplus_Click(sender As Object, e As EventArgs) Handles ButtonBagALLplus.Click
        ' Taking the absolute value keeps each ID and sets slots 0 to 35 back to a count of 01.
        For SlotIndex = 0 To 35 '直接循环36下，写入各个栏位的属性
            NEUD(SlotIndex).Value = Math.Abs(NEUD(SlotIndex).Value)
        Next
    End Sub

End Class
