Public Class Form1

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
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

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        New_Time.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Holidays.ShowDialog()
    End Sub
End Class
