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
        ' Mono's finalizers cannot dispose a form's ToolStripComboBox at exit, so the main window
        ' is disposed here, on its own thread, first.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Run(Sub() Forms.Form1 = Nothing)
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
    ''' The program's default form instances, as Form1 and the other forms reach them.
    ''' </summary>
    ReadOnly Property Forms As Global.TurkceYazaq.My.MyProject.MyForms
        Get
            Return Global.TurkceYazaq.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' The program's main window, the default instance, shown so that its Load has run.
    ''' </summary>
    Function Main() As Form1
        Dim f As Form1 = Forms.Form1
        If Not f.Visible Then f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Runs action once, from a timer, as soon as ready is true, to answer a modal dialog that the
    ''' code under test is about to open. The caller disposes the timer.
    ''' </summary>
    Function WhenReady(ByVal ready As Func(Of Boolean), ByVal action As Action) As Windows.Forms.Timer
        Dim t As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If Not ready() Then Return
                               t.Stop()
                               action()
                           End Sub
        t.Start()
        Return t
    End Function

    Function WhenShown(ByVal form As Form, ByVal action As Action) As Windows.Forms.Timer
        Return WhenReady(Function() form.Visible, action)
    End Function

    Function PressWhenShown(ByVal button As Button) As Windows.Forms.Timer
        Return WhenShown(button.FindForm(), AddressOf button.PerformClick)
    End Function

    ''' <summary>
    ''' The accept button (Open or Save) of the file dialog that is showing, if one is.
    ''' </summary>
    Function FileDialogButton() As Button
        For Each f As Form In Application.OpenForms
            For Each b As Button In AllControls(f).OfType(Of Button)()
                If {"Open", "Save"}.Contains(b.Text.Replace("&", "")) AndAlso b.Visible Then Return b
            Next
        Next
        Return Nothing
    End Function

    Private Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' A private field of Form1, such as FaylLatince or Nsave.
    ''' </summary>
    Function Field(ByVal name As String) As Reflection.FieldInfo
        Return GetType(Form1).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    End Function
End Module
