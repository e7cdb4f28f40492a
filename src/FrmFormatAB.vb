' Edits the Format AB buffer held in FormatABG through a tabbed form, with menu commands to
' create, open and save it. Data moves from the buffer into the controls only when needed:
' selecting a tab calls LoadData for the page behind that tab. A per-page _IsLoaded flag stops
' that page from being refilled until MarkPagesUnloaded or a button handler clears the flag. Data
' moves back from the controls to the buffer only in SaveGuiToBuf, just before WriteFile, and that
' copy covers only the header and SFunc boxes. Any action that replaces or rewrites the buffer
' must clear the matching flags before it reloads, or the controls keep showing old values.
Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

#Region "Properties"
    ''' <summary>
    ''' An empty name means no file has been chosen yet. mnuSave_Click then routes to Save As, and
    ''' mnuNew_Click returns the form to this state.
    ''' </summary>
    Private FileName As String = ""
    Private ViewMode As String = "Advanced"
    ''' <summary>
    ''' Stays True until FrmFormatAB_Load has filled the Basic page, so tabFAB_SelectedIndexChanged
    ''' does nothing before that point.
    ''' </summary>
    Private IsInInit As Boolean = True
    ''' <summary>
    ''' LoadData reads these flags: while a flag is True, its page is not refilled from FormatABG.
    ''' BasicPages_IsLoaded covers the header boxes and the SFunc boxes together.
    ''' </summary>
    Private BasicPages_IsLoaded As Boolean = False
    Private SFuncPage_IsLoaded As Boolean = False
    Private Matrix0Page_IsLoaded As Boolean = False
    Private Matrix1Page_IsLoaded As Boolean = False
    Private Matrix2Page_IsLoaded As Boolean = False
    Private Matrix3Page_IsLoaded As Boolean = False
    Private MacroKeysPage_IsLoaded As Boolean = False
    Private FuncKeysPage_IsLoaded As Boolean = False
