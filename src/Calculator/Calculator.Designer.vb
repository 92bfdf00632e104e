Namespace Global.Calculator
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calculator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtDisplay = New System.Windows.Forms.TextBox()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.btnDivide = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btnMultiply = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btnSubtract = New System.Windows.Forms.Button()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btnPoint = New System.Windows.Forms.Button()
        Me.btnEquals = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtDisplay
        '
        Me.txtDisplay.Location = New System.Drawing.Point(12, 12)
        Me.txtDisplay.Name = "txtDisplay"
        Me.txtDisplay.ReadOnly = True
        Me.txtDisplay.Size = New System.Drawing.Size(186, 20)
        Me.txtDisplay.TabIndex = 0
        Me.txtDisplay.Text = "0"
        Me.txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn7
        '
        Me.btn7.Location = New System.Drawing.Point(12, 44)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(42, 34)
        Me.btn7.TabIndex = 1
        Me.btn7.Text = "7"
        '
        'btn8
        '
        Me.btn8.Location = New System.Drawing.Point(60, 44)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(42, 34)
        Me.btn8.TabIndex = 2
        Me.btn8.Text = "8"
        '
        'btn9
        '
        Me.btn9.Location = New System.Drawing.Point(108, 44)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(42, 34)
        Me.btn9.TabIndex = 3
        Me.btn9.Text = "9"
        '
        'btnDivide
        '
        Me.btnDivide.Location = New System.Drawing.Point(156, 44)
        Me.btnDivide.Name = "btnDivide"
        Me.btnDivide.Size = New System.Drawing.Size(42, 34)
        Me.btnDivide.TabIndex = 4
        Me.btnDivide.Text = "/"
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(12, 84)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(42, 34)
        Me.btn4.TabIndex = 5
        Me.btn4.Text = "4"
        '
        'btn5
        '
        Me.btn5.Location = New System.Drawing.Point(60, 84)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(42, 34)
        Me.btn5.TabIndex = 6
        Me.btn5.Text = "5"
        '
        'btn6
        '
        Me.btn6.Location = New System.Drawing.Point(108, 84)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(42, 34)
        Me.btn6.TabIndex = 7
        Me.btn6.Text = "6"
        '
        'btnMultiply
        '
        Me.btnMultiply.Location = New System.Drawing.Point(156, 84)
        Me.btnMultiply.Name = "btnMultiply"
        Me.btnMultiply.Size = New System.Drawing.Size(42, 34)
        Me.btnMultiply.TabIndex = 8
        Me.btnMultiply.Text = "x"
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(12, 124)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(42, 34)
        Me.btn1.TabIndex = 9
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(60, 124)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(42, 34)
        Me.btn2.TabIndex = 10
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.Location = New System.Drawing.Point(108, 124)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(42, 34)
        Me.btn3.TabIndex = 11
        Me.btn3.Text = "3"
        '
        'btnSubtract
        '
        Me.btnSubtract.Location = New System.Drawing.Point(156, 124)
        Me.btnSubtract.Name = "btnSubtract"
        Me.btnSubtract.Size = New System.Drawing.Size(42, 34)
        Me.btnSubtract.TabIndex = 12
        Me.btnSubtract.Text = "-"
        '
        'btn0
        '
        Me.btn0.Location = New System.Drawing.Point(12, 164)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(42, 34)
        Me.btn0.TabIndex = 13
        Me.btn0.Text = "0"
        '
        'btnPoint
        '
        Me.btnPoint.Location = New System.Drawing.Point(60, 164)
        Me.btnPoint.Name = "btnPoint"
        Me.btnPoint.Size = New System.Drawing.Size(42, 34)
        Me.btnPoint.TabIndex = 14
        Me.btnPoint.Text = "."
        '
        'btnEquals
        '
        Me.btnEquals.Location = New System.Drawing.Point(108, 164)
        Me.btnEquals.Name = "btnEquals"
        Me.btnEquals.Size = New System.Drawing.Size(42, 34)
        Me.btnEquals.TabIndex = 15
        Me.btnEquals.Text = "="
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(156, 164)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(42, 34)
        Me.btnAdd.TabIndex = 16
        Me.btnAdd.Text = "+"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(12, 204)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(186, 34)
        Me.btnClear.TabIndex = 17
        Me.btnClear.Text = "C"
        '
        'Calculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 250)
        Me.Controls.Add(Me.txtDisplay)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btnDivide)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btnMultiply)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btnSubtract)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btnPoint)
        Me.Controls.Add(Me.btnEquals)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnClear)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Calculator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDisplay As System.Windows.Forms.TextBox
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btnDivide As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btnMultiply As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btnSubtract As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btnPoint As System.Windows.Forms.Button
    Friend WithEvents btnEquals As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
End Class
End Namespace
