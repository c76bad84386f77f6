''' <summary>
''' Drives Form1 the way a user would, by setting controls and calling PerformClick, then checks the
''' clipboard, config.txt, log.txt, control state and open forms. Every test wraps its steps in
''' Ui.Run, so each gets its own STA thread and an empty working folder, and no file from one test
''' reaches the next. Shown builds and shows the form so that its load-time setup runs, and Lookup
''' then types a number and presses one of the action buttons. Where an action hands something to
''' the shell, the test expects a Win32Exception and treats it as proof that the steps before that
''' call already ran.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Expected prefix for RadioButton2's carrier; several tests append a number to it to predict
    ''' clipboard and log text.
    ''' </summary>
    Private Const Yamato = "http://jizen.kuronekoyamato.co.jp/jizen/servlet/crjz.b.NQ0010?id="

    Private Shared Function Shown() As Form1
        Dim main As New Form1()
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' The button chosen decides the path: Button3 only copies the URL, while Button1 also passes
    ''' it to the shell.
    ''' </summary>
    Private Shared Sub Lookup(main As Form1, number As String, button As Button)
        main.MaskedTextBox1.Text = number
        button.PerformClick()
    End Sub

    <Fact>
    Sub UserDefinedCarriersComeFromConfigAndItemITakesUrlLineIPlus4()
        Ui.Run(
            Sub()
                File.WriteAllLines("config.txt", {"A", "B", "C", "http://a/?n=", "http://b/?n=", "http://c/?n="})
                Dim main = Shown()
                Assert.Equal({"A", "B", "C"}, main.ComboBox1.Items.Cast(Of Object).ToArray())
                ' A config that is already present makes RadioButton4 the starting choice, with
                ' the carrier list enabled.
                Assert.True(main.RadioButton4.Checked And main.ComboBox1.Enabled)
                main.ComboBox1.SelectedIndex = 2
                Lookup(main, "42", main.Button3)
                Assert.Equal("http://c/?n=42", Clipboard.GetText())
            End Sub)
    End Sub

    <Fact>
    Sub EachFixedCarrierSetsItsPrefixAndDisablesTheCarrierList()
        Ui.Run(
            Sub()
                Dim main = Shown()
                Dim prefixes = {
                    (main.RadioButton1, "https://trackings.post.japanpost.jp/services/srv/search/direct?reqCodeNo1="),
                    (main.RadioButton2, Yamato),
                    (main.RadioButton3, "http://k2k.sagawa-exp.co.jp/p/web/okurijosearch.do?okurijoNo=")}
                For Each carrier In prefixes
                    carrier.Item1.PerformClick()
                    ' Each fixed carrier disables the list, so only RadioButton4 reads prefixes
                    ' from config.
                    Assert.False(main.ComboBox1.Enabled)
                    Lookup(main, "7", main.Button3)
                    Assert.Equal(carrier.Item2 & "7", Clipboard.GetText())
                Next
            End Sub)
    End Sub

    <Fact>
    Sub UrlOnlyCopiesTheUrlAndLogsEachLookupUnderANewHeader()
        Ui.Run(
            Sub()
                Dim main = Shown()
                main.RadioButton2.PerformClick()
                Lookup(main, "111", main.Button3)
                Lookup(main, "222", main.Button3)
                ' After a lookup, TextBox1 keeps the last number and the input box is cleared for
                ' the next one.
                Assert.Equal("222", main.TextBox1.Text)
                Assert.Equal("", main.MaskedTextBox1.Text)
                Assert.Equal(Yamato & "222", Clipboard.GetText())
                ' The log is Shift_JIS text: a header, a blank line, then one line per lookup, so
                ' two lookups give 4 lines.
                Dim log = File.ReadAllLines("log.txt", Text.Encoding.GetEncoding("shift_jis"))
                Assert.Equal({"以下検索ログとなります。", ""}, log.Take(2))
                Assert.Equal(4, log.Length)
                ' Each entry reads "yyyy-MM-dd HH:mm:ss", then the number, then the full URL.
                Assert.Matches("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d 111 " & Regex.Escape(Yamato & "111") & "$", log(2))
            End Sub)
    End Sub

    <Fact>
    Sub ShowAndCopySetsTheNumberAndClipboardBeforeHandingTheUrlToTheShell()
        Ui.Run(
            Sub()
                Dim main = Shown()
                main.RadioButton2.PerformClick()
                ' Mono 6.8 cannot hand a URL to the desktop's opener: Process.Start throws here.
                Assert.Throws(Of Win32Exception)(Sub() Lookup(main, "333", main.Button1))
                ' Both values are already set when the exception escapes, which shows they happen
                ' before the shell call.
                Assert.Equal("333", main.TextBox1.Text)
                Assert.Equal(Yamato & "333", Clipboard.GetText())
            End Sub)
    End Sub

    <Fact>
    Sub CopyNumberPutsItOnTheClipboardAndClearClipboardEmptiesIt()
        Ui.Run(
            Sub()
                Dim main = Shown()
                main.RadioButton2.PerformClick()
                ' An empty lookup leaves the bare prefix on the clipboard, and Button7 is expected
                ' to leave it in place rather than copy the empty number.
                Lookup(main, "", main.Button3)
                main.Button7.PerformClick()
                Assert.Equal(Yamato, Clipboard.GetText())
                Lookup(main, "444", main.Button3)
                main.Button7.PerformClick()
                Assert.Equal("444", Clipboard.GetText())
                ' Button5 empties the clipboard, so it holds no text at all.
                main.Button5.PerformClick()
                Assert.False(Clipboard.ContainsText())
            End Sub)
    End Sub

    <Fact>
    Sub SettingsAndOpenLogWriteTheirFilesAgainBeforeTheShellOpensThem()
        Ui.Run(
            Sub()
                Dim main = Shown()
                ' With config.txt deleted, Button2 must write the default file again before
                ' handing it to the shell.
                File.Delete("config.txt")
                Assert.Throws(Of Win32Exception)(Sub() main.Button2.PerformClick())
                Assert.Equal("https://www.fedex.com/apps/fedextrack/index.html?tracknumbers=", File.ReadAllLines("config.txt")(3))
                ' The log header is rewritten before the log is opened, so it exists even when no
                ' lookup has run.
                Assert.Throws(Of Win32Exception)(Sub() main.ToolStripTextBox1.PerformClick())
                Assert.Equal("以下検索ログとなります。", File.ReadAllLines("log.txt", Text.Encoding.GetEncoding("shift_jis"))(0))
            End Sub)
    End Sub

    <Fact>
    Sub OpenFolderAndHelpLinksReachTheShell()
        Ui.Run(
            Sub()
                Dim main = Shown()
                ' Button4 and both help items each reach the shell, so each is expected to throw.
                For Each item As Action In {Sub() main.Button4.PerformClick(), Sub() main.ToolStripTextBox3.PerformClick(), Sub() main.ToolStripTextBox4.PerformClick()}
                    Assert.Throws(Of Win32Exception)(item)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub ExitSlidesTheWindowDownRemovesTheTrayIconAndEndsTheProgram()
        Ui.Run(
            Sub()
                Dim main = Shown()
                main.ToolStripTextBox5.PerformClick()
                Assert.False(main.NotifyIcon1.Visible)
                ' Exit moves the window down until Top reaches 1170 or more before the program
                ' ends.
                Assert.True(main.Top >= 1170)
                Assert.DoesNotContain(main, Application.OpenForms.Cast(Of Form))
            End Sub)
    End Sub

    <Fact>
    Sub ClosingHidesTheWindowToTheTrayAndOpenShowsItAgain()
        Ui.Run(
            Sub()
                Dim main = Shown()
                ' A user close hides the form instead of disposing it, leaving it in the tray to
                ' be reopened.
                main.Close()
                Assert.False(main.Visible)
                Assert.False(main.IsDisposed)
                main.開くToolStripMenuItem.PerformClick()
                Assert.True(main.Visible)
                Dim shutdown As New FormClosingEventArgs(CloseReason.WindowsShutDown, False)
                ' Reflection calls the protected OnFormClosing with a shutdown reason; the form
                ' must not cancel it, or it would block a system shutdown.
                GetType(Form).GetMethod("OnFormClosing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {shutdown})
                Assert.False(shutdown.Cancel)
            End Sub)
    End Sub

    <Fact>
    Sub DebugModeWidensTheWindowAndShowsTheLookupsValues()
        Ui.Run(
            Sub()
                Dim main = Shown()
                Assert.Equal(300, main.MaximumSize.Width)
                main.ToolStripTextBox6.PerformClick()
                Assert.Equal(500, main.MaximumSize.Width)
                main.RadioButton2.PerformClick()
                Lookup(main, "555", main.Button3)
                ' The debug labels are refreshed by a timer, so the message loop runs for 300 ms
                ' before they are read; TX1 shows the first carrier name from config.
                Ui.Wait(300)
                Assert.Equal({"NO 555", "URL " & Yamato & "555", "YU " & Yamato, "TX1 FedEx"},
                             {main.Label4.Text, main.Label5.Text, main.Label6.Text, main.Label10.Text})
                main.ToolStripTextBox7.PerformClick()
                Assert.Equal(300, main.MaximumSize.Width)
            End Sub)
    End Sub

    <Fact>
    Sub VersionInformationAdAndClockShowWhatTheyShould()
        Ui.Run(
            Sub()
                Dim main = Shown()
                ' AboutBox2 opens by itself when the form starts, and Button6 opens it again with
                ' an image loaded.
                Assert.True(My.Forms.AboutBox2.Visible)
                My.Forms.AboutBox2.Close()
                main.Button6.PerformClick()
                Assert.NotNull(My.Forms.AboutBox2.PictureBox1.Image)
                Assert.True(My.Forms.AboutBox2.Visible)
                main.ToolStripTextBox2.PerformClick()
                Assert.Equal("バージョン 0.56.0.0", My.Forms.AboutBox1.LabelVersion.Text)
                ' Waiting just over a second lets the clock timer tick at least once, so Label2
                ' shows a full timestamp.
                Ui.Wait(1100)
                Assert.Matches("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$", main.Label2.Text)
            End Sub)
    End Sub

End Class
