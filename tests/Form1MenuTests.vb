''' <summary>
''' Exercises Form1's menu items through its default instance: naming the player, picking one sound
''' option, toggling always-on-top, saving and deleting the score file, opening the clock, timer,
''' editor and image-browser windows, and locking the menus. The tests share one Form1, so state
''' such as the name box or the checked sound item carries over from one test to the next.
''' </summary>
Public Class Form1MenuTests

    ''' <summary>
    ''' Every access goes through My.Forms, so all tests here act on the same Form1 unless it has
    ''' been disposed.
    ''' </summary>
    Private ReadOnly Property Main As Form1
        Get
            Return MyProject.Forms.Form1
        End Get
    End Property

    <Fact>
    Sub NameIsAskedOrTakenFromAPreset()
        AnswerNextDialog("Lee")
        Click(Main.ChangeToolStripMenuItem)
        Assert.Equal("Lee", Main.namebox.Text)
        ' An empty answer is not left blank; the name box shows "NoName" instead.
        AnswerNextDialog("")
        Click(Main.ChangeToolStripMenuItem)
        Assert.Equal("NoName", Main.namebox.Text)
        ' The preset items set the name without a prompt being answered first.
        Click(Main.FenmenixToolStripMenuItem)
        Assert.Equal("Player 1", Main.namebox.Text)
        Click(Main.DorranorToolStripMenuItem1)
        Assert.Equal("Morgan", Main.namebox.Text)
    End Sub

    <Fact>
    Sub SoundIsOneChoice()
        ' The three sound items act as one choice: checking one unchecks the other two, as the
        ' asserts after each click show.
        Click(Main.JeopardyToolStripMenuItem)
        Assert.True(Main.JeopardyToolStripMenuItem.Checked)
        Assert.False(Main.SoundToolStripMenuItem.Checked)
        Assert.False(Main.NoSoundToolStripMenuItem.Checked)
        Click(Main.NoSoundToolStripMenuItem)
        Assert.False(Main.JeopardyToolStripMenuItem.Checked)
        Assert.True(Main.NoSoundToolStripMenuItem.Checked)
        Click(Main.SoundToolStripMenuItem)
        Assert.True(Main.SoundToolStripMenuItem.Checked)
        Assert.False(Main.NoSoundToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Sub AlwaysOnTopToggles()
        Click(Main.AlwaysOnTopToolStripMenuItem)
        Assert.True(Main.TopMost)
        Assert.True(Main.AlwaysOnTopToolStripMenuItem.Checked)
        Click(Main.AlwaysOnTopToolStripMenuItem)
        Assert.False(Main.TopMost)
        Assert.False(Main.AlwaysOnTopToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Sub ScoreFileIsSavedAndDeleted()
        ' Saving writes recent.Text followed by a line break to this fixed path, so the expected
        ' file content ends in vbCrLf.
        Const scores As String = "C:\Program Files\Yahtzee\Scores.txt"
        Main.recent.Text = "Scores:" & vbNewLine & "Lee: 210 (04:12)"
        Click(Main.SaveScoreFileToolStripMenuItem)
        Assert.Equal(Main.recent.Text & vbCrLf, IO.File.ReadAllText(scores))
        ' Deleting answers four dialogs in a row. The file still exists afterwards, and both the
        ' file and the recent box are left holding only the "Scores:" header.
        AnswerNextDialog(dialogs:=4)
        Click(Main.DeleteScoreFileToolStripMenuItem)
        Assert.Equal("Scores:", IO.File.ReadAllText(scores).Trim())
        Assert.Equal("Scores:", Main.recent.Text.Trim())
    End Sub

    <Fact>
    Sub ClockAndTimerOpenAndCloseWithTheirItems()
        ' Unchecking Show disposes the clock window (Form2). The timer window (Form3) is instead
        ' hidden by its own Button3.
        Click(Main.ShowToolStripMenuItem)
        Dim clock = MyProject.Forms.Form2
        Assert.True(clock.Visible)
        Assert.True(Main.ShowToolStripMenuItem.Checked)
        Click(Main.ShowToolStripMenuItem)
        Assert.True(clock.IsDisposed)
        Assert.False(Main.ShowToolStripMenuItem.Checked)

        Click(Main.ShowTimerToolStripMenuItem)
        Dim timer = MyProject.Forms.Form3
        Assert.True(timer.Visible)
        Assert.True(Main.ShowTimerToolStripMenuItem.Checked)
        ' Show is checked by hand here to prove that closing the timer through Button3 changes
        ' only the timer's menu item.
        Main.ShowToolStripMenuItem.Checked = True
        Click(timer.Button3)
        Assert.False(timer.Visible)
        Assert.False(Main.ShowTimerToolStripMenuItem.Checked)
        Assert.True(Main.ShowToolStripMenuItem.Checked)
        Main.ShowToolStripMenuItem.Checked = False
        ' The Show Timer item brings back the same hidden Form3 instance; a second click disposes
        ' it.
        Click(Main.ShowTimerToolStripMenuItem)
        Assert.True(timer.Visible)
        Click(Main.ShowTimerToolStripMenuItem)
        Assert.True(timer.IsDisposed)
        Assert.False(Main.ShowTimerToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Sub TextEditorAndImageBrowserOpen()
        ' Form4 is the text editor and Form5 the image browser; each is closed again right after
        ' its Visible check.
        Click(Main.TextEditorToolStripMenuItem)
        Assert.True(MyProject.Forms.Form4.Visible)
        MyProject.Forms.Form4.Close()
        Click(Main.ImageBrowserToolStripMenuItem)
        Assert.True(MyProject.Forms.Form5.Visible)
        MyProject.Forms.Form5.Close()
    End Sub

    <Fact>
    Sub LockDisablesTheOtherMenus()
        ' Locking checks the lock item and disables the Menu, Name and Other Applications menus; a
        ' second click enables them again.
        Click(Main.LockAllMenusToolStripMenuItem)
        Assert.True(Main.LockAllMenusToolStripMenuItem.Checked)
        Assert.False(Main.MenuToolStripMenuItem.Enabled)
        Assert.False(Main.NameToolStripMenuItem.Enabled)
        Assert.False(Main.OtherApplicationsToolStripMenuItem.Enabled)
        Click(Main.LockAllMenusToolStripMenuItem)
        Assert.True(Main.MenuToolStripMenuItem.Enabled)
        Assert.True(Main.OtherApplicationsToolStripMenuItem.Enabled)
    End Sub
End Class
