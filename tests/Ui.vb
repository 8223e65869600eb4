''' <summary>
''' Runs every test on one thread, where My.Forms keeps the program's default instances, and closes
''' the modal screens and message boxes that a click opens, so that the click returns.
''' </summary>
Friend Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    ''' <summary>What opened during the last Watch, in order, each form once.</summary>
    Public Opened As New List(Of Form)
    Private Failure As Exception

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each item In Work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    ''' <summary>Runs body on the UI thread, closes the windows it left open, rethrows what it threw.</summary>
    Public Sub Run(body As Action)
        Dim thrown As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             thrown = ex
                         Finally
                             For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible).ToList()
                                 f.Close()
                             Next
                             Application.DoEvents()
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If thrown IsNot Nothing Then ExceptionDispatchInfo.Capture(thrown).Throw()
    End Sub

    ''' <summary>Shows the main menu, as the program's start does, and returns it.</summary>
    Public Function Menu() As DentalHelper.Form1
        Program.Forms.Form1.Show()
        Return Program.Forms.Form1
    End Function

    ''' <summary>
    ''' Runs action. Each window that opens meanwhile is recorded in Opened and given the next step, if
    ''' any (Nothing skips one); once its step has returned, or with none, it is closed.
    ''' Returns what opened: a message box by its text, any other window by its type's name.
    ''' </summary>
    Public Function Watch(action As Action, ParamArray steps() As Action(Of Form)) As List(Of String)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim pending As New Queue(Of Action(Of Form))(steps)
        Dim busy As New List(Of Form)
        Opened = New List(Of Form)
        Failure = Nothing
        Using timer As New System.Windows.Forms.Timer With {.Interval = 10}
            AddHandler timer.Tick,
                Sub()
                    Dim top = Application.OpenForms.Cast(Of Form)().LastOrDefault(
                        Function(f) f.Visible AndAlso f.Enabled AndAlso Not before.Contains(f))
                    If top Is Nothing OrElse busy.Contains(top) Then Return
                    If Not Opened.Contains(top) Then
                        Opened.Add(top)
                        Dim [step] = If(pending.Count > 0, pending.Dequeue(), Nothing)
                        If [step] IsNot Nothing Then
                            busy.Add(top)
                            top.BeginInvoke(Sub()
                                                Try
                                                    [step](top)
                                                Catch ex As Exception
                                                    If Failure Is Nothing Then Failure = ex
                                                Finally
                                                    busy.Remove(top)
                                                End Try
                                            End Sub)
                            Return
                        End If
                    End If
                    top.Close()
                End Sub
            timer.Start()
            action()
            timer.Stop()
        End Using
        If Failure IsNot Nothing Then ExceptionDispatchInfo.Capture(Failure).Throw()
        Return Opened.Select(AddressOf Describe).ToList()
    End Function

    ''' <summary>A message box's text (a field of Mono's MessageBoxForm), or else the form's type name.</summary>
    Public Function Describe(f As Form) As String
        Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(text Is Nothing, f.GetType().Name, CStr(text.GetValue(f)))
    End Function
End Module
