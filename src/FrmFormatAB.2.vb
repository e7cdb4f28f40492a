Option Explicit On
Option Strict On

Imports System.Xml.XPath
Imports Microsoft.Win32.SafeHandles
Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

End Class
