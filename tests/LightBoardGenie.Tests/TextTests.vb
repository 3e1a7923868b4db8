Imports System.ComponentModel
Imports System.IO

' The board text panel: the text built from the board, Save, Copy and the "%" markers.
Public Class TextTests
    ''' <summary>
    ''' Four tabs open each icon line, and a slot with nothing in it leaves a line of four tabs
    ''' alone.
    ''' </summary>
    Private Shared ReadOnly T4 As String = New String(ControlChars.Tab, 4)

    ' The board a user makes: unlock, name, comment, 3 of 8, three slots, dirt on at 1.
    Private Shared Function MakeBoard() As Form1
        Dim board = OpenBoard()
        ' The code is unlocked first, so the text panel is shown as the window widens.
        board.TextBox4.Text = "lightboardz"
        board.Button3.PerformClick()
        board.TextBox1.Text = "chamber_03"
        board.TextBox2.Text = "first board"
        board.NumericUpDown2.Value = 8
        board.NumericUpDown1.Value = 3
        board.ComboBox1.SelectedIndex = 2
        board.CheckBox1.Checked = True
        ' Slot 2 is index 3, "cube_hazard", left unlit; slot 3 is laser_field, lit by CheckBox3.
        board.ComboBox2.SelectedIndex = 3
        board.ComboBox3.SelectedIndex = 23
        board.CheckBox3.Checked = True
        board.CheckBox11.Checked = True
        ' Slider value 1 is written as "dirt" "1" in the text.
        board.TrackBar1.Value = 1
        Raise(board.TrackBar1, "OnScroll", EventArgs.Empty)
        ' Both the rebuild (Timer1) and the widening (Timer2) must finish before the text is read.
        Assert.True(Pump(Function() Not board.Timer1.Enabled AndAlso Not board.Timer2.Enabled))
        Return board
    End Function

    ''' <summary>
    ''' Ten icon lines follow the braces: three named slots, then seven empty ones; "1" marks a lit
    ''' icon and "0" an unlit one, and the flicker keeps its default because ComboBox11 is never
    ''' touched.
    ''' </summary>
    Private Shared ReadOnly Entry As String() = {
        vbTab & vbTab & "//first board",
        vbTab & vbTab & """chamber_03""",
        vbTab & vbTab & "{",
        vbTab & vbTab & vbTab & "//Map data",
        vbTab & vbTab & vbTab & """chamber_number"" ""3""",
        vbTab & vbTab & vbTab & """chamber_total"" ""8""",
        vbTab & vbTab & vbTab & """flicker"" ""light_flicker_02""",
        vbTab & vbTab & vbTab & """dirt"" ""1""",
        "",
        vbTab & vbTab & vbTab & """icons""",
        vbTab & vbTab & vbTab & "{",
        T4 & """cube_button"" ""1""",
        T4 & """cube_hazard"" ""0""",
        T4 & """laser_field"" ""1""",
        T4, T4, T4, T4, T4, T4, T4,
        vbTab & vbTab & vbTab & "}",
        vbTab & vbTab & "}"}

    <Fact>
    Public Sub BoardTextIsAWellFormedBlockWithTheBoardsValues()
        Ui.Run(Sub()
                   Using board = MakeBoard()
                       ' The entry sits inside "light_boards" and "maps", one tab deeper at each
                       ' level, and the trailing "" makes the text end with CRLF.
                       Dim expected = {"""light_boards""", "{", vbTab & """maps""", vbTab & "{"}.Concat(Entry).Concat({vbTab & "}", "}", ""})
                       Assert.Equal(String.Join(vbCrLf, expected), board.TextBox3.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub DirtLineIsThereOnlyWhileDirtIsOn()
        Ui.Run(Sub()
                   Using board = MakeBoard()
                       board.CheckBox11.Checked = False
                       Rebuilt(board)
                       Assert.DoesNotContain("""dirt""", board.TextBox3.Text)
                       ' Without dirt the flicker line is followed directly by the blank line
                       ' before "icons".
                       Assert.Contains("""light_flicker_02""" & vbCrLf & vbCrLf & vbTab & vbTab & vbTab & """icons""", board.TextBox3.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptySlotLeavesItsIndentedBlankLine()
        Ui.Run(Sub()
                   Using board = MakeBoard()
                       ' Emptying slot 2 also empties slot 3, so only cube_button is left and 10 −
                       ' 1 = 9 lines of four tabs follow it.
                       board.ComboBox2.SelectedIndex = 0
                       Rebuilt(board)
                       Dim lines = board.TextBox3.Text.Split({vbCrLf}, StringSplitOptions.None)
                       Dim first = Array.IndexOf(lines, T4 & """cube_button"" ""1""")
                       Assert.Equal(Enumerable.Repeat(T4, 9), lines.Skip(first + 1).Take(9))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheTextOverAnExistingFile()
        Ui.Run(Sub()
                   Dim path = IO.Path.GetTempFileName()
                   ' The 5000 x's are longer than the board text, so equality shows the old file
                   ' was truncated and not just overwritten from its start.
                   File.WriteAllText(path, New String("x"c, 5000))
                   Using board = MakeBoard()
                       board.SaveFileDialog1.FileName = path
                       Raise(board.SaveFileDialog1, "OnFileOk", New CancelEventArgs())
                       Assert.Equal(board.TextBox3.Text, File.ReadAllText(path))
                   End Using
                   File.Delete(path)
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyPutsTheEntryAloneOnTheClipboardWithANotice()
        Ui.Run(Sub()
                   Using board = MakeBoard()
                       board.Button5.PerformClick()
                       ' Copy puts only the map entry on the clipboard, without the "light_boards"
                       ' and "maps" lines around it.
                       Assert.Equal(String.Join(vbCrLf, Entry), Clipboard.GetText())
                       ' The notice shows while Timer4 runs and is hidden once Timer4 stops.
                       Assert.True(Pump(Function() board.Panel3.Visible AndAlso board.Label25.Visible))
                       Assert.True(Pump(Function() Not board.Timer4.Enabled))
                       Assert.False(board.Panel3.Visible)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyOfATextCutTooShortShowsTheMessage()
        Ui.Run(Sub()
                   Using board = MakeBoard()
                       Clipboard.SetText("before")
                       ' Two lines are too short to hold an entry, so Copy shows a message instead
                       ' of copying.
                       board.TextBox3.Text = "cut" & vbCrLf & "short"
                       Dim message As Form = Nothing
                       ' PerformClick does not return while the modal message is open; this timer
                       ' ticks inside that modal loop and closes the first form that is not Form1.
                       Dim closer As New Timer With {.Interval = 50}
                       AddHandler closer.Tick, Sub()
                                                   message = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not TypeOf f Is Form1)
                                                   If message IsNot Nothing Then closer.Stop() : message.Close()
                                               End Sub
                       closer.Start()
                       board.Button5.PerformClick()
                       closer.Dispose()
                       Assert.NotNull(message)
                       ' The clipboard keeps its earlier text and Timer4 never starts.
                       Assert.Equal("before", Clipboard.GetText())
                       Assert.False(board.Timer4.Enabled)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub MarkerLineIsRemoved()
        Ui.Run(Sub()
                   Using board = MakeBoard()
                       Dim lit = """laser_field"" ""1""" & vbCrLf
                       Dim slotLine = lit & T4 & vbCrLf
                       Dim unmarked = board.TextBox3.Text.Replace(slotLine, lit)
                       ' Only the first blank slot line after laser_field becomes a "%" line, and
                       ' unmarked holds the text with that line already removed.
                       board.TextBox3.Text = board.TextBox3.Text.Replace(slotLine, lit & T4 & "%" & vbCrLf)
                       board.Button6.PerformClick()
                       ' The condition is never true, so Pump just runs the message loop for half
                       ' a second.
                       Pump(Function() False, 0.5)
                       ' The marker line goes and the lines around it close up.
                       Assert.Equal(unmarked, board.TextBox3.Text)
                       ' Two marker lines go in one click, each with its own line.
                       board.TextBox3.Text = unmarked.Replace(lit & T4 & vbCrLf & T4 & vbCrLf, lit & T4 & "%" & vbCrLf & T4 & "%" & vbCrLf)
                       board.Button6.PerformClick()
                       Pump(Function() False, 0.5)
                       ' Both marked lines go, so laser_field runs straight into the remaining
                       ' blank slot lines.
                       Assert.Equal(unmarked.Replace(lit & T4 & vbCrLf & T4 & vbCrLf, lit), board.TextBox3.Text)
                   End Using
               End Sub)
    End Sub
End Class
