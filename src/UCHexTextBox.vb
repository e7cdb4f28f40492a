' Wraps a text box that accepts hexadecimal input and keeps the parsed number in lValue. Each edit
' is parsed at once, and text that fails to parse is replaced by the last good value. Losing focus
' rewrites the text in normalized form.
Option Explicit On 
Public Class UCHexTextBox

    Private lValue As Long

    Public Property Value() As Long
        Get
            Return lValue
        End Get
        Set(ByVal lNewValue As Long)
            txtInput.Text = ValueToHex(lNewValue)
            lValue = CLng("&H" + txtInput.Text)
        End Set
    End Property

    Private Sub txtInput_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInput.TextChanged
        Dim StartPos As Integer

        Try
            If txtInput.TextLength = 0 Then
                lValue = 0
            Else
                lValue = CLng("&H" + txtInput.Text)
            End If
        Catch ex As Exception
            StartPos = txtInput.SelectionStart
            ' Assigning Text raises TextChanged again, which now parses the restored text; the
            ' caret is then put back where it was.
            txtInput.Text = ValueToHex(lValue)
            txtInput.SelectionStart = StartPos
            txtInput.SelectionLength = 0
        End Try

    End Sub

    Private Function ValueToHex(ByVal data As Long) As String
        ' Pads to at least two digits: 5 becomes "05", while 4096 stays "1000".
        Return Hex(data).PadLeft(2, "0"c)

    End Function

    Private Sub UCHexTextBox_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        txtInput.Size = Size
    End Sub

    Private Sub txtInput_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInput.GotFocus
        txtInput.SelectionStart = 0
        txtInput.SelectionLength = txtInput.TextLength
    End Sub

    Private Sub txtInput_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInput.LostFocus
        txtInput.Text = ValueToHex(lValue)
    End Sub
End Class
