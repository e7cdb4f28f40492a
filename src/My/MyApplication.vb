Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' Starts the program on FrmFormatAB, the window that edits FormatABG.
            Me.MainForm = Global.FlexKeyMatrixEditor.FrmFormatAB
        End Sub
    End Class
End Namespace
