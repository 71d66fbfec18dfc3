<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Nome = New System.Windows.Forms.Label
        Me.OK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Nome
        '
        Me.Nome.Location = New System.Drawing.Point(12, 12)
        Me.Nome.Name = "Nome"
        Me.Nome.Size = New System.Drawing.Size(260, 40)
        Me.Nome.Text = "ZALSANIX Code Editor" & vbCrLf & "Version 1.2.3"
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(197, 60)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(75, 23)
        Me.OK.Text = "OK"
        '
        'Form3
        '
        Me.AcceptButton = Me.OK
        Me.ClientSize = New System.Drawing.Size(284, 95)
        Me.Controls.Add(Me.Nome)
        Me.Controls.Add(Me.OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About ZALSANIX Code Editor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Nome As System.Windows.Forms.Label
    Friend WithEvents OK As System.Windows.Forms.Button
End Class
