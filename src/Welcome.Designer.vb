<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Welcome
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
        Me.btnFunWideWeb = New System.Windows.Forms.Button()
        Me.btnSonicBooster = New System.Windows.Forms.Button()
        Me.btnCalculator = New System.Windows.Forms.Button()
        Me.btnF9 = New System.Windows.Forms.Button()
        Me.btnOrderKit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnFunWideWeb
        '
        Me.btnFunWideWeb.Location = New System.Drawing.Point(12, 12)
        Me.btnFunWideWeb.Name = "btnFunWideWeb"
        Me.btnFunWideWeb.Size = New System.Drawing.Size(200, 30)
        Me.btnFunWideWeb.TabIndex = 0
        Me.btnFunWideWeb.Text = "Fun Wide Web"
        '
        'btnSonicBooster
        '
        Me.btnSonicBooster.Location = New System.Drawing.Point(12, 48)
        Me.btnSonicBooster.Name = "btnSonicBooster"
        Me.btnSonicBooster.Size = New System.Drawing.Size(200, 30)
        Me.btnSonicBooster.TabIndex = 1
        Me.btnSonicBooster.Text = "SonicBooster"
        '
        'btnCalculator
        '
        Me.btnCalculator.Location = New System.Drawing.Point(12, 84)
        Me.btnCalculator.Name = "btnCalculator"
        Me.btnCalculator.Size = New System.Drawing.Size(200, 30)
        Me.btnCalculator.TabIndex = 2
        Me.btnCalculator.Text = "Calculator"
        '
        'btnF9
        '
        Me.btnF9.Location = New System.Drawing.Point(12, 120)
        Me.btnF9.Name = "btnF9"
        Me.btnF9.Size = New System.Drawing.Size(200, 30)
        Me.btnF9.TabIndex = 3
        Me.btnF9.Text = "F9 GamePad"
        '
        'btnOrderKit
        '
        Me.btnOrderKit.Location = New System.Drawing.Point(12, 156)
        Me.btnOrderKit.Name = "btnOrderKit"
        Me.btnOrderKit.Size = New System.Drawing.Size(200, 30)
        Me.btnOrderKit.TabIndex = 4
        Me.btnOrderKit.Text = "Order the TV kit"
        '
        'Welcome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(224, 198)
        Me.Controls.Add(Me.btnFunWideWeb)
        Me.Controls.Add(Me.btnSonicBooster)
        Me.Controls.Add(Me.btnCalculator)
        Me.Controls.Add(Me.btnF9)
        Me.Controls.Add(Me.btnOrderKit)
        Me.Name = "Welcome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Welcome"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnFunWideWeb As System.Windows.Forms.Button
    Friend WithEvents btnSonicBooster As System.Windows.Forms.Button
    Friend WithEvents btnCalculator As System.Windows.Forms.Button
    Friend WithEvents btnF9 As System.Windows.Forms.Button
    Friend WithEvents btnOrderKit As System.Windows.Forms.Button
End Class
