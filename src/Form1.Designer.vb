<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.header = New System.Windows.Forms.TextBox()
        Me.footer = New System.Windows.Forms.TextBox()
        Me.Q = New System.Windows.Forms.TextBox()
        Me.lvlnmbr = New System.Windows.Forms.TextBox()
        Me.totlvl = New System.Windows.Forms.TextBox()
        Me.flicker = New System.Windows.Forms.TextBox()
        Me.dirt = New System.Windows.Forms.TextBox()
        Me.icons = New System.Windows.Forms.TextBox()
        Me.subclose = New System.Windows.Forms.TextBox()
        Me.slot1 = New System.Windows.Forms.TextBox()
        Me.slot2 = New System.Windows.Forms.TextBox()
        Me.slot3 = New System.Windows.Forms.TextBox()
        Me.slot4 = New System.Windows.Forms.TextBox()
        Me.slot5 = New System.Windows.Forms.TextBox()
        Me.slot6 = New System.Windows.Forms.TextBox()
        Me.slot7 = New System.Windows.Forms.TextBox()
        Me.slot8 = New System.Windows.Forms.TextBox()
        Me.slot9 = New System.Windows.Forms.TextBox()
        Me.slot10 = New System.Windows.Forms.TextBox()
        Me.levelnumA = New System.Windows.Forms.TextBox()
        Me.levelnumB = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.Light_Board_Genie.My.Resources.Resources.liteboard
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(512, 1024)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(512, 600)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "01"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(24, 600)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(220, 36)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "01/19"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.BackgroundImage = Global.Light_Board_Genie.My.Resources.Resources.Chamber_progress
        Me.PictureBox12.Location = New System.Drawing.Point(24, 642)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(20, 12)
        Me.PictureBox12.TabIndex = 3
        Me.PictureBox12.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(16, 680)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.Location = New System.Drawing.Point(114, 680)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(212, 680)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Location = New System.Drawing.Point(310, 680)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox5.TabIndex = 7
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox6.Location = New System.Drawing.Point(408, 680)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox6.TabIndex = 8
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox7.Location = New System.Drawing.Point(16, 786)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox7.TabIndex = 9
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox8.Location = New System.Drawing.Point(114, 786)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox8.TabIndex = 10
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox9.Location = New System.Drawing.Point(212, 786)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox9.TabIndex = 11
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox10.Location = New System.Drawing.Point(310, 786)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox10.TabIndex = 12
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox11.Location = New System.Drawing.Point(408, 786)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox11.TabIndex = 13
        Me.PictureBox11.TabStop = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(24, 900)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(464, 110)
        Me.Label28.TabIndex = 14
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(2200, 700)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox15.TabIndex = 15
        Me.PictureBox15.TabStop = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(548, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(576, 80)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "Light Board Genie"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(552, 96)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(572, 28)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "Design the light board sign of a test chamber"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = Global.Light_Board_Genie.My.Resources.Resources.black_wall_metal_002b
        Me.PictureBox14.Location = New System.Drawing.Point(536, 12)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(600, 120)
        Me.PictureBox14.TabIndex = 18
        Me.PictureBox14.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Gray
        Me.PictureBox16.Location = New System.Drawing.Point(536, 140)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(600, 2)
        Me.PictureBox16.TabIndex = 19
        Me.PictureBox16.TabStop = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(536, 156)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Chamber"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(732, 154)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown2.TabIndex = 21
        Me.NumericUpDown2.Value = New Decimal(New Integer() {19, 0, 0, 0})
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(640, 154)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown1.TabIndex = 22
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(706, 156)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 20)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "of"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(536, 188)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Flicker"
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.Items.AddRange(New Object() {"light_flicker_02", "light_flicker_30", "light_flicker_end_01", "none"})
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(640, 185)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox11.TabIndex = 25
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(1000, 164)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 20)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Sound"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox12
        '
        Me.CheckBox12.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox12.BackgroundImage = Global.Light_Board_Genie.My.Resources.Resources.sound
        Me.CheckBox12.Location = New System.Drawing.Point(1092, 154)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(40, 40)
        Me.CheckBox12.TabIndex = 27
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(536, 222)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(600, 20)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Icons: choose one for each slot, tick Lit to light it"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Controls.Add(Me.GroupBox10)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(536, 244)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 330)
        Me.Panel1.TabIndex = 29
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 16)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Slot 1"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"none", "cube_dispenser", "cube_button", "cube_hazard", "dirty_water", "water_hazard", "crusher_hazard", "laser_redirection", "laser_sensor", "turret_hazard", "laser_hazard", "fling_enter", "fling_exit", "faith_plate", "light_bridge", "bridge_shield", "blades_hazard", "excursion_funnel", "excursion_switch", "repulsion_gel", "propulsion_gel", "pass_cube", "player_button", "laser_field"})
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(14, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox1.TabIndex = 31
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(212, 30)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox1.TabIndex = 32
        Me.CheckBox1.Text = "Lit"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(300, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(288, 58)
        Me.GroupBox2.TabIndex = 33
        Me.GroupBox2.Text = "Slot 2"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"none", "cube_dispenser", "cube_button", "cube_hazard", "dirty_water", "water_hazard", "crusher_hazard", "laser_redirection", "laser_sensor", "turret_hazard", "laser_hazard", "fling_enter", "fling_exit", "faith_plate", "light_bridge", "bridge_shield", "blades_hazard", "excursion_funnel", "excursion_switch", "repulsion_gel", "propulsion_gel", "pass_cube", "player_button", "laser_field"})
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(8, 24)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox2.TabIndex = 34
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(206, 26)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox2.TabIndex = 35
        Me.CheckBox2.Text = "Lit"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox3)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 66)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(288, 58)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.Text = "Slot 3"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Items.AddRange(New Object() {"none", "cube_dispenser", "cube_button", "cube_hazard", "dirty_water", "water_hazard", "crusher_hazard", "laser_redirection", "laser_sensor", "turret_hazard", "laser_hazard", "fling_enter", "fling_exit", "faith_plate", "light_bridge", "bridge_shield", "blades_hazard", "excursion_funnel", "excursion_switch", "repulsion_gel", "propulsion_gel", "pass_cube", "player_button", "laser_field"})
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(8, 24)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox3.TabIndex = 37
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(206, 26)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox3.TabIndex = 38
        Me.CheckBox3.Text = "Lit"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBox4)
        Me.GroupBox4.Controls.Add(Me.CheckBox4)
        Me.GroupBox4.Location = New System.Drawing.Point(300, 66)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(288, 58)
        Me.GroupBox4.TabIndex = 39
        Me.GroupBox4.Text = "Slot 4"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Items.AddRange(New Object() {"none", "cube_dispenser", "cube_button", "cube_hazard", "dirty_water", "water_hazard", "crusher_hazard", "laser_redirection", "laser_sensor", "turret_hazard", "laser_hazard", "fling_enter", "fling_exit", "faith_plate", "light_bridge", "bridge_shield", "blades_hazard", "excursion_funnel", "excursion_switch", "repulsion_gel", "propulsion_gel", "pass_cube", "player_button", "laser_field"})
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(8, 24)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox4.TabIndex = 40
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(206, 26)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox4.TabIndex = 41
        Me.CheckBox4.Text = "Lit"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox5)
        Me.GroupBox5.Controls.Add(Me.CheckBox5)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 130)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(288, 58)
        Me.GroupBox5.TabIndex = 42
        Me.GroupBox5.Text = "Slot 5"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Items.AddRange(New Object() {"none", "cube_dispenser", "cube_button", "cube_hazard", "dirty_water", "water_hazard", "crusher_hazard", "laser_redirection", "laser_sensor", "turret_hazard", "laser_hazard", "fling_enter", "fling_exit", "faith_plate", "light_bridge", "bridge_shield", "blades_hazard", "excursion_funnel", "excursion_switch", "repulsion_gel", "propulsion_gel", "pass_cube", "player_button", "laser_field"})
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(8, 24)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox5.TabIndex = 43
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(206, 26)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox5.TabIndex = 44
        Me.CheckBox5.Text = "Lit"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ComboBox6)
        Me.GroupBox6.Controls.Add(Me.CheckBox6)
        Me.GroupBox6.Location = New System.Drawing.Point(300, 130)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(288, 58)
        Me.GroupBox6.TabIndex = 45
        Me.GroupBox6.Text = "Slot 6"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Items.AddRange(New Object() {"none", "cube_dispenser", "cube_button", "cube_hazard", "dirty_water", "water_hazard", "crusher_hazard", "laser_redirection", "laser_sensor", "turret_hazard", "laser_hazard", "fling_enter", "fling_exit", "faith_plate", "light_bridge", "bridge_shield", "blades_hazard", "excursion_funnel", "excursion_switch", "repulsion_gel", "propulsion_gel", "pass_cube", "player_button", "laser_field"})
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(8, 24)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox6.TabIndex = 46
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(206, 26)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox6.TabIndex = 47
        Me.CheckBox6.Text = "Lit"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBox7)
        Me.GroupBox7.Controls.Add(Me.CheckBox7)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 194)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(288, 58)
        Me.GroupBox7.TabIndex = 48
        Me.GroupBox7.Text = "Slot 7"
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Items.AddRange(New Object() {"none", "cube_dispenser", "cube_button", "cube_hazard", "dirty_water", "water_hazard", "crusher_hazard", "laser_redirection", "laser_sensor", "turret_hazard", "laser_hazard", "fling_enter", "fling_exit", "faith_plate", "light_bridge", "bridge_shield", "blades_hazard", "excursion_funnel", "excursion_switch", "repulsion_gel", "propulsion_gel", "pass_cube", "player_button", "laser_field"})
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(8, 24)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox7.TabIndex = 49
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(206, 26)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox7.TabIndex = 50
        Me.CheckBox7.Text = "Lit"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox8)
        Me.GroupBox8.Controls.Add(Me.CheckBox8)
        Me.GroupBox8.Location = New System.Drawing.Point(300, 194)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(288, 58)
        Me.GroupBox8.TabIndex = 51
        Me.GroupBox8.Text = "Slot 8"
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.Items.AddRange(New Object() {"none", "cube_dispenser", "cube_button", "cube_hazard", "dirty_water", "water_hazard", "crusher_hazard", "laser_redirection", "laser_sensor", "turret_hazard", "laser_hazard", "fling_enter", "fling_exit", "faith_plate", "light_bridge", "bridge_shield", "blades_hazard", "excursion_funnel", "excursion_switch", "repulsion_gel", "propulsion_gel", "pass_cube", "player_button", "laser_field"})
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(8, 24)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox8.TabIndex = 52
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(206, 26)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox8.TabIndex = 53
        Me.CheckBox8.Text = "Lit"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ComboBox9)
        Me.GroupBox9.Controls.Add(Me.CheckBox9)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 258)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(288, 58)
        Me.GroupBox9.TabIndex = 54
        Me.GroupBox9.Text = "Slot 9"
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Items.AddRange(New Object() {"none", "cube_dispenser", "cube_button", "cube_hazard", "dirty_water", "water_hazard", "crusher_hazard", "laser_redirection", "laser_sensor", "turret_hazard", "laser_hazard", "fling_enter", "fling_exit", "faith_plate", "light_bridge", "bridge_shield", "blades_hazard", "excursion_funnel", "excursion_switch", "repulsion_gel", "propulsion_gel", "pass_cube", "player_button", "laser_field"})
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(8, 24)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox9.TabIndex = 55
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(206, 26)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox9.TabIndex = 56
        Me.CheckBox9.Text = "Lit"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ComboBox10)
        Me.GroupBox10.Controls.Add(Me.CheckBox10)
        Me.GroupBox10.Location = New System.Drawing.Point(300, 258)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(288, 58)
        Me.GroupBox10.TabIndex = 57
        Me.GroupBox10.Text = "Slot 10"
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.Items.AddRange(New Object() {"none", "cube_dispenser", "cube_button", "cube_hazard", "dirty_water", "water_hazard", "crusher_hazard", "laser_redirection", "laser_sensor", "turret_hazard", "laser_hazard", "fling_enter", "fling_exit", "faith_plate", "light_bridge", "bridge_shield", "blades_hazard", "excursion_funnel", "excursion_switch", "repulsion_gel", "propulsion_gel", "pass_cube", "player_button", "laser_field"})
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(8, 24)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox10.TabIndex = 58
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(206, 26)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox10.TabIndex = 59
        Me.CheckBox10.Text = "Lit"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(536, 592)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(90, 20)
        Me.CheckBox11.TabIndex = 60
        Me.CheckBox11.Text = "Dirt"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'TrackBar1
        '
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.Location = New System.Drawing.Point(640, 584)
        Me.TrackBar1.Maximum = 2
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(200, 45)
        Me.TrackBar1.TabIndex = 61
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(850, 594)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 20)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "Level"
        '
        'Label7
        '
        Me.Label7.Enabled = False
        Me.Label7.Location = New System.Drawing.Point(892, 594)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 20)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "0"
        '
        'Label8
        '
        Me.Label8.Enabled = False
        Me.Label8.Location = New System.Drawing.Point(920, 594)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 20)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "Minimal Dirt"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label27)
        Me.GroupBox14.Controls.Add(Me.TextBox7)
        Me.GroupBox14.Controls.Add(Me.Button7)
        Me.GroupBox14.Location = New System.Drawing.Point(536, 640)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(600, 110)
        Me.GroupBox14.TabIndex = 65
        Me.GroupBox14.Text = "Board text"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(10, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(400, 18)
        Me.Label27.TabIndex = 66
        Me.Label27.Text = "Text shown on the board"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(10, 42)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(580, 20)
        Me.TextBox7.TabIndex = 67
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(10, 72)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(200, 28)
        Me.Button7.TabIndex = 68
        Me.Button7.Text = "Make texture (VTF)..."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(536, 772)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 20)
        Me.Label20.TabIndex = 69
        Me.Label20.Text = "Board"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(640, 766)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 30)
        Me.Button2.TabIndex = 70
        Me.Button2.Text = "Save board picture..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(850, 766)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(140, 30)
        Me.Button4.TabIndex = 71
        Me.Button4.Text = "Guide"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.TextBox4)
        Me.Panel2.Controls.Add(Me.PictureBox13)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.TextBox8)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(536, 812)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(600, 100)
        Me.Panel2.TabIndex = 72
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(300, 18)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "Code for the board text panel"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(10, 32)
        Me.TextBox4.MaxLength = 11
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(160, 20)
        Me.TextBox4.TabIndex = 74
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(176, 30)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox13.TabIndex = 75
        Me.PictureBox13.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(208, 28)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 28)
        Me.Button3.TabIndex = 76
        Me.Button3.Text = "Unlock"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(306, 34)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(280, 20)
        Me.Label24.TabIndex = 77
        Me.Label24.Text = "Wrong code, try again"
        Me.Label24.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Location = New System.Drawing.Point(10, 66)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(576, 20)
        Me.TextBox8.TabIndex = 78
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "The right code widens the window to show the board text file."
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(1160, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(400, 24)
        Me.Label18.TabIndex = 79
        Me.Label18.Text = "Board text file"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(1160, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.TabIndex = 80
        Me.Label16.Text = "Map name"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(1260, 44)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(400, 20)
        Me.TextBox1.TabIndex = 81
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(1160, 74)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 20)
        Me.Label17.TabIndex = 82
        Me.Label17.Text = "Comment"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(1260, 72)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(860, 20)
        Me.TextBox2.TabIndex = 83
        '
        'TextBox3
        '
        Me.TextBox3.AcceptsReturn = True
        Me.TextBox3.AcceptsTab = True
        Me.TextBox3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(1160, 102)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox3.Size = New System.Drawing.Size(960, 860)
        Me.TextBox3.TabIndex = 84
        Me.TextBox3.WordWrap = False
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(1160, 978)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 20)
        Me.Label21.TabIndex = 85
        Me.Label21.Text = "File"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1220, 972)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 30)
        Me.Button1.TabIndex = 86
        Me.Button1.Text = "Save..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(1350, 972)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 30)
        Me.Button5.TabIndex = 87
        Me.Button5.Text = "Copy entry"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(1480, 972)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 30)
        Me.Button6.TabIndex = 88
        Me.Button6.Text = "Remove % lines"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.BackColor = System.Drawing.Color.Orange
        Me.Panel3.Location = New System.Drawing.Point(1660, 970)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 34)
        Me.Panel3.TabIndex = 89
        Me.Panel3.Visible = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(184, 18)
        Me.Label25.TabIndex = 90
        Me.Label25.Text = "Copied to the clipboard"
        Me.Label25.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Location = New System.Drawing.Point(1160, 1016)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(960, 20)
        Me.TextBox6.TabIndex = 91
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "Copy entry takes this board's entry alone, ready to paste into another file's list."
        '
        'header
        '
        Me.header.Location = New System.Drawing.Point(2200, 12)
        Me.header.Multiline = True
        Me.header.Name = "header"
        Me.header.Size = New System.Drawing.Size(200, 20)
        Me.header.TabIndex = 92
        Me.header.Text = """light_boards""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & """maps""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "{" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'footer
        '
        Me.footer.Location = New System.Drawing.Point(2200, 38)
        Me.footer.Multiline = True
        Me.footer.Name = "footer"
        Me.footer.Size = New System.Drawing.Size(200, 20)
        Me.footer.TabIndex = 93
        Me.footer.Text = Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Q
        '
        Me.Q.Location = New System.Drawing.Point(2200, 64)
        Me.Q.Name = "Q"
        Me.Q.Size = New System.Drawing.Size(200, 20)
        Me.Q.TabIndex = 94
        Me.Q.Text = """"
        '
        'lvlnmbr
        '
        Me.lvlnmbr.Location = New System.Drawing.Point(2200, 90)
        Me.lvlnmbr.Name = "lvlnmbr"
        Me.lvlnmbr.Size = New System.Drawing.Size(200, 20)
        Me.lvlnmbr.TabIndex = 95
        Me.lvlnmbr.Text = """chamber_number"" """
        '
        'totlvl
        '
        Me.totlvl.Location = New System.Drawing.Point(2200, 116)
        Me.totlvl.Name = "totlvl"
        Me.totlvl.Size = New System.Drawing.Size(200, 20)
        Me.totlvl.TabIndex = 96
        Me.totlvl.Text = """chamber_total"" """
        '
        'flicker
        '
        Me.flicker.Location = New System.Drawing.Point(2200, 142)
        Me.flicker.Name = "flicker"
        Me.flicker.Size = New System.Drawing.Size(200, 20)
        Me.flicker.TabIndex = 97
        Me.flicker.Text = """flicker"" """
        '
        'dirt
        '
        Me.dirt.Location = New System.Drawing.Point(2200, 168)
        Me.dirt.Name = "dirt"
        Me.dirt.Size = New System.Drawing.Size(200, 20)
        Me.dirt.TabIndex = 98
        Me.dirt.Text = """dirt"" """
        '
        'icons
        '
        Me.icons.Location = New System.Drawing.Point(2200, 194)
        Me.icons.Multiline = True
        Me.icons.Name = "icons"
        Me.icons.Size = New System.Drawing.Size(200, 20)
        Me.icons.TabIndex = 99
        Me.icons.Text = """icons""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'subclose
        '
        Me.subclose.Location = New System.Drawing.Point(2200, 220)
        Me.subclose.Multiline = True
        Me.subclose.Name = "subclose"
        Me.subclose.Size = New System.Drawing.Size(200, 20)
        Me.subclose.TabIndex = 100
        Me.subclose.Text = Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "}"
        '
        'slot1
        '
        Me.slot1.Location = New System.Drawing.Point(2200, 246)
        Me.slot1.Name = "slot1"
        Me.slot1.Size = New System.Drawing.Size(200, 20)
        Me.slot1.TabIndex = 101
        '
        'slot2
        '
        Me.slot2.Location = New System.Drawing.Point(2200, 272)
        Me.slot2.Name = "slot2"
        Me.slot2.Size = New System.Drawing.Size(200, 20)
        Me.slot2.TabIndex = 102
        '
        'slot3
        '
        Me.slot3.Location = New System.Drawing.Point(2200, 298)
        Me.slot3.Name = "slot3"
        Me.slot3.Size = New System.Drawing.Size(200, 20)
        Me.slot3.TabIndex = 103
        '
        'slot4
        '
        Me.slot4.Location = New System.Drawing.Point(2200, 324)
        Me.slot4.Name = "slot4"
        Me.slot4.Size = New System.Drawing.Size(200, 20)
        Me.slot4.TabIndex = 104
        '
        'slot5
        '
        Me.slot5.Location = New System.Drawing.Point(2200, 350)
        Me.slot5.Name = "slot5"
        Me.slot5.Size = New System.Drawing.Size(200, 20)
        Me.slot5.TabIndex = 105
        '
        'slot6
        '
        Me.slot6.Location = New System.Drawing.Point(2200, 376)
        Me.slot6.Name = "slot6"
        Me.slot6.Size = New System.Drawing.Size(200, 20)
        Me.slot6.TabIndex = 106
        '
        'slot7
        '
        Me.slot7.Location = New System.Drawing.Point(2200, 402)
        Me.slot7.Name = "slot7"
        Me.slot7.Size = New System.Drawing.Size(200, 20)
        Me.slot7.TabIndex = 107
        '
        'slot8
        '
        Me.slot8.Location = New System.Drawing.Point(2200, 428)
        Me.slot8.Name = "slot8"
        Me.slot8.Size = New System.Drawing.Size(200, 20)
        Me.slot8.TabIndex = 108
        '
        'slot9
        '
        Me.slot9.Location = New System.Drawing.Point(2200, 454)
        Me.slot9.Name = "slot9"
        Me.slot9.Size = New System.Drawing.Size(200, 20)
        Me.slot9.TabIndex = 109
        '
        'slot10
        '
        Me.slot10.Location = New System.Drawing.Point(2200, 480)
        Me.slot10.Name = "slot10"
        Me.slot10.Size = New System.Drawing.Size(200, 20)
        Me.slot10.TabIndex = 110
        '
        'levelnumA
        '
        Me.levelnumA.Location = New System.Drawing.Point(2200, 506)
        Me.levelnumA.Name = "levelnumA"
        Me.levelnumA.Size = New System.Drawing.Size(200, 20)
        Me.levelnumA.TabIndex = 111
        '
        'levelnumB
        '
        Me.levelnumB.Location = New System.Drawing.Point(2200, 532)
        Me.levelnumB.Name = "levelnumB"
        Me.levelnumB.Size = New System.Drawing.Size(200, 20)
        Me.levelnumB.TabIndex = 112
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(2200, 558)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(200, 20)
        Me.TextBox5.TabIndex = 113
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Timer2
        '
        Me.Timer2.Interval = 10
        '
        'Timer3
        '
        Me.Timer3.Interval = 100
        '
        'Timer4
        '
        Me.Timer4.Interval = 100
        '
        'Timer5
        '
        Me.Timer5.Interval = 500
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "txt"
        Me.SaveFileDialog1.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.DefaultExt = "png"
        Me.SaveFileDialog2.Filter = "PNG image (*.png)|*.png"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Images (*.png;*.jpg;*.jpeg;*.bmp;*.gif)|*.png;*.jpg;*.jpeg;*.bmp;*.gif"
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1148, 1048)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.header)
        Me.Controls.Add(Me.footer)
        Me.Controls.Add(Me.Q)
        Me.Controls.Add(Me.lvlnmbr)
        Me.Controls.Add(Me.totlvl)
        Me.Controls.Add(Me.flicker)
        Me.Controls.Add(Me.dirt)
        Me.Controls.Add(Me.icons)
        Me.Controls.Add(Me.subclose)
        Me.Controls.Add(Me.slot1)
        Me.Controls.Add(Me.slot2)
        Me.Controls.Add(Me.slot3)
        Me.Controls.Add(Me.slot4)
        Me.Controls.Add(Me.slot5)
        Me.Controls.Add(Me.slot6)
        Me.Controls.Add(Me.slot7)
        Me.Controls.Add(Me.slot8)
        Me.Controls.Add(Me.slot9)
        Me.Controls.Add(Me.slot10)
        Me.Controls.Add(Me.levelnumA)
        Me.Controls.Add(Me.levelnumB)
        Me.Controls.Add(Me.TextBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.Light_Board_Genie.My.Resources.Resources.LBGicon
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Light Board Genie"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
