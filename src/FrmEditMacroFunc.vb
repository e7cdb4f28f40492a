' Edits one scan-code entry in place as a macro key, a function key or a normal key, chosen by
' bits 6-7 of its Flag byte. On load it fills the key and function name lists from the shared name
' tables and decodes the entry into the controls of the matching panel. The three panels are
' stacked at one position, and the option handlers keep only the chosen one visible. On close with
' OK it encodes the controls of the checked option back into Flag, the two USB code bytes and the
' three PS2 set bytes, and marks the shared key names as modified. The caller must assign
' ScanCodeEntry before the form loads.
Option Explicit On
Option Infer Off

Public Class FrmEditMacroFunc
    ''' <summary>
    ''' The entry is read and overwritten in place. When it is Nothing, Load closes the form with
    ''' Cancel and FormClosed returns without writing anything.
    ''' </summary>
    Public ScanCodeEntry As CFormatAB.CScanCodeEntry

    ''' <summary>
    ''' Writes the entry back only when the dialog closed with OK; any other result leaves the entry
    ''' untouched.
    ''' </summary>
    Private Sub FrmEditMacroFunc_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ScanCodeEntry Is Nothing Then Exit Sub

        If DialogResult = Windows.Forms.DialogResult.OK Then
            ' The key names are built again from the entry at the next tab change.
            Common.FormatABG.IsSKKeyModified = True
            If rbMacroKey.Checked Then
                ' Macro 
                ScanCodeEntry.Flag = &H85
                ScanCodeEntry.USBCode1 = CByte(cboKey0.SelectedIndex)
                ScanCodeEntry.USBCode0 = CByte(cboKey1.SelectedIndex)
                ScanCodeEntry.PS2Set1Code = CByte(cboKey2.SelectedIndex)
                ScanCodeEntry.PS2Set2Code = CByte(cboKey3.SelectedIndex)
                ScanCodeEntry.PS2Set3Code = CByte(cboKey4.SelectedIndex)

            End If
            If rbFunctionKey.Checked Then
                ' Function
                ScanCodeEntry.Flag = 64
                ' USBCode1 becomes a bit mask: make boxes 0-3 set bits 0-3 and break boxes 0-3 set
                ' bits 4-7, matching the decode in Load. With Make0 and Break2 checked it is 1 Or
                ' &H40 = &H41.
                ScanCodeEntry.USBCode1 = 0
                If chkMake0.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or 1
                If chkMake1.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or 2
                If chkMake2.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or 4
                If chkMake3.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or 8
                If chkBreak0.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H10
                If chkBreak1.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H20
                If chkBreak2.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H40
                If chkBreak3.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H80

                ' The four remaining bytes hold indices into the function name list.
                ScanCodeEntry.USBCode0 = CByte(cboFunc0.SelectedIndex)
                ScanCodeEntry.PS2Set1Code = CByte(cboFunc1.SelectedIndex)
                ScanCodeEntry.PS2Set2Code = CByte(cboFunc2.SelectedIndex)
                ScanCodeEntry.PS2Set3Code = CByte(cboFunc3.SelectedIndex)
            End If
            If rbNormalKey.Checked Then
                ' Normal Key
                ScanCodeEntry.Flag = 0
                ' If no page option below is checked, USBCode1 stays 0, which Load reads back as
                ' page 7 with a high part of 0.
                ScanCodeEntry.USBCode1 = 0
                ' The Set3 E0 mark is bit &H40; bits 6-7 at 11 keep the entry a normal key.
                If chkPS2Set3E0.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &HC0
                End If
                ' Bits 3, 2 and 0 carry the other three options, so Set3 E0, Set12 E0 and
                ' shift-numlock together give &HC0 Or &H8 Or &H1 = &HC9.
                If chkPS2Set12E0.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H8
                End If
                If chkPS2Set12NotTypematic.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H4
                End If
                If chkPS2Set12ShiftNumlock.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H1
                End If
                ' USBCode1
                If rbPage1.Checked Then
                    ' Bits 6-7 of USBCode1 select the page (01 page 1, 00 page 7, 10 page C), and
                    ' the low six bits hold the high part of the USB code. Page C with a high
                    ' value of 2 gives &H82.
                    ScanCodeEntry.USBCode1 = CByte(&H40 Or hexUSBCodeHigh.Value)
                End If
                If rbPage7.Checked Then
                    ScanCodeEntry.USBCode1 = CByte(hexUSBCodeHigh.Value)
                End If
                If rbPageC.Checked Then
                    ScanCodeEntry.USBCode1 = CByte(&H80 Or hexUSBCodeHigh.Value)
                End If
                ' USBCode0
                ScanCodeEntry.USBCode0 = CByte(hexUSBCodeLow.Value)
                ScanCodeEntry.PS2Set1Code = CByte(hexPS2Set1.Value)
                ScanCodeEntry.PS2Set2Code = CByte(hexPS2Set2.Value)
                ScanCodeEntry.PS2Set3Code = CByte(hexPS2Set3.Value)
            End If

        End If

    End Sub

    Private Sub FrmEditMacroFunc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim j As Integer
        Dim page As Integer

        ' Moves the function and normal panels onto the macro panel, so the three occupy one spot
        ' and the option handlers switch between them by visibility alone.
        pnlFunction.Left = pnlMacro.Left
        pnlFunction.Top = pnlMacro.Top

        pnlNormal.Left = pnlMacro.Left
        pnlNormal.Top = pnlMacro.Top

        cboKey0.BeginUpdate()
        cboKey1.BeginUpdate()
        cboKey2.BeginUpdate()
        cboKey3.BeginUpdate()
        cboKey4.BeginUpdate()
        ' Adds one item per table slot, including empty slots under a placeholder name, so a list
        ' index always equals the slot number stored in the entry. An unnamed slot &H1A appears as
        ' SKKey1A.
        For i = 0 To Common.FormatABG.SKKeyName.Length - 1
            If Not Common.FormatABG.SKKeyName(i) Is Nothing Then
                cboKey0.Items.Add(Common.FormatABG.SKKeyName(i))
                cboKey1.Items.Add(Common.FormatABG.SKKeyName(i))
                cboKey2.Items.Add(Common.FormatABG.SKKeyName(i))
                cboKey3.Items.Add(Common.FormatABG.SKKeyName(i))
                cboKey4.Items.Add(Common.FormatABG.SKKeyName(i))
            Else
                cboKey0.Items.Add("SKKey" & Hex(i))
                cboKey1.Items.Add("SKKey" & Hex(i))
                cboKey2.Items.Add("SKKey" & Hex(i))
                cboKey3.Items.Add("SKKey" & Hex(i))
                cboKey4.Items.Add("SKKey" & Hex(i))
            End If
        Next i
        cboKey0.SelectedIndex = 0
        cboKey1.SelectedIndex = 0
        cboKey2.SelectedIndex = 0
        cboKey3.SelectedIndex = 0
        cboKey4.SelectedIndex = 0
        cboKey0.EndUpdate()
        cboKey1.EndUpdate()
        cboKey2.EndUpdate()
        cboKey3.EndUpdate()
        cboKey4.EndUpdate()

        cboFunc0.BeginUpdate()
        cboFunc1.BeginUpdate()
        cboFunc2.BeginUpdate()
        cboFunc3.BeginUpdate()
        ' Function names follow the same rule: every slot adds one item, so indices line up with
        ' the stored function numbers.
        For j = 0 To Common.FormatABG.SKFuncName.Length - 1
            If Not Common.FormatABG.SKFuncName(j) Is Nothing Then
                cboFunc0.Items.Add(Common.FormatABG.SKFuncName(j))
                cboFunc1.Items.Add(Common.FormatABG.SKFuncName(j))
                cboFunc2.Items.Add(Common.FormatABG.SKFuncName(j))
                cboFunc3.Items.Add(Common.FormatABG.SKFuncName(j))
            Else
                cboFunc0.Items.Add("null" & Hex(j))
                cboFunc1.Items.Add("null" & Hex(j))
                cboFunc2.Items.Add("null" & Hex(j))
                cboFunc3.Items.Add("null" & Hex(j))
            End If
        Next j
        cboFunc0.SelectedIndex = 0
        cboFunc1.SelectedIndex = 0
        cboFunc2.SelectedIndex = 0
        cboFunc3.SelectedIndex = 0
        cboFunc0.EndUpdate()
        cboFunc1.EndUpdate()
        cboFunc2.EndUpdate()
        cboFunc3.EndUpdate()

        If ScanCodeEntry Is Nothing Then
            DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Else
            ' Bits 6-7 of Flag pick the kind: 01 is a function, 10 is a macro, and both 00 and 11
            ' are a normal key, 11 being how the Set3 E0 mark is stored.
            If (ScanCodeEntry.Flag And &HC0) = &H40 Then
                ' Function
                rbFunctionKey.Checked = True
                chkMake0.Checked = (ScanCodeEntry.USBCode1 And &H1) = &H1
                chkMake1.Checked = (ScanCodeEntry.USBCode1 And &H2) = &H2
                chkMake2.Checked = (ScanCodeEntry.USBCode1 And &H4) = &H4
                chkMake3.Checked = (ScanCodeEntry.USBCode1 And &H8) = &H8
                chkBreak0.Checked = (ScanCodeEntry.USBCode1 And &H10) = &H10
                chkBreak1.Checked = (ScanCodeEntry.USBCode1 And &H20) = &H20
                chkBreak2.Checked = (ScanCodeEntry.USBCode1 And &H40) = &H40
                chkBreak3.Checked = (ScanCodeEntry.USBCode1 And &H80) = &H80
                ' Each stored byte becomes a SelectedIndex, so it must be below the number of
                ' items loaded above, or the assignment throws.
                cboFunc0.SelectedIndex = ScanCodeEntry.USBCode0
                cboFunc1.SelectedIndex = ScanCodeEntry.PS2Set1Code
                cboFunc2.SelectedIndex = ScanCodeEntry.PS2Set2Code
                cboFunc3.SelectedIndex = ScanCodeEntry.PS2Set3Code
            ElseIf (ScanCodeEntry.Flag And &HC0) = &H80 Then
                ' Macro Key
                rbMacroKey.Checked = True
                cboKey0.SelectedIndex = ScanCodeEntry.USBCode1
                cboKey1.SelectedIndex = ScanCodeEntry.USBCode0
                cboKey2.SelectedIndex = ScanCodeEntry.PS2Set1Code
                cboKey3.SelectedIndex = ScanCodeEntry.PS2Set2Code
                cboKey4.SelectedIndex = ScanCodeEntry.PS2Set3Code
            Else
                ' Normal Key
                rbNormalKey.Checked = True
                ' A nonzero masked Flag converts to True, so each box mirrors one flag bit.
                If (ScanCodeEntry.Flag And &H40) Then
                    chkPS2Set3E0.Checked = True
                Else
                    chkPS2Set3E0.Checked = False
                End If
                If (ScanCodeEntry.Flag And &H8) Then
                    chkPS2Set12E0.Checked = True
                Else
                    chkPS2Set12E0.Checked = False
                End If
                If (ScanCodeEntry.Flag And &H4) Then
                    chkPS2Set12NotTypematic.Checked = True
                Else
                    chkPS2Set12NotTypematic.Checked = False
                End If
                If (ScanCodeEntry.Flag And &H1) Then
                    chkPS2Set12ShiftNumlock.Checked = True
                Else
                    chkPS2Set12ShiftNumlock.Checked = False
                End If

                ' USBCode1
                page = ScanCodeEntry.USBCode1 And &HC0
                ' A page value of &HC0 matches none of the three cases and leaves the page options
                ' as they were.
                If page = &H40 Then
                    rbPage1.Checked = True
                ElseIf page = &H80 Then
                    rbPageC.Checked = True
                ElseIf page = &H0 Then
                    rbPage7.Checked = True
                End If
                ' Only the low six bits go to the high-part input, since the page bits were split
                ' off above.
                hexUSBCodeHigh.Value = ScanCodeEntry.USBCode1 And &H3F
                ' USBCode0
                hexUSBCodeLow.Value = ScanCodeEntry.USBCode0
                hexPS2Set1.Value = ScanCodeEntry.PS2Set1Code
                hexPS2Set2.Value = ScanCodeEntry.PS2Set2Code
                hexPS2Set3.Value = ScanCodeEntry.PS2Set3Code
            End If
        End If

        ' Make sure the panel is displayed
        rbMacroKey_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Each option handler acts only when its own button becomes checked, so the event from the
    ''' button being cleared changes nothing. Load also calls this handler directly, because setting
    ''' a button that is already checked raises no event.
    ''' </summary>
    Private Sub rbMacroKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMacroKey.CheckedChanged
        If rbMacroKey.Checked Then
            pnlMacro.Visible = True
            pnlFunction.Visible = False
            pnlNormal.Visible = False
        End If
    End Sub

    Private Sub rbFunctionKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFunctionKey.CheckedChanged
        If rbFunctionKey.Checked Then
            pnlMacro.Visible = False
            pnlFunction.Visible = True
            pnlNormal.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows only the normal-key panel, whose controls FormClosed encodes when this option is
    ''' checked.
    ''' </summary>
    Private Sub rbNormalKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNormalKey.CheckedChanged
        If rbNormalKey.Checked Then
            pnlMacro.Visible = False
            pnlFunction.Visible = False
            pnlNormal.Visible = True
        End If
    End Sub
End Class
