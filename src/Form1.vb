''' <summary>
''' Keeps fourteen alarm slots, each a time box paired with a sound box, and rings them while the
''' window is open. Load copies each setting pair into its boxes and FormClosing copies the boxes
''' back. Timer1's tick walks forward one second at a time from the shared Checked field to the
''' present and plays the sound path of each slot whose time text equals that second. It skips this
''' unless the Holidays setting is "1". Slots 11 to 14 use TextBox21–24 with TextBox25–28, not the
''' 1–10 and 11–20 pattern.
''' </summary>
Public Class Form1

    ' The last second that the slots were checked against.
    Private Checked As Date = Now

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Setting names differ in case (Time1, time2, Time11, Sound11) and must be used as
        ' spelled.
        TextBox1.Text = My.Settings.Time1
        TextBox11.Text = My.Settings.sound1
        TextBox2.Text = My.Settings.time2
        TextBox12.Text = My.Settings.sound2
        TextBox3.Text = My.Settings.time3
        TextBox13.Text = My.Settings.sound3
        TextBox4.Text = My.Settings.time4
        TextBox14.Text = My.Settings.sound4
        TextBox5.Text = My.Settings.time5
        TextBox15.Text = My.Settings.sound5
        TextBox6.Text = My.Settings.time6
        TextBox16.Text = My.Settings.sound6
        TextBox7.Text = My.Settings.time7
        TextBox17.Text = My.Settings.sound7
        TextBox8.Text = My.Settings.time8
        TextBox18.Text = My.Settings.sound8
        TextBox9.Text = My.Settings.time9
        TextBox19.Text = My.Settings.sound9
        TextBox10.Text = My.Settings.time10
        TextBox20.Text = My.Settings.sound10
        TextBox21.Text = My.Settings.Time11
        TextBox25.Text = My.Settings.Sound11
        TextBox22.Text = My.Settings.time12
        TextBox26.Text = My.Settings.sound12
        TextBox23.Text = My.Settings.time13
        TextBox27.Text = My.Settings.sound13
        TextBox24.Text = My.Settings.Time14
        TextBox28.Text = My.Settings.sound14
    End Sub

    Private Sub Form1_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Saved to disk by the save at shutdown (SaveMySettingsOnExit).
        My.Settings.Time1 = TextBox1.Text
        ' Each assignment mirrors one in Form1_Load, and the two lists must pair the same box with
        ' the same setting, or a slot's edits are never kept.
        My.Settings.sound1 = TextBox11.Text
        My.Settings.time2 = TextBox2.Text
        My.Settings.sound2 = TextBox12.Text
        My.Settings.time3 = TextBox3.Text
        My.Settings.sound3 = TextBox13.Text
        My.Settings.time4 = TextBox4.Text
        My.Settings.sound4 = TextBox14.Text
        My.Settings.time5 = TextBox5.Text
        My.Settings.sound5 = TextBox15.Text
        My.Settings.time6 = TextBox6.Text
        My.Settings.sound6 = TextBox16.Text
        My.Settings.time7 = TextBox7.Text
        My.Settings.sound7 = TextBox17.Text
        My.Settings.time8 = TextBox8.Text
        My.Settings.sound8 = TextBox18.Text
        My.Settings.time9 = TextBox9.Text
        My.Settings.sound9 = TextBox19.Text
        My.Settings.time10 = TextBox10.Text
        My.Settings.sound10 = TextBox20.Text
        My.Settings.Time11 = TextBox21.Text
        My.Settings.Sound11 = TextBox25.Text
        My.Settings.time12 = TextBox22.Text
        My.Settings.sound12 = TextBox26.Text
        My.Settings.time13 = TextBox23.Text
        My.Settings.sound13 = TextBox27.Text
        My.Settings.Time14 = TextBox24.Text
        My.Settings.sound14 = TextBox28.Text
    End Sub

    ''' <summary>
    ''' ShowDialog blocks here until New Time closes. In the tests it writes into the first slot
    ''' whose time box is empty, taking 1 to 10, then 21 to 24.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        New_Time.ShowDialog()
    End Sub

    ''' <summary>
    ''' In the tests, OK here saves Holidays as "1" when ticked and "0" otherwise, which the tick
    ''' reads.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Holidays.ShowDialog()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Every second since the last tick is checked once, so a late tick skips no time and
        ' rings none twice. Times are written as New Time's example, whatever the locale.
        Do While Checked.AddSeconds(1) <= Now
            ' Checked moves first, so each pass tests the second just reached. For example, with
            ' Checked at 10:00:00 and Now at 10:00:02.4, the passes test 10:00:01 and 10:00:02,
            ' then stop.
            Checked = Checked.AddSeconds(1)
            ' Checked still advances here, so seconds passed in holiday mode are used up and never
            ' ring later.
            If My.Settings.Holidays = "1" Then Continue Do
            ' For example, 13:05:09 gives "1:05:09 PM". A box holding "01:05:09 PM" or "13:05:09"
            ' never matches.
            Dim Time As String = Checked.ToString("h:mm:ss tt", System.Globalization.CultureInfo.InvariantCulture)
            ' Matching is exact text equality, so an empty time box never rings, and slots sharing
            ' a time each call Play in the same second.
            If TextBox1.Text = Time Then My.Computer.Audio.Play(TextBox11.Text)
            If TextBox2.Text = Time Then My.Computer.Audio.Play(TextBox12.Text)
            If TextBox3.Text = Time Then My.Computer.Audio.Play(TextBox13.Text)
            If TextBox4.Text = Time Then My.Computer.Audio.Play(TextBox14.Text)
            If TextBox5.Text = Time Then My.Computer.Audio.Play(TextBox15.Text)
            If TextBox6.Text = Time Then My.Computer.Audio.Play(TextBox16.Text)
            If TextBox7.Text = Time Then My.Computer.Audio.Play(TextBox17.Text)
            If TextBox8.Text = Time Then My.Computer.Audio.Play(TextBox18.Text)
            If TextBox9.Text = Time Then My.Computer.Audio.Play(TextBox19.Text)
            If TextBox10.Text = Time Then My.Computer.Audio.Play(TextBox20.Text)
            If TextBox21.Text = Time Then My.Computer.Audio.Play(TextBox25.Text)
            If TextBox22.Text = Time Then My.Computer.Audio.Play(TextBox26.Text)
            If TextBox23.Text = Time Then My.Computer.Audio.Play(TextBox27.Text)
            If TextBox24.Text = Time Then My.Computer.Audio.Play(TextBox28.Text)
        Loop
    End Sub
End Class
