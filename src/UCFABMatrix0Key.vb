''' <summary>
''' Edits one entry of FormatABG.Matrix0 through a key combo box, with the entry chosen by the
''' control's Tag read as a hexadecimal index. While unfocused, the box holds only the current key's
''' name. On Enter it lists every SKKeyName entry, so an item's position equals the key number, and
''' each selection is written straight back. Leave collapses the box to one item again.
''' </summary>
Public Class UCFABMatrix0Key

    ''' <summary>
    ''' Set while the code refills or selects items, so the SelectedIndexChanged events this raises
    ''' do not write into the matrix.
    ''' </summary>
    Private IsInInit As Boolean

    Private Sub UCFABMatrix0Key_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub cboKey_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboKey.SelectedIndexChanged
        If IsInInit Then Exit Sub
        If cboKey.SelectedIndex = -1 Then Exit Sub

        ' For example, Tag "1A" gives CInt("&H1A") = 26, so the selected position is stored in
        ' element 26.
        FormatABG.Matrix0(CInt("&H" + Tag)) = cboKey.SelectedIndex

    End Sub

    Public Sub LoadData()
        Dim i As Integer

        IsInInit = True

        If Tag IsNot Nothing Then
            i = FormatABG.Matrix0(CInt("&H" + Tag))
        Else
            i = 0
        End If

        cboKey.BeginUpdate()
        cboKey.Items.Clear()
        If FormatABG.SKKeyName(i) IsNot Nothing Then
            cboKey.Items.Add(FormatABG.SKKeyName(i))
        Else
            cboKey.Items.Add("SKKey" + Hex(i))
        End If
        cboKey.EndUpdate()

        cboKey.SelectedIndex = 0

        IsInInit = False

    End Sub

    Private Sub cboKey_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKey.Enter
        Dim i, j As Integer

        IsInInit = True

        If Tag IsNot Nothing Then
            i = FormatABG.Matrix0(CInt("&H" + Tag))
        Else
            i = 0
        End If

        cboKey.Items.Clear()
        If FormatABG.SKKeyName IsNot Nothing Then
            cboKey.BeginUpdate()
            For j = 0 To FormatABG.SKKeyName.Length - 1
                If FormatABG.SKKeyName(j) IsNot Nothing Then
                    cboKey.Items.Add(FormatABG.SKKeyName(j))
                Else
                    cboKey.Items.Add("SKKey" + Hex(j))
                End If
            Next
            cboKey.EndUpdate()

            If Tag IsNot Nothing Then
                ' This is valid only because the list holds every name in index order, so position
                ' i is key i.
                cboKey.SelectedIndex = i
            End If
        End If

        IsInInit = False

    End Sub

    Private Sub cboKey_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKey.Leave
        LoadData()

    End Sub
End Class
