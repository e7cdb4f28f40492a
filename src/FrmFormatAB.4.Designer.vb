Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    Private FileName As String = ""
    Private ViewMode As String = "Advanced"
    Private IsInInit As Boolean = True
    Private BasicPages_IsLoaded As Boolean = False
    Private SFuncPage_IsLoaded As Boolean = False
    Private Matrix0Page_IsLoaded As Boolean = False
    Private Matrix1Page_IsLoaded As Boolean = False
    Private Matrix2Page_IsLoaded As Boolean = False
    Private Matrix3Page_IsLoaded As Boolean = False
    Private MacroKeysPage_IsLoaded As Boolean = False
    Private FuncKeysPage_IsLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents tpgHeader As System.Windows.Forms.TabPage
    Friend WithEvents tpgMatrix0 As System.Windows.Forms.TabPage
    Friend WithEvents tpgMatrix1 As System.Windows.Forms.TabPage
    Friend WithEvents tpgMatrix2 As System.Windows.Forms.TabPage
    Friend WithEvents tpgMatrix3 As System.Windows.Forms.TabPage
    Friend WithEvents tpgMacroKeys0 As System.Windows.Forms.TabPage
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents UcfabMacroKey1 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey2 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey3 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey4 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey5 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey6 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey7 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey8 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey9 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey10 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey11 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents UcfabMacroKey91 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey92 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey93 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey94 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey95 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey96 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey97 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey98 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey99 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey100 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey101 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey102 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey103 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey104 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey105 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey106 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey107 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey108 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey109 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey110 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey111 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey112 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey113 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey114 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents UcfabMacroKey118 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey119 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey120 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey121 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey122 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey123 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey124 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey125 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey126 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey127 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey128 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey129 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey130 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey131 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey132 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey133 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey134 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey135 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey136 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey137 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey138 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents btnCopyMatrix2To3 As System.Windows.Forms.Button
End Class
