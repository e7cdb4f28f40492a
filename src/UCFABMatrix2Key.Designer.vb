<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCFABMatrix2Key
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents cboKey As System.Windows.Forms.ComboBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboKey = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'cboKey
        '
        Me.cboKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey.Location = New System.Drawing.Point(0, 0)
        Me.cboKey.Name = "cboKey"
        Me.cboKey.Size = New System.Drawing.Size(112, 21)
        Me.cboKey.TabIndex = 232
        '
        'UCFABMatrix2Key
        '
        Me.Controls.Add(Me.cboKey)
        Me.Name = "UCFABMatrix2Key"
        Me.Size = New System.Drawing.Size(112, 24)
        Me.ResumeLayout(False)

    End Sub

End Class
