''' <summary>
''' The find dialog of Edit > Find. It searches Form1's Documento from the end of the current
''' selection and selects the match, so Find again finds the next one.
''' </summary>
Public Class Form6
    Private Sub Localizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Localizar.Click
        ' An empty text finds nothing and changes nothing.
        If Texto.Text = "" Then
            Exit Sub
        End If

        Dim Inicio As Integer = Form1.Documento.SelectionStart + Form1.Documento.SelectionLength
        Dim Achado As Integer = Form1.Documento.Find(Texto.Text, Inicio, RichTextBoxFinds.None)
        If Achado < 0 Then
            MsgBox("""" + Texto.Text + """ not found.", vbInformation, "ZALSANIX Code Editor")
        Else
            ' Mono's Find does not select the match itself.
            Form1.Documento.Select(Achado, Texto.Text.Length)
            Close()
        End If
    End Sub
End Class
