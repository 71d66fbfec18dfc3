<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Texto = New System.Windows.Forms.TextBox
        Me.Localizar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Texto
        '
        Me.Texto.Location = New System.Drawing.Point(12, 14)
        Me.Texto.Name = "Texto"
        Me.Texto.Size = New System.Drawing.Size(200, 20)
        Me.Texto.TabIndex = 0
        '
        'Localizar
        '
        Me.Localizar.Location = New System.Drawing.Point(218, 12)
        Me.Localizar.Name = "Localizar"
        Me.Localizar.Size = New System.Drawing.Size(75, 23)
        Me.Localizar.TabIndex = 1
        Me.Localizar.Text = "Find"
        '
        'Form6
        '
        Me.AcceptButton = Me.Localizar
        Me.ClientSize = New System.Drawing.Size(305, 47)
        Me.Controls.Add(Me.Texto)
        Me.Controls.Add(Me.Localizar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form6"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Find"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Texto As System.Windows.Forms.TextBox
    Friend WithEvents Localizar As System.Windows.Forms.Button
End Class
