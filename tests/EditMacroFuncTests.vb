''' <summary>
''' Editing scan code entries from the MacroFuncKey tabs: UCFABMacroKey's Edit button opens
''' FrmEditMacroFunc, whose controls the test fills in while the dialog is shown.
''' </summary>
Public Class EditMacroFuncTests
    Implements IDisposable

    Private ReadOnly frm As FrmFormatAB

    Public Sub New()
        ' Entry i becomes Pg7 code i, so each test finds known names and an untouched USBCode0
        ' equal to the entry's index.
        FrmFormatABTests.NewBufferWithDistinctNames()
        frm = FrmFormatABTests.OpenForm()
        ' Tab 6 holds the entries tagged 250 to 255 that most of these tests edit.
        frm.tabFAB.SelectedIndex = 6
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
    End Sub

    Private Function Key(ByVal tag As String) As UCFABMacroKey
        ' The key is looked up on whichever tab is selected at call time, so a test that switches
        ' tabs finds keys on its new page.
        Return FrmFormatABTests.KeyAt(Of UCFABMacroKey)(frm.tabFAB.SelectedTab, tag)
    End Function

    ''' <summary>
    ''' Clicks the entry's Edit button and hands the dialog to answer while it is shown.
    ''' </summary>
    Private Sub Edit(ByVal tag As String, ByVal answer As Action(Of FrmEditMacroFunc))
        ' The answer runs inside the dialog's message loop while the click is still in progress.
        ' Assert.Single then checks that the click showed exactly one dialog.
        Using answerer As New DialogAnswerer(Sub(f) answer(CType(f, FrmEditMacroFunc)))
            Key(tag).btnEdit.PerformClick()
            Assert.Single(answerer.Answered)
        End Using
    End Sub

    <Fact>
    Public Sub MacroKeyStoresFiveKeyIndexesAndShowsTheirNames()
        Edit("250", Sub(d)
                        ' There is one choice per ScanCodeTable entry, so a selected index is an
                        ' entry index.
                        Assert.Equal(256, d.cboKey0.Items.Count)
                        d.rbMacroKey.Checked = True
                        Assert.True(d.pnlMacro.Visible)
                        d.cboKey0.SelectedIndex = 1
                        d.cboKey1.SelectedIndex = 2
                        d.cboKey2.SelectedIndex = 3
                        d.cboKey3.SelectedIndex = 4
                        d.cboKey4.SelectedIndex = 255
                        d.btnOK.PerformClick()
                    End Sub)

        Dim entry As CFormatAB.CScanCodeEntry = FormatABG.ScanCodeTable(250)
        ' The five chosen indexes land in the five bytes after Flag, in order. &H85 And &HC0 is
        ' &H80, which GenerateSKKeyName names as a macro.
        Assert.Equal({&H85, 1, 2, 3, 4, 255}, {entry.Flag, entry.USBCode1, entry.USBCode0, entry.PS2Set1Code, entry.PS2Set2Code, entry.PS2Set3Code})
        Dim k As UCFABMacroKey = Key("250")
        Assert.True(k.pnlMacro.Visible)
        ' Each label shows the name of the entry it points at. Entry 255 is "Pg7 - 0FF" because
        ' Hex(0) and Hex(255) are joined.
        Assert.Equal({"Pg7 - 01", "Pg7 - 02", "Pg7 - 03", "Pg7 - 04", "Pg7 - 0FF"}, {k.lblKey0.Text, k.lblKey1.Text, k.lblKey2.Text, k.lblKey3.Text, k.lblKey4.Text})
        ' Reopening checks that the dialog loads the stored entry back. Cancel leaves it as it is.
        Edit("250", Sub(d)
                        Assert.True(d.rbMacroKey.Checked)
                        Assert.Equal({1, 2, 3, 4, 255}, {d.cboKey0.SelectedIndex, d.cboKey1.SelectedIndex, d.cboKey2.SelectedIndex, d.cboKey3.SelectedIndex, d.cboKey4.SelectedIndex})
                        d.btnCancel.PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub FunctionKeyPacksMakeAndBreakBitsAndShowsTheFunctions()
        Edit("251", Sub(d)
                        ' Index 8 is "Alert LED", the last named SKFuncName slot, so the combos
                        ' list those names in slot order.
                        Assert.Equal("Alert LED", d.cboFunc0.Items(8))
                        d.rbFunctionKey.Checked = True
                        Assert.True(d.pnlFunction.Visible)
                        d.chkMake0.Checked = True
                        d.chkMake1.Checked = True
                        d.chkBreak2.Checked = True
                        d.cboFunc0.SelectedIndex = 1
                        d.cboFunc1.SelectedIndex = 5
                        d.btnOK.PerformClick()
                    End Sub)

        Dim entry As CFormatAB.CScanCodeEntry = FormatABG.ScanCodeTable(251)
        ' The three boxes give USBCode1 &H43: &H01 and &H02 for make 0 and 1, &H40 for break 2.
        ' The four function combos fill USBCode0 and the three PS/2 bytes in order.
        Assert.Equal({&H40, &H43, 1, 5, 0, 0}, {entry.Flag, entry.USBCode1, entry.USBCode0, entry.PS2Set1Code, entry.PS2Set2Code, entry.PS2Set3Code})
        Dim k As UCFABMacroKey = Key("251")
        Assert.True(k.pnlFunction.Visible)
        ' lblControl shows USBCode1 in hex. The function labels show SKFuncName slots 1, 5 and 0.
        Assert.Equal({"43", "LFn", "PWM", "None"}, {k.lblControl.Text, k.lblFunc0.Text, k.lblFunc1.Text, k.lblFunc2.Text})
        Edit("251", Sub(d)
                        Assert.True(d.rbFunctionKey.Checked)
                        Assert.Equal({True, True, False, False, False, False, True, False},
                                     {d.chkMake0.Checked, d.chkMake1.Checked, d.chkMake2.Checked, d.chkMake3.Checked,
                                      d.chkBreak0.Checked, d.chkBreak1.Checked, d.chkBreak2.Checked, d.chkBreak3.Checked})
                        Assert.Equal({1, 5, 0, 0}, {d.cboFunc0.SelectedIndex, d.cboFunc1.SelectedIndex, d.cboFunc2.SelectedIndex, d.cboFunc3.SelectedIndex})
                        d.btnCancel.PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub NormalKeyPacksPageE0FlagsAndCodes()
        Edit("252", Sub(d)
                        Assert.True(d.pnlNormal.Visible)
                        d.rbPageC.Checked = True
                        d.hexUSBCodeHigh.Value = 2
                        d.hexUSBCodeLow.Value = &H23
                        d.chkPS2Set12E0.Checked = True
                        d.chkPS2Set3E0.Checked = True
                        d.hexPS2Set1.Value = &H4A
                        d.hexPS2Set2.Value = &H5B
                        d.hexPS2Set3.Value = &H6C
                        d.btnOK.PerformClick()
                    End Sub)

        Dim entry As CFormatAB.CScanCodeEntry = FormatABG.ScanCodeTable(252)
        ' Page C puts 2 in the top two bits of USBCode1, so (2 << 6) Or 2 gives &H82. With both E0
        ' boxes set, Flag is &HC8; its &HC0 bits still make it a normal key.
        Assert.Equal({&HC8, &H82, &H23, &H4A, &H5B, &H6C}, {entry.Flag, entry.USBCode1, entry.USBCode0, entry.PS2Set1Code, entry.PS2Set2Code, entry.PS2Set3Code})
        Dim k As UCFABMacroKey = Key("252")
        Assert.True(k.pnlNormal.Visible)
        ' Set 1 and Set 2 share one E0 box, so both of their labels gain the "E0 " prefix.
        Assert.Equal({"PgC - 223", "E0 4A", "E0 5B", "E0 6C"}, {k.lblUSBCode.Text, k.lblPS2Set1Code.Text, k.lblPS2Set2Code.Text, k.lblPS2Set3Code.Text})
        Edit("252", Sub(d)
                        Assert.True(d.rbNormalKey.Checked AndAlso d.rbPageC.Checked AndAlso d.chkPS2Set12E0.Checked AndAlso d.chkPS2Set3E0.Checked)
                        Assert.Equal({2L, &H23L, &H4AL, &H5BL, &H6CL}, {d.hexUSBCodeHigh.Value, d.hexUSBCodeLow.Value, d.hexPS2Set1.Value, d.hexPS2Set2.Value, d.hexPS2Set3.Value})
                        d.btnCancel.PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub NormalKeyKeepsTheHiddenFlagsAndPage1()
        ' Flag &H5 has no bits in &HC0, so the entry is a normal key. USBCode1 &H41 >> 6 selects
        ' page 1.
        FormatABG.ScanCodeTable(253).Flag = &H5
        FormatABG.ScanCodeTable(253).USBCode1 = &H41
        ' OK with nothing changed must write back both bytes exactly as they were stored.
        Edit("253", Sub(d) d.btnOK.PerformClick())
        Assert.Equal(&H5, FormatABG.ScanCodeTable(253).Flag)
        Assert.Equal(&H41, FormatABG.ScanCodeTable(253).USBCode1)
    End Sub

    <Fact>
    Public Sub CancelAndClosingLeaveTheEntryAsItWas()
        ' The same entry is left once by Cancel and once by closing the window. Both ways must
        ' keep the buffer's values, 254 included.
        For Each leave As Action(Of FrmEditMacroFunc) In {Sub(d As FrmEditMacroFunc) d.btnCancel.PerformClick(), Sub(d As FrmEditMacroFunc) d.Close()}
            Edit("254", Sub(d)
                            d.rbMacroKey.Checked = True
                            d.cboKey0.SelectedIndex = 9
                            leave(d)
                        End Sub)
            Assert.Equal({0, 0, 254}, {FormatABG.ScanCodeTable(254).Flag, FormatABG.ScanCodeTable(254).USBCode1, FormatABG.ScanCodeTable(254).USBCode0})
            ' The flag is still False from NewBufferWithDistinctNames, so neither way of leaving
            ' asked for the names to be rebuilt.
            Assert.False(FormatABG.IsSKKeyModified)
        Next
    End Sub

    <Fact>
    Public Sub AfterAnEditChangingTabsShowsTheNewNameEverywhere()
        ' Matrix0 position 5 points at entry 200, so the Matrix0 page has to show that entry's new
        ' name.
        FormatABG.Matrix0(5) = 200
        frm.tabFAB.SelectedIndex = 8
        Edit("200", Sub(d)
                        d.rbFunctionKey.Checked = True
                        d.btnOK.PerformClick()
                    End Sub)

        frm.tabFAB.SelectedIndex = 2
        ' Entry 200 is now a function key, named from Hex(200) = "C8".
        Assert.Equal("Function C8", FrmFormatABTests.KeyAt(Of UCFABMatrix0Key)(frm.tpgMatrix0, "5").cboKey.Text)
        frm.tabFAB.SelectedIndex = 8
        ' The header label wraps the entry's index and its current name as "Key i (name)".
        Assert.Equal("Key 200 (Function C8)", Key("200").lblSKeyName.Text)
    End Sub

    <Fact>
    Public Sub HelpAboutOpensWithTitleProductAndVersionAndOKCloses()
        Dim about As FrmAbout = Nothing
        Using answerer As New DialogAnswerer(Sub(f)
                                                 about = CType(f, FrmAbout)
                                                 Assert.Equal("About FlexKeyMatrixEditor", about.Text)
                                                 Assert.Equal("FlexKeyMatrixEditor", about.LabelProductName.Text)
                                                 Assert.Equal("Version 1.0.0", about.LabelVersion.Text)
                                                 about.OKButton.PerformClick()
                                             End Sub)
            frm.mnuAbout.PerformClick()
        End Using
        ' Clicking OK closes the About form and also disposes it.
        Assert.True(about.IsDisposed)
    End Sub
End Class
