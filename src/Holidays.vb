''' <summary>
''' Dialog that edits the saved Holidays setting through one checkbox, stored as "1" or "0"; OK
''' writes the box state and saves before closing, while Cancel closes without touching settings.
''' </summary>
Public Class Holidays

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If CheckBox1.Checked = True Then
            My.Settings.Holidays = "1"
            My.Settings.Save()
        ElseIf CheckBox1.Checked = False Then
            My.Settings.Holidays = "0"
            My.Settings.Save()
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Holidays_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A stored value other than "1" or "0" leaves the checkbox in its designer default state.
        If My.Settings.Holidays = "1" Then
            CheckBox1.Checked = True
        ElseIf My.Settings.Holidays = "0" Then
            CheckBox1.Checked = False
        End If
    End Sub
End Class
