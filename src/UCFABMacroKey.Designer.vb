<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCFABMacroKey
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnlMacro As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblKey4 As System.Windows.Forms.Label
    Friend WithEvents lblKey3 As System.Windows.Forms.Label
    Friend WithEvents lblKey2 As System.Windows.Forms.Label
    Friend WithEvents lblKey1 As System.Windows.Forms.Label
    Friend WithEvents lblKey0 As System.Windows.Forms.Label
    Friend WithEvents pnlFunction As System.Windows.Forms.Panel
    Friend WithEvents lblControl As System.Windows.Forms.Label
    Friend WithEvents lblFunc3 As System.Windows.Forms.Label
    Friend WithEvents lblFunc2 As System.Windows.Forms.Label
    Friend WithEvents lblFunc1 As System.Windows.Forms.Label
    Friend WithEvents lblFunc0 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents pnlNormal As System.Windows.Forms.Panel
    Friend WithEvents lblNormalControl As System.Windows.Forms.Label
    Friend WithEvents lblPS2Set3Code As System.Windows.Forms.Label
    Friend WithEvents lblPS2Set2Code As System.Windows.Forms.Label
    Friend WithEvents lblPS2Set1Code As System.Windows.Forms.Label
    Friend WithEvents lblUSBCode As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblSKeyName As System.Windows.Forms.Label

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  Do not modify it
    ' using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlMacro = New System.Windows.Forms.Panel()
        Me.lblKey4 = New System.Windows.Forms.Label()
        Me.lblKey3 = New System.Windows.Forms.Label()
        Me.lblKey2 = New System.Windows.Forms.Label()
        Me.lblKey1 = New System.Windows.Forms.Label()
        Me.lblKey0 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlFunction = New System.Windows.Forms.Panel()
        Me.lblControl = New System.Windows.Forms.Label()
        Me.lblFunc3 = New System.Windows.Forms.Label()
        Me.lblFunc2 = New System.Windows.Forms.Label()
        Me.lblFunc1 = New System.Windows.Forms.Label()
        Me.lblFunc0 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.pnlNormal = New System.Windows.Forms.Panel()
        Me.lblNormalControl = New System.Windows.Forms.Label()
        Me.lblPS2Set3Code = New System.Windows.Forms.Label()
        Me.lblPS2Set2Code = New System.Windows.Forms.Label()
        Me.lblPS2Set1Code = New System.Windows.Forms.Label()
        Me.lblUSBCode = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblSKeyName = New System.Windows.Forms.Label()
        Me.pnlMacro.SuspendLayout()
        Me.pnlFunction.SuspendLayout()
        Me.pnlNormal.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMacro
        '
        Me.pnlMacro.Controls.Add(Me.lblKey4)
        Me.pnlMacro.Controls.Add(Me.lblKey3)
        Me.pnlMacro.Controls.Add(Me.lblKey2)
        Me.pnlMacro.Controls.Add(Me.lblKey1)
        Me.pnlMacro.Controls.Add(Me.lblKey0)
        Me.pnlMacro.Controls.Add(Me.Label1)
        Me.pnlMacro.Location = New System.Drawing.Point(112, 0)
        Me.pnlMacro.Name = "pnlMacro"
        Me.pnlMacro.Size = New System.Drawing.Size(672, 26)
        Me.pnlMacro.TabIndex = 0
        '
        'lblKey4
        '
        Me.lblKey4.AutoSize = True
        Me.lblKey4.Location = New System.Drawing.Point(556, 7)
        Me.lblKey4.Name = "lblKey4"
        Me.lblKey4.Size = New System.Drawing.Size(31, 13)
        Me.lblKey4.TabIndex = 5
        Me.lblKey4.Text = "Key4"
        '
        'lblKey3
        '
        Me.lblKey3.AutoSize = True
        Me.lblKey3.Location = New System.Drawing.Point(442, 7)
        Me.lblKey3.Name = "lblKey3"
        Me.lblKey3.Size = New System.Drawing.Size(31, 13)
        Me.lblKey3.TabIndex = 4
        Me.lblKey3.Text = "Key3"
        '
        'lblKey2
        '
        Me.lblKey2.AutoSize = True
        Me.lblKey2.Location = New System.Drawing.Point(335, 7)
        Me.lblKey2.Name = "lblKey2"
        Me.lblKey2.Size = New System.Drawing.Size(31, 13)
        Me.lblKey2.TabIndex = 3
        Me.lblKey2.Text = "Key2"
        '
        'lblKey1
        '
        Me.lblKey1.AutoSize = True
        Me.lblKey1.Location = New System.Drawing.Point(224, 7)
        Me.lblKey1.Name = "lblKey1"
        Me.lblKey1.Size = New System.Drawing.Size(31, 13)
        Me.lblKey1.TabIndex = 2
        Me.lblKey1.Text = "Key1"
        '
        'lblKey0
        '
        Me.lblKey0.AutoSize = True
        Me.lblKey0.Location = New System.Drawing.Point(107, 7)
        Me.lblKey0.Name = "lblKey0"
        Me.lblKey0.Size = New System.Drawing.Size(31, 13)
        Me.lblKey0.TabIndex = 1
        Me.lblKey0.Text = "Key0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Macro"
        '
        'pnlFunction
        '
        Me.pnlFunction.Controls.Add(Me.lblControl)
        Me.pnlFunction.Controls.Add(Me.lblFunc3)
        Me.pnlFunction.Controls.Add(Me.lblFunc2)
        Me.pnlFunction.Controls.Add(Me.lblFunc1)
        Me.pnlFunction.Controls.Add(Me.lblFunc0)
        Me.pnlFunction.Controls.Add(Me.Label2)
        Me.pnlFunction.Location = New System.Drawing.Point(112, 32)
        Me.pnlFunction.Name = "pnlFunction"
        Me.pnlFunction.Size = New System.Drawing.Size(672, 23)
        Me.pnlFunction.TabIndex = 1
        '
        'lblControl
        '
        Me.lblControl.AutoSize = True
        Me.lblControl.Location = New System.Drawing.Point(107, 7)
        Me.lblControl.Name = "lblControl"
        Me.lblControl.Size = New System.Drawing.Size(40, 13)
        Me.lblControl.TabIndex = 5
        Me.lblControl.Text = "Control"
        '
        'lblFunc3
        '
        Me.lblFunc3.AutoSize = True
        Me.lblFunc3.Location = New System.Drawing.Point(556, 7)
        Me.lblFunc3.Name = "lblFunc3"
        Me.lblFunc3.Size = New System.Drawing.Size(37, 13)
        Me.lblFunc3.TabIndex = 4
        Me.lblFunc3.Text = "Func3"
        '
        'lblFunc2
        '
        Me.lblFunc2.AutoSize = True
        Me.lblFunc2.Location = New System.Drawing.Point(442, 7)
        Me.lblFunc2.Name = "lblFunc2"
        Me.lblFunc2.Size = New System.Drawing.Size(37, 13)
        Me.lblFunc2.TabIndex = 3
        Me.lblFunc2.Text = "Func2"
        '
        'lblFunc1
        '
        Me.lblFunc1.AutoSize = True
        Me.lblFunc1.Location = New System.Drawing.Point(335, 7)
        Me.lblFunc1.Name = "lblFunc1"
        Me.lblFunc1.Size = New System.Drawing.Size(37, 13)
        Me.lblFunc1.TabIndex = 2
        Me.lblFunc1.Text = "Func1"
        '
        'lblFunc0
        '
        Me.lblFunc0.AutoSize = True
        Me.lblFunc0.Location = New System.Drawing.Point(224, 7)
        Me.lblFunc0.Name = "lblFunc0"
        Me.lblFunc0.Size = New System.Drawing.Size(37, 13)
        Me.lblFunc0.TabIndex = 1
        Me.lblFunc0.Text = "Func0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Function"
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(806, 3)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 21)
        Me.btnEdit.TabIndex = 2
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'pnlNormal
        '
        Me.pnlNormal.Controls.Add(Me.lblNormalControl)
        Me.pnlNormal.Controls.Add(Me.lblPS2Set3Code)
        Me.pnlNormal.Controls.Add(Me.lblPS2Set2Code)
        Me.pnlNormal.Controls.Add(Me.lblPS2Set1Code)
        Me.pnlNormal.Controls.Add(Me.lblUSBCode)
        Me.pnlNormal.Controls.Add(Me.Label8)
        Me.pnlNormal.Location = New System.Drawing.Point(112, 61)
        Me.pnlNormal.Name = "pnlNormal"
        Me.pnlNormal.Size = New System.Drawing.Size(672, 23)
        Me.pnlNormal.TabIndex = 3
        '
        'lblNormalControl
        '
        Me.lblNormalControl.AutoSize = True
        Me.lblNormalControl.Location = New System.Drawing.Point(107, 7)
        Me.lblNormalControl.Name = "lblNormalControl"
        Me.lblNormalControl.Size = New System.Drawing.Size(73, 13)
        Me.lblNormalControl.TabIndex = 5
        Me.lblNormalControl.Text = "NormalControl"
        '
        'lblPS2Set3Code
        '
        Me.lblPS2Set3Code.AutoSize = True
        Me.lblPS2Set3Code.Location = New System.Drawing.Point(556, 7)
        Me.lblPS2Set3Code.Name = "lblPS2Set3Code"
        Me.lblPS2Set3Code.Size = New System.Drawing.Size(80, 13)
        Me.lblPS2Set3Code.TabIndex = 4
        Me.lblPS2Set3Code.Text = "PS2 Set3 Code"
        '
        'lblPS2Set2Code
        '
        Me.lblPS2Set2Code.AutoSize = True
        Me.lblPS2Set2Code.Location = New System.Drawing.Point(442, 7)
        Me.lblPS2Set2Code.Name = "lblPS2Set2Code"
        Me.lblPS2Set2Code.Size = New System.Drawing.Size(80, 13)
        Me.lblPS2Set2Code.TabIndex = 3
        Me.lblPS2Set2Code.Text = "PS2 Set2 Code"
        '
        'lblPS2Set1Code
        '
        Me.lblPS2Set1Code.AutoSize = True
        Me.lblPS2Set1Code.Location = New System.Drawing.Point(335, 7)
        Me.lblPS2Set1Code.Name = "lblPS2Set1Code"
        Me.lblPS2Set1Code.Size = New System.Drawing.Size(80, 13)
        Me.lblPS2Set1Code.TabIndex = 2
        Me.lblPS2Set1Code.Text = "PS2 Set1 Code"
        '
        'lblUSBCode
        '
        Me.lblUSBCode.AutoSize = True
        Me.lblUSBCode.Location = New System.Drawing.Point(224, 7)
        Me.lblUSBCode.Name = "lblUSBCode"
        Me.lblUSBCode.Size = New System.Drawing.Size(54, 13)
        Me.lblUSBCode.TabIndex = 1
        Me.lblUSBCode.Text = "USBCode"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Normal"
        '
        'lblSKeyName
        '
        Me.lblSKeyName.AutoSize = True
        Me.lblSKeyName.Location = New System.Drawing.Point(3, 7)
        Me.lblSKeyName.Name = "lblSKeyName"
        Me.lblSKeyName.Size = New System.Drawing.Size(97, 13)
        Me.lblSKeyName.TabIndex = 4
        Me.lblSKeyName.Text = "Key ### (Cust_16)"
        '
        'UCFABMacroKey
        '
        Me.Controls.Add(Me.lblSKeyName)
        Me.Controls.Add(Me.pnlNormal)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.pnlFunction)
        Me.Controls.Add(Me.pnlMacro)
        Me.Name = "UCFABMacroKey"
        Me.Size = New System.Drawing.Size(882, 93)
        Me.pnlMacro.ResumeLayout(False)
        Me.pnlMacro.PerformLayout()
        Me.pnlFunction.ResumeLayout(False)
        Me.pnlFunction.PerformLayout()
        Me.pnlNormal.ResumeLayout(False)
        Me.pnlNormal.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
