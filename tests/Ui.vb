Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests' window work on one thread, the way the program runs all its forms on one, and
''' starts Form1 once through the program's own default instance (My.Forms), as the program does.
''' </summary>
Friend Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private Worker As Thread

    ''' <summary>Runs body on the window thread and rethrows what it throws.</summary>
    Public Sub Run(body As Action)
        SyncLock Work
            If Worker Is Nothing Then
                Worker = New Thread(Sub()
                                        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                        For Each a In Work.GetConsumingEnumerable()
                                            a()
                                        Next
                                    End Sub)
                Worker.SetApartmentState(ApartmentState.STA)
                Worker.IsBackground = True
                Worker.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                             Application.DoEvents()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>
    ''' The program's Form1, shown once so that its Load has run, with its word files in a new empty
    ''' folder so every run starts as a first start. Call it inside Run.
    ''' </summary>
    Public Function Main() As evtenor.Form1
        Dim f = evtenor.My.MyProject.Forms.Form1
        If Not f.IsHandleCreated OrElse Not Loaded Then
            Loaded = True
            AppDomain.CurrentDomain.SetData("DataDirectory", IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName)
            f.Show()
            Application.DoEvents()
        End If
        Return f
    End Function
    Private Loaded As Boolean

    ''' <summary>Raises a key down and key up on a form, as the window system does for a typed key.</summary>
    Public Sub Press(form As Control, key As Keys)
        Raise(form, "OnKeyDown", New KeyEventArgs(key))
        Raise(form, "OnKeyUp", New KeyEventArgs(key))
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Puts text in Form1's Text1, aims it at a new window's text box and presses key there; returns
    ''' the letters that box receives. Mono's SendKeys types no key for +, ^ or ~ themselves.
    ''' </summary>
    Public Function LettersSent(f As evtenor.Form1, text As String, key As Keys) As String
        Using other As New Form(), box As New TextBox()
            other.Controls.Add(box)
            other.Show()
            f.WNo = other.Handle.ToInt32
            f.Text1.Text = text
            Press(f, key)
            Return New String(box.Text.Where(AddressOf Char.IsLetter).ToArray())
        End Using
    End Function

    ''' <summary>Calls a protected On... raiser of a control, so its handlers run as for a real event.</summary>
    Public Sub Raise(target As Control, raiser As String, args As EventArgs)
        Dim m = GetType(Control).GetMethod(raiser, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {args.GetType()}, Nothing)
        If m Is Nothing Then m = target.GetType().GetMethod(raiser, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Try
            m.Invoke(target, New Object() {args})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub
End Module
