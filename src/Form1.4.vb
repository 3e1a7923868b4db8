' Event handlers for the main window's option panels, export buttons and timed effects, plus two
' modules that load embedded fonts. A chain of ten combo boxes controls a chain of group boxes.
' Picking the first entry in one box resets the next box and disables its group, and most input
' handlers then start Timer1. The text in TextBox3 can have its marker lines removed, be trimmed
' and copied to the clipboard, or be written to a file. The area under PictureBox1 can be captured
' into PictureBox15 and saved as PNG. Timer2, Timer3 and Timer4 each run a short timed effect with
' its own tick counter, reset when the timer stops, and the font modules load their font once, on
' first use.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tick counter for Timer2, set back to 0 when the widening stops.
    ''' </summary>
    Dim t2 As Integer
    ''' <summary>
    ''' Tick counter for Timer3; Label24 stays visible until it reaches 10, then it returns to 0.
    ''' </summary>
    Dim t3 As Integer
    ''' <summary>
    ''' Tick counter for Timer4; at 1 the copy notice is shown, and at 10 it is hidden and the count
    ''' returns to 0.
    ''' </summary>
    Dim t4 As Integer

    ''' <summary>
    ''' GroupBox2 through GroupBox10 are each switched on or off by the combo box numbered one
    ''' lower, forming a chain.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checkbox changes have no effect of their own beyond starting Timer1.
        Timer1.Start()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Index 0 closes the next level: ComboBox2 goes to 0 and GroupBox2 is disabled. Setting
        ' SelectedIndex in code raises that box's own SelectedIndexChanged only when the index
        ' actually changes, so the reset ripples down. Example: with ComboBox2 to ComboBox4 at 1
        ' and ComboBox5 at 0, choosing 0 here resets ComboBox2 to ComboBox4 and disables GroupBox2
        ' to GroupBox5; ComboBox5 is already at 0, so the ripple stops there.
        If ComboBox1.SelectedIndex = 0 Then
            ComboBox2.SelectedIndex = 0
            GroupBox2.Enabled = False
        Else
            ' Any other index enables the next group but leaves the next box's selection as it
            ' was.
            GroupBox2.Enabled = True
        End If
        Timer1.Start()
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex = 0 Then
            ComboBox3.SelectedIndex = 0
            GroupBox3.Enabled = False
        Else
            GroupBox3.Enabled = True
        End If
        Timer1.Start()
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Timer1.Start()
    End Sub
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.SelectedIndex = 0 Then
            ComboBox4.SelectedIndex = 0
            GroupBox4.Enabled = False
        Else
            GroupBox4.Enabled = True
        End If
        Timer1.Start()
    End Sub
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Timer1.Start()
    End Sub
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If ComboBox4.SelectedIndex = 0 Then
            ComboBox5.SelectedIndex = 0
            GroupBox5.Enabled = False
        Else
            GroupBox5.Enabled = True
        End If
        Timer1.Start()
    End Sub
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Timer1.Start()
    End Sub
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        If ComboBox5.SelectedIndex = 0 Then
            ComboBox6.SelectedIndex = 0
            GroupBox6.Enabled = False
        Else
            GroupBox6.Enabled = True
        End If
        Timer1.Start()
    End Sub
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Timer1.Start()
    End Sub
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If ComboBox6.SelectedIndex = 0 Then
            ComboBox7.SelectedIndex = 0
            GroupBox7.Enabled = False
        Else
            GroupBox7.Enabled = True
        End If
        Timer1.Start()
    End Sub
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        Timer1.Start()
    End Sub
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        If ComboBox7.SelectedIndex = 0 Then
            ComboBox8.SelectedIndex = 0
            GroupBox8.Enabled = False
        Else
            GroupBox8.Enabled = True
        End If
        Timer1.Start()
    End Sub
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        Timer1.Start()
    End Sub
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        If ComboBox8.SelectedIndex = 0 Then
            ComboBox9.SelectedIndex = 0
            GroupBox9.Enabled = False
        Else
            GroupBox9.Enabled = True
        End If
        Timer1.Start()
    End Sub
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        Timer1.Start()
    End Sub
    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        ' Last link of the chain: ComboBox10 has no box after it, so its handler only starts
        ' Timer1.
        If ComboBox9.SelectedIndex = 0 Then
            ComboBox10.SelectedIndex = 0
            GroupBox10.Enabled = False
        Else
            GroupBox10.Enabled = True
        End If
        Timer1.Start()
    End Sub
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        Timer1.Start()
    End Sub
    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        Timer1.Start()
    End Sub
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        Timer1.Start()
    End Sub
    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        ' A clip plays only when the sound setting is on. Indexes 0, 1 and 2 each pick their own
        ' clip, and any other index plays nothing. Background mode returns at once, so Timer1 is
        ' still started right away.
        If My.Settings.sound = False Then
        ElseIf My.Settings.sound = True Then
            If ComboBox11.SelectedIndex = 0 Then
                My.Computer.Audio.Play(My.Resources.light_flicker_02, AudioPlayMode.Background)
            End If
            If ComboBox11.SelectedIndex = 1 Then
                My.Computer.Audio.Play(My.Resources.light_flicker_30, AudioPlayMode.Background)
            End If
            If ComboBox11.SelectedIndex = 2 Then
                My.Computer.Audio.Play(My.Resources.light_flicker_end_01, AudioPlayMode.Background)
            End If
        End If
        Timer1.Start()
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        t2 = t2 + 1
        ' Centering runs before the width grows, so each tick centers the previous width. Example:
        ' from 2000 the steps are 2050, 2100, 2150 and then 2200, which is clamped to 2160 on that
        ' fourth tick, and the timer stops.
        Me.Top = Location.Y
        Me.CenterToScreen()
        Me.Width = Me.Width + 50
        If Me.Width >= 2160 Then
            Me.Width = 2160
            t2 = 0
            Timer2.Stop()
        End If
    End Sub
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        ' Checked means muted: the icon switches and the sound setting is cleared, which
        ' ComboBox11 reads before playing anything.
        If CheckBox12.Checked = True Then
            CheckBox12.BackgroundImage = My.Resources.speaker
            My.Settings.sound = False
        ElseIf CheckBox12.Checked = False Then
            CheckBox12.BackgroundImage = My.Resources.sound
            My.Settings.sound = True
        End If
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Timer1.Start()
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Timer1.Start()
    End Sub
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' The orange, accepted look is set only when the text fills MaxLength and equals the fixed
        ' key text. It therefore depends on MaxLength equalling that text's length.
        If TextBox4.Text.Length = TextBox4.MaxLength Then
            If TextBox4.Text = "lightboardz" Then
                TextBox4.ForeColor = Color.Orange
                PictureBox13.BackgroundImage = My.Resources.portchk
            Else
                TextBox4.ForeColor = Color.FromArgb(20, 199, 243)
                PictureBox13.BackgroundImage = My.Resources.portx
            End If
        End If
        ' This part runs on every change: unless the text matches, the box returns to the default
        ' blue with the cross image. Deleting one character from a match therefore undoes the
        ' accepted look.
        If TextBox4.Text = "lightboardz" Then
            Exit Sub
        Else
            TextBox4.ForeColor = Color.FromArgb(20, 199, 243)
            PictureBox13.BackgroundImage = My.Resources.portx
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The same comparison decides the outcome. A match starts Timer2, which widens the window;
        ' anything else starts Timer3, which shows Label24 for ten ticks.
        If TextBox4.Text = "lightboardz" Then
            Timer2.Start()
        Else
            Timer3.Start()
        End If
    End Sub
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        t3 = t3 + 1
        ' Label24 is shown from the first tick. On the tenth it is hidden and the count is reset,
        ' so the next failed attempt again gets ten ticks.
        Label24.Visible = True
        If t3 = 10 Then
            Label24.Visible = False
            t3 = 0
            Timer3.Stop()
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form2.Show()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        For Each line As String In TextBox3.Lines ' (!!) instantly deletes the next line (ONLY AFTER DECLARING THE CUSTOM SETTINGS/INCLUDES/ETC.
            ' TextBox3.Lines is read once when the loop begins, so the loop walks a snapshot while
            ' the text is being edited. For each marker entry in it, IndexOf finds the first
            ' marker still in the text.
            If line = vbTab & vbTab & vbTab & vbTab & "%" Then
                Dim start As Integer = TextBox3.Text.IndexOf(line)
                ' Remove takes out only the marker found at start, so a later marker line is still
                ' there for its own pass.
                TextBox3.Text = TextBox3.Text.Remove(start, line.Length)
                ' TextBox3 takes focus with the caret at start, where the marker used to begin.
                TextBox3.Focus()
                TextBox3.DeselectAll()
                TextBox3.SelectionStart = start
                ' Selecting the break after the caret and replacing it with nothing removes the
                ' break left by the emptied line, as the Delete key does.
                TextBox3.SelectionLength = vbNewLine.Length : TextBox3.SelectedText = ""
            End If
        Next
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            ' Every occurrence of header.Text is removed, and then the last three lines are
            ' dropped. Example: a result of five lines split on CR LF keeps lines one and two.
            ' With fewer than three lines the count passed to Join is negative and Join throws;
            ' the Catch turns that into the message box.
            TextBox5.Text = TextBox3.Text.Replace(header.Text, "")
            Dim lines As String() = Split(TextBox5.Text, vbNewLine)
            TextBox5.Text = String.Join(vbNewLine, lines, 0, lines.Length - 3)
            ' The clipboard gets the trimmed text, while TextBox3 keeps its full content.
            My.Computer.Clipboard.SetText(TextBox5.Text)
            Timer4.Start()
        Catch ex As Exception
            MsgBox("An error has occurred. Probably because you've messed with the code manually. To fix this, change one of the controls to reset the code.")
        End Try
    End Sub
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        t4 = t4 + 1
        ' The notice appears on the first tick, one interval after the copy, and is hidden on the
        ' tenth, so it stays up for nine intervals.
        If t4 = 1 Then
            Label25.Visible = True
            Panel3.Visible = True
        ElseIf t4 = 10 Then
            Label25.Visible = False
            Panel3.Visible = False
            t4 = 0
            Timer4.Stop()
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Nothing is written here; the FileOk handler below does the saving once a file name is
        ' confirmed.
        SaveFileDialog1.ShowDialog()
    End Sub
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' Append is False, so an existing file is overwritten with the full TextBox3 text. Marker
        ' lines are included unless Button6 removed them first.
        Dim writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(SaveFileDialog1.FileName, False)
        writer.Write(TextBox3.Text)
        writer.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' CopyFromScreen copies pixels from the screen, not from the control, so the capture shows
        ' whatever is visible over PictureBox1's area at that moment. PointToScreen turns the
        ' box's client origin into screen coordinates.
        Dim printScreen As New Drawing.Bitmap(PictureBox1.Size.Width, PictureBox1.Size.Height)
        Dim gr As Graphics = Graphics.FromImage(printScreen)
        gr.CopyFromScreen(PictureBox1.PointToScreen(New Point(0, 0)).X, PictureBox1.PointToScreen(New Point(0, 0)).Y, 0, 0, PictureBox1.Size)
        gr.Dispose()
        ' PictureBox15 holds the capture so that SaveFileDialog2's FileOk handler can write it as
        ' PNG.
        PictureBox15.Image = printScreen
        SaveFileDialog2.ShowDialog()
    End Sub
    Private Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk
        PictureBox15.Image.Save(SaveFileDialog2.FileName, System.Drawing.Imaging.ImageFormat.Png)
    End Sub
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' Same capture as Button2, without the dialog. Stopping the timer at the end means each
        ' Start produces one capture.
        Dim printScreen As New Drawing.Bitmap(PictureBox1.Size.Width, PictureBox1.Size.Height)
        Dim gr As Graphics = Graphics.FromImage(printScreen)
        gr.CopyFromScreen(PictureBox1.PointToScreen(New Point(0, 0)).X, PictureBox1.PointToScreen(New Point(0, 0)).Y, 0, 0, PictureBox1.Size)
        gr.Dispose()
        PictureBox15.Image = printScreen
        Timer5.Stop()
    End Sub
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        ' Label28 mirrors TextBox7 on every change to its text.
        Label28.Text = TextBox7.Text
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        OpenFileDialog1.ShowDialog()
    End Sub
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' The chosen path is wrapped in double quotes so that a path with spaces reaches the
        ' external program as one argument. The program is named by bare file name, with no
        ' folder.
        Process.Start("VTFCmd.exe", """" & OpenFileDialog1.FileName & """")
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseClick
        ' Only a right click rebuilds the menu; other buttons do nothing here.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Clearing first means repeated right clicks rebuild a single title item instead of
            ' stacking more. The title is a label item named label1, set in 14 pixel bold type.
            ContextMenuStrip1.Items.Clear()
            ContextMenuStrip1.Items.Insert(0, New ToolStripLabel("Slot 1"))
            ContextMenuStrip1.Items(0).Name = "label1"
            ContextMenuStrip1.Items(0).ForeColor = Color.OrangeRed
            Dim titlefont As New Font("Segoe UI", 14, FontStyle.Bold, GraphicsUnit.Pixel)
            ContextMenuStrip1.Items(0).Font = titlefont
        End If
    End Sub
End Class
Module CustomFont
    Private _pfc As System.Drawing.Text.PrivateFontCollection = Nothing
    Public ReadOnly Property GetInstance(ByVal Size As Single, ByVal style As FontStyle) As Font
        Get
            ' The font is loaded on the first request. A load failure is swallowed, and since _pfc
            ' was already created, later calls do not retry.
            If _pfc Is Nothing Then LoadFont()
            ' Families(0) is the family added from the resource. Each call returns a new Font,
            ' which the caller owns.
            Return New Font(_pfc.Families(0), Size, style)
        End Get
    End Property
    Private Sub LoadFont()
        Try
            _pfc = New System.Drawing.Text.PrivateFontCollection
            ' AddMemoryFont takes a pointer, so the resource bytes are copied into unmanaged
            ' memory first. The collection reads the font from that memory for as long as it is
            ' used, so the memory is kept for the rest of the program.
            Dim ptrbuffer As IntPtr = System.Runtime.InteropServices.Marshal.AllocCoTaskMem(My.Resources.UniversLTStd_BoldCn.Length)
            System.Runtime.InteropServices.Marshal.Copy(My.Resources.UniversLTStd_BoldCn, 0, ptrbuffer, My.Resources.UniversLTStd_BoldCn.Length)
            _pfc.AddMemoryFont(ptrbuffer, My.Resources.UniversLTStd_BoldCn.Length)
        Catch ex As Exception
        End Try
    End Sub
End Module
Module CustomFont2
    Private _pfc As System.Drawing.Text.PrivateFontCollection = Nothing
    Public ReadOnly Property GetInstance(ByVal Size As Single, ByVal style As FontStyle) As Font
        Get
            ' Works like CustomFont but loads the other font resource, and a load failure shows a
            ' message box before the exception is dropped.
            If _pfc Is Nothing Then LoadFont()
            Return New Font(_pfc.Families(0), Size, style)
        End Get
    End Property
    Private Sub LoadFont()
        Try
            _pfc = New System.Drawing.Text.PrivateFontCollection
            Dim ptrbuffer As IntPtr = System.Runtime.InteropServices.Marshal.AllocCoTaskMem(My.Resources.UniversLTStd_LightUltraCn.Length)
            System.Runtime.InteropServices.Marshal.Copy(My.Resources.UniversLTStd_LightUltraCn, 0, ptrbuffer, My.Resources.UniversLTStd_LightUltraCn.Length)
            _pfc.AddMemoryFont(ptrbuffer, My.Resources.UniversLTStd_LightUltraCn.Length)
        Catch ex As Exception
            MsgBox("ERROR OCCURRED. Cannot Load Fonts.")
        End Try
    End Sub
End Module
