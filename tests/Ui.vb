<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Runs each test as the program runs: on a UI thread of its own, with empty settings.</summary>
Friend Module Ui

    ''' <summary>
    ''' Default form instances belong to their thread, so a new thread starts with fresh windows.
    ''' The stored settings file is removed first and the defaults read again, as on a first start
    ''' (the file is the tests' own, under the fresh HOME that tests/run.sh sets); every window
    ''' still open is closed afterwards.
    ''' </summary>
    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Threading.Thread(
            Sub()
                Try
                    Dim stored = IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
                    For Each folder In stored.GetDirectories("DuckWebBrowser.Tests*", IO.SearchOption.AllDirectories)
                        folder.Delete(True)
                    Next
                    My.Settings.Reload()
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        open.Dispose()
                    Next
                End Try
            End Sub)
        worker.SetApartmentState(Threading.ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Runs an action that opens message boxes, closing each box as it shows, and returns their
    ''' texts in order.
    ''' </summary>
    Function Messages(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                    box.Close()
                Next
            End Sub
        closer.Start()
        action()
        closer.Dispose()
        Return texts
    End Function
End Module
