Public Class Form1
    ''' <summary>
    ''' When True, Button1_Click plays embedded resource sounds in place of the matching system
    ''' sounds; Form1_Load sets it from My.Settings.xp.
    ''' </summary>
    Public xpmode As Boolean = False
    ''' <summary>
    ''' Serves as the loop variable of Button1_Click, so after a run it keeps the last list item
    ''' played.
    ''' </summary>
    Dim type As String
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Errors are skipped and execution goes on with the next statement, so a failing Substring
        ' on an item shorter than two characters, or a Sleep on non-numeric text, does not stop
        ' the sequence.
        On Error Resume Next
        Dim sd, st As String
        ' Items are played in list order, one after another, on the UI thread.
        For Each type In L1.Items
            sd = type.Substring(0, 2)
            st = type.Substring(2)
            ' A pause item is one whose first two characters are "待つ"; the remainder is converted
            ' to milliseconds, so "待つ500" sleeps for 500 ms before the next item.
            If sd = "待つ" Then
                Threading.Thread.Sleep(st)
            End If
            ' Sound items must match one of the names below exactly; any other text plays nothing.
            If type = "情報" Then
                If (Not xpmode) Then
                    System.Media.SystemSounds.Asterisk.Play()
                ElseIf xpmode Then
                    ' Background mode returns at once, so a following pause item is what spaces
                    ' the sounds apart.
                    My.Computer.Audio.Play(My.Resources.i, AudioPlayMode.Background)
                End If
            ElseIf type = "警告" Then
                If (Not xpmode) Then
                    System.Media.SystemSounds.Hand.Play()
                ElseIf xpmode Then
                    My.Computer.Audio.Play(My.Resources.i, AudioPlayMode.Background)
                End If
            ElseIf type = "注意" Then
                If (Not xpmode) Then
                    System.Media.SystemSounds.Exclamation.Play()
                ElseIf xpmode Then
                    My.Computer.Audio.Play(My.Resources.e, AudioPlayMode.Background)
                End If
            ElseIf type = "質問" Then
                ' This case ignores xpmode and always uses the system sound.
                System.Media.SystemSounds.Question.Play()
            ElseIf type = "ビープ" Then
                If (Not xpmode) Then
                    System.Media.SystemSounds.Beep.Play()
                Else
                    My.Computer.Audio.Play(My.Resources.b, AudioPlayMode.Background)
                End If
            End If
        Next
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        ' With no selection SelectedIndex is -1 and RemoveAt throws, which the error handler
        ' suppresses.
        L1.Items.RemoveAt(L1.SelectedIndex)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        L1.Items.Add(C1.Text)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        L1.Items.Clear()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Form2.ShowDialog()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        MsgBox(My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.CombinePath(My.Application.Info.DirectoryPath, "README.md")))
    End Sub

    ''' <summary>
    ''' One handler serves B1, B2 and B3, adding the clicked button's caption, which Form1_Load
    ''' takes from My.Settings.
    ''' </summary>
    Private Sub B1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B1.Click, B3.Click, B2.Click
        L1.Items.Add(sender.text)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        On Error Resume Next
        ' Sized to the item count; an empty list gives an empty array.
        Dim keepstring(L1.Items.Count - 1) As String
        Dim keepindex As Integer = 0
        If Save.ShowDialog = Windows.Forms.DialogResult.OK Then
            For Each item In L1.Items
                keepstring(keepindex) = item
                keepindex = keepindex + 1
            Next
            ' Items are joined with "-", so "情報" and "待つ500" are written as "情報-待つ500".
            Dim strdata As String = String.Join("-", keepstring)
            My.Computer.FileSystem.WriteAllText(Save.FileName, strdata, False, System.Text.Encoding.Default)
            ' Any error raised earlier in the handler is reported here.
            If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Open.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim strdata As String = My.Computer.FileSystem.ReadAllText(Open.FileName, System.Text.Encoding.Default)
            Dim namae As Object
            Dim namae2 As Object
            ' Splitting on "-" reverses the save format, so an item whose text contained "-" loads
            ' back as several items.
            namae = strdata.Split("-")
            L1.Items.Clear()
            For Each namae2 In namae
                L1.Items.Add(namae2)
            Next
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        B1.Text = My.Settings.b1
        B2.Text = My.Settings.b2
        B3.Text = My.Settings.b3
        xpmode = My.Settings.xp
    End Sub

End Class
