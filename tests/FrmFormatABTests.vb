''' <summary>
''' The main window as the program opens it: FrmFormatAB on the one global buffer FormatABG.
''' </summary>
Public Class FrmFormatABTests

    ''' <summary>
    ''' xUnit runs the constructor before each test, so every test opens on a fresh buffer.
    ''' </summary>
    Public Sub New()
        NewBufferWithDistinctNames()
    End Sub

    ''' <summary>
    ''' A new buffer whose entry i is the normal key Pg7 code i, so every key has its own name.
    ''' </summary>
    Friend Shared Sub NewBufferWithDistinctNames()
        ' The buffer is replaced before any form opens, and the form reads FormatABG when it
        ' loads. Entry i is named "Pg7 - 0" and then Hex(i): 5 gives "Pg7 - 05" and 255 gives "Pg7
        ' - 0FF".
        FormatABG = New CFormatAB
        For i As Integer = 0 To 255
            FormatABG.ScanCodeTable(i).USBCode0 = CByte(i)
        Next
        ' The constructor named the entries while every one was still zero, so the names must be
        ' built again.
        FormatABG.GenerateSKKeyName()
    End Sub

    Friend Shared Function OpenForm() As FrmFormatAB
        Dim frm As New FrmFormatAB
        ' Show loads the form from the current FormatABG. The caller owns the form and disposes
        ' it.
        frm.Show()
        Return frm
    End Function

    Friend Shared Function KeyAt(Of T As UserControl)(ByVal page As TabPage, ByVal tag As String) As T
        ' Tags are strings: matrix keys use their hex position ("1F"), and macro keys use their
        ' decimal index ("255"). Single fails unless exactly one control matches.
        Return page.Controls.OfType(Of T)().Single(Function(k) CStr(k.Tag) = tag)
    End Function

    <Fact>
    Public Sub StartShowsAllTwelveTabs()
        Using frm As FrmFormatAB = OpenForm()
            Assert.True(frm.Visible)
            Assert.Equal(12, frm.tabFAB.TabCount)
        End Using
    End Sub

    <Fact>
    Public Sub HeaderAndSFuncBoxesShowTheBuffer()
        FormatABG.Header.MfrData(7) = &H3C
        FormatABG.Header.Reserved1(6) = &H16
        ' The boxes read the buffer when the form opens, so every value has to be set before
        ' OpenForm.
        FormatABG.SFuncControl.LFnMode = 1
        FormatABG.SFuncControl.SCOStateTable(9) = &H99
        FormatABG.SFuncControl.PWMPowerOnLevel = &H85
        FormatABG.SFuncControl.Reserved1(5) = &H15
        Using frm As FrmFormatAB = OpenForm()
            Assert.Equal(&HAB, frm.hexFormatID.Value)
            Assert.Equal(&H3C, frm.hexMfrData7.Value)
            Assert.Equal(&H16, frm.hexReserved16.Value)
            Assert.Equal(1, frm.cboLFnMode.SelectedIndex)
            Assert.Equal(&H99, frm.hexSCOStateTable09.Value)
            ' &H85 is shown split up: the box shows 5, and the auto key box is checked.
            Assert.Equal(5, frm.hexPWMPowerOnLevel.Value)
            Assert.True(frm.chkPWMAutoKeyOn.Checked)
            Assert.Equal(&H15, frm.hexSFuncReserved15.Value)
        End Using
    End Sub

    <Fact>
    Public Sub CtrlCInAHexBoxIsLeftToTheBoxToCopy()
        Using frm As FrmFormatAB = OpenForm()
            Dim box As TextBox = frm.hexMfrData5.txtInput
            box.Focus()
            ' A key first takes the window's command path, where the menu's shortcuts are; False
            ' passes it on to the box.
            Dim args() As Object = {Message.Create(box.Handle, &H100, New IntPtr(Keys.C), IntPtr.Zero), Keys.Control Or Keys.C}
            ' &H100 is the Win32 WM_KEYDOWN message. ProcessCmdKey is protected, so it is reached
            ' through reflection on the box.
            Assert.False(CBool(GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, args)))
        End Using
    End Sub

    <Fact>
    Public Sub MatrixComboOffersEveryKeyAndKeepsTheChosenOne()
        Using frm As FrmFormatAB = OpenForm()
            frm.tabFAB.SelectedIndex = 2
            ' Tab 2 is Matrix0, tab 3 is Matrix1 and so on. Matrix keys are tagged by position in
            ' hex.
            Dim key As UCFABMatrix0Key = KeyAt(Of UCFABMatrix0Key)(frm.tpgMatrix0, "1F")
            key.cboKey.Focus()
            Assert.Equal(256, key.cboKey.Items.Count)
            key.cboKey.SelectedIndex = 5
            ' Focus then moves away, and switching tabs away and back redraws the page from the
            ' buffer. The chosen entry has to be in Matrix0 by then.
            KeyAt(Of UCFABMatrix0Key)(frm.tpgMatrix0, "20").cboKey.Focus()

            frm.tabFAB.SelectedIndex = 3
            frm.tabFAB.SelectedIndex = 2
            Assert.Equal(5, FormatABG.Matrix0(&H1F))
            Assert.Equal("Pg7 - 05", key.cboKey.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearButtonsEmptyEachMatrixAndItsPage()
        Dim matrices As Byte()() = {FormatABG.Matrix0, FormatABG.Matrix1, FormatABG.Matrix2, FormatABG.Matrix3}
        For Each m As Byte() In matrices
            ' &H9F is the last of the 160 positions in each matrix.
            m(&H9F) = 7
        Next
        Using frm As FrmFormatAB = OpenForm()
            Dim buttons() As Button = {frm.btnClearMatrix0, frm.btnClearMatrix1, frm.btnClearMatrix2, frm.btnClearMatrix3}
            For i As Integer = 0 To 3
                frm.tabFAB.SelectedIndex = 2 + i
                ' The key control's first child shows the name of the entry at that position.
                ' After Clear it shows entry 0's name.
                Assert.Equal("Pg7 - 07", KeyAt(Of UserControl)(frm.tabFAB.SelectedTab, "9F").Controls(0).Text)
                buttons(i).PerformClick()
                Assert.All(matrices(i), Sub(b) Assert.Equal(0, b))
                Assert.Equal("Pg7 - 00", KeyAt(Of UserControl)(frm.tabFAB.SelectedTab, "9F").Controls(0).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CopyButtonsCopyMatrix0AndMatrix2ToTheirDestinations()
        FormatABG.Matrix0(&H10) = 7
        FormatABG.Matrix2(&H20) = 9
        Using frm As FrmFormatAB = OpenForm()
            ' The Matrix3 page is shown once before the copy, so the later check shows that a page
            ' already filled is updated.
            frm.tabFAB.SelectedIndex = 5
            frm.tabFAB.SelectedIndex = 4
            frm.btnCopyMatrix2To3.PerformClick()
            Assert.Equal(FormatABG.Matrix2, FormatABG.Matrix3)
            Assert.Equal("Pg7 - 09", KeyAt(Of UCFABMatrix3Key)(frm.tpgMatrix3, "20").cboKey.Text)

            frm.tabFAB.SelectedIndex = 2
            ' The three copy-to buttons sit on the Matrix0 tab, and each overwrites a whole
            ' destination matrix.
            For Each b As Button In {frm.btnCopyToMatrix1, frm.btnCopyToMatrix2, frm.btnCopyToMatrix3}
                b.PerformClick()
            Next
            Assert.Equal(FormatABG.Matrix0, FormatABG.Matrix1)
            Assert.Equal(FormatABG.Matrix0, FormatABG.Matrix2)
            Assert.Equal(FormatABG.Matrix0, FormatABG.Matrix3)
            Assert.Equal("Pg7 - 07", KeyAt(Of UCFABMatrix3Key)(frm.tpgMatrix3, "10").cboKey.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MacroFuncKeyTabsShowEachEntryWithItsName()
        Using frm As FrmFormatAB = OpenForm()
            frm.tabFAB.SelectedIndex = 6
            ' Tab 6 is tpgMacroKeys0, which holds entry 255.
            Dim key As UCFABMacroKey = KeyAt(Of UCFABMacroKey)(frm.tpgMacroKeys0, "255")
            Assert.Equal("Key 255 (Pg7 - 0FF)", key.lblSKeyName.Text)
            Assert.Equal("Pg7 - 0FF", key.lblUSBCode.Text)
        End Using
    End Sub
End Class
