<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Runs each test as the program runs: on a UI thread of its own, with empty settings.</summary>
Friend Module Ui

    ''' <summary>
    ''' Default form instances belong to their thread, so a new thread starts with fresh windows.
    ''' Settings go back to their defaults first; every window still open is closed afterwards.
    ''' </summary>
    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Threading.Thread(
            Sub()
                Try
                    My.Settings.Reset()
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
End Module
