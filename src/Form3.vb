''' <summary>
''' The About window of Help > About: the editor's name and version, and a button that closes it.
''' </summary>
Public Class Form3
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Close()
    End Sub
End Class
