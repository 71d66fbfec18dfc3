''' <summary>
''' An empty form: Form1_Load hides it and Form1_FormClosed closes it.
''' </summary>
Public Class Form5
    Inherits System.Windows.Forms.Form
End Class
