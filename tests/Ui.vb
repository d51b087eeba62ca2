''' <summary>
''' Runs every test body on one STA thread. My.Forms keeps one set of default form instances a
''' thread, so the tests then reach the same Form1 that Module1, formlatince and the other forms
''' reach, as they do in the running program.
''' </summary>
Friend Module Ui
    Private ReadOnly jobs As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job As Action In jobs.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ' Mono's finalizers cannot dispose a form's ToolStripComboBox at exit, so the forms are
        ' disposed here, on their own thread, first.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Run(Sub() Global.TurkceYazaq.My.MyProject.Forms.Form1 = Nothing)
        Return t
    End Function

    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            jobs.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' The program's main window, the default instance, shown so that its Load has run.
    ''' </summary>
    Function Main() As Form1
        Dim f As Form1 = Global.TurkceYazaq.My.MyProject.Forms.Form1
        If Not f.Visible Then f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Clicks button from a timer as soon as its window is shown, to answer a modal dialog that
    ''' the code under test is about to open.
    ''' </summary>
    Sub PressWhenShown(ByVal button As Button)
        Dim t As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If button.FindForm() Is Nothing OrElse Not button.FindForm().Visible Then Return
                               t.Stop()
                               button.PerformClick()
                           End Sub
        t.Start()
    End Sub
End Module
