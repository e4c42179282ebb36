Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs the tests on one thread, as the program runs on its UI thread, so they share the
''' program's module state and the default form instances of My.Forms.
''' </summary>
Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job In Work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        failure?.Throw()
    End Sub

    ReadOnly Property Forms As SydeLia.My.MyProject.MyForms
        Get
            Return SydeLia.My.MyProject.Forms
        End Get
    End Property

    ReadOnly Property ProgramFolder As String
        Get
            Return SydeLia.My.MyProject.Application.Info.DirectoryPath
        End Get
    End Property

    ''' <summary>
    ''' Starts the program afresh, as its main form does: the windows of an earlier test are
    ''' closed and the config window is shown with the module state the program starts with.
    ''' </summary>
    Function Start() As SydeLia.f_main_config
        Forms.f_main_config = Nothing
        Forms.f_video = Nothing
        Forms.f_about = Nothing
        Forms.f_help = Nothing
        SydeLia.m_Main.Loaded = False
        SydeLia.m_Main.current_config = ProgramFolder & "\default.csv"
        Forms.f_main_config.Show()
        Return Forms.f_main_config
    End Function

    ''' <summary>
    ''' Runs body while the modal dialogs it opens are answered, in order, by pressing the
    ''' button with each text given. A dialog beyond those is closed. Returns the dialogs' titles.
    ''' </summary>
    Function Answering(body As Action, ParamArray buttons As String()) As List(Of String)
        Dim titles As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim pending As New Queue(Of String)(buttons)
        Using timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(w) w.Modal AndAlso w.Visible AndAlso Not answered.Contains(w))
                    If dialog Is Nothing Then Return
                    answered.Add(dialog)
                    titles.Add(dialog.Text)
                    Dim press = If(pending.Count > 0, pending.Dequeue(), "")
                    Dim button = dialog.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = press)
                    ' Pressed after this tick, so a dialog that the press opens gets its own tick.
                    dialog.BeginInvoke(Sub() If button Is Nothing Then dialog.Close() Else button.PerformClick())
                End Sub
            timer.Start()
            body()
        End Using
        Return titles
    End Function

    ''' <summary>
    ''' What the stand-in sound player was sent while body ran.
    ''' </summary>
    Function Played(body As Action) As String()
        Dim before = Console.Out
        Dim out As New IO.StringWriter
        Console.SetOut(out)
        Try
            body()
        Finally
            Console.SetOut(before)
        End Try
        Return out.ToString.Split({vbLf, vbCr}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Function TempCsv(ParamArray lines As String()) As String
        Dim path = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(path, lines)
        Return path
    End Function

    ''' <summary>
    ''' A key press in a window, handled by its own KeyDown handling.
    ''' </summary>
    Sub Press(window As Form, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(window, {New KeyEventArgs(key)})
    End Sub

    Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub
End Module
