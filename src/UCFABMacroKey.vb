''' <summary>
''' User control that shows one scan-code table entry, chosen by the control's Tag, in one of three
''' panels. On load, the function and normal panels are moved onto the macro panel's position.
''' LoadData then reads the entry and uses the top two bits of its Flag to pick a panel: 0x40 shows
''' function names, 0x80 shows key names, and any other value shows raw codes. The edit button opens
''' a dialog on the same entry and reloads only after OK.
''' </summary>
Public Class UCFABMacroKey
    Private IsInInit As Boolean

    Private Sub UCFABMacroKey_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The panels are stacked, so LoadData changes the view by toggling visibility alone.
        pnlFunction.Left = pnlMacro.Left
        pnlFunction.Top = pnlMacro.Top
        pnlNormal.Left = pnlMacro.Left
        pnlNormal.Top = pnlMacro.Top
        LoadData()
    End Sub

    Public Sub LoadData()
        ' With no Tag there is nothing to look up. Any exception below is swallowed, so the panels
        ' keep their previous state.
        If Not Tag Is Nothing Then
            Try
                Dim sEntry As CFormatAB.CScanCodeEntry = Common.FormatABG.ScanCodeTable(Tag)
                lblSKeyName.Text = "Key " + Tag + " (" + Common.FormatABG.SKKeyName(Tag) + ")"
                ' For example, Flag 0x4C And 0xC0 gives 0x40, which selects the function panel.
                ' Flag 0xC0 falls through to the raw-code panel.
                If (sEntry.Flag And &HC0) = &H40 Then
                    lblControl.Text = Hex(sEntry.USBCode1)
                    lblFunc0.Text = Common.FormatABG.SKFuncName(sEntry.USBCode0)
                    lblFunc1.Text = Common.FormatABG.SKFuncName(sEntry.PS2Set1Code)
                    lblFunc2.Text = Common.FormatABG.SKFuncName(sEntry.PS2Set2Code)
                    lblFunc3.Text = Common.FormatABG.SKFuncName(sEntry.PS2Set3Code)
                    pnlFunction.Visible = True
                    pnlMacro.Visible = False
                    pnlNormal.Visible = False
                ElseIf (sEntry.Flag And &HC0) = &H80 Then
                    lblKey0.Text = Common.FormatABG.SKKeyName(sEntry.USBCode1)
                    lblKey1.Text = Common.FormatABG.SKKeyName(sEntry.USBCode0)
                    lblKey2.Text = Common.FormatABG.SKKeyName(sEntry.PS2Set1Code)
                    lblKey3.Text = Common.FormatABG.SKKeyName(sEntry.PS2Set2Code)
                    lblKey4.Text = Common.FormatABG.SKKeyName(sEntry.PS2Set3Code)
                    pnlFunction.Visible = False
                    pnlMacro.Visible = True
                    pnlNormal.Visible = False
                Else
                    lblNormalControl.Text = Hex(sEntry.Flag)
                    ' The top two bits of USBCode1 name the page. Its low six bits and USBCode0
                    ' form the code: 0x47 and 0x1A give "Pg1 - 71A". Hex adds no zero padding.
                    Select Case sEntry.USBCode1 And &HC0
                        Case 0
                            lblUSBCode.Text = "Pg7"
                        Case 64
                            lblUSBCode.Text = "Pg1"
                        Case 128
                            lblUSBCode.Text = "PgC"
                        Case Else
                            lblUSBCode.Text = "Pg?"
                    End Select
                    lblUSBCode.Text &= " - " & Hex(sEntry.USBCode1 And &H3F) & Hex(sEntry.USBCode0)
                    ' This branch runs only when the top bits are 00 or 11, so bit 0x40 is set
                    ' here only for 0xC0 entries.
                    If sEntry.Flag And &H40 Then
                        lblPS2Set3Code.Text = "E0 " & Hex(sEntry.PS2Set3Code)
                    Else
                        lblPS2Set3Code.Text = Hex(sEntry.PS2Set3Code)
                    End If
                    If sEntry.Flag And 8 Then
                        lblPS2Set1Code.Text = "E0 " & Hex(sEntry.PS2Set1Code)
                        lblPS2Set2Code.Text = "E0 " & Hex(sEntry.PS2Set2Code)
                    Else
                        lblPS2Set1Code.Text = Hex(sEntry.PS2Set1Code)
                        lblPS2Set2Code.Text = Hex(sEntry.PS2Set2Code)
                    End If
                    pnlFunction.Visible = False
                    pnlMacro.Visible = False
                    pnlNormal.Visible = True
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim fm As New FrmEditMacroFunc
        fm.ScanCodeEntry = Common.FormatABG.ScanCodeTable(Tag)
        If fm.ShowDialog = Windows.Forms.DialogResult.OK Then LoadData()
    End Sub
End Class
