''' <summary>
''' Runs the tests' form code on one thread, as the program runs on its one UI thread: the
''' program's default form instances (My.Forms) belong to the thread that made them. Message
''' dialogs that open meanwhile are answered by a timer, and what they said is kept in Seen.
''' </summary>
Module UI
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread
    Private answerTimer As System.Windows.Forms.Timer
    Private ReadOnly answers As New Queue(Of String)
    ''' <summary>The path that the next file dialog is answered with.</summary>
    Public FileToOpen As String
    ''' <summary>Each dialog of the program shown: its class name and then its text.</summary>
    Public ReadOnly Seen As New List(Of String)

    ''' <summary>The program's default form instances.</summary>
    ReadOnly Property App As LatinVerb.My.MyProject.MyForms
        Get
            Return LatinVerb.My.MyProject.Forms
        End Get
    End Property

    Sub Run(ByVal body As Action)
        If uiThread Is Nothing Then
            uiThread = New Thread(Sub()
                                      ' An exception in an event handler fails the test instead of opening a dialog.
                                      Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                      For Each a As Action In work.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.IsBackground = True
            uiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        work.Add(Sub()
                     Try
                         If answerTimer Is Nothing Then
                             answerTimer = New System.Windows.Forms.Timer With {.Interval = 50}
                             AddHandler answerTimer.Tick, AddressOf AnswerDialogs
                             answerTimer.Start()
                         End If
                         answers.Clear() : Seen.Clear()
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        If Not done.WaitOne(180000) Then Throw New TimeoutException("The form code did not return.")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The buttons to press in the next dialogs, in order; without one a dialog is closed.</summary>
    Sub Answer(ByVal ParamArray buttons() As String)
        For Each b As String In buttons
            answers.Enqueue(b)
        Next
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not (f.Visible AndAlso f.Modal) Then Continue For
            If f.GetType().Assembly Is GetType(Form).Assembly Then
                ' Mono's file dialog: the path typed into its File name box, which has the focus, then Open.
                f.ActiveControl.Text = FileToOpen
                ButtonOf(f, "Open").PerformClick()
            Else
                Seen.Add(f.GetType().Name & ": " & If(TypeOf f Is MessageForm, CType(f, MessageForm).UserMInfo.Text, ""))
                If answers.Count = 0 Then
                    f.Close()
                Else
                    Dim wanted As String = answers.Dequeue()
                    ButtonOf(f, wanted).PerformClick()
                End If
            End If
        Next
    End Sub

    Function ButtonOf(ByVal parent As Control, ByVal text As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then Return c
            Dim inner As Button = ButtonOf(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Lets the forms handle their events until the condition holds.</summary>
    Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal what As String = "the forms")
        Dim until As Date = Now.AddSeconds(20)
        Do Until condition()
            If Now > until Then Throw New TimeoutException("Waited in vain for " & what & ".")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Sub Pause(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do Until Now > until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Calls a private member of the program, e.g. SetUp's ProcessVocab.</summary>
    Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function
End Module
