Partial Public Class MITETrainer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both are reassigned on every ButtonTest_Click, NameA from TextBox1 and PathA from the
    ''' application's startup folder, and every file path in that handler is built from them.
    ''' </summary>
    Public NameA, PathA As String
    ''' <summary>
    ''' Entries are reached by position and late-bound through their Value property, so export needs
    ''' at least forty of them (indexes 0 to 39).
    ''' </summary>
    Public NEUD As ArrayList

    Public Sub New()
        InitializeComponent()
        NEUD = New ArrayList From {NumericUpDown00, NumericUpDown01, NumericUpDown02, NumericUpDown03, NumericUpDown04, NumericUpDown05, _
            NumericUpDown06, NumericUpDown07, NumericUpDown08, NumericUpDown09, NumericUpDown0A, NumericUpDown0B, NumericUpDown0C, _
            NumericUpDown0D, NumericUpDown0E, NumericUpDown0F, NumericUpDown10, NumericUpDown11, NumericUpDown12, NumericUpDown13, _
            NumericUpDown14, NumericUpDown15, NumericUpDown16, NumericUpDown17, NumericUpDown18, NumericUpDown19, NumericUpDown1A, _
            NumericUpDown1B, NumericUpDown1C, NumericUpDown1D, NumericUpDown1E, NumericUpDown1F, NumericUpDown20, NumericUpDown21, _
            NumericUpDown22, NumericUpDown23, NumericUpDown64, NumericUpDown65, NumericUpDown66, NumericUpDown67}
    End Sub

    Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTest.Click
        TextBoxInfo.Text = ""
        Dim ExpOffset, LevelOffset, ZJLVL As Long, ZJLVLs As String = ""
        TextBoxInfo.AppendText("开始修改" & vbNewLine)
        ZJLVL = 0
        PathA = Application.StartupPath
        NameA = TextBox1.Text
        Dim RawPath As String = PathA & "\" & NameA
        Dim DatPath As String = PathA & "\" & NameA & ".dat"
        Dim GzPath As String = PathA & "\" & NameA & ".gz"
        ' Only the .dat file is required to exist; the decompressed file and the .gz name are made
        ' from it below.
        If My.Computer.FileSystem.FileExists(DatPath) <> True Then
            TextBoxInfo.AppendText(TimeOfDay & " 中断于找不到文件")
            MsgBox("程序目录找不到 " & NameA & ".dat，请确认填写正确的名字。")
            Exit Sub
        End If
        Try
            ' The .dat file is renamed to .gz before DecompressFile reads it, and the raw output
            ' goes to the path without an extension. The name is then set back to .dat, also when
            ' unpacking fails.
            My.Computer.FileSystem.RenameFile(DatPath, NameA & ".gz")
            DecompressFile(GzPath, RawPath)
            My.Computer.FileSystem.RenameFile(GzPath, NameA & ".dat")

        Catch ex As Exception
            MsgBox("0x1:解密失败！")
            If My.Computer.FileSystem.FileExists(GzPath) And Not My.Computer.FileSystem.FileExists(DatPath) Then My.Computer.FileSystem.RenameFile(GzPath, NameA & ".dat")
            Exit Sub
        End Try
        Dim BinaryNameA() As Byte = My.Computer.FileSystem.ReadAllBytes(RawPath)
        Dim Hexs As String = ""
        ' EveryHex runs alongside the byte array, holding each byte as a two-digit uppercase hex
        ' string. The padding is what lets a byte such as 8 match "08".
        Dim EveryHex(UBound(BinaryNameA)) As String
        For I = 0 To UBound(BinaryNameA)
            Hexs = Hex(BinaryNameA(I))
            If Len(Hexs) = 1 Then Hexs = "0" & Hexs
            EveryHex(I) = Hexs
        Next
        ' The loop stops when I + 8 reaches the last index, so I + 7 never leaves the array. A
        ' later match overwrites an earlier offset, so the last occurrence of each marker wins.
        For I = 0 To UBound(BinaryNameA)
            If I + 8 = UBound(BinaryNameA) Then
                Exit For
            End If
            If EveryHex(I) = "08" And EveryHex(I + 1) = "74" And EveryHex(I + 2) = "6F" And EveryHex(I + 3) = "6F" _
            And EveryHex(I + 4) = "6C" And EveryHex(I + 5) = "5F" And EveryHex(I + 6) = "65" And EveryHex(I + 7) = "78" Then
                ' The value starts one byte after the eight-byte marker; a marker at index 100
                ' gives ExpOffset = 109.
                ExpOffset = I + 9
            End If
            If EveryHex(I) = "0A" And EveryHex(I + 1) = "74" And EveryHex(I + 2) = "6F" And EveryHex(I + 3) = "6F" _
            And EveryHex(I + 4) = "6C" And EveryHex(I + 5) = "5F" And EveryHex(I + 6) = "6C" And EveryHex(I + 7) = "65" Then
                ' This value starts three bytes after its eight-byte marker; a marker at index 200
                ' gives LevelOffset = 211.
                LevelOffset = I + 11
            End If
        Next
        If ExpOffset = 0 Or LevelOffset = 0 Then
            TextBoxInfo.AppendText(TimeOfDay & " 中断：找不到数值")
            MsgBox("存档中找不到 tool_level 或 tool_exp", , "中断")
            Exit Sub
        End If
        ' Both markers and both inputs are checked before any byte is changed, so a bad entry
        ' leaves the data untouched.
        If IsNumeric(TextBoxZJlvl.Text) <> True Then
            TextBoxInfo.AppendText(TimeOfDay & " 中断：不是数字")
            MsgBox("输入的内容不是数字", , "中断")
            Exit Sub
        End If
        If IsNumeric(TextBoxZJexp.Text) <> True Then
            TextBoxInfo.AppendText(TimeOfDay & " 中断：不是数字")
            MsgBox("输入的内容不是数字", , "中断")
            Exit Sub
        End If

        ZJLVL = CLng(TextBoxZJlvl.Text)
        If ZJLVL >= 0 And ZJLVL < 2147483646 Then
            ' Each number is written as four big-endian bytes. For 300, Hex gives "12C", which is
            ' padded to "0000012C", and I = 1, 3, 5, 7 writes 00 00 01 2C at offsets 0 to 3 from
            ' the offset.
            ZJLVLs = Hex(ZJLVL) '微调数值
            If Len(ZJLVLs) < 8 Then
                For I = 1 To (8 - Len(ZJLVLs))
                    ZJLVLs = "0" & ZJLVLs
                Next
            End If
            For I = 1 To 8 Step 2
                BinaryNameA(LevelOffset + (I - 1) / 2) = Convert.ToByte(Mid(ZJLVLs, I, 2), 16)
            Next
        Else
            TextBoxInfo.AppendText(TimeOfDay & " 中断：超出范围")
            MsgBox("输入的数字过大或过小，应在-40~2147483646之间，请重试！", , "中断")
            Exit Sub
        End If

        ZJLVL = CLng(TextBoxZJexp.Text)
        If ZJLVL >= 0 And ZJLVL < 2147483646 Then
            ZJLVLs = Hex(ZJLVL) '微调数值
            If Len(ZJLVLs) < 8 Then
                For I = 1 To (8 - Len(ZJLVLs))
                    ZJLVLs = "0" & ZJLVLs
                Next
            End If
            For I = 1 To 8 Step 2
                BinaryNameA(ExpOffset + (I - 1) / 2) = Convert.ToByte(Mid(ZJLVLs, I, 2), 16)
            Next
        Else
            TextBoxInfo.AppendText(TimeOfDay & " 中断：超出范围")
            MsgBox("输入的数字过大或过小，应在-40~2147483646之间，请重试！", , "中断")
            Exit Sub
        End If
        TextBoxInfo.AppendText(TimeOfDay & " 强化修改" & vbNewLine)
        ' The old raw file is deleted first, so writing with append set to True produces only the
        ' edited bytes.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\" & NameA) = True Then My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\" & NameA)
        My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\" & NameA, BinaryNameA, True)
        Try
            ' The old .dat file must be gone before the new .gz can be renamed to .dat, and is
            ' deleted only once the .gz is written. The raw file is removed only after
            ' compression and renaming succeed.
            CompressFile(RawPath, GzPath)
            If My.Computer.FileSystem.FileExists(DatPath) = True Then My.Computer.FileSystem.DeleteFile(DatPath)
            My.Computer.FileSystem.RenameFile(GzPath, NameA & ".dat")
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\" & NameA) = True Then My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\" & NameA)
        Catch ex As Exception
            TextBoxInfo.AppendText(TimeOfDay & " 中断：加密失败")
            MsgBox("0x2:加密失败！")
            Exit Sub
        End Try
        TextBoxInfo.AppendText(TimeOfDay & " 写入完成" & vbNewLine)
    End Sub
    Private Sub TextBoxZJlvl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxZJlvl.TextChanged
        If TextBoxZJlvl.Text = "" Then Exit Sub
        If IsNumeric(TextBoxZJlvl.Text) <> True Then Exit Sub
        ' Experience is the selected multiplier times (level + 1) minus 1; a multiplier of 10 and
        ' level 4 give 49.
        TextBoxZJexp.Text = ComboBoxZJ.SelectedItem * (CDbl(TextBoxZJlvl.Text) + 1) - 1
    End Sub
    Private Sub ButtonCodeOUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCodeOUT.Click
        Dim CodeTexts As String = ""
        ' Every value is followed by "|", and the last pipe is trimmed off, giving for example
        ' "5|0|…|12" with forty fields.
        For CodeNUD = 0 To 39 Step 1
            CodeTexts &= NEUD(CodeNUD).Value & "|"
        Next
        If Len(CodeTexts) > 0 Then CodeTexts = Mid(CodeTexts, 1, Len(CodeTexts) - 1)
        TextBoxCode.Text = CodeTexts
    End Sub
    Private Sub ButtonCodeIN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCodeIN.Click
        If TextBoxCode.Text = "" Then
            MsgBox("代码文本为空，请填入正确的代码", vbOKCancel, "错误")
            Exit Sub
        End If
        Dim CodeTexts As String() = Split(TextBoxCode.Text, "|")
        Dim CodeTexts_UBound As Integer = UBound(CodeTexts)
        ' Text with no pipe is rejected as a single field.
        If UBound(CodeTexts) = 0 Then
            MsgBox("代码无法解析，请填入正确的代码", vbOKCancel, "错误")
            Exit Sub
        End If
        ' All fields are validated before any is assigned, so one bad field changes nothing.
        For I = 0 To CodeTexts_UBound Step 1
            If Not IsNumeric(CodeTexts(I)) Then
                MsgBox("代码包含如下非法字符:" & vbNewLine & CodeTexts(I) & vbNewLine & "请填入正确的代码", vbOKCancel, "错误")
                Exit Sub
            End If
        Next
        For I = 0 To CodeTexts_UBound Step 1
            ' Fields go into NEUD by position, starting at index 0.
            NEUD(I).Value = CodeTexts(I)
        Next
    End Sub
    Private Sub ButtonCopy1stSlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopy1stSlot.Click
        ' Entry 0 is copied into entries 1 through 35 only; entries 36 to 39 keep their values.
        For I = 1 To 35 Step 1
            NEUD(I).Value = (NEUD(0).Value)
        Next
    End Sub
    Public Sub DecompressFile(ByVal source As String, ByVal target As String)
        Using Input As New IO.Compression.GZipStream(IO.File.OpenRead(source), IO.Compression.CompressionMode.Decompress), Output As IO.FileStream = IO.File.Create(target)
            Input.CopyTo(Output)
        End Using
    End Sub
    Public Sub CompressFile(ByVal source As String, ByVal target As String)
        Using Input As IO.FileStream = IO.File.OpenRead(source), Output As New IO.Compression.GZipStream(IO.File.Create(target), IO.Compression.CompressionMode.Compress)
            Input.CopyTo(Output)
        End Using
    End Sub
End Class