#End Region

    Private Sub FrmFormatAB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Only the Basic page is filled at start; every other tab is filled the first time it is
        ' selected.
        LoadData("Basic")
        IsInInit = False
    End Sub

    ''' <summary>
    ''' Shows FormatABG on a page: "Basic" fills the Header Registers and SFunc boxes, the reverse
    ''' of SaveGuiToBuf; "Matrix0" to "Matrix3" the keys of that matrix tab; "MacroKeys" the keys
    ''' of all six MacroFuncKey tabs. A page loads once, until its _IsLoaded flag is cleared.
    ''' </summary>
    Private Sub LoadData(ByVal page As String)
        Select Case page
            Case "Basic"
                ' Edits in these boxes live only in the controls until SaveGuiToBuf runs, so
                ' refilling the page here would throw away unsaved edits.
                If BasicPages_IsLoaded Then Exit Sub
                hexFormatID.Value = FormatABG.Header.FormatID
                ' The prefix "hexReserved0" with indexes 0 to 6 gives hexReserved00 to
                ' hexReserved06, the same boxes that SaveGuiToBuf reads back.
                LoadHexBoxes("hexReserved0", FormatABG.Header.Reserved0)
                LoadHexBoxes("hexMfrData", FormatABG.Header.MfrData)
                LoadHexBoxes("hexReserved1", FormatABG.Header.Reserved1)
                hexDebounceDownTime.Value = FormatABG.Header.DebounceDownTime
                hexDebounceUpTime.Value = FormatABG.Header.DebounceUpTime
                LoadHexBoxes("hexReserved2", FormatABG.Header.Reserved2)

                With FormatABG.SFuncControl
                    ' The stored value is used as an item index, so it must fall within the combo
                    ' box's item count; a value outside that range makes the SelectedIndex setter
                    ' throw ArgumentOutOfRangeException.
                    cboLFnMode.SelectedIndex = .LFnMode
                    cboRFnMode.SelectedIndex = .RFnMode
                    hexGPOPowerOnState.Value = .GPOPowerOnState
                    hexGPOConfig0.Value = .GPOConfig0
                    hexGPOConfig1.Value = .GPOConfig1
                    hexSCOStateNum.Value = .SCOStateNum
                    hexSCOPowerOnState.Value = .SCOPowerOnState
                    ' The "00" format gives two-digit names, so index 3 maps to hexSCOStateTable03
                    ' and index 12 maps to hexSCOStateTable12, matching SaveGuiToBuf.
                    LoadHexBoxes("hexSCOStateTable", .SCOStateTable, "00")
                    hexSCOGPOMask.Value = .SCOGPOMask
                    hexPWMPeriod.Value = .PWMPeriod
                    hexPWMLevelNum.Value = .PWMLevelNum
                    ' The check box owns bit 7, as in SaveGuiToBuf.
                    hexPWMPowerOnLevel.Value = .PWMPowerOnLevel And &H7F
                    ' For example, a stored value of &H85 shows as &H05 in the box, with the check
                    ' box ticked.
                    chkPWMAutoKeyOn.Checked = (.PWMPowerOnLevel And &H80) <> 0
                    LoadHexBoxes("hexPWMLevelTable", .PWMLevelTable, "00")
                    hexPWMAutoOffTime.Value = .PWMAutoOffTime
                    hexLEDInverted.Value = .LEDInverted
                    LoadHexBoxes("hexSFuncReserved0", .Reserved0)
                    hexSuspendControl.Value = .SuspendControl
                    hexEmergencyLEDAutoOffTime.Value = .EmergencyLEDAutoOffTime
                    LoadHexBoxes("hexSFuncReserved1", .Reserved1)
                End With
                BasicPages_IsLoaded = True
            Case "Matrix0"
                If Matrix0Page_IsLoaded Then Exit Sub
                ' Controls.OfType looks only at the direct children of the tab page, so a key
                ' control placed inside another container on the page would not be loaded.
                For Each key As UCFABMatrix0Key In tpgMatrix0.Controls.OfType(Of UCFABMatrix0Key)()
                    key.LoadData()
                Next
                Matrix0Page_IsLoaded = True
            Case "Matrix1"
                If Matrix1Page_IsLoaded Then Exit Sub
                For Each key As UCFABMatrix1Key In tpgMatrix1.Controls.OfType(Of UCFABMatrix1Key)()
                    key.LoadData()
                Next
                Matrix1Page_IsLoaded = True
            Case "Matrix2"
                If Matrix2Page_IsLoaded Then Exit Sub
                For Each key As UCFABMatrix2Key In tpgMatrix2.Controls.OfType(Of UCFABMatrix2Key)()
                    key.LoadData()
                Next
                Matrix2Page_IsLoaded = True
            Case "Matrix3"
                If Matrix3Page_IsLoaded Then Exit Sub
                For Each key As UCFABMatrix3Key In tpgMatrix3.Controls.OfType(Of UCFABMatrix3Key)()
                    key.LoadData()
                Next
                Matrix3Page_IsLoaded = True
            Case "MacroKeys"
                If MacroKeysPage_IsLoaded Then Exit Sub
                ' The six macro tabs share one flag, so selecting any one of them fills the keys
                ' of all six at once.
                For Each tpg As TabPage In {tpgMacroKeys0, tpgMacroKeys1, tpgMacroKeys2, tpgMacroKeys3, tpgMacroKeys4, tpgMacroKeys5}
                    For Each key As UCFABMacroKey In tpg.Controls.OfType(Of UCFABMacroKey)()
                        key.LoadData()
                    Next
                Next
                MacroKeysPage_IsLoaded = True
        End Select
    End Sub

    ''' <summary>
    ''' Fills the boxes named prefix plus index, the index written with digits ("00" pads to two),
    ''' from values.
    ''' </summary>
    Private Sub LoadHexBoxes(ByVal prefix As String, ByVal values() As Byte, Optional ByVal digits As String = "0")
        ' The loop length comes from values.Length, so the array must not be longer than the set
        ' of boxes. Controls.Find with True searches every nested control of tabFAB, so a box on
        ' any tab page is found. Indexing (0) throws if no control has the built name, and CType
        ' fails if the control is not a UCHexTextBox.
        Dim i As Integer

        ' With the default "0" format there is no padding: i = 3 gives "hexMfrData3" and i = 19
        ' gives "hexMfrData19".
        For i = 0 To values.Length - 1
            CType(tabFAB.Controls.Find(prefix & i.ToString(digits), True)(0), UCHexTextBox).Value = values(i)
        Next
    End Sub

    ''' <summary>
    ''' Clears the flags that LoadData checks, so each page refills from FormatABG the next time it
    ''' is asked for. Only the page behind the current tab reloads straight away, through the
    ''' caller; the others wait until their tab is selected.
    ''' </summary>
    Private Sub MarkPagesUnloaded()
        BasicPages_IsLoaded = False
        Matrix0Page_IsLoaded = False
        Matrix1Page_IsLoaded = False
        Matrix2Page_IsLoaded = False
        Matrix3Page_IsLoaded = False
        MacroKeysPage_IsLoaded = False
    End Sub

    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        ' A fresh buffer replaces the old one. The flags are cleared next, so no page keeps
        ' showing the old buffer's values.
        FormatABG = New CFormatAB
        FileName = ""
        MarkPagesUnloaded()
        ' Calls the tab handler directly to refill the visible tab, because no tab-change event
        ' fires here.
        tabFAB_SelectedIndexChanged(tabFAB, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' A file of the wrong length is refused with a message, and the buffer stays as it was.
    ''' </summary>
    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Any False result from ReadFile is reported as a wrong length, using CFormatAB.FileSize
        ' in the message.
        If Not FormatABG.ReadFile(OpenFileDialog1.FileName) Then
            MessageBox.Show(OpenFileDialog1.FileName & " is not a Format AB file: it must be " & _
                CFormatAB.FileSize & " bytes long.", "Open", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' FileName is set only after a successful read, so a later Save never writes to a file
        ' that was refused.
        FileName = OpenFileDialog1.FileName
        MarkPagesUnloaded()
        tabFAB_SelectedIndexChanged(tabFAB, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' With no file name yet, Save asks for one as Save As does.
    ''' </summary>
    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        ' With no name, Save As asks for one, stores it and calls back here. FileName is then
        ' non-empty, so the Else branch writes the file and the calls do not loop. If the dialog
        ' is cancelled, nothing is written.
        If FileName = "" Then
            mnuSaveAs_Click(sender, e)
        Else
            ' Copies the controls into the buffer before writing; without this step, edits in the
            ' header and SFunc boxes would not reach the file.
            SaveGuiToBuf()
            FormatABG.WriteFile(FileName)
        End If
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The name is stored before calling mnuSave_Click so that handler takes its writing
        ' branch.
        FileName = SaveFileDialog1.FileName
        mnuSave_Click(sender, e)
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub SaveGuiToBuf()
        ' Validate runs validation on the focused control, so a value still being typed is
        ' committed before the Value properties below are read.
        Me.Validate()
        hexFormatID.Value = FormatABG.Header.FormatID
        ' Each assignment pairs buffer index n with the box named prefix plus n, the same names
        ' LoadHexBoxes builds when loading; adding a byte to an array needs both a new box and a
        ' new line here.
        FormatABG.Header.Reserved0(0) = hexReserved00.Value
        FormatABG.Header.Reserved0(1) = hexReserved01.Value
        FormatABG.Header.Reserved0(2) = hexReserved02.Value
        FormatABG.Header.Reserved0(3) = hexReserved03.Value
        FormatABG.Header.Reserved0(4) = hexReserved04.Value
        FormatABG.Header.Reserved0(5) = hexReserved05.Value
        FormatABG.Header.Reserved0(6) = hexReserved06.Value

        FormatABG.Header.MfrData(0) = hexMfrData0.Value
        FormatABG.Header.MfrData(1) = hexMfrData1.Value
        FormatABG.Header.MfrData(2) = hexMfrData2.Value
        FormatABG.Header.MfrData(3) = hexMfrData3.Value
        FormatABG.Header.MfrData(4) = hexMfrData4.Value
        FormatABG.Header.MfrData(5) = hexMfrData5.Value
        FormatABG.Header.MfrData(6) = hexMfrData6.Value
        FormatABG.Header.MfrData(7) = hexMfrData7.Value
        FormatABG.Header.MfrData(8) = hexMfrData8.Value
        FormatABG.Header.MfrData(9) = hexMfrData9.Value
        FormatABG.Header.MfrData(10) = hexMfrData10.Value
        FormatABG.Header.MfrData(11) = hexMfrData11.Value
        FormatABG.Header.MfrData(12) = hexMfrData12.Value
        FormatABG.Header.MfrData(13) = hexMfrData13.Value
        FormatABG.Header.MfrData(14) = hexMfrData14.Value
        FormatABG.Header.MfrData(15) = hexMfrData15.Value
        FormatABG.Header.MfrData(16) = hexMfrData16.Value
        FormatABG.Header.MfrData(17) = hexMfrData17.Value
        FormatABG.Header.MfrData(18) = hexMfrData18.Value
        FormatABG.Header.MfrData(19) = hexMfrData19.Value

        FormatABG.Header.Reserved1(0) = hexReserved10.Value
        FormatABG.Header.Reserved1(1) = hexReserved11.Value
        FormatABG.Header.Reserved1(2) = hexReserved12.Value
        FormatABG.Header.Reserved1(3) = hexReserved13.Value
        FormatABG.Header.Reserved1(4) = hexReserved14.Value
        FormatABG.Header.Reserved1(5) = hexReserved15.Value
        FormatABG.Header.Reserved1(6) = hexReserved16.Value
        FormatABG.Header.Reserved1(7) = hexReserved17.Value

        FormatABG.Header.DebounceDownTime = hexDebounceDownTime.Value
        FormatABG.Header.DebounceUpTime = hexDebounceUpTime.Value

        FormatABG.Header.Reserved2(0) = hexReserved20.Value
        FormatABG.Header.Reserved2(1) = hexReserved21.Value


        ' The combo box's SelectedIndex is stored as the mode, the reverse of LoadData; when
        ' nothing is selected, SelectedIndex is -1.
        FormatABG.SFuncControl.LFnMode = cboLFnMode.SelectedIndex
        FormatABG.SFuncControl.RFnMode = cboRFnMode.SelectedIndex

        FormatABG.SFuncControl.GPOPowerOnState = hexGPOPowerOnState.Value
        FormatABG.SFuncControl.GPOConfig0 = hexGPOConfig0.Value
        FormatABG.SFuncControl.GPOConfig1 = hexGPOConfig1.Value
        FormatABG.SFuncControl.SCOStateNum = hexSCOStateNum.Value

        FormatABG.SFuncControl.SCOPowerOnState = hexSCOPowerOnState.Value

        FormatABG.SFuncControl.SCOStateTable(0) = hexSCOStateTable00.Value
        FormatABG.SFuncControl.SCOStateTable(1) = hexSCOStateTable01.Value
        FormatABG.SFuncControl.SCOStateTable(2) = hexSCOStateTable02.Value
        FormatABG.SFuncControl.SCOStateTable(3) = hexSCOStateTable03.Value
        FormatABG.SFuncControl.SCOStateTable(4) = hexSCOStateTable04.Value
        FormatABG.SFuncControl.SCOStateTable(5) = hexSCOStateTable05.Value
        FormatABG.SFuncControl.SCOStateTable(6) = hexSCOStateTable06.Value
        FormatABG.SFuncControl.SCOStateTable(7) = hexSCOStateTable07.Value
        FormatABG.SFuncControl.SCOStateTable(8) = hexSCOStateTable08.Value
        FormatABG.SFuncControl.SCOStateTable(9) = hexSCOStateTable09.Value
        FormatABG.SFuncControl.SCOStateTable(10) = hexSCOStateTable10.Value
        FormatABG.SFuncControl.SCOStateTable(11) = hexSCOStateTable11.Value
        FormatABG.SFuncControl.SCOStateTable(12) = hexSCOStateTable12.Value
        FormatABG.SFuncControl.SCOStateTable(13) = hexSCOStateTable13.Value
        FormatABG.SFuncControl.SCOStateTable(14) = hexSCOStateTable14.Value
        FormatABG.SFuncControl.SCOStateTable(15) = hexSCOStateTable15.Value

        FormatABG.SFuncControl.SCOGPOMask = hexSCOGPOMask.Value

        FormatABG.SFuncControl.PWMPeriod = hexPWMPeriod.Value
        FormatABG.SFuncControl.PWMLevelNum = hexPWMLevelNum.Value

        ' Worked example: box &H05 with the check box ticked gives &H05 Or &H80 = &H85; unticked
        ' gives &H05. The And also clears bit 7 if the box itself holds &H80 or more, so only the
        ' check box decides that bit.
        If chkPWMAutoKeyOn.Checked Then
            FormatABG.SFuncControl.PWMPowerOnLevel = (hexPWMPowerOnLevel.Value Or &H80)
        Else
            FormatABG.SFuncControl.PWMPowerOnLevel = (hexPWMPowerOnLevel.Value And &H7F)
        End If
        FormatABG.SFuncControl.PWMLevelTable(0) = hexPWMLevelTable00.Value
        FormatABG.SFuncControl.PWMLevelTable(1) = hexPWMLevelTable01.Value
        FormatABG.SFuncControl.PWMLevelTable(2) = hexPWMLevelTable02.Value
        FormatABG.SFuncControl.PWMLevelTable(3) = hexPWMLevelTable03.Value
        FormatABG.SFuncControl.PWMLevelTable(4) = hexPWMLevelTable04.Value
        FormatABG.SFuncControl.PWMLevelTable(5) = hexPWMLevelTable05.Value
        FormatABG.SFuncControl.PWMLevelTable(6) = hexPWMLevelTable06.Value
        FormatABG.SFuncControl.PWMLevelTable(7) = hexPWMLevelTable07.Value
        FormatABG.SFuncControl.PWMLevelTable(8) = hexPWMLevelTable08.Value
        FormatABG.SFuncControl.PWMLevelTable(9) = hexPWMLevelTable09.Value
        FormatABG.SFuncControl.PWMLevelTable(10) = hexPWMLevelTable10.Value
        FormatABG.SFuncControl.PWMLevelTable(11) = hexPWMLevelTable11.Value
        FormatABG.SFuncControl.PWMLevelTable(12) = hexPWMLevelTable12.Value
        FormatABG.SFuncControl.PWMLevelTable(13) = hexPWMLevelTable13.Value
        FormatABG.SFuncControl.PWMLevelTable(14) = hexPWMLevelTable14.Value
        FormatABG.SFuncControl.PWMLevelTable(15) = hexPWMLevelTable15.Value

        FormatABG.SFuncControl.PWMAutoOffTime = hexPWMAutoOffTime.Value
        FormatABG.SFuncControl.LEDInverted = hexLEDInverted.Value
        FormatABG.SFuncControl.Reserved0(0) = hexSFuncReserved00.Value
        FormatABG.SFuncControl.Reserved0(1) = hexSFuncReserved01.Value
        FormatABG.SFuncControl.SuspendControl = hexSuspendControl.Value
        FormatABG.SFuncControl.EmergencyLEDAutoOffTime = hexEmergencyLEDAutoOffTime.Value
        FormatABG.SFuncControl.Reserved1(0) = hexSFuncReserved10.Value
        FormatABG.SFuncControl.Reserved1(1) = hexSFuncReserved11.Value
        FormatABG.SFuncControl.Reserved1(2) = hexSFuncReserved12.Value
        FormatABG.SFuncControl.Reserved1(3) = hexSFuncReserved13.Value
        FormatABG.SFuncControl.Reserved1(4) = hexSFuncReserved14.Value
        FormatABG.SFuncControl.Reserved1(5) = hexSFuncReserved15.Value

    End Sub

    Private Sub tabFAB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabFAB.SelectedIndexChanged
        If Not IsInInit Then
            ' When FormatABG reports IsSKKeyModified, GenerateSKKeyName runs and every page is
            ' marked unloaded. All pages then refill, the current one straight away in the Select
            ' below.
            If FormatABG.IsSKKeyModified Then
                FormatABG.GenerateSKKeyName()
                MarkPagesUnloaded()
            End If

            ' Tab positions are tied to page names here: 0 and 1 both load Basic, and 6 to 11 (the
            ' six MacroFuncKey tabs) all load MacroKeys. Reordering or adding tabs needs this table
            ' changed to match.
            Select Case tabFAB.SelectedIndex()
                Case 0
                    LoadData("Basic")
                Case 1
                    LoadData("Basic")
                Case 2
                    LoadData("Matrix0")
                Case 3
                    LoadData("Matrix1")
                Case 4
                    LoadData("Matrix2")
                Case 5
                    LoadData("Matrix3")
                Case 6
                    LoadData("MacroKeys")
                Case 7 To 11
                    LoadData("MacroKeys")
            End Select
        End If
    End Sub


    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim frm As New FrmAbout()
        ' Setting Owner ties the About box to this form. ShowDialog blocks until the About box
        ' closes, and Dispose is called afterwards because a form shown with ShowDialog is not
        ' disposed when it closes.
        frm.Owner = Me
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub tpgHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tpgHeader.Click

    End Sub

    Private Sub hexReserved01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hexReserved01.Load

    End Sub

    Private Sub UcfabMacroKey7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcfabMacroKey7.Load

    End Sub

    Private Sub FrmFormatAB_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Validated

    End Sub

    Private Sub FrmFormatAB_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating

    End Sub

    Private Sub btnClearMatrix0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix0.Click
        ' The flag is cleared first; otherwise LoadData would exit early and the keys would keep
        ' showing the values from before the clear.
        Matrix0Page_IsLoaded = False
        FormatABG.ClearMatrix0()
        LoadData("Matrix0")
    End Sub


    Private Sub btnCopyToMatrix1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix1.Click
        ' Only Matrix1 is marked unloaded and refilled, because Matrix0, the source, is not
        ' changed by the copy.
        Matrix1Page_IsLoaded = False
        FormatABG.CopyMatrix0To1()
        LoadData("Matrix1")
    End Sub

    Private Sub btnCopyToMatrix2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix2.Click
        ' This follows the same order as the Matrix1 copy: clear the flag, change the buffer, then
        ' reload the target page only.
        Matrix2Page_IsLoaded = False
        FormatABG.CopyMatrix0To2()
        LoadData("Matrix2")
    End Sub

    Private Sub btnCopyToMatrix3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix3.Click
        ' Only the target page, Matrix3, reloads; Matrix0 keeps what it shows.
        Matrix3Page_IsLoaded = False
        FormatABG.CopyMatrix0To3()
        LoadData("Matrix3")
    End Sub

    Private Sub btnClearMatrix1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix1.Click
        ' The clear touches only Matrix1, so the other matrix pages keep their loaded state.
        Matrix1Page_IsLoaded = False
        FormatABG.ClearMatrix1()
        LoadData("Matrix1")
    End Sub

    Private Sub btnClearMatrix2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix2.Click
        ' This uses the same order as btnClearMatrix0_Click, so the cleared buffer shows up
        ' immediately.
        Matrix2Page_IsLoaded = False
        FormatABG.ClearMatrix2()
        LoadData("Matrix2")
    End Sub

    Private Sub btnClearMatrix3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix3.Click
        ' Without resetting the flag first, the cleared Matrix3 keys would not appear until the
        ' next New or Open.
        Matrix3Page_IsLoaded = False
        FormatABG.ClearMatrix3()
        LoadData("Matrix3")
    End Sub

    Private Sub UcfabMatrix2Key150_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles UcfabMatrix2Key150.Load

    End Sub


    Private Sub UcfabMacroKey65_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles UcfabMacroKey65.Load

    End Sub

    Private Sub UcsKeyNameLabel5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UcfabMacroKey88_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles UcfabMacroKey88.Load

    End Sub

    Private Sub UcfabMacroKey113_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles UcfabMacroKey113.Load

    End Sub

    Private Sub UcfabMacroKey137_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles UcfabMacroKey137.Load

    End Sub

    Private Sub btnCopyMatrix2To3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyMatrix2To3.Click
        ' Matrix2 is the source here, not Matrix0; only Matrix3 is marked unloaded and refilled.
        Matrix3Page_IsLoaded = False
        FormatABG.CopyMatrix2To3()
        LoadData("Matrix3")
    End Sub
End Class
