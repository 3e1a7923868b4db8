''' <summary>
''' Plays a timed image sequence when the form loads. Each timer tick advances a counter that
''' chooses the picture box's background image, and on the hundredth tick the form shows Form1 and
''' hides itself.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Counts timer ticks since the timer started. Only the tick handler changes it, and it is
    ''' never reset, so the sequence runs once.
    ''' </summary>
    Dim T1 As Integer = 0
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        
        ' Ticks 1 to 18 each set a frame. Ticks 19 to 99 match no branch, so the frame from tick
        ' 18 stays shown. Ticks after 100 change nothing.
        T1 = T1 + 1
        If T1 = 1 Then
            PictureBox1.BackgroundImage = My.Resources._1
        ElseIf T1 = 2 Then
            PictureBox1.BackgroundImage = My.Resources._1
        ElseIf T1 = 3 Then
            PictureBox1.BackgroundImage = My.Resources._1
        ElseIf T1 = 4 Then
            PictureBox1.BackgroundImage = My.Resources._1
        ElseIf T1 = 5 Then
            PictureBox1.BackgroundImage = My.Resources._2
        ElseIf T1 = 6 Then
            PictureBox1.BackgroundImage = My.Resources._2
        ElseIf T1 = 7 Then
            PictureBox1.BackgroundImage = My.Resources._1
        ElseIf T1 = 8 Then
            PictureBox1.BackgroundImage = My.Resources._1
        ElseIf T1 = 9 Then
            PictureBox1.BackgroundImage = My.Resources._3
        ElseIf T1 = 10 Then
            PictureBox1.BackgroundImage = My.Resources._3
        ElseIf T1 = 11 Then
            PictureBox1.BackgroundImage = My.Resources._1
        ElseIf T1 = 12 Then
            PictureBox1.BackgroundImage = My.Resources._2
        ElseIf T1 = 13 Then
            PictureBox1.BackgroundImage = My.Resources._4
        ElseIf T1 = 14 Then
            PictureBox1.BackgroundImage = My.Resources._4
        ElseIf T1 = 15 Then
            PictureBox1.BackgroundImage = My.Resources._4
        ElseIf T1 = 16 Then
            PictureBox1.BackgroundImage = My.Resources._4
        ElseIf T1 = 17 Then
            PictureBox1.BackgroundImage = My.Resources._5
        ElseIf T1 = 18 Then
            PictureBox1.BackgroundImage = My.Resources._6
        ElseIf T1 = 19 Then
        ElseIf T1 = 100 Then
            ' Form1 is shown before this form hides, so a window stays visible between the two.
            Form1.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Timer1.Start()
        ' Background mode returns at once, so the sound plays while the timer changes the frames.
        My.Computer.Audio.Play(My.Resources.light_flicker_30, AudioPlayMode.Background)
    End Sub
End Class
