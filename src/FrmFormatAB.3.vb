Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

End Class
