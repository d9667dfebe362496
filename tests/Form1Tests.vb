Imports Xunit
Imports GoTimer.My

''' <summary>
''' Checks that every slot's two boxes load from, and close back into, their own settings.
''' </summary>
Public Class Form1Tests

    ' Each slot's time box, sound box, and the settings that keep them.
    Private Shared ReadOnly Slots As Object()() = {
        ({1, 11, "Time1", "sound1"}), ({2, 12, "time2", "sound2"}), ({3, 13, "time3", "sound3"}),
        ({4, 14, "time4", "sound4"}), ({5, 15, "time5", "sound5"}), ({6, 16, "time6", "sound6"}),
        ({7, 17, "time7", "sound7"}), ({8, 18, "time8", "sound8"}), ({9, 19, "time9", "sound9"}),
        ({10, 20, "time10", "sound10"}), ({21, 25, "Time11", "Sound11"}), ({22, 26, "time12", "sound12"}),
        ({23, 27, "time13", "sound13"}), ({24, 28, "Time14", "sound14"})}

    <Fact>
    Public Sub LoadShowsTheSettingsAndClosingStoresTheBoxesBack()
        Ui.Run(Sub()
                   For Each Slot In Slots
                       ' Each slot gets different text, so a box wired to the wrong setting fails
                       ' an assertion.
                       MySettings.Default(Slot(2)) = "time of " & Slot(0)
                       MySettings.Default(Slot(3)) = "sound of " & Slot(1)
                   Next
                   Form1.Show()
                   For Each Slot In Slots
                       Assert.Equal("time of " & Slot(0), Box(Slot(0)).Text)
                       Assert.Equal("sound of " & Slot(1), Box(Slot(1)).Text)
                       Box(Slot(0)).Text = "new time " & Slot(0)
                       Box(Slot(1)).Text = "new sound " & Slot(1)
                   Next
                   ' Closing raises FormClosing, and the assertions read the settings in memory,
                   ' not what was saved to disk.
                   Form1.Close()
                   For Each Slot In Slots
                       Assert.Equal("new time " & Slot(0), MySettings.Default(Slot(2)))
                       Assert.Equal("new sound " & Slot(1), MySettings.Default(Slot(3)))
                   Next
               End Sub)
    End Sub
End Class
