''' <summary>
''' Edits the texts of Form1's B1, B2 and B3 and the xp flag: Load copies My.Settings into the
''' controls, and Button1 writes them back, saves, applies them to Form1's default instance and
''' closes. Closing another way changes nothing.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Text = My.Settings.b1
        ComboBox2.Text = My.Settings.b2
        ComboBox3.Text = My.Settings.b3
        CheckBox1.Checked = My.Settings.xp
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.b1 = ComboBox1.Text
        My.Settings.b2 = ComboBox2.Text
        My.Settings.b3 = ComboBox3.Text
        My.Settings.xp = CheckBox1.Checked
        My.Settings.Save()
        Form1.B1.Text = My.Settings.b1
        Form1.B2.Text = My.Settings.b2
        Form1.B3.Text = My.Settings.b3
        Form1.xpmode = My.Settings.xp
        Me.Close()
    End Sub
End Class
