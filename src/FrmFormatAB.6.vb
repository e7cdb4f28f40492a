Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the header and function-control boxes into FormatABG. Matrix and macro-key pages are
    ''' not read here, so their contents in the buffer are left as they are.
    ''' </summary>
    Private Sub SaveGuiToBuf()
        ' Validate raises validation for the control that has focus. A value typed but not yet
        ' left is then handled before the reads below.
        Me.Validate()
        hexFormatID.Value = FormatABG.Header.FormatID
        ' Box names encode array and index: hexReservedXY goes to ReservedX(Y). For example,
        ' hexReserved16 goes to Reserved1(6), and hexReserved21 goes to Reserved2(1). Keep this
        ' pairing when adding or renaming boxes.
        FormatABG.Header.Reserved0(0) = hexReserved00.Value
        FormatABG.Header.Reserved0(1) = hexReserved01.Value
        FormatABG.Header.Reserved0(2) = hexReserved02.Value
        FormatABG.Header.Reserved0(3) = hexReserved03.Value
        FormatABG.Header.Reserved0(4) = hexReserved04.Value
        FormatABG.Header.Reserved0(5) = hexReserved05.Value
        FormatABG.Header.Reserved0(6) = hexReserved06.Value

        ' MfrData takes twenty entries, 0 to 19, one box per index with the same number in its
        ' name.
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

        ' Both debounce values are taken as the box holds them; no range check is made here.
        FormatABG.Header.DebounceDownTime = hexDebounceDownTime.Value
        FormatABG.Header.DebounceUpTime = hexDebounceUpTime.Value

        FormatABG.Header.Reserved2(0) = hexReserved20.Value
        FormatABG.Header.Reserved2(1) = hexReserved21.Value


        ' The list position itself is stored as the mode value. Items in cboLFnMode and cboRFnMode
        ' must stay in mode-code order. With no selection SelectedIndex is -1, and that is what
        ' gets stored.
        FormatABG.SFuncControl.LFnMode = cboLFnMode.SelectedIndex
        FormatABG.SFuncControl.RFnMode = cboRFnMode.SelectedIndex

        FormatABG.SFuncControl.GPOPowerOnState = hexGPOPowerOnState.Value
        FormatABG.SFuncControl.GPOConfig0 = hexGPOConfig0.Value
        FormatABG.SFuncControl.GPOConfig1 = hexGPOConfig1.Value
        FormatABG.SFuncControl.SCOStateNum = hexSCOStateNum.Value

        FormatABG.SFuncControl.SCOPowerOnState = hexSCOPowerOnState.Value

        ' SCOStateTable takes sixteen entries, 0 to 15, matched by the two digits in each box
        ' name.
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

        ' Bit 7 of PWMPowerOnLevel is owned by the checkbox, whatever the box holds. If the box
        ' holds &H05, checked gives &H85 and unchecked gives &H05. If the box holds &H85,
        ' unchecked still gives &H05.
        If chkPWMAutoKeyOn.Checked Then
            FormatABG.SFuncControl.PWMPowerOnLevel = (hexPWMPowerOnLevel.Value Or &H80)
        Else
            FormatABG.SFuncControl.PWMPowerOnLevel = (hexPWMPowerOnLevel.Value And &H7F)
        End If
        ' PWMLevelTable takes sixteen entries, 0 to 15. PWMLevelNum above is stored separately and
        ' is not compared with this table.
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
        ' hexSFuncReserved0Y go to Reserved0(Y), and hexSFuncReserved1Y go to Reserved1(Y).
        ' Reserved0 is filled in two places and Reserved1 in six.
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

    ''' <summary>
    ''' Loads the page for the newly selected tab. While IsInInit is set, nothing happens, so tab
    ''' changes made during setup do not trigger loads.
    ''' </summary>
    Private Sub tabFAB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabFAB.SelectedIndexChanged
        If Not IsInInit Then
            ' After a key change, key names are rebuilt and every page is marked unloaded. Each
            ' page is then loaded again when shown, not just the current one.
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


    ''' <summary>
    ''' Owner ties the dialog to this form. Dispose is called because a form shown with ShowDialog
    ''' is not disposed when it closes.
    ''' </summary>
    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim frm As New FrmAbout()
        frm.Owner = Me
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub tpgHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tpgHeader.Click

    End Sub

    Private Sub hexReserved1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hexReserved01.Load

    End Sub

    Private Sub UcfabMacroKey7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcfabMacroKey7.Load

    End Sub

    Private Sub FrmFormatAB_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Validated

    End Sub

    Private Sub FrmFormatAB_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating

    End Sub

    ''' <summary>
    ''' The order is flag reset, then buffer change, then reload. The page is shown again from the
    ''' cleared buffer.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix0.Click
        Matrix0Page_IsLoaded = False
        FormatABG.ClearMatrix0()
        LoadData("Matrix0")
    End Sub


    ''' <summary>
    ''' Only the destination page is reset. Matrix0 is only read by the copy, so its page stays as
    ''' loaded.
    ''' </summary>
    Private Sub btnCopyToMatrix1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix1.Click
        Matrix1Page_IsLoaded = False
        FormatABG.CopyMatrix0To1()
        LoadData("Matrix1")
    End Sub

    ''' <summary>
    ''' Same steps as the Matrix1 copy, with Matrix2 as the destination.
    ''' </summary>
    Private Sub btnCopyToMatrix2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix2.Click
        Matrix2Page_IsLoaded = False
        FormatABG.CopyMatrix0To2()
        LoadData("Matrix2")
    End Sub

    ''' <summary>
    ''' Same steps as the Matrix1 copy, with Matrix3 as the destination.
    ''' </summary>
    Private Sub btnCopyToMatrix3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix3.Click
        Matrix3Page_IsLoaded = False
        FormatABG.CopyMatrix0To3()
        LoadData("Matrix3")
    End Sub

    ''' <summary>
    ''' Same order as the Matrix0 clear: flag, buffer, reload.
    ''' </summary>
    Private Sub btnClearMatrix1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix1.Click
        Matrix1Page_IsLoaded = False
        FormatABG.ClearMatrix1()
        LoadData("Matrix1")
    End Sub

    Private Sub btnClearMatrix2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix2.Click
        Matrix2Page_IsLoaded = False
        FormatABG.ClearMatrix2()
        LoadData("Matrix2")
    End Sub

    Private Sub btnClearMatrix3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix3.Click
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

    ''' <summary>
    ''' The source here is Matrix2, not Matrix0. Only the Matrix3 page is reset and reloaded.
    ''' </summary>
    Private Sub btnCopyMatrix2To3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyMatrix2To3.Click
        Matrix3Page_IsLoaded = False
        FormatABG.CopyMatrix2To3()
        LoadData("Matrix3")
    End Sub
End Class
