Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests
    ''' <summary>
    ''' Uses Form1's default instance, the same one Form2's OK handler writes into, so changes
    ''' applied there are visible through f.
    ''' </summary>
    Private ReadOnly f As Win_Sound.Form1 = Win_Sound.My.MyProject.Forms.Form1

    Public Sub New()
        ' xUnit builds a new test class per test, so every test starts with the shared form shown
        ' and L1 emptied; xpmode and settings still carry over between tests.
        f.Show()
        f.L1.Items.Clear()
    End Sub

    ' Runs act on the next modal window (a dialog or a message box) once it is open.
    Private Shared Sub OnModal(act As Action(Of Form))
        ' Polls, because the modal window only exists once PerformClick has entered its own
        ' message loop, which is also what pumps this timer's ticks.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal)
                               ' Stopping first keeps this timer from firing again on a modal that
                               ' act opens, such as a message box caught by a nested OnModal.
                               If d IsNot Nothing Then t.Stop() : act(d)
                           End Sub
        t.Start()
    End Sub

    Private Function Items() As String
        ' Joins the entries with hyphens, so entries A, B and C compare as "A-B-C".
        Return String.Join("-", f.L1.Items.Cast(Of String))
    End Function

    <Fact> Public Sub AddPutsTheChosenItem()
        f.C1.Text = "注意"
        f.Button3.PerformClick()
        Assert.Equal("注意", Items())
    End Sub

    <Fact> Public Sub QuickButtonAddsItsText()
        f.B2.PerformClick()
        Assert.Equal(f.B2.Text, Items())
    End Sub

    <Fact> Public Sub DeleteRemovesTheSelectedItemAndNothingWhenNoneIs()
        f.L1.Items.AddRange({"情報", "警告", "注意"})
        ' Removing index 1 must drop only the middle entry.
        f.L1.SelectedIndex = 1
        f.Button2.PerformClick()
        Assert.Equal("情報-注意", Items())
        ' With no selection, a second click must leave the list unchanged.
        f.L1.SelectedIndex = -1
        f.Button2.PerformClick()
        Assert.Equal("情報-注意", Items())
    End Sub

    <Fact> Public Sub ClearEmptiesTheList()
        f.L1.Items.AddRange({"情報", "待つ100"})
        f.Button4.PerformClick()
        Assert.Empty(f.L1.Items)
    End Sub

    <Fact> Public Sub StartWaitsAndPlaysTheResourceInXpMode()
        Dim capture = "/tmp/winsound-test.raw" ' where tests/alsa/asoundrc sends the sound
        f.L1.Items.AddRange({"待つ500", "注意"})
        ' The field stays set on the shared form for any later test.
        f.xpmode = True
        ' Deleting the capture first means the bytes read below can only come from this run.
        IO.File.Delete(capture)
        Dim watch = Stopwatch.StartNew()
        f.Button1.PerformClick()
        ' The 500 ms lower bound checks that the wait entry delayed the run, and 2000 ms caps it.
        Assert.InRange(watch.ElapsedMilliseconds, 500, 2000)
        f.Button1.PerformClick() ' the next sound lets the first one go, and ALSA writes it out
        Threading.Thread.Sleep(1000)
        ' Collecting and running finalizers releases any player still holding the device before
        ' the capture is read.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Dim played = IO.File.ReadAllBytes(capture)
        Assert.NotEmpty(played)
        Assert.Equal(0, CInt(played.Max())) ' the silent placeholder, not the system sound
    End Sub

    <Fact> Public Sub SettingsOkStoresSavesAndApplies()
        ' Registered before the click because Button8 blocks in the dialog until it closes; the
        ' callback fills Form2 and presses its OK button.
        OnModal(Sub(d)
                    Dim s = DirectCast(d, Win_Sound.Form2)
                    s.ComboBox1.Text = "質問"
                    s.ComboBox2.Text = "待つ100"
                    s.ComboBox3.Text = "警告"
                    s.CheckBox1.Checked = True
                    s.Button1.PerformClick()
                End Sub)
        f.Button8.PerformClick()
        Dim saved = Win_Sound.My.MySettings.Default
        ' Rereading the stored values makes the assertion check what Save wrote, not only memory.
        saved.Reload()
        Assert.Equal({"質問", "待つ100", "警告"}, {saved.b1, saved.b2, saved.b3})
        Assert.Equal({"質問", "待つ100", "警告"}, {f.B1.Text, f.B2.Text, f.B3.Text})
        ' And does not short-circuit here; both the saved flag and Form1's field must be True.
        Assert.True(saved.xp And f.xpmode)
    End Sub

    <Fact> Public Sub SettingsDialogShowsTheSettingsAndClosingKeepsThem()
        Dim shown As New List(Of String)
        ' Two passes show that the dialog reloads the settings each time it opens, so an unsaved
        ' edit in pass 1 must not appear in pass 2.
        For Each pass In {1, 2}
            OnModal(Sub(d)
                        Dim s = DirectCast(d, Win_Sound.Form2)
                        shown.Add(s.ComboBox1.Text)
                        s.ComboBox1.Text = "警告"
                        ' Closing without Button1 skips Form2's write-back, dropping the ComboBox1
                        ' edit.
                        s.Close()
                    End Sub)
            f.Button8.PerformClick()
        Next
        Dim b1 = Win_Sound.My.MySettings.Default.b1
        Assert.Equal({b1, b1}, shown)
        Assert.Equal(b1, f.B1.Text)
    End Sub

    <Fact> Public Sub SaveThenOpenGivesBackTheList()
        Dim file = IO.Path.GetTempFileName() & ".winsf"
        f.L1.Items.AddRange({"情報", "待つ500", "ビープ"})
        f.Save.FileName = file
        ' Accepting the dialog makes it use the preset FileName.
        OnModal(Sub(d) d.AcceptButton.PerformClick())
        f.Button6.PerformClick()
        f.L1.Items.Clear()
        f.Open.FileName = file
        OnModal(Sub(d) d.AcceptButton.PerformClick())
        f.Button5.PerformClick()
        Assert.Equal("情報-待つ500-ビープ", Items())
        Dim told = False
        f.Save.FileName = "/proc/list.winsf" ' no one may write there
        OnModal(Sub(d)
                    ' Registered before accepting, so it catches the message box the failed write
                    ' must raise; told records that one appeared.
                    OnModal(Sub(m)
                                told = True
                                m.Close()
                            End Sub)
                    d.AcceptButton.PerformClick()
                End Sub)
        f.Button6.PerformClick()
        Assert.True(told, "a failed save must be told")
    End Sub

    <Fact> Public Sub ReadmeButtonShowsTheReadme()
        Dim shown As Object = Nothing
        OnModal(Sub(d)
                    ' Reads the modal window's nonpublic instance field msgbox_text by reflection,
                    ' for comparison with README.md.
                    shown = d.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d)
                    d.Close()
                End Sub)
        f.Button9.PerformClick()
        ' The relative path climbs four directories from the test run's working directory.
        Assert.Equal(IO.File.ReadAllText("../../../../README.md"), shown)
    End Sub
End Class
