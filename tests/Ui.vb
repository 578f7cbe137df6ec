<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test's body on one thread, as the program runs all its windows on one, so that
''' Form1, Form2 and Form3 share their default instances there. While a body runs, a timer answers
''' the message boxes that open and drives the quiz window that a button opens modally.
''' </summary>
Friend Module Ui

    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly uiThread As Threading.Thread = StartThread()
    Private boxTicker, quizTicker As Timer
    Private pending As Action(Of PaysDuMonde.Form2)
    Private failure As Exception

    ''' <summary>What the next message boxes are answered with.</summary>
    Friend Answer As DialogResult = DialogResult.OK
    ''' <summary>The texts of the message boxes answered so far.</summary>
    Friend ReadOnly Messages As New List(Of String)

    Private Function StartThread() As Threading.Thread
        Dim t As New Threading.Thread(Sub()
                                ' Two timers, since a timer does not tick again while its handler runs.
                                boxTicker = New Timer With {.Interval = 50}
                                AddHandler boxTicker.Tick, AddressOf AnswerBoxes
                                boxTicker.Start()
                                quizTicker = New Timer With {.Interval = 50}
                                AddHandler quizTicker.Tick, AddressOf DriveQuiz
                                quizTicker.Start()
                                For Each a In work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Run(body As Action)
        Dim err As Exception = Nothing
        Using done As New Threading.ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             Messages.Clear()
                             Answer = DialogResult.OK
                             failure = Nothing
                             body()
                             If failure IsNot Nothing Then err = failure
                             If pending IsNot Nothing Then Throw New InvalidOperationException("No quiz window showed.")
                         Catch ex As Exception
                             err = ex
                         Finally
                             pending = Nothing
                             done.Set()
                         End Try
                     End Sub)
            If Not done.Wait(60000) Then Throw New TimeoutException("The window did not return.")
        End Using
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>Drives the next quiz window once it shows, then closes it if still open.</summary>
    Sub WhenQuizShows(drive As Action(Of PaysDuMonde.Form2))
        pending = drive
    End Sub

    Private Sub AnswerBoxes(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Visible AndAlso f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Answer
            End If
        Next
    End Sub

    Private Sub DriveQuiz(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Visible AndAlso TypeOf f Is PaysDuMonde.Form2 AndAlso pending IsNot Nothing Then
                Dim drive = pending
                pending = Nothing
                Try
                    drive(CType(f, PaysDuMonde.Form2))
                Catch ex As Exception
                    failure = ex
                Finally
                    If f.Visible Then f.Close()
                End Try
            End If
        Next
    End Sub

    ''' <summary>Starts the program as My.Application does, with fresh windows, and shows it.</summary>
    Function Start() As PaysDuMonde.Form1
        PaysDuMonde.My.MyProject.Forms.Form1 = Nothing
        PaysDuMonde.My.MyProject.Forms.Form3 = Nothing
        Dim app = PaysDuMonde.My.MyProject.Application
        Invoke(app, GetType(ApplicationServices.WindowsFormsApplicationBase), "OnCreateMainForm")
        Dim main = CType(GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), PaysDuMonde.Form1)
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Calls a protected method, as the window system does for a click or a key.</summary>
    Sub Invoke(target As Object, type As Type, method As String, ParamArray args As Object())
        type.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
        Application.DoEvents()
    End Sub

    Sub PressKey(box As TextBox, key As Char)
        Invoke(box, GetType(Control), "OnKeyPress", New KeyPressEventArgs(key))
    End Sub

    ''' <summary>Chooses the number of questions and presses "Valider".</summary>
    Sub Begin(quiz As PaysDuMonde.Form2, count As Integer)
        quiz.NumericUpDown1.Value = count
        quiz.Button2.PerformClick()
    End Sub

    ''' <summary>The country or capital that the quiz asks about now, from its question.</summary>
    Function Asked(quiz As PaysDuMonde.Form2) As String
        Return quiz.Label1.Text.Replace("Quel est la capitale de ", "").Replace("Quel est le pays de ", "").Replace(" ?", "")
    End Function

End Module
