' Sets up layered visuals when the form loads, then keeps a step counter, a progress bar and a
' dirt overlay in step with user input. Form1_Load double-buffers painting and moves the overlay
' picture boxes and labels onto PictureBox1 so they draw over its image. It also selects the first
' item of each of the eleven combo boxes, assigns custom fonts and stops any playing audio. The
' two NumericUpDown handlers follow nearly the same steps: keep the current step no greater than
' the total, show both zero-padded as "A/B" in Label5, and scale PictureBox12's width to the
' ratio. CheckBox11 and TrackBar1 together either pick one of three dirt images for PictureBox1 or
' clear it. Every input handler ends by starting Timer1.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' NumericUpDown1 holds the current step (A) and NumericUpDown2 the total (B); both handlers
    ''' keep A no greater than B.
    ''' </summary>
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only the values 0, 1 and 2 of this slider are mapped to a dirt caption and image.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Double buffering, with all painting done in WM_PAINT, cuts flicker when the many
        ' layered, transparent children below are redrawn.
        Me.SetStyle(ControlStyles.UserPaint _
          Or ControlStyles.AllPaintingInWmPaint _
          Or ControlStyles.OptimizedDoubleBuffer, True)

        'Retained Label Backgrounds
        Label22.Parent = Me
        Label23.Parent = Me
        PictureBox14.Parent = Me

        'Set picture boxes transparent
        PictureBox2.Parent = PictureBox1
        ' A transparent control paints its parent's background, so making PictureBox1 the parent
        ' lets its image show through these boxes. Their Location is then measured from
        ' PictureBox1's client area.
        PictureBox3.Parent = PictureBox1
        PictureBox4.Parent = PictureBox1
        PictureBox5.Parent = PictureBox1
        PictureBox6.Parent = PictureBox1
        PictureBox7.Parent = PictureBox1
        PictureBox8.Parent = PictureBox1
        PictureBox9.Parent = PictureBox1
        PictureBox10.Parent = PictureBox1
        PictureBox11.Parent = PictureBox1
        PictureBox12.Parent = PictureBox1

        'set start comboboxes
        ComboBox1.SelectedIndex = 0
        ' Setting SelectedIndex to 0 requires each combo box to hold at least one item; an empty
        ' list throws ArgumentOutOfRangeException.
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0
        ComboBox5.SelectedIndex = 0
        ComboBox6.SelectedIndex = 0
        ComboBox7.SelectedIndex = 0
        ComboBox8.SelectedIndex = 0
        ComboBox9.SelectedIndex = 0
        ComboBox10.SelectedIndex = 0
        ComboBox11.SelectedIndex = 0

        'Set labels transparent
        Label5.Parent = PictureBox1
        Label6.Parent = PictureBox1
        Label28.Parent = PictureBox1

        'Set label fonts
        Label5.Font = CustomFont.GetInstance(20, FontStyle.Bold)
        Label6.Font = CustomFont2.GetInstance(400, FontStyle.Regular)
        Label22.Font = CustomFont2.GetInstance(50, FontStyle.Regular)
        Label23.Font = CustomFont.GetInstance(15, FontStyle.Regular)
        Label28.Font = CustomFont.GetInstance(20, FontStyle.Regular)
        ' BringToFront moves Label28 to the top of PictureBox1's z-order, so the sibling overlay
        ' boxes parented earlier do not cover it.
        Label28.BringToFront()

        ' Stops any sound started with My.Computer.Audio.Play, so nothing keeps playing once the
        ' form has loaded.
        My.Computer.Audio.Stop()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown1.ValueChanged

        'Check Min steps vs Max Steps
        If NumericUpDown1.Value >= NumericUpDown2.Value Then
            ' If B is 5 and A becomes 7, A is set to 5. That change raises ValueChanged again and
            ' reruns this handler with A equal to B; assigning an equal value raises nothing.
            NumericUpDown1.Value = NumericUpDown2.Value
        End If

        'Add padding to A step low values
        If NumericUpDown1.Value < 10 Then
            ' Values under 10 get a leading zero so both sides stay two digits, e.g. 7 becomes
            ' "07" while 12 stays "12".
            levelnumA.Text = "0" & CType(NumericUpDown1.Value, String)
        Else
            levelnumA.Text = CType(NumericUpDown1.Value, String)
        End If

        'Add padding to B step low values
        If NumericUpDown2.Value < 10 Then
            levelnumB.Text = "0" & CType(NumericUpDown2.Value, String)
        Else
            levelnumB.Text = CType(NumericUpDown2.Value, String)
        End If

        'Set level numbers
        Label5.Text = levelnumA.Text & "/" & levelnumB.Text

        'Show steps on track
        If NumericUpDown1.Value < 10 Then
            ' Label6 shows only the current step, padded the same way; the total does not appear
            ' here.
            Label6.Text = "0" & CType(NumericUpDown1.Value, String)
        Else
            Label6.Text = CType(NumericUpDown1.Value, String)
        End If

        'Create Vars
        Dim barUnits As Integer
        Dim stepValue As Integer
        Dim totalSteps As Integer

        'Animate
        Try
            ' Any failure in this block, such as a zero total that makes the Integer conversion
            ' overflow, is caught and leaves the bar width as it was.
            stepValue = Convert.ToInt32(NumericUpDown1.Value)
            totalSteps = Convert.ToInt32(NumericUpDown2.Value)
            ' The bar spans 76 units of 5 pixels. Step 5 of 20 gives 76 / 20 * 5 = 19 units, or 95
            ' pixels; a full bar is 380. CType rounds the Double, so 1 of 3 gives 25.33, hence 25
            ' units and 125 pixels.
            barUnits = CType((76 / totalSteps * stepValue), Integer)
            PictureBox12.Width = barUnits * 5
        Catch ex As Exception
        End Try

        'Check Alarm
        Timer1.Start()

    End Sub

    Private Sub NumericUpDown2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        'Check Min steps vs Max Steps
        If (NumericUpDown1.Value >= NumericUpDown2.Value) Then
            ' Changing NumericUpDown1 here fires NumericUpDown1_ValueChanged. That handler updates
            ' the labels, Label6 and the bar before this one continues.
            NumericUpDown1.Value = NumericUpDown2.Value
        End If

        'No divide by zero
        If (NumericUpDown2.Value = 0)
            ' With a total of 0, the scaling below throws inside the Try. The bar is zeroed here
            ' first, so that width is what remains.
            PictureBox12.Width = 0
        End If

        'Add padding to A step low values
        If NumericUpDown1.Value < 10 Then
            levelnumA.Text = "0" & CType(NumericUpDown1.Value, String)
        Else
            levelnumA.Text = CType(NumericUpDown1.Value, String)
        End If

        'Add padding to B step low values
        If NumericUpDown2.Value < 10 Then
            levelnumB.Text = "0" & CType(NumericUpDown2.Value, String)
        Else
            levelnumB.Text = CType(NumericUpDown2.Value, String)
        End If

        'Set level numbers
        Label5.Text = levelnumA.Text & "/" & levelnumB.Text

        'Update progress pic
        Dim barUnits As Integer
        Dim stepValue As Integer
        Dim totalSteps As Integer

        'Animate
        Try
            stepValue = Convert.ToInt32(NumericUpDown1.Value)
            totalSteps = Convert.ToInt32(NumericUpDown2.Value)
            ' Same proportional scaling as in NumericUpDown1_ValueChanged, now driven by a change
            ' to the total.
            barUnits = CType((76 / totalSteps * stepValue), Integer)
            PictureBox12.Width = barUnits * 5
        Catch ex As Exception
        End Try

        'Check Alarm
        Timer1.Start()
    End Sub

    Private Sub TrackBar1_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar1.Scroll
        'Dirt effect
        If CheckBox11.Checked Then
            ' Any slider value other than 0, 1 or 2 leaves the previous caption and image in
            ' place.
            If TrackBar1.Value = 0 Then
                Label8.Text = "Minimal Dirt"
                PictureBox1.Image = My.Resources.LBD_1
            ElseIf TrackBar1.Value = 1
                Label8.Text = "Moderately Dirty"
                PictureBox1.Image = My.Resources.LBD_2
            ElseIf TrackBar1.Value = 2
                Label8.Text = "Very Dirty"
                PictureBox1.Image = My.Resources.LBD_3
            End If
        Else
            ' With the checkbox off, the overlay is removed whatever the slider's position.
            PictureBox1.Image = Nothing
        End If

        'Display Track Bar Value
        Label7.Text = TrackBar1.Value

        'Check Alarm
        Timer1.Start()
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox11.CheckedChanged
        'Enable/disable dirty Projector
        If CheckBox11.Checked Then
            ' The slider and its two labels are enabled or disabled together, following the
            ' checkbox.
            TrackBar1.Enabled = True
            Label7.Enabled = True
            Label8.Enabled = True
        Else
            TrackBar1.Enabled = False
            Label7.Enabled = False
            Label8.Enabled = False
        End If

        'Show hide dirt image
        If CheckBox11.Checked Then
            ' The level-to-image mapping from TrackBar1_Scroll is repeated here. Scroll fires only
            ' when the user moves the slider, so ticking the box must apply the current level
            ' itself.
            If TrackBar1.Value = 0 Then
                Label8.Text = "Minimal Dirt"
                PictureBox1.Image = My.Resources.LBD_1
            ElseIf TrackBar1.Value = 1
                Label8.Text = "Moderately Dirty"
                PictureBox1.Image = My.Resources.LBD_2
            ElseIf TrackBar1.Value = 2
                Label8.Text = "Very Dirty"
                PictureBox1.Image = My.Resources.LBD_3
            End If
        Else
            PictureBox1.Image = Nothing
        End If

        'Check Alarm
        Timer1.Start()
    End Sub

End Class
