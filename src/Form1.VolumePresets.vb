Imports AxWMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------VOLUME---------------------------------------------------------------------------
    Private Sub ToolStripMenuItem16_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem16.Click
        ' Each menu item sets a level two below its own number: ToolStripMenuItem16 sets 14 and
        ' ToolStripMenuItem64 sets 62. The 49 handlers in this block cover every whole level from
        ' 14 to 62 once each, with no gaps or repeats. Keep that offset of two when adding or
        ' renaming an item, or the menu name and the level it applies will no longer match.
        GunaMetroTrackBar2.Value = 14
        ' The slider is written first and both players copy their level from it. Only the literal
        ' on the line above needs to change to give a handler a new level, since the players, the
        ' saved setting and the label all follow from it.
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        ' The second player copies the same slider value as the first, so both players hold 14
        ' after this line. Only the first player is read back, so nothing checks what the second
        ' player reports.
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        ' The saved setting is read back from the first player rather than taken from the literal.
        ' That way the stored value and the label both show what that player reports holding. Only
        ' the first player is read back.
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        ' Save runs on every click, so each choice is written to the user settings at once rather
        ' than only when the form closes. If Save throws, both players have already changed and
        ' the label keeps its old text, because the label is set after this line.
        My.Settings.Save()
        ' The player volume runs from 0 to 100, so the number reads directly as a percentage. For
        ' level 14, the & operator turns the integer into text and the label shows "14%".
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 17 sets 15. It runs the same steps as the item 16 handler in the same order: slider,
    ''' both players, saved setting, label.
    ''' </summary>
    Private Sub ToolStripMenuItem17_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem17.Click
        GunaMetroTrackBar2.Value = 15
        ' With item 17 the first player takes 15 from the slider rather than from the literal, so
        ' the slider is the one place the level is held while the handler runs.
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        ' The parentheses around the volume change nothing. With 15 the & operator gives "15%"
        ' either way.
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' The sender and e arguments are not used, so this handler always sets 16, however the click
    ''' event is raised.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem18.Click
        GunaMetroTrackBar2.Value = 16
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 19 sets 17. Each handler assigns its level outright, so the new value replaces whatever
    ''' level was set before, with no check against the old one.
    ''' </summary>
    Private Sub ToolStripMenuItem19_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem19.Click
        GunaMetroTrackBar2.Value = 17
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Clicking item 20 a second time writes 18 again to the slider, both players and the saved
    ''' setting, then saves again. The outcome stays the same.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem20.Click
        GunaMetroTrackBar2.Value = 18
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem21_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem21.Click
        GunaMetroTrackBar2.Value = 19
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        ' Level 19 shows as "19%". The text comes from the first player, not from the slider, so
        ' the label follows that player's value.
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem22_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem22.Click
        ' Item 22 sets 20, one fifth of the player's 0 to 100 range.
        GunaMetroTrackBar2.Value = 20
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem23_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem23.Click
        GunaMetroTrackBar2.Value = 21
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        ' For item 23 the saved setting becomes 21. It is read from the first player after both
        ' players have been set.
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem24_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem24.Click
        GunaMetroTrackBar2.Value = 22
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        ' Save must come after the setting is assigned. If these two lines were swapped, the level
        ' from before this click would be written, and 22 would wait for some later save.
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 25 sets 23. Like every handler in this block, it keeps no state of its own: the whole
    ''' result lives in the slider, the two players, the saved setting and the label.
    ''' </summary>
    Private Sub ToolStripMenuItem25_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem25.Click
        GunaMetroTrackBar2.Value = 23
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem26_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem26.Click
        ' Item 26 sets 24. The slider has to be assigned before the two player lines, because they
        ' read its Value. If the lines were reordered, the players would get the level from before
        ' the click.
        GunaMetroTrackBar2.Value = 24
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem27_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem27.Click
        ' Item 27 sets 25, a quarter of the player's 0 to 100 range, and the label will read
        ' "25%".
        GunaMetroTrackBar2.Value = 25
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem28_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem28.Click
        GunaMetroTrackBar2.Value = 26
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        ' If the first player held a value other than 26 at this point, the saved setting and the
        ' label would follow that value while the slider kept 26.
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 29 sets 27, and every control this handler touches ends on that level, from the slider
    ''' to the label.
    ''' </summary>
    Private Sub ToolStripMenuItem29_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem29.Click
        GunaMetroTrackBar2.Value = 27
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem30_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem30.Click
        GunaMetroTrackBar2.Value = 28
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        ' Level 28 becomes the text "28%". The label is the last step, so it changes only after
        ' Save returns.
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem31_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem31.Click
        ' Item 31 sets 29, the last level in the twenties. Item 32 follows with 30.
        GunaMetroTrackBar2.Value = 29
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem32_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem32.Click
        ' Item 32 sets 30, the first of the levels in the thirties, which run up to item 41 at 39.
        GunaMetroTrackBar2.Value = 30
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem33_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem33.Click
        GunaMetroTrackBar2.Value = 31
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        ' The second player copies the slider, not the first player, so it gets 31 directly even
        ' though only the first player is read back.
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 34 sets 32. Its body matches its neighbours except for the literal, so any change to
    ''' the shared steps has to be made in all 49 handlers.
    ''' </summary>
    Private Sub ToolStripMenuItem34_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem34.Click
        GunaMetroTrackBar2.Value = 32
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem35_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem35.Click
        ' Item 35 sets 33, about a third of the player's range.
        GunaMetroTrackBar2.Value = 33
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem36_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem36.Click
        GunaMetroTrackBar2.Value = 34
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        ' The label for item 36 reads "34%". No space is placed between the number and the percent
        ' sign.
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 37 sets 35. The handler runs as a click event on the form's UI thread, so all six steps
    ''' finish before another click in this menu is handled.
    ''' </summary>
    Private Sub ToolStripMenuItem37_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem37.Click
        GunaMetroTrackBar2.Value = 35
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem38_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem38.Click
        ' Item 38 sets 36. The slider moves to 36 before either player is changed.
        GunaMetroTrackBar2.Value = 36
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem39_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem39.Click
        GunaMetroTrackBar2.Value = 37
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        ' For item 39, Save writes 37 to the user settings at once, so the stored value is already
        ' 37 if the program closes right after this click.
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem40_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem40.Click
        ' Item 40 sets 38, two below its own number as the offset requires.
        GunaMetroTrackBar2.Value = 38
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 41 sets 39, the highest level below 40. The next level, 40, belongs to item 42.
    ''' </summary>
    Private Sub ToolStripMenuItem41_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem41.Click
        GunaMetroTrackBar2.Value = 39
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem42_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem42.Click
        ' Item 42 sets 40, two fifths of the player range, so the label reads "40%".
        GunaMetroTrackBar2.Value = 40
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 43 sets 41. The next item in numeric order, 44, is placed after item 45 further down.
    ''' </summary>
    Private Sub ToolStripMenuItem43_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem43.Click
        GunaMetroTrackBar2.Value = 41
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' This handler and the next are in reverse numeric order in the file. Item 45 sets 43 and item
    ''' 44 below it sets 42. The offset of two still holds for both, so each item still sets a level
    ''' two below its own number.
    ''' </summary>
    Private Sub ToolStripMenuItem45_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem45.Click
        GunaMetroTrackBar2.Value = 43
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        ' The label for item 45 reads "43%", one point above the "42%" that item 44 gives just
        ' below.
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 44 sets 42. It sits after item 45 in the file, but that placement has no effect,
    ''' because each handler is tied to its item by its Handles clause alone.
    ''' </summary>
    Private Sub ToolStripMenuItem44_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem44.Click
        GunaMetroTrackBar2.Value = 42
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        ' Once this line runs, both players hold 42, matching the slider.
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 46 sets 44. From here the handlers are back in ascending order after the swapped pair
    ''' above.
    ''' </summary>
    Private Sub ToolStripMenuItem46_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem46.Click
        GunaMetroTrackBar2.Value = 44
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem47_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem47.Click
        GunaMetroTrackBar2.Value = 45
        ' For item 47 the first player gets 45 from the slider. The slider, not the literal, is
        ' the single value that both players read.
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem48_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem48.Click
        GunaMetroTrackBar2.Value = 46
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        ' Level 46 shows as "46%" in Label4 once the handler ends.
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 49 sets 47. Choosing it after a higher item such as 64 lowers both players to 47, since
    ''' nothing here compares the new level with the old one.
    ''' </summary>
    Private Sub ToolStripMenuItem49_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem49.Click
        GunaMetroTrackBar2.Value = 47
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem50_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem50.Click
        GunaMetroTrackBar2.Value = 48
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        ' For item 50 the saved setting becomes 48, the value of the first player just after
        ' assignment.
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem51_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem51.Click
        ' Item 51 sets 49, one below the middle of the player range.
        GunaMetroTrackBar2.Value = 49
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem52_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem52.Click
        ' Item 52 sets 50, exactly half of the player's 0 to 100 range, so the label reads "50%".
        GunaMetroTrackBar2.Value = 50
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 53 sets 51, the first level above the middle of the range.
    ''' </summary>
    Private Sub ToolStripMenuItem53_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem53.Click
        GunaMetroTrackBar2.Value = 51
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem54_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem54.Click
        GunaMetroTrackBar2.Value = 52
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        ' For item 54, Save writes all of the current user settings, including volume, which is
        ' now 52.
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem55_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem55.Click
        ' Item 55 sets 53.
        GunaMetroTrackBar2.Value = 53
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem56_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem56.Click
        ' Item 56 sets 54. Afterwards the slider and the first player both read 54, so the stored
        ' value matches the slider.
        GunaMetroTrackBar2.Value = 54
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem57_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem57.Click
        GunaMetroTrackBar2.Value = 55
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        ' For item 57 the label reads "55%".
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem58_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem58.Click
        ' Item 58 sets 56, two below its own number like its neighbours.
        GunaMetroTrackBar2.Value = 56
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem59_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem59.Click
        GunaMetroTrackBar2.Value = 57
        ' Only this handler sets the second player before the first. Both players take the same
        ' slider value and neither reads the other, so the order has no effect on the result.
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        ' The first player is set last here. The read-back on the next line still sees 57, because
        ' it runs after both assignments.
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem60_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem60.Click
        ' Item 60 sets 58.
        GunaMetroTrackBar2.Value = 58
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem61_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem61.Click
        GunaMetroTrackBar2.Value = 59
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        ' Level 59 becomes the text "59%".
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    Private Sub ToolStripMenuItem62_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem62.Click
        ' Item 62 sets 60, three fifths of the player range.
        GunaMetroTrackBar2.Value = 60
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' Item 63 sets 61, one below the highest level in this block.
    ''' </summary>
    Private Sub ToolStripMenuItem63_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem63.Click
        GunaMetroTrackBar2.Value = 61
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

    End Sub

    ''' <summary>
    ''' This is the last fixed level. Item 64 sets 62, the highest level any menu choice in this
    ''' block reaches.
    ''' </summary>
    Private Sub ToolStripMenuItem64_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem64.Click
        GunaMetroTrackBar2.Value = 62
        AxWindowsMediaPlayer1.settings.volume = GunaMetroTrackBar2.Value
        AxWindowsMediaPlayer2.settings.volume = GunaMetroTrackBar2.Value
        My.Settings.volume = AxWindowsMediaPlayer1.settings.volume
        My.Settings.Save()
        ' The label for the highest choice reads "62%". No menu item in this block sets any level
        ' from 63 to 100.
        Label4.Text = (AxWindowsMediaPlayer1.settings.volume) & "%"

        '-----------------------------------------------------------------/VOLUME---------------------------------------------------------------------------

    End Sub

End Class
