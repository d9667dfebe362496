Imports Xunit
Imports GoTimer.My

Public Class HolidaysTests

    ' Opens Holidays from the main window, sets its box and presses OK; gives what was saved.
    Private Shared Function Choose(Checked As Boolean) As String
        ' Scheduled first because the dialog opened at the click blocks until OK, and the timer
        ' fires inside its message loop.
        Ui.Later(Sub()
                     Holidays.CheckBox1.Checked = Checked
                     Holidays.OK_Button.PerformClick()
                 End Sub)
        Form1.Button2.PerformClick()
        ' Reload reads the saved store again, so the result shows OK saved the value and did not
        ' only set it.
        MySettings.Default.Reload()
        Return MySettings.Default.Holidays
    End Function

    <Fact>
    Public Sub OkStoresAndSavesTheHolidayMode()
        Ui.Run(Sub()
                   Form1.Show()
                   Assert.Equal("1", Choose(True))
                   Assert.Equal("0", Choose(False))
               End Sub)
    End Sub

    <Fact>
    Public Sub OpensCheckedWhenHolidayModeIsOn()
        Ui.Run(Sub()
                   MySettings.Default.Holidays = "1"
                   Holidays.Show()
                   Assert.True(Holidays.CheckBox1.Checked)
               End Sub)
    End Sub
End Class
