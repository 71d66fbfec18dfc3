''' <summary>
''' Shows the editor as the program does (Form1's default instance) and answers the modal dialogs
''' that its menu items open: a timer started before the click finds the dialog and fills it.
''' </summary>
Module Dialogs
    ''' <summary>A new start: the old main window is closed and My.Forms makes and shows a new one.</summary>
    Function Restart() As Form1
        syritia.My.Forms.Form1.Close()
        syritia.My.Forms.Form1.Show()
        Return syritia.My.Forms.Form1
    End Function

    ''' <summary>Runs Answer on the next dialog that opens over the editor.</summary>
    Sub Answer(ByVal Fill As Action(Of Form))
        Dim Relogio As New Timer With {.Interval = 100}
        AddHandler Relogio.Tick, Sub()
                                     Dim Dialogo As Form = Nothing
                                     For Each Aberto As Form In Application.OpenForms
                                         If Aberto IsNot syritia.My.Forms.Form1 AndAlso Aberto.Visible Then Dialogo = Aberto
                                     Next
                                     If Dialogo Is Nothing Then Return
                                     Relogio.Stop()
                                     Fill(Dialogo)
                                 End Sub
        Relogio.Start()
    End Sub

    ''' <summary>The dialog's controls of one kind, in order.</summary>
    Function Controls(Of T As Control)(ByVal Dialogo As Control) As List(Of T)
        Dim Achados As New List(Of T)
        For Each Filho As Control In Dialogo.Controls
            If TypeOf Filho Is T Then Achados.Add(Filho)
            Achados.AddRange(Controls(Of T)(Filho))
        Next
        Return Achados
    End Function

    Sub Press(ByVal Dialogo As Form, ByVal Texto As String)
        Controls(Of Button)(Dialogo).Find(Function(b) b.Text = Texto).PerformClick()
    End Sub

    ''' <summary>
    ''' Answers a Save or Open file dialog with a file name, or Cancel where it is Nothing; Depois,
    ''' where given, answers the next dialog.
    ''' </summary>
    Sub AnswerFile(ByVal Arquivo As String, ByVal Botao As String, Optional ByVal Depois As Action(Of Form) = Nothing)
        Answer(Sub(d)
                   If Depois IsNot Nothing Then Answer(Depois)
                   If Arquivo Is Nothing Then
                       Press(d, "Cancel")
                   Else
                       Controls(Of ComboBox)(d).Find(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Arquivo
                       Press(d, Botao)
                   End If
               End Sub)
    End Sub
End Module
