Imports System.IO

Public Class CFormatABTests

    <Fact>
    Public Sub ReadOfAWrittenFileGivesBackEveryValue()
        ' Fills every offset with (i * 7 + 3) Mod 256, so neighbouring bytes differ: offset 0
        ' holds 3 and offset 1 holds 10.
        Dim image(CFormatAB.FileSize - 1) As Byte
        For i As Integer = 0 To image.Length - 1
            image(i) = CByte((i * 7 + 3) Mod 256)
        Next
        ' Offset 40 is LFnMode, the first SFuncControl byte after the 40-byte header; &HFF read as
        ' an SByte gives -1.
        image(40) = &HFF
        Dim first As String = Path.GetTempFileName()
        Dim second As String = Path.GetTempFileName()
        File.WriteAllBytes(first, image)

        Dim buffer As New CFormatAB
        Assert.True(buffer.ReadFile(first))
        buffer.WriteFile(second)
        Assert.Equal(image, File.ReadAllBytes(second))
        ' Offset 0 holds 3, so FormatID comes from the file rather than staying at the
        ' constructor's &HAB.
        Assert.Equal(image(0), buffer.Header.FormatID)
        Assert.Equal(-1, buffer.SFuncControl.LFnMode)
        ' Matrix0 starts at 95, which is the 40 header bytes plus the 55 SFuncControl bytes.
        Assert.Equal(image(95), buffer.Matrix0(0))
        Assert.Equal(image(95 + 3 * 160 + &H9F), buffer.Matrix3(&H9F))
        ' ScanCodeTable starts at 95 + 4 * 160 = 735. Its last byte is 735 + 255 * 6 + 5 = 2270,
        ' the final byte of the file.
        Assert.Equal(image(735), buffer.ScanCodeTable(0).Flag)
        Assert.Equal(image(2270), buffer.ScanCodeTable(255).PS2Set3Code)
        File.Delete(first)
        File.Delete(second)
    End Sub

    <Fact>
    Public Sub GenerateSKKeyNameNamesEachKindOfEntry()
        Dim buffer As New CFormatAB
        buffer.ScanCodeTable(1).Flag = &H40
        buffer.ScanCodeTable(2).Flag = &H85
        buffer.ScanCodeTable(3).USBCode1 = &H40
        buffer.ScanCodeTable(3).USBCode0 = &H81
        buffer.ScanCodeTable(4).Flag = &HC8
        buffer.ScanCodeTable(4).USBCode1 = &H82
        buffer.ScanCodeTable(4).USBCode0 = &H23
        buffer.ScanCodeTable(5).USBCode1 = &HC0
        ' Set beforehand so the final check shows that GenerateSKKeyName clears it.
        buffer.IsSKKeyModified = True

        buffer.GenerateSKKeyName()
        ' Entry 3 takes page 1 from &H40 >> 6 and joins Hex(0) and Hex(&H81) as "081". Entry 4's
        ' flag &HC8 masks to &HC0, which is neither the function value nor the macro value, so it
        ' is named as a normal key: page &H82 >> 6 = 2 gives "PgC", and Hex(2) joined with
        ' Hex(&H23) gives "223".
        Assert.Equal({"Pg7 - 00", "Function 1", "Macro 2", "Pg1 - 081", "PgC - 223", "Pg? - 00"}, buffer.SKKeyName.Take(6).ToArray())
        Assert.False(buffer.IsSKKeyModified)
    End Sub
End Class
