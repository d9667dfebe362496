Imports Xunit

Public Class NewTimeTests

    ' Enters a time and a sound in the open New Time dialog and presses OK.
    Private Shared Sub Enter(Time As String, Sound As String)
        New_Time.NewTime.Text = Time
        New_Time.ComboBox1.Text = Sound
        New_Time.OK_Button.PerformClick()
    End Sub

    <Fact>
    Public Sub NewTimeButtonFillsTheFirstEmptySlotAndThenTheNext()
        Ui.Run(Sub()
                   ShowEmptyForm1()
                   ' Queued before the click, since ShowDialog blocks the test until the dialog
                   ' closes.
                   Ui.Later(Sub() Enter("12:15:00 PM", "bell.wav"))
                   Form1.Button1.PerformClick()
                   Ui.Later(Sub() Enter("1:30:00 PM", "alarm.wav"))
                   Form1.Button1.PerformClick()
                   ' An empty TextBox3 shows the second entry went to slot 2 and no further.
                   Assert.Equal({"12:15:00 PM", "bell.wav", "1:30:00 PM", "alarm.wav", ""},
                                {Box(1).Text, Box(11).Text, Box(2).Text, Box(12).Text, Box(3).Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub AfterSlotTenTheNextTimeGoesToTextBox21AndItsSoundToTextBox25()
        Ui.Run(Sub()
                   ShowEmptyForm1()
                   For Number = 1 To 10
                       ' Only time boxes are filled and their sound boxes stay empty, so the slot
                       ' chosen depends on the time box.
                       Box(Number).Text = "9:00:00 AM"
                   Next
                   ' Show rather than ShowDialog, so Enter runs at once and OK returns without
                   ' blocking.
                   New_Time.Show()
                   Enter("12:15:00 PM", "bell.wav")
                   Assert.Equal({"12:15:00 PM", "bell.wav", ""}, {Box(21).Text, Box(25).Text, Box(22).Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyTimeOrSoundShowsTheErrorChangesNoBoxAndKeepsTheDialogOpen()
        Ui.Run(Sub()
                   ShowEmptyForm1()
                   New_Time.Show()
                   For Each Entry In {({"", "bell.wav"}), ({"12:15:00 PM", ""})}
                       Dim Shown As Boolean = False
                       ' The error box opens inside the OK click and would block it, so it is
                       ' closed from a timer.
                       Ui.Later(Sub() Shown = Ui.Close("ERROR"))
                       Enter(Entry(0), Entry(1))
                       Assert.True(Shown)
                       Assert.True(New_Time.Visible)
                       Assert.Equal("", Box(1).Text & Box(11).Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub WithAllFourteenTimeBoxesFullNothingIsWritten()
        Ui.Run(Sub()
                   ShowEmptyForm1()
                   For Each Number In {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 21, 22, 23, 24}
                       Box(Number).Text = "9:00:00 AM"
                   Next
                   New_Time.Show()
                   Dim Shown As Boolean
                   Ui.Later(Sub() Shown = Ui.Close("Message"))
                   Enter("12:15:00 PM", "bell.wav")
                   Assert.True(Shown)
                   ' Checks all twenty-eight boxes against both the time and the sound that were
                   ' entered.
                   For Number = 1 To 28
                       Assert.NotEqual("12:15:00 PM", Box(Number).Text)
                       Assert.NotEqual("bell.wav", Box(Number).Text)
                   Next
               End Sub)
    End Sub
End Class
