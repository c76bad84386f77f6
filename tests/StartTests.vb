''' <summary>
''' Starts the whole program through its entry point on a Ui.Run thread, while a polling timer
''' watches Application.OpenForms. The timer notes whether the splash form was ever visible, then
''' captures the main window's title and carriers and exits through the menu, which lets the entry
''' point return.
''' </summary>
Public Class StartTests

    <Fact>
    Sub TheProgramShowsItsSplashThenTheMainWindowWithTheDefaultCarriers()
        Dim splashShown = False
        Dim title = ""
        Dim carriers As Object() = Nothing
        Dim main As Form1 = Nothing
        Ui.Run(
            Sub()
                ' The timer polls every 100 ms on the same message loop that the entry point runs.
                Dim watch As New Timer With {.Interval = 100}
                AddHandler watch.Tick,
                    Sub()
                        splashShown = splashShown Or Application.OpenForms.OfType(Of SplashScreen1).Any(Function(f) f.Visible)
                        main = Application.OpenForms.OfType(Of Form1).FirstOrDefault(Function(f) f.Visible)
                        If main Is Nothing Then Return
                        watch.Stop()
                        title = main.Text
                        carriers = main.ComboBox1.Items.Cast(Of Object).ToArray()
                        ' Exiting through the menu ends the program's message loop, so the
                        ' blocking Invoke below can return.
                        main.終了ToolStripMenuItem.PerformClick()
                    End Sub
                watch.Start()
                ' This blocks until the program exits, which is why the checks happen in the
                ' timer.
                GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                ' Starting in an empty folder makes the program write its default config.txt.
                Assert.Equal({"FedEx", "DHL", "UPS", "https://www.fedex.com/apps/fedextrack/index.html?tracknumbers="}, File.ReadAllLines("config.txt").Take(4))
            End Sub)
        Assert.True(splashShown)
        Assert.Equal("発送ツール 0.56β", title)
        Assert.Equal({"FedEx", "DHL", "UPS"}, carriers)
        Assert.False(main.NotifyIcon1.Visible)
    End Sub

End Class
