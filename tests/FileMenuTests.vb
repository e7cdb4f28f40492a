Imports System.IO

''' <summary>
''' The File menu of FrmFormatAB on real files; its dialogs are answered by DialogAnswerer.
''' </summary>
Public Class FileMenuTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own empty folder. Dispose
    ''' deletes that folder with its files.
    ''' </summary>
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        ' Each test starts on a fresh global buffer whose FormatID is &HAB.
        FormatABG = New CFormatAB
        Directory.CreateDirectory(dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub SaveAsWritesBoxesKeysAndEntriesThenSaveWritesTheSameFile()
        Dim file As String = Path.Combine(dir, "a.fab")
        FormatABG.Matrix1(&H33) = 200
        FormatABG.ScanCodeTable(200).Flag = &H85
        FormatABG.ScanCodeTable(200).PS2Set3Code = 7
        ' With no answer given, each file dialog is accepted, so Save As writes to the FileName
        ' set beforehand.
        Using frm As FrmFormatAB = FrmFormatABTests.OpenForm(), answerer As New DialogAnswerer
            frm.hexMfrData5.txtInput.Text = "55"
            frm.cboRFnMode.SelectedIndex = 1
            frm.hexPWMPowerOnLevel.txtInput.Text = "5"
            frm.chkPWMAutoKeyOn.Checked = True
            frm.SaveFileDialog1.FileName = file
            frm.mnuSaveAs.PerformClick()

            Dim data() As Byte = IO.File.ReadAllBytes(file)
            Assert.Equal(2271, data.Length)
            Assert.Equal(&HAB, data(0))
            ' MfrData follows FormatID and the seven Reserved0 bytes, so MfrData(5) sits at offset
            ' 13. RFnMode is at 41.
            Assert.Equal(&H55, data(13))
            Assert.Equal(1, data(41))
            ' PWMPowerOnLevel is SFuncControl offset 26, so it sits at 40 + 26 = 66. The box's 5
            ' and the checked auto key box together give &H85.
            Assert.Equal(&H85, data(66))
            ' Matrix1 begins at 95 + 160; entry 200 begins at 735 + 1200, and PS2Set3Code is its
            ' sixth byte.
            Assert.Equal(200, data(95 + 160 + &H33))
            Assert.Equal(&H85, data(735 + 200 * 6))
            Assert.Equal(7, data(735 + 200 * 6 + 5))

            frm.hexMfrData5.txtInput.Text = "66"
            frm.mnuSave.PerformClick()
            Assert.Equal(&H66, IO.File.ReadAllBytes(file)(13))
            ' Save after Save As reuses the same file name, so only one dialog was shown.
            Assert.Equal(1, answerer.Answered.Count)
        End Using
    End Sub

    <Fact>
    Public Sub OpenShowsEveryValueAgainOnEveryTab()
        Dim file As String = Path.Combine(dir, "b.fab")
        Dim written As New CFormatAB
        written.Header.MfrData(5) = &H55
        written.Matrix1(&H33) = 200
        written.ScanCodeTable(200).Flag = &H40
        ' The file is written by CFormatAB itself, so only the form's reading of it is under test.
        written.WriteFile(file)
        Using frm As FrmFormatAB = FrmFormatABTests.OpenForm(), answerer As New DialogAnswerer
            ' Tab 8 is on screen during Open. The test checks that page, then tabs 3 and 0 after
            ' switching to them.
            frm.tabFAB.SelectedIndex = 8
            frm.OpenFileDialog1.FileName = file
            frm.mnuOpen.PerformClick()

            Dim key As UCFABMacroKey = FrmFormatABTests.KeyAt(Of UCFABMacroKey)(frm.tpgMacroKeys2, "200")
            Assert.Equal("Key 200 (Function C8)", key.lblSKeyName.Text)
            Assert.True(key.pnlFunction.Visible)
            frm.tabFAB.SelectedIndex = 3
            Assert.Equal("Function C8", FrmFormatABTests.KeyAt(Of UCFABMatrix1Key)(frm.tpgMatrix1, "33").cboKey.Text)
            frm.tabFAB.SelectedIndex = 0
            Assert.Equal(&H55, frm.hexMfrData5.Value)
        End Using
    End Sub

    <Fact>
    Public Sub OpenRefusesAFileOfTheWrongLengthAndKeepsTheBuffer()
        Dim file As String = Path.Combine(dir, "short.fab")
        ' A 10-byte file is not FileSize long, so ReadFile refuses it.
        IO.File.WriteAllBytes(file, New Byte(9) {})
        Dim before As CFormatAB = FormatABG
        before.Header.MfrData(5) = &H55
        Using frm As FrmFormatAB = FrmFormatABTests.OpenForm(), answerer As New DialogAnswerer
            frm.OpenFileDialog1.FileName = file
            frm.mnuOpen.PerformClick()

            ' A second dialog, titled "Open", follows the file dialog. Assert.Same shows the
            ' global buffer object was not replaced.
            Assert.Equal(2, answerer.Answered.Count)
            Assert.Equal("Open", answerer.Answered(1).Text)
            Assert.Same(before, FormatABG)
            Assert.Equal(&HAB, FormatABG.Header.FormatID)
            Assert.Equal(&H55, frm.hexMfrData5.Value)
        End Using
    End Sub

    <Fact>
    Public Sub NewShowsAnEmptyBufferAndForgetsTheFileName()
        Dim file As String = Path.Combine(dir, "c.fab")
        Using frm As FrmFormatAB = FrmFormatABTests.OpenForm(), answerer As New DialogAnswerer
            frm.SaveFileDialog1.FileName = file
            frm.mnuSaveAs.PerformClick()
            frm.hexMfrData5.txtInput.Text = "55"

            ' New shows a fresh buffer, with MfrData 0 and FormatID &HAB, and forgets the earlier
            ' file. Save then has to ask again, which makes two dialogs in all.
            frm.mnuNew.PerformClick()
            Assert.Equal(0, frm.hexMfrData5.Value)
            Assert.Equal(&HAB, frm.hexFormatID.Value)
            frm.SaveFileDialog1.FileName = Path.Combine(dir, "d.fab")
            frm.mnuSave.PerformClick()
            Assert.Equal(2, answerer.Answered.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim frm As FrmFormatAB = FrmFormatABTests.OpenForm()
        frm.mnuExit.PerformClick()
        ' Exit closes the window and disposes it, so no Using block is needed.
        Assert.True(frm.IsDisposed)
    End Sub
End Class
