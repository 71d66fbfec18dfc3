''' <summary>
''' Runs a single-document text editor window around the Documento text box. Menu handlers read a
''' file into it, write its whole text back out through a save dialog, and pass clipboard, undo and
''' selection commands to it. Other handlers add fixed labels, the date or the time to the end of
''' the text. Save availability follows the text: TextChanged turns Salvarc on for non-empty text
''' and off for empty text, and a confirmed Open turns it on too. The background colour goes through
''' My.Settings, written by the colour handler and read back in Form1_Load, while Form5 is hidden at
''' load and closed when this form closes.
''' </summary>
Public Class Form1
    Private Sub SalvarComoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salvarc.Click
        ' Saving takes three steps in order: pick a path, write the whole of Documento.Text at
        ' once, then retitle the window. The New handler repeats these steps.
        Dim sfp As New SaveFileDialog()
        sfp.Filter = "Leiame (*.leiame)|*.leiame|SC file (*.sc)|*.sc|Text file (*.txt)|*.txt|Vehicle lines (*.cfg,*.ide,*.dat)|*.cfg;*.ide;*.dat|Web readme (*.html,*.htm,*.php)|*.html;*.htm;*.php|All supported files (*.leiame,*.sc,*.txt,*.cfg,*.ide,*.dat,*.htm,*.html,*.php)|*.leiame;*.sc;*txt;*cfg;*.ide;*.dat;*.htm;*.html;*.php"
        sfp.CheckPathExists = True
        ' FilterIndex is 1-based and the filter has six entries, so this selects "All supported
        ' files".
        sfp.FilterIndex = 6
        sfp.Title = "Save"

        ' The dialog result is not checked. On Cancel, FileName stays empty, CreateText throws,
        ' and the Catch stays silent; any other failure is shown. Either way the title is untouched.
        sfp.ShowDialog(Me)


        Try
            Dim sw As System.IO.StreamWriter
            ' CreateText creates the file or truncates an existing one, so a chosen existing file
            ' is replaced, not appended to.
            sw = System.IO.File.CreateText(sfp.FileName)
            sw.Write(Me.Documento.Text)
            sw.Flush()
            sw.Close()


            ' The title changes only after the write and close have succeeded, so a failed write
            ' keeps the previous title. The new title is the full chosen path followed by the
            ' editor suffix.
            Me.Text = sfp.FileName + " - ZALSANIX Code Editor"
        Catch ex As Exception
            If sfp.FileName <> "" Then MsgBox(ex.Message, vbCritical, "ZALSANIX Code Editor")
        End Try
    End Sub

    ''' <summary>
    ''' Yes saves and then clears, No clears without saving, and Cancel or closing the box matches
    ''' neither Case, so text and title stay as they are.
    ''' </summary>
    Private Sub NovoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NovoToolStripMenuItem.Click
        My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Asterisk)
        Select Case MsgBox("Save changes in file?", vbYesNoCancel + vbQuestion, "ZALSANIX Code Editor")
            Case Is = vbYes
                Dim sfp As New SaveFileDialog()
                sfp.Filter = "Leiame (*.leiame)|*.leiame|SC file (*.sc)|*.sc|Text file (*.txt)|*.txt|Vehicle lines (*.cfg,*.ide,*.dat)|*.cfg;*.ide;*.dat|Web readme (*.html,*.htm,*.php)|*.html;*.htm;*.php|All supported files (*.leiame,*.sc,*.txt,*.cfg,*.ide,*.dat,*.htm,*.html,*.php)|*.leiame;*.sc;*txt;*cfg;*.ide;*.dat;*.htm;*.html;*.php"
                sfp.FilterIndex = 6
                sfp.CheckPathExists = True
                sfp.Title = "Save changes"
                ' As in the Save handler, the result is not checked. A cancelled dialog leaves
                ' FileName empty and ends in the silent Catch, so the document is kept and not
                ' cleared.
                sfp.ShowDialog(Me)


                Try
                    Dim sw As System.IO.StreamWriter
                    sw = System.IO.File.CreateText(sfp.FileName)
                    sw.Write(Me.Documento.Text)
                    sw.Flush()
                    sw.Close()

                    ' The reset comes after the write inside the Try, so a failed or cancelled
                    ' save never discards the text.
                    Me.Text = "New document - ZALSANIX Code Editor"
                    ' Emptying the text raises TextChanged, which turns Salvarc off.
                    Documento.Text = ""

                Catch ex As Exception
                    If sfp.FileName <> "" Then MsgBox(ex.Message, vbCritical, "ZALSANIX Code Editor")
                End Try
            Case Is = vbNo

                ' Refresh only repaints the box. The clearing below is what empties it and,
                ' through TextChanged, disables Salvarc.
                Documento.Refresh()
                Documento.Text = ""
                Me.Text = "New document - ZALSANIX Code Editor"
        End Select



    End Sub


    Private Sub Documento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles Documento.LinkClicked
        ' The link text goes to the program named here as a command-line argument, not to the
        ' system's default handler for links.
        Process.Start("IExplore.exe", e.LinkText)
    End Sub

    Private Sub Documento_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Documento.TextChanged
        ' Salvarc mirrors whether there is text. Any edit turns it on, then an empty result turns
        ' it off again, so deleting the last character disables saving.
        Salvarc.Enabled = True

        If Documento.Text = "" Then
            Salvarc.Enabled = False
        End If

    End Sub

    Private Sub FecharToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FecharToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub DesfazerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesfazerToolStripMenuItem.Click
        Documento.Undo()
    End Sub

    Private Sub RefazerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefazerToolStripMenuItem.Click
        Documento.Redo()
    End Sub

    Private Sub ColarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColarToolStripMenuItem.Click
        Documento.Paste()
    End Sub

    Private Sub CopiarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem.Click
        Documento.Copy()
    End Sub

    Private Sub RecortarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecortarToolStripMenuItem.Click
        Documento.Cut()
    End Sub

    Private Sub SelecionarTudoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelecionarTudoToolStripMenuItem.Click
        Documento.SelectAll()
    End Sub

    Private Sub LimparTudoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimparTudoToolStripMenuItem.Click
        ' Clear empties the box without putting anything on the clipboard, and it disables Salvarc
        ' through TextChanged.
        Documento.Clear()
    End Sub

    Private Sub BlocoDeNotasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlocoDeNotasToolStripMenuItem.Click
        ' With Wait False, Shell returns at once, and the -1 timeout has no effect.
        Shell("notepad.exe", AppWinStyle.NormalFocus, False, -1)
    End Sub

    Private Sub CorDoFundoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorDoFundoToolStripMenuItem.Click
        ' Only OK applies the colour, so Cancel leaves the current one, restored or chosen. The
        ' colour is stored in settings, and Form1_Load restores it.
        If Cordialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Me.Documento.BackColor = Cordialog.Color
        Me.BackColor = Cordialog.Color
        ' Save writes the user settings at once, so the colour is stored as soon as it is picked.
        My.Settings.Cor_Fundo = Cordialog.Color
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Open starts in My Documents with "All supported files" preselected, and CheckFileExists
    ''' stops the dialog from accepting a name that does not exist.
    ''' </summary>
    Private Sub AbrirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripMenuItem.Click
        Dim open As OpenFileDialog
        open = New OpenFileDialog
        open.Filter = "Leiame (*.leiame)|*.leiame|SC file (*.sc)|*.sc|Text file (*.txt)|*.txt|Vehicle lines (*.cfg,*.ide,*.dat)|*.cfg;*.ide;*.dat|Web readme (*.html,*.htm,*.php)|*.html;*.htm;*.php|All supported files (*.leiame,*.sc,*.txt,*.cfg,*.ide,*.dat,*.htm,*.html,*.php)|*.leiame;*.sc;*txt;*cfg;*.ide;*.dat;*.htm;*.html;*.php"
        open.CheckFileExists = True
        open.FilterIndex = 6
        open.Title = "Open"
        open.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments


        If open.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Salvarc is turned on as soon as OK is chosen, before the read, so it is already on
            ' when the read starts.
            Salvarc.Enabled = True

        End If

        ' The read runs whether or not OK was chosen. On Cancel, FileName is empty, the FileStream
        ' constructor throws, and the Catch stays silent.
        Try
            Dim filestream As New System.IO.FileStream(open.FileName, IO.FileMode.Open, IO.FileAccess.Read)
            Dim sr As New System.IO.StreamReader(filestream)
            sr.BaseStream.Seek(0, IO.SeekOrigin.Begin)
            ' Each assignment raises TextChanged, and the final one decides Salvarc: an empty file
            ' leaves it disabled.
            Documento.Text = ""
            Documento.Text = sr.ReadToEnd
            sr.Close()
            ' The title changes only after a successful read.
            Me.Text = open.FileName + " - ZALSANIX Code Editor"

        Catch ex As Exception
            If open.FileName <> "" Then MsgBox(ex.Message, vbCritical, "ZALSANIX Code Editor")
        End Try

    End Sub

    Private Sub FonteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FonteToolStripMenuItem.Click
        ' The dialog result is not checked, so Cancel reapplies the dialog's current Font and
        ' Color. Neither value is written to settings, so the font and text colour are not
        ' restored at the next start the way the background is.
        Fontedialogo.ShowDialog()
        Me.Documento.Font = Fontedialogo.Font
        Me.Documento.ForeColor = Fontedialogo.Color
    End Sub

    Private Sub SobreOGMBReadmeEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SobreOGMBReadmeEditorToolStripMenuItem.Click
        Form3.Show()
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Form5 is hidden at load but not disposed by that, so it is closed here together with the
        ' main window.
        Form5.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, a failing line below is skipped and the remaining lines still
        ' run, so loading the form goes on even if applying the saved colour fails.
        On Error Resume Next
        Form5.Visible = False
        ' CheckOnClick makes each click flip Read.Checked before Read.Click fires, and
        ' Read_Click_1 relies on that order.
        Read.CheckOnClick = True
        Documento.BackColor = My.Settings.Cor_Fundo
        Me.BackColor = My.Settings.Cor_Fundo

    End Sub

    Private Sub DataAtualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataAtualToolStripMenuItem.Click
        ' The date is appended to the end of the text, not at the caret. The pattern puts the
        ' month first, with month and day as two digits each.
        Documento.Text = Documento.Text + Format(Now, "MM/dd/yyyy")
    End Sub

    Private Sub HoraAtualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoraAtualToolStripMenuItem.Click
        ' Builds a 12-hour time from the local clock. For 14:05, Hora "14" and Minutos "5" become
        ' "2" and "05", giving "2:05 PM". Hour 12 stays 12 and takes PM; hour 0 becomes 12 and takes
        ' AM.
        Dim Hora As String = My.Computer.Clock.LocalTime.Hour.ToString
        Dim Minutos As String = My.Computer.Clock.LocalTime.Minute.ToString

        If Minutos < 10 Then
            Minutos = "0" + Minutos
        End If


        If Hora > 12 Then
            Hora = Hora - 12
        ElseIf Hora = 0 Then
            Hora = 12
        End If

        Dim HoraTotal As String = Hora + ":" + Minutos


        ' The raw clock hour is tested here because Hora has already been moved to a 12-hour value
        ' and can no longer tell AM from PM.
        If My.Computer.Clock.LocalTime.Hour < 12 Then
            HoraTotal = HoraTotal + " AM"
        Else
            HoraTotal = HoraTotal + " PM"
        End If


        Documento.Text = Documento.Text + HoraTotal

    End Sub

    Private Sub HandlingLineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HandlingLineToolStripMenuItem.Click
        ' The label is appended with no line break before it and nothing after "=". The next three
        ' handlers work the same way.
        Documento.Text = Documento.Text + "Handling.CFG ="
    End Sub

    Private Sub CarmodsLineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarmodsLineToolStripMenuItem.Click
        Documento.Text = Documento.Text + "Carmods.DAT ="
    End Sub

    Private Sub IDELineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDELineToolStripMenuItem.Click
        Documento.Text = Documento.Text + "Vehicles.IDE ="
    End Sub

    Private Sub CarcolsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarcolsToolStripMenuItem.Click
        Documento.Text = Documento.Text + "Carcols.DAT ="
    End Sub

    Private Sub Read_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read.Click
        ' Checked already holds the toggled state here, so ReadOnly simply copies it. The ElseIf
        ' covers the only other value a Boolean can have.
        If Read.Checked = True Then
            Documento.ReadOnly = True
        ElseIf Read.Checked = False Then
            Documento.ReadOnly = False

        End If

    End Sub

    Private Sub VerificarAtualizaçõesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerificarAtualizaçõesToolStripMenuItem.Click
        ' Process.Start hands the address to the system's default handler. The query string
        ' carries the application name, version and language.
        Process.Start("http://www.editor-updates.example/app/vupdate.asp?appnome=syritia&version=1.2.3&language=English")

    End Sub



    Private Sub LocalizarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocalizarToolStripMenuItem.Click
        ' ShowDialog is modal, so this form takes no input until Form6 closes.
        Form6.ShowDialog()

    End Sub


    Private Sub ChangelogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangelogToolStripMenuItem.Click
        Process.Start("http://www.editor-updates.example/app/syritia/gmbreen.txt")
    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This second set of items does the same copy, paste and select-all as the items above.
    ''' </summary>
    Private Sub CopiarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem1.Click
        Documento.Copy()
    End Sub

    Private Sub ColarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColarToolStripMenuItem1.Click
        Documento.Paste()
    End Sub

    Private Sub SelecionarTudoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelecionarTudoToolStripMenuItem1.Click
        Documento.SelectAll()
    End Sub

    Private Sub DeletarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Del.Click
        ' Replacing the selection with an empty string deletes it without touching the clipboard.
        ' With nothing selected, the text is unchanged.
        Documento.SelectedText = ""
    End Sub

    Private Sub RemoverSelecionadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoverSelecionadoToolStripMenuItem.Click
        ' This does the same deletion as the Del handler.
        Documento.SelectedText = ""
    End Sub

    Private Sub DataHoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataHoraToolStripMenuItem.Click

        Dim Hora, Min, Tudo, Data As String
        ' This keeps the 24-hour clock and pads the minutes. For 9:05 it gives "9:05 - " followed
        ' by the date in the current culture's short format.
        Hora = My.Computer.Clock.LocalTime.Hour
        Min = Format(My.Computer.Clock.LocalTime.Minute, "00")
        Data = My.Computer.Clock.LocalTime.Date
        Tudo = Hora + ":" + Min + " - " + Data

        Documento.Text = Documento.Text + Tudo
    End Sub

    Private Sub ReportBugsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportBugsToolStripMenuItem.Click
        ' The mailto address opens the default mail program with the subject filled in and no
        ' body.
        Process.Start("mailto:bugs@editor-updates.example?subject=MITARO Bug 1.2.3 B019")

    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        ' This does the same cut as RecortarToolStripMenuItem.
        Documento.Cut()
    End Sub

End Class
