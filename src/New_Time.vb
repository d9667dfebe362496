''' <summary>
''' Dialog that adds one time entry, a time plus an audio choice, to the main form. On OK it
''' requires both fields to be filled, then writes the pair into the first free slot of fourteen
''' time boxes on Form1, each paired with a sound box. Slots are tried in fixed order: TextBox1 to
''' TextBox10 with TextBox11 to TextBox20, then TextBox21 to TextBox24 with TextBox25 to TextBox28.
''' Form1 is reached through its default instance, so the dialog writes straight into that form's
''' controls. Cancel closes without changing anything.
''' </summary>
Public Class New_Time

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' If either field is empty, the dialog shows an error and stays open, so the user can
        ' correct the input.
        If NewTime.Text = "" Or ComboBox1.Text = "" Then
            MsgBox("Please enter a time or select a audio file to play.", MsgBoxStyle.Critical, "ERROR")
            Exit Sub
        End If
        ' A slot counts as free only when its time box is empty; the sound box is not checked.
        ' Example: if TextBox1 and TextBox2 hold times, the entry goes to TextBox3 and TextBox13.
        If Form1.TextBox1.TextLength = 0 Then
            Form1.TextBox1.Text = NewTime.Text
            Form1.TextBox11.Text = ComboBox1.Text
        ElseIf Form1.TextBox2.TextLength = 0 Then
            Form1.TextBox2.Text = NewTime.Text
            Form1.TextBox12.Text = ComboBox1.Text
        ElseIf Form1.TextBox3.TextLength = 0 Then
            Form1.TextBox3.Text = NewTime.Text
            Form1.TextBox13.Text = ComboBox1.Text
        ElseIf Form1.TextBox4.TextLength = 0 Then
            Form1.TextBox4.Text = NewTime.Text
            Form1.TextBox14.Text = ComboBox1.Text
        ElseIf Form1.TextBox5.TextLength = 0 Then
            Form1.TextBox5.Text = NewTime.Text
            Form1.TextBox15.Text = ComboBox1.Text
        ElseIf Form1.TextBox6.TextLength = 0 Then
            Form1.TextBox6.Text = NewTime.Text
            Form1.TextBox16.Text = ComboBox1.Text
        ElseIf Form1.TextBox7.TextLength = 0 Then
            Form1.TextBox7.Text = NewTime.Text
            Form1.TextBox17.Text = ComboBox1.Text
        ElseIf Form1.TextBox8.TextLength = 0 Then
            Form1.TextBox8.Text = NewTime.Text
            Form1.TextBox18.Text = ComboBox1.Text
        ElseIf Form1.TextBox9.TextLength = 0 Then
            Form1.TextBox9.Text = NewTime.Text
            Form1.TextBox19.Text = ComboBox1.Text
        ElseIf Form1.TextBox10.TextLength = 0 Then
            Form1.TextBox10.Text = NewTime.Text
            Form1.TextBox20.Text = ComboBox1.Text
        ElseIf Form1.TextBox21.TextLength = 0 Then
            Form1.TextBox21.Text = NewTime.Text
            Form1.TextBox25.Text = ComboBox1.Text
        ElseIf Form1.TextBox22.TextLength = 0 Then
            Form1.TextBox22.Text = NewTime.Text
            Form1.TextBox26.Text = ComboBox1.Text
        ElseIf Form1.TextBox23.TextLength = 0 Then
            Form1.TextBox23.Text = NewTime.Text
            Form1.TextBox27.Text = ComboBox1.Text
        ElseIf Form1.TextBox24.TextLength = 0 Then
            Form1.TextBox24.Text = NewTime.Text
            Form1.TextBox28.Text = ComboBox1.Text
        Else
            ' With all fourteen slots full, the entry is dropped, yet the dialog still closes
            ' below.
            MsgBox("You cannot add any more times.", MsgBoxStyle.Information, "Message")
        End If
        ' The dialog closes after a saved entry and after the full-list message, without setting
        ' DialogResult.
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Setting Cancel lets a caller that used ShowDialog see that nothing was added.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public Sub NewTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewTime.TextChanged
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub
End Class
