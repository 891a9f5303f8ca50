<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The form as the program makes it, saves in the layout the form reads, and clicks that close the message boxes they open.</summary>
Module TestHelpers
    ''' <summary>
    ''' Showing the form raises its Load event and creates the controls before any test touches
    ''' them.
    ''' </summary>
    Function NewForm() As MITE地精科技站.MITETrainer
        Dim form As New MITE地精科技站.MITETrainer()
        form.Show()
        Return form
    End Function

    Function Find(Of T As Control)(form As Form, name As String) As T
        ' Searches nested containers and takes the first match, so a name with no match throws.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Clicks the button on its own tab and returns the text of each message box it opened, after closing it.</summary>
    Function Click(form As Form, name As String) As List(Of String)
        Dim button = Find(Of Button)(form, name)
        Dim page As Control = button
        ' Walks up to the button's TabPage and selects it, so the button is on screen when
        ' PerformClick runs.
        While Not TypeOf page Is TabPage
            page = page.Parent
        End While
        CType(page.Parent, TabControl).SelectedTab = page
        Dim messages As New List(Of String)
        ' Each tick runs on the UI thread while a modal box pumps messages, closes at most one
        ' form other than the main one and records its msgbox_text field. PerformClick returns
        ' only once every box it opened has been closed.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms
                                        If box IsNot form Then
                                            messages.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                            box.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        button.PerformClick()
        closer.Stop()
        Return messages
    End Function

    ''' <summary>The 40 slot fields in NEUD's order: slots 00 to 23 hex, then 64 to 67 hex.</summary>
    Friend ReadOnly SlotNames As String() = Enumerable.Range(0, 36).Concat(Enumerable.Range(&H64, 4)).Select(Function(i) "NumericUpDown" & i.ToString("X2")).ToArray()

    Function SlotValues(form As Form) As Decimal()
        Return SlotNames.Select(Function(n) Find(Of NumericUpDown)(form, n).Value).ToArray()
    End Function

    Function SavePath(name As String, Optional extension As String = ".dat") As String
        Return IO.Path.Combine(Application.StartupPath, name & extension)
    End Function

    Function Tag(type As Integer, name As String, ParamArray value() As Byte) As Byte()
        ' For example, Tag(1, "Slot", 5) gives 7F 00 04, then the name, then 05.
        Return New Byte() {&H80 - type, 0, name.Length}.Concat(Text.Encoding.ASCII.GetBytes(name)).Concat(value).ToArray()
    End Function

    Function BigEndian(value As Integer, size As Integer) As Byte()
        ' On a little-endian machine BitConverter puts the low byte first, so Take keeps the low
        ' bytes and Reverse puts the high byte first, e.g. 749 with size 4 gives 00 00 02 ED.
        Return BitConverter.GetBytes(value).Take(size).Reverse().ToArray()
    End Function

    Function Item(slot As Integer, id As Integer, count As Integer, Optional subtype As Integer = 0) As Byte()
        ' Each item is 13 + 12 + 8 + 7 + 9 + 1 = 50 bytes.
        Return Tag(3, "Damage", BigEndian(0, 4)).Concat(Tag(2, "subtype", BigEndian(subtype, 2))).Concat(Tag(1, "Slot", slot)) _
            .Concat(Tag(2, "id", BigEndian(id, 2))).Concat(Tag(1, "Count", count)).Concat({0}).ToArray()
    End Function

    ''' <summary>An unpacked save: tool_exp and tool_level when asked, the Inventory list, the 51-byte mite block when asked, the sacred_ tag and more tags after it.</summary>
    Function Save(items As Byte()(), Optional mite As Boolean = True, Optional level As Integer = 1, Optional exp As Integer = 99, Optional tool As Boolean = True) As Byte()
        Dim data As New List(Of Byte)({&H76, 0, 0})
        If tool Then data.AddRange(Tag(3, "tool_exp", BigEndian(exp, 4)).Concat(Tag(3, "tool_level", BigEndian(level, 4))))
        ' The list count's lowest byte sits 14 bytes after the 09 length byte of Inventory, where
        ' the form reads and writes its item count.
        data.AddRange(Tag(9, "Inventory", New Byte() {&H76}.Concat(BigEndian(items.Length, 4)).Concat(items.SelectMany(Function(i) i)).ToArray()))
        ' The form copies back 51 bytes after the items: this tag from its length byte on, plus
        ' the first two bytes of the sacred_ tag.
        If mite Then data.AddRange(Tag(10, "mite", Tag(3, "magic", BigEndian(2, 4)).Concat(Tag(3, "enchant", BigEndian(5, 4))).Concat(Tag(3, "durability", BigEndian(250, 4))).Concat({0}).ToArray()))
        data.AddRange(Tag(3, "sacred_enchant_count", BigEndian(7, 4)))
        For Each name In {"foodLevel", "XpLevel", "Dimension", "Score", "Health"}
            data.AddRange(Tag(3, name, BigEndian(name.Length, 4)))
        Next
        data.Add(0)
        Return data.ToArray()
    End Function

    Sub WriteSave(name As String, raw As Byte())
        Using output As New IO.Compression.GZipStream(IO.File.Create(SavePath(name)), IO.Compression.CompressionMode.Compress)
            output.Write(raw, 0, raw.Length)
        End Using
    End Sub

    Function ReadSave(name As String) As Byte()
        Using input As New IO.Compression.GZipStream(IO.File.OpenRead(SavePath(name)), IO.Compression.CompressionMode.Decompress), raw As New IO.MemoryStream
            input.CopyTo(raw)
            Return raw.ToArray()
        End Using
    End Function

    Sub DeleteSave(name As String)
        ' File.Delete does nothing for a file that does not exist, so cleanup works after any
        ' outcome.
        For Each extension In {".dat", ".gz", ""}
            IO.File.Delete(SavePath(name, extension))
        Next
    End Sub
End Module
