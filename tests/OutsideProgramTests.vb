''' <summary>
''' The jobs that start another program reach its stand-in in stubs/ (first on PATH in the test
''' command), which writes the name it was started under and its arguments to its log.
''' </summary>
Public Class OutsideProgramTests
    ''' <summary>
    ''' AssertStarts deletes this log before each click, so only the program started by that click
    ''' can fill it.
    ''' </summary>
    Const Registro As String = "/tmp/syritia-standins.log"

    Sub AssertStarts(ByVal Clique As Action, ByVal Esperado As String)
        IO.File.Delete(Registro)
        Clique()
        Dim Limite = Now.AddSeconds(10)
        ' The program runs in its own process and may write after the click returns, so the log is
        ' polled every 100 ms for up to 10 seconds. A log still missing at the deadline makes
        ' ReadAllText throw.
        Do Until (IO.File.Exists(Registro) AndAlso IO.File.ReadAllText(Registro) <> "") OrElse Now > Limite
            Threading.Thread.Sleep(100)
        Loop
        ' TrimEnd drops the trailing line break. The log must end with the program's path under
        ' stubs followed by its arguments.
        Assert.EndsWith("/stubs/" + Esperado, IO.File.ReadAllText(Registro).TrimEnd())
    End Sub

    <Fact> Sub ClickedLinkOpensTheBrowser()
        Dim Editor = Restart()
        ' OnLinkClicked is invoked through reflection to raise LinkClicked as if the link in the
        ' text had been clicked.
        Dim Clicar = GetType(RichTextBox).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        AssertStarts(Sub() Clicar.Invoke(Editor.Documento, {New LinkClickedEventArgs("http://example.org/page")}), "IExplore.exe http://example.org/page")
    End Sub

    <Fact> Sub RunNotepadStartsNotepad()
        ' Restart runs when the delegate is built, before AssertStarts deletes the log, so only
        ' the menu click happens inside it.
        AssertStarts(AddressOf Restart().BlocoDeNotasToolStripMenuItem.PerformClick, "notepad.exe")
    End Sub

    <Fact> Sub HelpChangelogOpensItsAddress()
        ' Here the address itself is the name the program is started under.
        AssertStarts(AddressOf Restart().ChangelogToolStripMenuItem.PerformClick, "http://www.editor-updates.example/app/syritia/gmbreen.txt")
    End Sub

    <Fact> Sub HelpCheckForUpdatesOpensItsAddress()
        AssertStarts(AddressOf Restart().VerificarAtualizaçõesToolStripMenuItem.PerformClick, "http://www.editor-updates.example/app/vupdate.asp?appnome=syritia&version=1.2.3&language=English")
    End Sub

    <Fact> Sub HelpReportBugsOpensTheMailProgram()
        AssertStarts(AddressOf Restart().ReportBugsToolStripMenuItem.PerformClick, "mailto:bugs@editor-updates.example?subject=MITARO Bug 1.2.3 B019")
    End Sub
End Class
