''' <summary>
''' The one Format AB buffer of the running program, which every form and control edits.
''' </summary>
Public Module Common
    Public FormatABG As New CFormatAB
End Module
