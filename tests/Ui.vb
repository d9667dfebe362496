Imports System.Windows.Forms

' The tests share My.Settings and the display, so they run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

' Runs the program's own forms in a test, and answers the message boxes that they show.
Friend Module Ui

    ' The forms' default instances on the running thread, as the program reaches them.
    ReadOnly Property Form1 As GoTimer.Form1
        Get
            Return GoTimer.My.MyProject.Forms.Form1
        End Get
    End Property

    ReadOnly Property New_Time As GoTimer.New_Time
        Get
            Return GoTimer.My.MyProject.Forms.New_Time
        End Get
    End Property

    ReadOnly Property Holidays As GoTimer.Holidays
        Get
            Return GoTimer.My.MyProject.Forms.Holidays
        End Get
    End Property

    ' The box TextBox<Number> of the main window.
    Function Box(Number As Integer) As TextBox
        Return CType(Form1.Controls("TextBox" & Number), TextBox)
    End Function

    ' Shows the main window with every slot empty, whatever the settings held.
    Sub ShowEmptyForm1()
        Form1.Show()
        For Number = 1 To 28
            Box(Number).Clear()
        Next
    End Sub

    ' The tests run one after another on one thread, as the program runs its windows on one.
    Private ReadOnly Tests As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Worker As Threading.Thread = StartWorker()

    Private Function StartWorker() As Threading.Thread
        Dim Thread As New Threading.Thread(Sub()
                                               For Each Test In Tests.GetConsumingEnumerable()
                                                   Test()
                                               Next
                                           End Sub)
        Thread.IsBackground = True
        Thread.SetApartmentState(Threading.ApartmentState.STA)
        Thread.Start()
        Return Thread
    End Function

    ' Runs a test, then drops the forms that it opened: the next test gets new default instances.
    Sub Run(Test As Action)
        Dim Failure As Exception = Nothing
        Dim Done As New Threading.ManualResetEventSlim()
        Tests.Add(Sub()
                      Try
                          Test()
                      Catch ex As Exception
                          Failure = ex
                      End Try
                      GoTimer.My.MyProject.Forms.Form1 = Nothing
                      GoTimer.My.MyProject.Forms.New_Time = Nothing
                      GoTimer.My.MyProject.Forms.Holidays = Nothing
                      Done.Set()
                  End Sub)
        If Not Done.Wait(30000) Then Throw New TimeoutException("A form or message box was left open.")
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ' Runs Action once the dialog or message box that opens next is waiting for the user.
    Sub Later(Action As Action)
        Dim Timer As New Timer With {.Interval = 300}
        AddHandler Timer.Tick, Sub()
                                   Timer.Dispose()
                                   Action()
                               End Sub
        Timer.Start()
    End Sub

    ' Closes the open window with this title, and tells whether there was one.
    Function Close(Title As String) As Boolean
        For Each Window As Form In Application.OpenForms
            If Window.Text = Title Then
                Window.Close()
                Return True
            End If
        Next
        Return False
    End Function
End Module
