Namespace Global.SonicBooster.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWriter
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
        Me.writer = New Global.Plymouth.Joan()
        Me.SuspendLayout()
        '
        'writer
        '
        Me.writer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.writer.Location = New System.Drawing.Point(0, 0)
        Me.writer.Name = "writer"
        Me.writer.Size = New System.Drawing.Size(584, 361)
        Me.writer.TabIndex = 0
        '
        'FrmWriter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.writer)
        Me.Name = "FrmWriter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SonicBooster"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents writer As Global.Plymouth.Joan
End Class
End Namespace
