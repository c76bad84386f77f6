<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's steps on a thread of their own with its own message loop, in a new empty working
''' folder, and closes every message box that opens meanwhile (Mono names its form MessageBoxForm).
''' </summary>
Friend Module Ui

    Sub Run(steps As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
                Directory.CreateDirectory(folder)
                Directory.SetCurrentDirectory(folder)
                Dim closer As New Timer With {.Interval = 50}
                AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList().ForEach(Sub(f) f.Close())
                closer.Start()
                Try
                    steps()
                Catch ex As Exception
                    failure = ex
                Finally
                    closer.Dispose()
                    Application.OpenForms.Cast(Of Form).ToList().ForEach(Sub(f) f.Dispose())
                    Directory.SetCurrentDirectory(Path.GetTempPath())
                    Directory.Delete(folder, True)
                End Try
            End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(60000), "the steps did not end within a minute")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Lets the thread's message loop run for a while, so that its timers tick.</summary>
    Sub Wait(milliseconds As Integer)
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do While watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module
