Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

#Region "Properties"


#End Region

    Private Sub FrmFormatAB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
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
                If BasicPages_IsLoaded Then Exit Sub
                hexFormatID.Value = FormatABG.Header.FormatID
                LoadHexBoxes("hexReserved0", FormatABG.Header.Reserved0)
                LoadHexBoxes("hexMfrData", FormatABG.Header.MfrData)
                LoadHexBoxes("hexReserved1", FormatABG.Header.Reserved1)
                hexDebounceDownTime.Value = FormatABG.Header.DebounceDownTime
                hexDebounceUpTime.Value = FormatABG.Header.DebounceUpTime
                LoadHexBoxes("hexReserved2", FormatABG.Header.Reserved2)

                With FormatABG.SFuncControl
                    cboLFnMode.SelectedIndex = .LFnMode
                    cboRFnMode.SelectedIndex = .RFnMode
                    hexGPOPowerOnState.Value = .GPOPowerOnState
                    hexGPOConfig0.Value = .GPOConfig0
                    hexGPOConfig1.Value = .GPOConfig1
                    hexSCOStateNum.Value = .SCOStateNum
                    hexSCOPowerOnState.Value = .SCOPowerOnState
                    LoadHexBoxes("hexSCOStateTable", .SCOStateTable, "00")
                    hexSCOGPOMask.Value = .SCOGPOMask
                    hexPWMPeriod.Value = .PWMPeriod
                    hexPWMLevelNum.Value = .PWMLevelNum
                    ' The check box owns bit 7, as in SaveGuiToBuf.
                    hexPWMPowerOnLevel.Value = .PWMPowerOnLevel And &H7F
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
        Dim i As Integer

        For i = 0 To values.Length - 1
            CType(tabFAB.Controls.Find(prefix & i.ToString(digits), True)(0), UCHexTextBox).Value = values(i)
        Next
    End Sub

    Private Sub MarkPagesUnloaded()
        BasicPages_IsLoaded = False
        Matrix0Page_IsLoaded = False
        Matrix1Page_IsLoaded = False
        Matrix2Page_IsLoaded = False
        Matrix3Page_IsLoaded = False
        MacroKeysPage_IsLoaded = False
    End Sub

    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        FormatABG = New CFormatAB
        FileName = ""
        MarkPagesUnloaded()
        tabFAB_SelectedIndexChanged(tabFAB, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' A file of the wrong length is refused with a message, and the buffer stays as it was.
    ''' </summary>
    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If Not FormatABG.ReadFile(OpenFileDialog1.FileName) Then
            MessageBox.Show(OpenFileDialog1.FileName & " is not a Format AB file: it must be " & _
                CFormatAB.FileSize & " bytes long.", "Open", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        FileName = OpenFileDialog1.FileName
        MarkPagesUnloaded()
        tabFAB_SelectedIndexChanged(tabFAB, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' With no file name yet, Save asks for one as Save As does.
    ''' </summary>
    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        If FileName = "" Then
            mnuSaveAs_Click(sender, e)
        Else
            SaveGuiToBuf()
            FormatABG.WriteFile(FileName)
        End If
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        FileName = SaveFileDialog1.FileName
        mnuSave_Click(sender, e)
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' These controls are declared WithEvents. Assigning a different instance to such a field moves
    ''' any Handles-clause handlers from the old control to the new one, and assigning Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents hexReserved05 As UCHexTextBox
    Friend WithEvents hexReserved06 As UCHexTextBox
    ''' <summary>
    ''' Twenty separate fields numbered 0 to 19, with no zero padding. A name built from an index
    ''' uses the plain number, so index 7 gives "hexMfrData7".
    ''' </summary>
    Friend WithEvents hexMfrData9 As UCHexTextBox
    Friend WithEvents hexMfrData8 As UCHexTextBox
    Friend WithEvents hexMfrData7 As UCHexTextBox
    Friend WithEvents hexMfrData6 As UCHexTextBox
    Friend WithEvents hexMfrData5 As UCHexTextBox
    Friend WithEvents hexMfrData4 As UCHexTextBox
    Friend WithEvents hexMfrData3 As UCHexTextBox
    Friend WithEvents hexMfrData2 As UCHexTextBox
    Friend WithEvents hexMfrData1 As UCHexTextBox
    Friend WithEvents hexMfrData0 As UCHexTextBox
    Friend WithEvents hexReserved17 As UCHexTextBox
    Friend WithEvents hexReserved16 As UCHexTextBox
    Friend WithEvents hexReserved15 As UCHexTextBox
    Friend WithEvents hexReserved14 As UCHexTextBox
    Friend WithEvents hexReserved13 As UCHexTextBox
    Friend WithEvents hexReserved12 As UCHexTextBox
    Friend WithEvents hexReserved11 As UCHexTextBox
    Friend WithEvents hexReserved10 As UCHexTextBox
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents hexMfrData19 As UCHexTextBox
    Friend WithEvents hexMfrData18 As UCHexTextBox
    Friend WithEvents hexMfrData17 As UCHexTextBox
    Friend WithEvents hexMfrData16 As UCHexTextBox
    Friend WithEvents hexMfrData15 As UCHexTextBox
    Friend WithEvents hexMfrData14 As UCHexTextBox
    Friend WithEvents hexMfrData13 As UCHexTextBox
    Friend WithEvents hexMfrData12 As UCHexTextBox
    Friend WithEvents hexMfrData11 As UCHexTextBox
    Friend WithEvents hexMfrData10 As UCHexTextBox
    ''' <summary>
    ''' The matching down-time field, hexDebounceDownTime, is declared further down. When renaming
    ''' or retyping one of the two, keep the other in step.
    ''' </summary>
    Friend WithEvents hexDebounceUpTime As UCHexTextBox
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    ''' <summary>
    ''' The special-function tab page. Its controls are the GPO, SCO, PWM and SFunc fields declared
    ''' around it.
    ''' </summary>
    Friend WithEvents tpgSFunc As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents hexSCOStateNum As UCHexTextBox
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    ''' <summary>
    ''' Two GPO configuration fields, suffixed 0 and 1, plus a separate power-on state field
    ''' declared just after them.
    ''' </summary>
    Friend WithEvents hexGPOConfig1 As UCHexTextBox
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents hexGPOConfig0 As UCHexTextBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents hexGPOPowerOnState As UCHexTextBox
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    ''' <summary>
    ''' These four hex boxes have only designer default names. Anything that finds them by name
    ''' depends on these exact names, so renaming one means updating every reference.
    ''' </summary>
    Friend WithEvents UcHexTextBox31 As UCHexTextBox
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents UcHexTextBox32 As UCHexTextBox
    Friend WithEvents UcHexTextBox33 As UCHexTextBox
    Friend WithEvents UcHexTextBox34 As UCHexTextBox
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label232 As System.Windows.Forms.Label
    ''' <summary>
    ''' The PWM power-on level, level count, period and auto-off time are separate single fields.
    ''' Only the level table below is numbered.
    ''' </summary>
    Friend WithEvents hexPWMPowerOnLevel As UCHexTextBox
    Friend WithEvents Label236 As System.Windows.Forms.Label
    ''' <summary>
    ''' Sixteen level-table fields use two-digit names from 00 to 15. A name built from an index
    ''' must be zero-padded, for example "hexPWMLevelTable" &amp; i.ToString("00"), which turns 9
    ''' into "hexPWMLevelTable09". Without the padding the name does not match.
    ''' </summary>
    Friend WithEvents hexPWMLevelTable15 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable14 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable13 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable12 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable11 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable10 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable09 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable08 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable07 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable06 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable05 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable04 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable03 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable02 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable01 As UCHexTextBox
    Friend WithEvents hexPWMLevelTable00 As UCHexTextBox
    Friend WithEvents Label237 As System.Windows.Forms.Label

    ''' <summary>
    ''' Private and not WithEvents, so no Handles clause in this class can target it, and nothing
    ''' outside the class can reach it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UcfabMatrix1Key95 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key96 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key97 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key98 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key99 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key100 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key101 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key102 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key103 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key104 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key105 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key106 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key107 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key108 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key109 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key110 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key111 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key112 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key113 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key114 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key115 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key116 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key117 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key118 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key119 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key120 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key121 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key122 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key123 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key124 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key125 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key126 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key127 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key128 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key129 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key130 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key131 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key132 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key133 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key134 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key135 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key136 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key137 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key138 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key139 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key140 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key141 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key142 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key143 As UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key144 As UCFABMatrix1Key
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    ''' <summary>
    ''' Matrix 2 key fields 1 to 144, declared in numeric order.
    ''' </summary>
    Friend WithEvents UcfabMatrix2Key1 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key2 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key3 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key4 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key5 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key6 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key7 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key8 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key9 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key10 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key11 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key12 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key13 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key14 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key15 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key16 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key17 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key18 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key19 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key20 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key21 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key22 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key23 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key24 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key25 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key26 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key27 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key28 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key29 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key30 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key31 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key32 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key33 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key34 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key35 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key36 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key37 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key38 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key39 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key40 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key41 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key42 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key43 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key44 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key45 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key46 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key47 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key48 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key49 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key50 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key51 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key52 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key53 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key54 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key55 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key56 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key57 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key58 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key59 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key60 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key61 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key62 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key63 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key64 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key65 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key66 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key67 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key68 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key69 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key70 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key71 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key72 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key73 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key74 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key75 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key76 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key77 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key78 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix3Key3 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key4 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key5 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key6 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key7 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key8 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key9 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key10 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key11 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key12 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key13 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key14 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key15 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key16 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key17 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key18 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key19 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key20 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key21 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key22 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key23 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key24 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key25 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key26 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key27 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key28 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key29 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key30 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key31 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key32 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key33 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key34 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key35 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key36 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key37 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key38 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key39 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key40 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key41 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key42 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key43 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key44 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key45 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key46 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key47 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key48 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key49 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key50 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key51 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key52 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key53 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key54 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key55 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key56 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key57 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key58 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key59 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key60 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key61 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key62 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key63 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key64 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key65 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key66 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key67 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key68 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key69 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key70 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key71 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key72 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key73 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key74 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key75 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key76 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key77 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key78 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key79 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key80 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key81 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key82 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key83 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key84 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key85 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key86 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key87 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key88 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key89 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key90 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key91 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key92 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key93 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key94 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key95 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key96 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key97 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key98 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key99 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key100 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key101 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key102 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key103 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key104 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key105 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key106 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key107 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key108 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key109 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key110 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key111 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key112 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key113 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key114 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key115 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key116 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key117 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key118 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key119 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key120 As UCFABMatrix3Key
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents UcfabMatrix3Key121 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key122 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key123 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key124 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key125 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key126 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key127 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key128 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key129 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key130 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key131 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key132 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key133 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key134 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key135 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key136 As UCFABMatrix3Key
End Class
