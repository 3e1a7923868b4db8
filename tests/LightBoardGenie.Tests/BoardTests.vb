Imports Res = Light_Board_Genie.My.Resources.Resources

' The board editor: chamber number, slots, dirt, flicker, mute, board text, unlock, slot 1 menu.
Public Class BoardTests
    <Fact>
    Public Sub ChamberNumberShowsStepTotalBigNumberAndBar()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       ' The total is set before the step, because a step above the current total
                       ' is pulled down to it, as StepIsKeptAtOrBelowTheTotal shows.
                       board.NumericUpDown2.Value = 8
                       board.NumericUpDown1.Value = 3
                       ' Label5 shows the step and then the total, each padded to two digits, and
                       ' Label6 shows only the padded step.
                       Assert.Equal("03/08", board.Label5.Text)
                       Assert.Equal("03", board.Label6.Text)
                       ' 76 / 8 * 3 = 28.5 rounds half to even to 28, times 5.
                       Assert.Equal(140, board.PictureBox12.Width)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub StepIsKeptAtOrBelowTheTotal()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       board.NumericUpDown2.Value = 12
                       ' A step of 20 over a total of 12 does not stay at 20: NumericUpDown1 is
                       ' clamped to the total.
                       board.NumericUpDown1.Value = 20
                       Assert.Equal(12D, board.NumericUpDown1.Value)
                       ' Lowering the total below the current step drags the step down with it,
                       ' from 12 to 5, and both labels follow the clamped value.
                       board.NumericUpDown2.Value = 5
                       Assert.Equal(5D, board.NumericUpDown1.Value)
                       Assert.Equal("05/05", board.Label5.Text)
                       Assert.Equal("05", board.Label6.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub TotalZeroGivesNoBar()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       ' With a total of 0 the step is clamped to 0 too, so the bar has no width
                       ' and the label reads "00/00".
                       board.NumericUpDown2.Value = 0
                       Assert.Equal(0, board.PictureBox12.Width)
                       Assert.Equal("00/00", board.Label5.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub SlotShowsItsIconLitOrUnlitAndOpensTheNextSlot()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       ' Slot 2's group stays disabled until slot 1 holds a choice.
                       Assert.False(board.GroupBox2.Enabled)
                       board.ComboBox1.SelectedIndex = 2
                       board.CheckBox1.Checked = True
                       ' The change starts one Timer1 rebuild; the icons are only compared after
                       ' it has run.
                       Rebuilt(board)
                       Assert.Equal("cube_button", board.ComboBox1.Text)
                       ' Pixel compares only the top-left pixel, which is enough to tell the lit
                       ' image from the unlit one; CheckBox1 being checked picks the "_on" image.
                       Assert.Equal(Pixel(Res._120px_Chamber_icon_cube_button_on), Pixel(board.PictureBox2.BackgroundImage))
                       Assert.True(board.GroupBox2.Enabled)
                       ' Index 23 is laser_field, and no box is checked for slot 2, so it gets the
                       ' unlit icon.
                       board.ComboBox2.SelectedIndex = 23
                       Rebuilt(board)
                       Assert.Equal(Pixel(Res._119px_Chamber_icon_laser_field), Pixel(board.PictureBox3.BackgroundImage))
                       ' Unchecking slot 1's box swaps its preview back to the unlit image after
                       ' the next rebuild.
                       board.CheckBox1.Checked = False
                       Rebuilt(board)
                       Assert.Equal(Pixel(Res._120px_Chamber_icon_cube_button), Pixel(board.PictureBox2.BackgroundImage))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub NoneInASlotResetsAndDisablesEveryLaterSlot()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       Dim combos = {board.ComboBox1, board.ComboBox2, board.ComboBox3, board.ComboBox4, board.ComboBox5}
                       For Each combo In combos
                           combo.SelectedIndex = 5
                       Next
                       Rebuilt(board)
                       Assert.True(board.GroupBox5.Enabled)
                       ' Index 0 is "none"; setting it in slot 2 empties slot 2 and every slot
                       ' after it.
                       board.ComboBox2.SelectedIndex = 0
                       Rebuilt(board)
                       ' Every combo after the first is reset to index 0, including slot 2 itself.
                       Assert.All(combos.Skip(1), Sub(combo) Assert.Equal(0, combo.SelectedIndex))
                       ' Slot 2's own group stays enabled because slot 1 still holds a choice;
                       ' only the groups after it close.
                       Assert.True(board.GroupBox2.Enabled)
                       Assert.All({board.GroupBox3, board.GroupBox4, board.GroupBox5, board.GroupBox6, board.GroupBox10},
                                  Sub(group) Assert.False(group.Enabled))
                       ' Slot 1 keeps its preview image, while PictureBox3 and PictureBox6 lose
                       ' theirs.
                       Assert.NotNull(board.PictureBox2.BackgroundImage)
                       Assert.Null(board.PictureBox3.BackgroundImage)
                       Assert.Null(board.PictureBox6.BackgroundImage)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub DirtEnablesTheSliderAndLaysItsOverlayOnTheBoard()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       ' The dirt slider is disabled until CheckBox11 turns dirt on.
                       Assert.False(board.TrackBar1.Enabled)
                       board.CheckBox11.Checked = True
                       Assert.True(board.TrackBar1.Enabled)
                       ' Turning dirt on shows level 0 at once: its text and the LBD_1 overlay in
                       ' PictureBox1.
                       Assert.Equal("Minimal Dirt", board.Label8.Text)
                       Assert.Equal(Pixel(Res.LBD_1), Pixel(board.PictureBox1.Image))
                       board.TrackBar1.Value = 1
                       ' Setting Value alone does not raise Scroll, so OnScroll is called the way
                       ' a user's drag would call it.
                       Raise(board.TrackBar1, "OnScroll", EventArgs.Empty)
                       Assert.Equal("Moderately Dirty", board.Label8.Text)
                       board.TrackBar1.Value = 2
                       Raise(board.TrackBar1, "OnScroll", EventArgs.Empty)
                       Assert.Equal("Very Dirty", board.Label8.Text)
                       Assert.Equal("2", board.Label7.Text)
                       ' The overlay is one past the slider value: 0 gives LBD_1 and 2 gives
                       ' LBD_3, while Label7 shows the raw value.
                       Assert.Equal(Pixel(Res.LBD_3), Pixel(board.PictureBox1.Image))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub DirtOffClearsTheOverlayAndDisablesTheSlider()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       board.CheckBox11.Checked = True
                       ' Dirt is turned on first so that turning it off has an overlay and an
                       ' enabled slider to undo.
                       board.CheckBox11.Checked = False
                       Assert.Null(board.PictureBox1.Image)
                       Assert.False(board.TrackBar1.Enabled)
                       Assert.False(board.Label8.Enabled)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub FlickerChoiceGoesIntoTheBoardText()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       ' Index 2 of the flicker list writes "light_flicker_end_01", tab-indented
                       ' and ended by CRLF, after the rebuild.
                       board.ComboBox11.SelectedIndex = 2
                       Rebuilt(board)
                       Assert.Contains(vbTab & """flicker"" ""light_flicker_end_01""" & vbCrLf, board.TextBox3.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub MuteTogglesTheSoundSettingAndTheSpeakerPicture()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       Assert.True(Light_Board_Genie.My.Settings.sound)
                       ' Checked means muted: the setting goes false and the button shows the
                       ' speaker image.
                       board.CheckBox12.Checked = True
                       Assert.False(Light_Board_Genie.My.Settings.sound)
                       Assert.Equal(Pixel(Res.speaker), Pixel(board.CheckBox12.BackgroundImage))
                       board.CheckBox12.Checked = False
                       Assert.True(Light_Board_Genie.My.Settings.sound)
                       Assert.Equal(Pixel(Res.sound), Pixel(board.CheckBox12.BackgroundImage))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub TypedBoardTextShowsOnTheBoard()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       board.TextBox7.Text = "Mind the gap"
                       Assert.Equal("Mind the gap", board.Label28.Text)
                       ' Label28 sits inside PictureBox1, so the typed text is drawn over the
                       ' board picture.
                       Assert.Same(board.PictureBox1, board.Label28.Parent)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub RightCodeWidensTheWindowToShowTheTextPanel()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       ' The text panel starts out past the right edge of the client area, hidden
                       ' by the window's width.
                       Assert.True(board.TextBox3.Left > board.ClientSize.Width)
                       ' The code is checked as it is typed: the right one shows the check image
                       ' before any click.
                       board.TextBox4.Text = "lightboardz"
                       Assert.Equal(Pixel(Res.portchk), Pixel(board.PictureBox13.BackgroundImage))
                       board.Button3.PerformClick()
                       ' The click starts Timer2, which widens the window; Pump lets it tick until
                       ' it stops itself.
                       Assert.True(Pump(Function() Not board.Timer2.Enabled))
                       Assert.Equal(2160, board.Width)
                       ' At a width of 2160 the whole text panel fits inside the client area.
                       Assert.True(board.TextBox3.Right <= board.ClientSize.Width)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongCodeShowsACrossAndFlashesTheNotice()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       Dim startWidth = board.Width
                       ' One letter off is enough to show the cross at once.
                       board.TextBox4.Text = "lightboardx"
                       Assert.Equal(Pixel(Res.portx), Pixel(board.PictureBox13.BackgroundImage))
                       board.Button3.PerformClick()
                       ' The notice Label24 appears while Timer3 runs and is hidden again once
                       ' Timer3 stops; the width never changes.
                       Assert.True(Pump(Function() board.Label24.Visible))
                       Assert.True(Pump(Function() Not board.Timer3.Enabled))
                       Assert.False(board.Label24.Visible)
                       Assert.Equal(startWidth, board.Width)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub RightClickOnSlotOnePreviewGivesTheSlotMenu()
        Ui.Run(Sub()
                   Using board = OpenBoard()
                       ' The slot menu is attached to slot 1's preview rather than built on
                       ' demand.
                       Assert.Same(board.ContextMenuStrip1, board.PictureBox2.ContextMenuStrip)
                       Raise(board.PictureBox2, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                       ' A left click adds no item to the menu.
                       Assert.Equal(0, board.ContextMenuStrip1.Items.Count)
                       Raise(board.PictureBox2, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
                       ' Two right clicks still leave exactly one "Slot 1" item, so repeated
                       ' clicks must not pile up items.
                       Raise(board.PictureBox2, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
                       Assert.Equal("Slot 1", board.ContextMenuStrip1.Items.Cast(Of ToolStripItem)().Single().Text)
                   End Using
               End Sub)
    End Sub
End Class
