Imports System.IO

''' <summary>
''' The contents of one Format AB file. On disk it is one flat binary image, one byte per value,
''' in this order (2271 bytes):
'''   Header (40): FormatID, Reserved0(7), MfrData(20), Reserved1(8), DebounceDownTime,
'''     DebounceUpTime, Reserved2(2)
'''   SFuncControl (55): LFnMode, RFnMode, GPOPowerOnState, GPOConfig0, GPOConfig1, SCOStateNum,
'''     SCOPowerOnState, SCOStateTable(16), SCOGPOMask, PWMPeriod, PWMLevelNum, PWMPowerOnLevel,
'''     PWMLevelTable(16), PWMAutoOffTime, LEDInverted, Reserved0(2), SuspendControl,
'''     EmergencyLEDAutoOffTime, Reserved1(6)
'''   Matrix0, Matrix1, Matrix2, Matrix3 (160 each): an SK key index per matrix position
'''   ScanCodeTable (256 x 6): Flag, USBCode1, USBCode0, PS2Set1Code, PS2Set2Code, PS2Set3Code
''' LFnMode and RFnMode are signed, so a combo's -1 (no selection) is kept as &HFF.
''' </summary>
Public Class CFormatAB
    Public Const FileSize As Integer = 2271

    Public Class CScanCodeEntry
        Public Flag As Byte
        Public USBCode1 As Byte
        Public USBCode0 As Byte
        Public PS2Set1Code As Byte
        Public PS2Set2Code As Byte
        Public PS2Set3Code As Byte
    End Class

    Public Class CHeader
        Public FormatID As Byte
        Public Reserved0(6) As Byte
        Public MfrData(19) As Byte
        Public Reserved1(7) As Byte
        Public DebounceDownTime As Byte
        Public DebounceUpTime As Byte
        Public Reserved2(1) As Byte
    End Class

    Public Class CSFuncControl
        Public LFnMode As SByte
        Public RFnMode As SByte
        Public GPOPowerOnState As Byte
        Public GPOConfig0 As Byte
        Public GPOConfig1 As Byte
        Public SCOStateNum As Byte
        Public SCOPowerOnState As Byte
        Public SCOStateTable(15) As Byte
        Public SCOGPOMask As Byte
        Public PWMPeriod As Byte
        Public PWMLevelNum As Byte
        Public PWMPowerOnLevel As Byte
        Public PWMLevelTable(15) As Byte
        Public PWMAutoOffTime As Byte
        Public LEDInverted As Byte
        Public Reserved0(1) As Byte
        Public SuspendControl As Byte
        Public EmergencyLEDAutoOffTime As Byte
        Public Reserved1(5) As Byte
    End Class

    Public Header As New CHeader
    Public SFuncControl As New CSFuncControl
    Public Matrix0(159) As Byte
    Public Matrix1(159) As Byte
    Public Matrix2(159) As Byte
    Public Matrix3(159) As Byte
    Public ScanCodeTable(255) As CScanCodeEntry

    ''' <summary>
    ''' One name per ScanCodeTable entry, built by GenerateSKKeyName.
    ''' </summary>
    Public SKKeyName(255) As String
    ''' <summary>
    ''' Slot 0 is no function; slots 1 to 8 are the blocks of the SFunc tab, in its order. The
    ''' other slots have no name.
    ''' </summary>
    Public SKFuncName(255) As String
    ''' <summary>
    ''' Set when a ScanCodeTable entry changed, so the key names must be built again.
    ''' </summary>
    Public IsSKKeyModified As Boolean

    Public Sub New()
        Dim i As Integer

        For i = 0 To ScanCodeTable.Length - 1
            ScanCodeTable(i) = New CScanCodeEntry
        Next
        Dim names() As String = {"None", "LFn", "RFn", "GPO", "SCO", "PWM", "LED", "Suspend", "Alert LED"}
        names.CopyTo(SKFuncName, 0)
        Header.FormatID = &HAB
        GenerateSKKeyName()
    End Sub

    ''' <summary>
    ''' Names each entry as the macro pages show it: a macro or function key by its kind and
    ''' index, a normal key by its USB page and its code bytes in hex, e.g. "Pg7 - 04" or
    ''' "PgC - 223". Page bits 11, which the dialog never sets, show as "Pg?".
    ''' </summary>
    Public Sub GenerateSKKeyName()
        Dim i As Integer
        Dim sEntry As CScanCodeEntry

        For i = 0 To ScanCodeTable.Length - 1
            sEntry = ScanCodeTable(i)
            Select Case sEntry.Flag And &HC0
                Case &H40
                    SKKeyName(i) = "Function " & Hex(i)
                Case &H80
                    SKKeyName(i) = "Macro " & Hex(i)
                Case Else
                    SKKeyName(i) = {"Pg7", "Pg1", "PgC", "Pg?"}(sEntry.USBCode1 >> 6) & " - " & _
                        Hex(sEntry.USBCode1 And &H3F) & Hex(sEntry.USBCode0)
            End Select
        Next
        IsSKKeyModified = False
    End Sub

    Public Sub ClearMatrix0()
        Array.Clear(Matrix0, 0, Matrix0.Length)
    End Sub

    Public Sub ClearMatrix1()
        Array.Clear(Matrix1, 0, Matrix1.Length)
    End Sub

    Public Sub ClearMatrix2()
        Array.Clear(Matrix2, 0, Matrix2.Length)
    End Sub

    Public Sub ClearMatrix3()
        Array.Clear(Matrix3, 0, Matrix3.Length)
    End Sub

    Public Sub CopyMatrix0To1()
        Matrix0.CopyTo(Matrix1, 0)
    End Sub

    Public Sub CopyMatrix0To2()
        Matrix0.CopyTo(Matrix2, 0)
    End Sub

    Public Sub CopyMatrix0To3()
        Matrix0.CopyTo(Matrix3, 0)
    End Sub

    Public Sub CopyMatrix2To3()
        Matrix2.CopyTo(Matrix3, 0)
    End Sub

    ''' <summary>
    ''' Replaces the buffer with the file's image and names its keys again. A file that is not
    ''' FileSize bytes long is refused: False, and the buffer stays as it was.
    ''' </summary>
    Public Function ReadFile(ByVal path As String) As Boolean
        Dim data() As Byte = File.ReadAllBytes(path)

        If data.Length <> FileSize Then Return False
        Transfer(New CFileImage With {.Reader = New BinaryReader(New MemoryStream(data))})
        GenerateSKKeyName()
        Return True
    End Function

    Public Sub WriteFile(ByVal path As String)
        Dim stream As New MemoryStream(FileSize)

        Transfer(New CFileImage With {.Writer = New BinaryWriter(stream)})
        File.WriteAllBytes(path, stream.ToArray())
    End Sub

    ''' <summary>
    ''' Walks every value in file order, so reading and writing share the one layout.
    ''' </summary>
    Private Sub Transfer(ByVal image As CFileImage)
        Dim sEntry As CScanCodeEntry

        With Header
            image.Item(.FormatID)
            image.Items(.Reserved0)
            image.Items(.MfrData)
            image.Items(.Reserved1)
            image.Item(.DebounceDownTime)
            image.Item(.DebounceUpTime)
            image.Items(.Reserved2)
        End With
        With SFuncControl
            image.Item(.LFnMode)
            image.Item(.RFnMode)
            image.Item(.GPOPowerOnState)
            image.Item(.GPOConfig0)
            image.Item(.GPOConfig1)
            image.Item(.SCOStateNum)
            image.Item(.SCOPowerOnState)
            image.Items(.SCOStateTable)
            image.Item(.SCOGPOMask)
            image.Item(.PWMPeriod)
            image.Item(.PWMLevelNum)
            image.Item(.PWMPowerOnLevel)
            image.Items(.PWMLevelTable)
            image.Item(.PWMAutoOffTime)
            image.Item(.LEDInverted)
            image.Items(.Reserved0)
            image.Item(.SuspendControl)
            image.Item(.EmergencyLEDAutoOffTime)
            image.Items(.Reserved1)
        End With
        image.Items(Matrix0)
        image.Items(Matrix1)
        image.Items(Matrix2)
        image.Items(Matrix3)
        For Each sEntry In ScanCodeTable
            image.Item(sEntry.Flag)
            image.Item(sEntry.USBCode1)
            image.Item(sEntry.USBCode0)
            image.Item(sEntry.PS2Set1Code)
            image.Item(sEntry.PS2Set2Code)
            image.Item(sEntry.PS2Set3Code)
        Next
    End Sub

    ''' <summary>
    ''' Moves one value between the buffer and a file image: from Reader when it is set, else to
    ''' Writer.
    ''' </summary>
    Private Class CFileImage
        Public Reader As BinaryReader
        Public Writer As BinaryWriter

        Public Sub Item(ByRef value As Byte)
            If Reader Is Nothing Then Writer.Write(value) Else value = Reader.ReadByte()
        End Sub

        Public Sub Item(ByRef value As SByte)
            If Reader Is Nothing Then Writer.Write(value) Else value = Reader.ReadSByte()
        End Sub

        Public Sub Items(ByVal values() As Byte)
            Dim i As Integer

            For i = 0 To values.Length - 1
                Item(values(i))
            Next
        End Sub
    End Class
End Class
