Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    Friend WithEvents UcfabMatrix3Key137 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key138 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key139 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key140 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key141 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key142 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key143 As UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key144 As UCFABMatrix3Key
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents tabFAB As System.Windows.Forms.TabControl
    Friend WithEvents hexFormatID As UCHexTextBox
    Friend WithEvents hexDebounceDownTime As UCHexTextBox

    Friend WithEvents mnuNew As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSaveAs As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents hexReserved20 As UCHexTextBox
    Friend WithEvents hexReserved00 As UCHexTextBox
    Friend WithEvents hexReserved01 As UCHexTextBox
    Friend WithEvents hexReserved02 As UCHexTextBox
    Friend WithEvents hexReserved03 As UCHexTextBox
    Friend WithEvents hexReserved04 As UCHexTextBox
    Friend WithEvents hexReserved21 As UCHexTextBox
End Class
