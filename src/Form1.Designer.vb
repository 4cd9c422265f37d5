Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btnDot As System.Windows.Forms.Button
    Friend WithEvents btnEqual As System.Windows.Forms.Button
    Friend WithEvents btnPlus As System.Windows.Forms.Button
    Friend WithEvents btnMinus As System.Windows.Forms.Button
    Friend WithEvents btnTimes As System.Windows.Forms.Button
    Friend WithEvents btnDivide As System.Windows.Forms.Button
    Friend WithEvents btnOff As System.Windows.Forms.Button
    Friend WithEvents txtDisplay As System.Windows.Forms.TextBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btn0 = New System.Windows.Forms.Button
        Me.btnDot = New System.Windows.Forms.Button
        Me.btnEqual = New System.Windows.Forms.Button
        Me.btnPlus = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btnMinus = New System.Windows.Forms.Button
        Me.btnTimes = New System.Windows.Forms.Button
        Me.btnDivide = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnOff = New System.Windows.Forms.Button
        Me.txtDisplay = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btn0
        '
        Me.btn0.Location = New System.Drawing.Point(8, 192)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(32, 24)
        Me.btn0.TabIndex = 0
        Me.btn0.Tag = "0"
        Me.btn0.Text = "0"
        '
        'btnDot
        '
        Me.btnDot.Location = New System.Drawing.Point(48, 192)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.Size = New System.Drawing.Size(32, 24)
        Me.btnDot.TabIndex = 1
        Me.btnDot.Tag = "."
        Me.btnDot.Text = "."
        '
        'btnEqual
        '
        Me.btnEqual.Location = New System.Drawing.Point(88, 192)
        Me.btnEqual.Name = "btnEqual"
        Me.btnEqual.Size = New System.Drawing.Size(48, 24)
        Me.btnEqual.TabIndex = 2
        Me.btnEqual.Tag = "="
        Me.btnEqual.Text = "="
        '
        'btnPlus
        '
        Me.btnPlus.Location = New System.Drawing.Point(144, 144)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(32, 72)
        Me.btnPlus.TabIndex = 3
        Me.btnPlus.Tag = "+"
        Me.btnPlus.Text = "+"
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(8, 160)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(32, 24)
        Me.btn1.TabIndex = 4
        Me.btn1.Tag = "1"
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(48, 160)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(32, 24)
        Me.btn2.TabIndex = 5
        Me.btn2.Tag = "2"
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.Location = New System.Drawing.Point(88, 160)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(32, 24)
        Me.btn3.TabIndex = 6
        Me.btn3.Tag = "3"
        Me.btn3.Text = "3"
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(8, 128)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(32, 24)
        Me.btn4.TabIndex = 7
        Me.btn4.Tag = "4"
        Me.btn4.Text = "4"
        '
        'btn5
        '
        Me.btn5.Location = New System.Drawing.Point(48, 128)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(32, 24)
        Me.btn5.TabIndex = 8
        Me.btn5.Tag = "5"
        Me.btn5.Text = "5"
        '
        'btn6
        '
        Me.btn6.Location = New System.Drawing.Point(88, 128)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(32, 24)
        Me.btn6.TabIndex = 9
        Me.btn6.Tag = "6"
        Me.btn6.Text = "6"
        '
        'btn7
        '
        Me.btn7.Location = New System.Drawing.Point(8, 96)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(32, 24)
        Me.btn7.TabIndex = 10
        Me.btn7.Tag = "7"
        Me.btn7.Text = "7"
        '
        'btn8
        '
        Me.btn8.Location = New System.Drawing.Point(48, 96)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(32, 24)
        Me.btn8.TabIndex = 11
        Me.btn8.Tag = "8"
        Me.btn8.Text = "8"
        '
        'btn9
        '
        Me.btn9.Location = New System.Drawing.Point(88, 96)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(32, 24)
        Me.btn9.TabIndex = 12
        Me.btn9.Tag = "9"
        Me.btn9.Text = "9"
        '
        'btnMinus
        '
        Me.btnMinus.Location = New System.Drawing.Point(144, 112)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(32, 24)
        Me.btnMinus.TabIndex = 13
        Me.btnMinus.Tag = "-"
        Me.btnMinus.Text = "—"
        '
        'btnTimes
        '
        Me.btnTimes.Location = New System.Drawing.Point(144, 80)
        Me.btnTimes.Name = "btnTimes"
        Me.btnTimes.Size = New System.Drawing.Size(32, 24)
        Me.btnTimes.TabIndex = 14
        Me.btnTimes.Tag = "X"
        Me.btnTimes.Text = "X"
        '
        'btnDivide
        '
        Me.btnDivide.Location = New System.Drawing.Point(144, 48)
        Me.btnDivide.Name = "btnDivide"
        Me.btnDivide.Size = New System.Drawing.Size(32, 24)
        Me.btnDivide.TabIndex = 15
        Me.btnDivide.Tag = "/"
        Me.btnDivide.Text = "/"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(8, 48)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(40, 24)
        Me.btnClear.TabIndex = 16
        Me.btnClear.Text = "Clear"
        '
        'btnOff
        '
        Me.btnOff.Location = New System.Drawing.Point(56, 48)
        Me.btnOff.Name = "btnOff"
        Me.btnOff.Size = New System.Drawing.Size(40, 24)
        Me.btnOff.TabIndex = 17
        Me.btnOff.Text = "Off"
        '
        'txtDisplay
        '
        Me.txtDisplay.Location = New System.Drawing.Point(8, 8)
        Me.txtDisplay.Name = "txtDisplay"
        Me.txtDisplay.Size = New System.Drawing.Size(168, 20)
        Me.txtDisplay.TabIndex = 18
        Me.txtDisplay.Text = "0"
        Me.txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(184, 221)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtDisplay, Me.btnOff, Me.btnClear, Me.btnDivide, Me.btnTimes, Me.btnMinus, Me.btn9, Me.btn8, Me.btn7, Me.btn6, Me.btn5, Me.btn4, Me.btn3, Me.btn2, Me.btn1, Me.btnPlus, Me.btnEqual, Me.btnDot, Me.btn0})
        Me.Name = "Form1"
        Me.Text = "Calculator II"
        Me.ResumeLayout(False)

    End Sub

End Class
