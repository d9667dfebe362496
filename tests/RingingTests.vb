Imports Xunit
Imports GoTimer.My

Public Class RingingTests

    ' The tone that a slot plays: 0.6 s, of which the sound card's stand-in (stubs/asound.conf) writes all but
    ' the last half second to its file while the sound plays, and the rest once the player is closed.
    Private Shared ReadOnly Tone As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tone.wav")
    Private Shared ReadOnly Samples As Byte() = IO.File.ReadAllBytes(Tone).Skip(44).ToArray()
    Private Shared ReadOnly Played As String = IO.Path.GetFullPath("gotimer-sound.raw")

    ' Runs the open windows for a number of seconds, or until samples reach the stand-in's file.
    Private Shared Sub Wait(Seconds As Integer)
        Dim Until As Date = Now.AddSeconds(Seconds)
        Do While Now < Until AndAlso Not (IO.File.Exists(Played) AndAlso New IO.FileInfo(Played).Length > 0)
            Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ' Shows the main window with slot 1 due two seconds from now, and runs it.
    Private Shared Sub RingInTwoSeconds(Holidays As String)
        MySettings.Default.Holidays = Holidays
        IO.File.Delete(Played)
        ShowEmptyForm1()
        Box(1).Text = Now.AddSeconds(2).ToString("h:mm:ss tt", Globalization.CultureInfo.InvariantCulture)
        Box(11).Text = Tone
        Wait(5)
    End Sub

    <Fact>
    Public Sub ASlotPlaysItsSoundOnceAtItsTime()
        Ui.Run(Sub()
                   RingInTwoSeconds("0")
                   Dim Arrived As Byte() = IO.File.ReadAllBytes(Played)
                   Assert.NotEmpty(Arrived)
                   Assert.Equal(Samples.Take(Arrived.Length), Arrived)
                   IO.File.Delete(Played)
                   Wait(2)
                   Assert.False(IO.File.Exists(Played))
               End Sub)
    End Sub

    <Fact>
    Public Sub InHolidayModeNothingPlays()
        Ui.Run(Sub()
                   RingInTwoSeconds("1")
                   Assert.False(IO.File.Exists(Played))
               End Sub)
    End Sub
End Class
