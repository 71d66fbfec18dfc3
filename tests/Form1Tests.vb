<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>One test a menu job of the editor, clicking its real menu items.</summary>
Public Class Form1Tests
    ''' <summary>
    ''' Created once when the class is first used and shared by every test; each test writes under
    ''' its own file name, and the assembly attribute above keeps tests from running at the same
    ''' time over it and over Form1's single default instance.
    ''' </summary>
    Private Shared ReadOnly Pasta As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName

    <Fact> Sub FileNewSavesOnYesClearsOnNoKeepsOnCancel()
        Dim Editor = Restart()
        Dim Arquivo = IO.Path.Combine(Pasta, "novo.txt")
        Editor.Documento.Text = "first"
        ' PerformClick blocks until the modal question box closes, so its answer is queued before
        ' the click. Inside that answer, AnswerFile is queued before Yes is pressed, so its timer
        ' is already running when the save dialog opens after Yes.
        Answer(Sub(m)
                   AnswerFile(Arquivo, "Save")
                   Press(m, "Yes")
               End Sub)
        Editor.NovoToolStripMenuItem.PerformClick()
        Assert.Equal("first", IO.File.ReadAllText(Arquivo))
        Assert.Equal("", Editor.Documento.Text)

        ' A save that fails is shown and keeps the text.
        Editor.Documento.Text = "unsaved"
        ' Stays Nothing unless a box opens after the failed save, which makes the title check
        ' below fail.
        Dim Aviso As String = Nothing
        Answer(Sub(m)
                   ' Creating a new file under /proc fails, and Depois answers the box that the
                   ' failure shows.
                   AnswerFile("/proc/novo.txt", "Save", Sub(w)
                                                            Aviso = w.Text
                                                            Press(w, "OK")
                                                        End Sub)
                   Press(m, "Yes")
               End Sub)
        Editor.NovoToolStripMenuItem.PerformClick()
        Assert.Equal("ZALSANIX Code Editor", Aviso)
        Assert.Equal("unsaved", Editor.Documento.Text)

        Editor.Documento.Text = "second"
        ' The title is set to a marker so the check below catches any change that Cancel might
        ' make to it.
        Editor.Text = "kept"
        Answer(Sub(m) Press(m, "Cancel"))
        Editor.NovoToolStripMenuItem.PerformClick()
        Assert.Equal("second", Editor.Documento.Text)
        Assert.Equal("kept", Editor.Text)

        ' No must clear the text without showing a save dialog, and must reset the title to the
        ' new-document title.
        Answer(Sub(m) Press(m, "No"))
        Editor.NovoToolStripMenuItem.PerformClick()
        Assert.Equal("", Editor.Documento.Text)
        Assert.Equal("New document - ZALSANIX Code Editor", Editor.Text)
    End Sub

    <Fact> Sub FileOpenLoadsTheChosenFileAndCancelKeepsTheDocument()
        Dim Editor = Restart()
        Dim Arquivo = IO.Path.Combine(Pasta, "aberto.txt")
        IO.File.WriteAllText(Arquivo, "opened text")
        ' The open dialog is modal, so its answer is queued before the click that shows it.
        AnswerFile(Arquivo, "Open")
        Editor.AbrirToolStripMenuItem.PerformClick()
        Assert.Equal("opened text", Editor.Documento.Text)
        Assert.Equal(Arquivo + " - ZALSANIX Code Editor", Editor.Text)
        ' Salvarc follows whether the text is empty, so loading a non-empty file enables it.
        Assert.True(Editor.Salvarc.Enabled)

        ' A Nothing file name presses Cancel, and the loaded text must survive it.
        AnswerFile(Nothing, "Open")
        Editor.AbrirToolStripMenuItem.PerformClick()
        Assert.Equal("opened text", Editor.Documento.Text)
    End Sub

    <Fact> Sub FileSaveWritesTheTextAndIsDisabledWhileEmpty()
        Dim Editor = Restart()
        Assert.False(Editor.Salvarc.Enabled)
        Editor.Documento.Text = "saved text"
        Assert.True(Editor.Salvarc.Enabled)
        Dim Arquivo = IO.Path.Combine(Pasta, "salvo.txt")
        AnswerFile(Arquivo, "Save")
        Editor.Salvarc.PerformClick()
        Assert.Equal("saved text", IO.File.ReadAllText(Arquivo))
        Assert.Equal(Arquivo + " - ZALSANIX Code Editor", Editor.Text)
        Editor.Documento.Text = ""
        Assert.False(Editor.Salvarc.Enabled)

        ' /proc takes no new files, even for root: the failure is shown and the title kept.
        Editor.Documento.Text = "unsaved"
        ' The title still shows the last successful path, so a failed save must not rename the
        ' document.
        Dim Aviso As String = Nothing
        AnswerFile("/proc/salvo.txt", "Save", Sub(m)
                                                  Aviso = m.Text
                                                  Press(m, "OK")
                                              End Sub)
        Editor.Salvarc.PerformClick()
        Assert.Equal("ZALSANIX Code Editor", Aviso)
        Assert.Equal(Arquivo + " - ZALSANIX Code Editor", Editor.Text)
    End Sub

    <Fact> Sub FileReadModeTogglesAndQuitCloses()
        Dim Editor = Restart()
        Editor.Read.PerformClick()
        Assert.True(Editor.Documento.ReadOnly)
        ' Read toggles ReadOnly, so a second click makes the document editable again. Quit
        ' disposes the window, and the next Restart gets a new one from My.Forms.
        Editor.Read.PerformClick()
        Assert.False(Editor.Documento.ReadOnly)
        Editor.FecharToolStripMenuItem.PerformClick()
        Assert.True(Editor.IsDisposed)
    End Sub

    <Fact> Sub EditUndoAndRedo()
        Dim Editor = Restart()
        ' The text is inserted in one step, so a single Undo removes all of it.
        Editor.Documento.SelectedText = "typed"
        Editor.DesfazerToolStripMenuItem.PerformClick()
        Assert.Equal("", Editor.Documento.Text)
        Editor.RefazerToolStripMenuItem.PerformClick()
        Assert.Equal("typed", Editor.Documento.Text)
    End Sub

    <Fact> Sub EditCopyCutPasteFromBothMenus()
        Dim Editor = Restart()
        ' Columns 0, 1 and 2 are copy, cut and paste; rows 0 and 1 are the same three jobs on the
        ' two menus.
        Dim Menus = {
            {Editor.CopiarToolStripMenuItem, Editor.RecortarToolStripMenuItem, Editor.ColarToolStripMenuItem},
            {Editor.CopiarToolStripMenuItem1, Editor.CutToolStripMenuItem, Editor.ColarToolStripMenuItem1}}
        ' Mono's Paste ends the text with a line break: TrimEnd drops it.
        For i = 0 To 1
            ' Trace: copying "bc" and pasting at 0 gives "bcabcd". Cutting "ab" at 2 gives "bccd"
            ' and leaves "ab" to paste, which gives "abbccd".
            Editor.Documento.Text = "abcd"
            Editor.Documento.Select(1, 2)
            Menus(i, 0).PerformClick()
            Editor.Documento.Select(0, 0)
            Menus(i, 2).PerformClick()
            Assert.Equal("bcabcd", Editor.Documento.Text.TrimEnd())
            Editor.Documento.Select(2, 2)
            Menus(i, 1).PerformClick()
            Assert.Equal("bccd", Editor.Documento.Text.TrimEnd())
            Editor.Documento.Select(0, 0)
            Menus(i, 2).PerformClick()
            Assert.Equal("abbccd", Editor.Documento.Text.TrimEnd())
        Next
    End Sub

    <Fact> Sub EditRemoveSelectAllAndClean()
        Dim Editor = Restart()
        ' Both items delete only the selection, so "abcd" with "bc" selected becomes "ad".
        For Each Remover In {Editor.Del, Editor.RemoverSelecionadoToolStripMenuItem}
            Editor.Documento.Text = "abcd"
            Editor.Documento.Select(1, 2)
            Remover.PerformClick()
            Assert.Equal("ad", Editor.Documento.Text)
        Next
        ' Each select-all item must select the whole text, starting from an empty caret.
        For Each Tudo In {Editor.SelecionarTudoToolStripMenuItem, Editor.SelecionarTudoToolStripMenuItem1}
            Editor.Documento.Select(0, 0)
            Tudo.PerformClick()
            Assert.Equal("ad", Editor.Documento.SelectedText)
        Next
        Editor.LimparTudoToolStripMenuItem.PerformClick()
        Assert.Equal("", Editor.Documento.Text)
    End Sub

    ''' <summary>
    ''' The dialog closes itself only on a match, so it is closed here when it stays open after an
    ''' empty text or no match. With NotFound, the not-found box is answered first, because pressing
    ''' Find blocks inside that box.
    ''' </summary>
    Sub Find(ByVal Texto As String, Optional ByVal NotFound As Boolean = False)
        Answer(Sub(d)
                   If NotFound Then Answer(Sub(m) Press(m, "OK"))
                   Controls(Of TextBox)(d)(0).Text = Texto
                   Press(d, "Find")
                   If d.Visible Then d.Close()
               End Sub)
        syritia.My.Forms.Form1.LocalizarToolStripMenuItem.PerformClick()
    End Sub

    <Fact> Sub EditFindSelectsTheNextMatchAndSaysWhenThereIsNone()
        Dim Editor = Restart()
        ' Trace: "two" is first found at 4 with length 3. The next search starts at 4 + 3 = 7 and
        ' finds 12. The empty text and "three" both leave the selection at 12 with length 3.
        Editor.Documento.Text = "one two one two"
        Find("two")
        Assert.Equal(4, Editor.Documento.SelectionStart)
        Assert.Equal(3, Editor.Documento.SelectionLength)
        Find("two")
        Assert.Equal(12, Editor.Documento.SelectionStart)
        Find("")
        Assert.Equal(12, Editor.Documento.SelectionStart)
        Find("three", True)
        Assert.Equal(12, Editor.Documento.SelectionStart)
        Assert.Equal(3, Editor.Documento.SelectionLength)
    End Sub

    Sub ChooseColor(ByVal Editor As Form1, ByVal Cor As Color, ByVal Botao As String)
        Answer(Sub(d)
                   ' Mono's dialog takes a text only after a key press in its box.
                   Dim Caixas = Controls(Of TextBox)(d)
                   Dim Tecla = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                   ' Boxes 3, 4 and 5 in control order receive the red, green and blue parts of
                   ' Cor, in that order.
                   For i = 0 To 2
                       Tecla.Invoke(Caixas(3 + i), {New KeyPressEventArgs("0"c)})
                       Caixas(3 + i).Text = {Cor.R, Cor.G, Cor.B}(i)
                   Next
                   Press(d, Botao)
               End Sub)
        Editor.CorDoFundoToolStripMenuItem.PerformClick()
    End Sub

    <Fact> Sub FormatBackgroundColorIsAppliedKeptAndRestored()
        Dim Editor = Restart()
        Dim Escolhida = Color.FromArgb(10, 20, 30)
        ChooseColor(Editor, Escolhida, "OK")
        Assert.Equal(Escolhida.ToArgb(), Editor.Documento.BackColor.ToArgb())
        Assert.Equal(Escolhida.ToArgb(), Editor.BackColor.ToArgb())
        ' Reload drops in-memory values and rereads the stored ones, so this passes only if the
        ' color was saved.
        syritia.My.Settings.Reload()
        Assert.Equal(Escolhida.ToArgb(), syritia.My.Settings.Cor_Fundo.ToArgb())

        ' The new window must load the saved color, and Cancel must change neither the control nor
        ' the setting.
        Editor = Restart()
        Assert.Equal(Escolhida.ToArgb(), Editor.Documento.BackColor.ToArgb())
        ChooseColor(Editor, Color.Red, "Cancel")
        Assert.Equal(Escolhida.ToArgb(), Editor.Documento.BackColor.ToArgb())
        Assert.Equal(Escolhida.ToArgb(), syritia.My.Settings.Cor_Fundo.ToArgb())
    End Sub

    <Fact> Sub FormatFontAppliesTheChosenFontAndColor()
        Dim Editor = Restart()
        Answer(Sub(d)
                   Dim Listas = Controls(Of ListBox)(d)
                   ' Size "12" is selected in the first list box, and the size check below shows
                   ' whether it took effect.
                   Listas(0).SelectedItem = "12"
                   ' The color box that shows "Black" is moved to index 1. The check below only
                   ' requires the new color to differ from black.
                   Controls(Of ComboBox)(d).Find(Function(c) c.Text = "Black").SelectedIndex = 1
                   Press(d, "OK")
               End Sub)
        Editor.FonteToolStripMenuItem.PerformClick()
        Assert.Equal(12, Editor.Documento.Font.Size)
        Assert.NotEqual(Color.Black.ToArgb(), Editor.Documento.ForeColor.ToArgb())
    End Sub

    ''' <summary>Clicks an Insert item and checks that it appended the text written for the time
    ''' of the click (the clock may turn a minute during it).</summary>
    Sub AssertAppends(ByVal Item As ToolStripMenuItem, ByVal Escrito As Func(Of Date, String))
        Dim Editor = syritia.My.Forms.Form1
        Editor.Documento.Text = "x"
        Dim Antes = Now
        Item.PerformClick()
        ' The text must be "x" followed by exactly one of the two renderings, so anything inserted
        ' before "x" or appended after the expected text fails.
        Assert.Contains(Editor.Documento.Text, {"x" + Escrito(Antes), "x" + Escrito(Now)})
    End Sub

    <Fact> Sub InsertAppendsDateHourAndLinesAtTheEnd()
        Dim Editor = Restart()
        ' At 14:05, the hour item writes "2:05 PM", and date-hour writes "14:05 - " followed by
        ' the date in the current culture.
        AssertAppends(Editor.DataAtualToolStripMenuItem, Function(t) Format(t, "MM/dd/yyyy"))
        AssertAppends(Editor.HoraAtualToolStripMenuItem, Function(t) t.ToString("h:mm tt", Globalization.CultureInfo.InvariantCulture))
        AssertAppends(Editor.DataHoraToolStripMenuItem, Function(t) t.ToString("H:mm") + " - " + CStr(t.Date))
        AssertAppends(Editor.HandlingLineToolStripMenuItem, Function(t) "Handling.CFG =")
        AssertAppends(Editor.CarmodsLineToolStripMenuItem, Function(t) "Carmods.DAT =")
        AssertAppends(Editor.IDELineToolStripMenuItem, Function(t) "Vehicles.IDE =")
        AssertAppends(Editor.CarcolsToolStripMenuItem, Function(t) "Carcols.DAT =")
    End Sub

    <Fact> Sub HelpAboutOpensTheAboutWindow()
        ' The About window is checked as visible right after PerformClick returns, so it opens
        ' without blocking, and no Answer is queued.
        Restart().SobreOGMBReadmeEditorToolStripMenuItem.PerformClick()
        Dim Sobre = syritia.My.Forms.Form3
        Assert.True(Sobre.Visible)
        Assert.Contains("1.2.3", Sobre.Nome.Text)
        Sobre.OK.PerformClick()
        Assert.False(Sobre.Visible)
    End Sub
End Class
