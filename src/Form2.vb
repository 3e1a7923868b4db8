''' <summary>
''' Shows a detail panel for a grid of picture tiles: clicking a tile copies its background image
''' into PictureBox28, puts a fixed title in Label3 and copies the text of one paired TextBox into
''' Label4. Each tile has its own Click handler with a hard-coded title and text box, so the
''' tile-to-entry mapping lives entirely in these handlers. The three panel controls are the only
''' state the handlers share, and every handler overwrites all three, so the panel reflects the last
''' tile clicked. The Load handler runs once, before the form can be clicked, and sets the fonts the
''' panel uses.
''' </summary>
Public Class Form2


    ''' <summary>
    ''' Gives all four labels fonts from CustomFont2.GetInstance, all in regular style. Label3,
    ''' which receives the tile titles, gets size 40, while Label1, Label2 and Label4 get size 20.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Font = CustomFont2.GetInstance(20, FontStyle.Regular)
        Label2.Font = CustomFont2.GetInstance(20, FontStyle.Regular)
        Label3.Font = CustomFont2.GetInstance(40, FontStyle.Regular)
        Label4.Font = CustomFont2.GetInstance(20, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Every tile handler follows this pattern. The image is read from the clicked tile itself, so
    ''' changing a tile's BackgroundImage in the designer changes what the panel shows, while the
    ''' title is a literal in code. Label4 takes the text box's text at click time. Edits to
    ''' TextBox1 made before the click appear, but later edits do not update Label4 until the tile
    ''' is clicked again.
    ''' </summary>
    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        PictureBox28.BackgroundImage = PictureBox11.BackgroundImage
        Label3.Text = "Cube Drop"
        ' If TextBox1 is empty, Label4 becomes empty too, and the previous description is not
        ' kept.
        Label4.Text = TextBox1.Text
    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        PictureBox28.BackgroundImage = PictureBox10.BackgroundImage
        Label3.Text = "Cube Button"
        Label4.Text = TextBox2.Text
    End Sub

    ''' <summary>
    ''' Tile numbers and text box numbers do not follow the same order: PictureBox1 pairs with
    ''' TextBox3 here. Adding or reordering tiles means checking each handler's pairing by hand.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        PictureBox28.BackgroundImage = PictureBox1.BackgroundImage
        Label3.Text = "Cube Bonk"
        Label4.Text = TextBox3.Text
    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        PictureBox28.BackgroundImage = PictureBox12.BackgroundImage
        Label3.Text = "Drink Water"
        Label4.Text = TextBox4.Text
    End Sub

    Private Sub PictureBox26_Click(sender As Object, e As EventArgs) Handles PictureBox26.Click
        PictureBox28.BackgroundImage = PictureBox26.BackgroundImage
        Label3.Text = "Water Hazard"
        Label4.Text = TextBox5.Text
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        PictureBox28.BackgroundImage = PictureBox9.BackgroundImage
        Label3.Text = "Crushers"
        Label4.Text = TextBox6.Text
    End Sub

    Private Sub PictureBox19_Click(sender As Object, e As EventArgs) Handles PictureBox19.Click
        PictureBox28.BackgroundImage = PictureBox19.BackgroundImage
        Label3.Text = "Reflection Cube"
        Label4.Text = TextBox7.Text
    End Sub

    Private Sub PictureBox20_Click(sender As Object, e As EventArgs) Handles PictureBox20.Click
        PictureBox28.BackgroundImage = PictureBox20.BackgroundImage
        Label3.Text = "Lasers"
        Label4.Text = TextBox8.Text
    End Sub

    ''' <summary>
    ''' The title exists only as this literal and is not read from any control, so renaming or
    ''' translating titles means editing each handler.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        PictureBox28.BackgroundImage = PictureBox5.BackgroundImage
        Label3.Text = "Turrets"
        Label4.Text = TextBox9.Text
    End Sub

    Private Sub PictureBox18_Click(sender As Object, e As EventArgs) Handles PictureBox18.Click
        PictureBox28.BackgroundImage = PictureBox18.BackgroundImage
        Label3.Text = "Turret Burn"
        Label4.Text = TextBox10.Text
    End Sub

    Private Sub PictureBox16_Click(sender As Object, e As EventArgs) Handles PictureBox16.Click
        PictureBox28.BackgroundImage = PictureBox16.BackgroundImage
        Label3.Text = "Portal Fling 1"
        Label4.Text = TextBox11.Text
    End Sub

    Private Sub PictureBox17_Click(sender As Object, e As EventArgs) Handles PictureBox17.Click
        PictureBox28.BackgroundImage = PictureBox17.BackgroundImage
        Label3.Text = "Portal Fling 2"
        Label4.Text = TextBox12.Text
    End Sub

    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click
        PictureBox28.BackgroundImage = PictureBox15.BackgroundImage
        Label3.Text = "Aerial Faith Plate"
        Label4.Text = TextBox13.Text
    End Sub

    Private Sub PictureBox21_Click(sender As Object, e As EventArgs) Handles PictureBox21.Click
        PictureBox28.BackgroundImage = PictureBox21.BackgroundImage
        Label3.Text = "Light Bridge"
        Label4.Text = TextBox14.Text
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        PictureBox28.BackgroundImage = PictureBox7.BackgroundImage
        Label3.Text = "Bridge Block"
        Label4.Text = TextBox15.Text
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        PictureBox28.BackgroundImage = PictureBox6.BackgroundImage
        Label3.Text = "Grinders"
        Label4.Text = TextBox16.Text
    End Sub

    Private Sub PictureBox13_Click(sender As Object, e As EventArgs) Handles PictureBox13.Click
        PictureBox28.BackgroundImage = PictureBox13.BackgroundImage
        Label3.Text = "Excursion Funnel"
        Label4.Text = TextBox17.Text
    End Sub

    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles PictureBox14.Click
        PictureBox28.BackgroundImage = PictureBox14.BackgroundImage
        Label3.Text = "Polarity Change"
        Label4.Text = TextBox18.Text
    End Sub

    Private Sub PictureBox25_Click(sender As Object, e As EventArgs) Handles PictureBox25.Click
        PictureBox28.BackgroundImage = PictureBox25.BackgroundImage
        Label3.Text = "Repulsion Gel"
        Label4.Text = TextBox19.Text
    End Sub

    Private Sub PictureBox24_Click(sender As Object, e As EventArgs) Handles PictureBox24.Click
        PictureBox28.BackgroundImage = PictureBox24.BackgroundImage
        Label3.Text = "Propulsion Gel"
        Label4.Text = TextBox20.Text
    End Sub

    ''' <summary>
    ''' Each handler sets all three panel controls, so clicking tiles in any order never leaves one
    ''' tile's image shown with another tile's title or text.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        PictureBox28.BackgroundImage = PictureBox3.BackgroundImage
        Label3.Text = "Hand Off"
        Label4.Text = TextBox21.Text
    End Sub

    Private Sub PictureBox23_Click(sender As Object, e As EventArgs) Handles PictureBox23.Click
        PictureBox28.BackgroundImage = PictureBox23.BackgroundImage
        Label3.Text = "Button Stand"
        Label4.Text = TextBox22.Text
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        PictureBox28.BackgroundImage = PictureBox2.BackgroundImage
        Label3.Text = "Laser Field"
        Label4.Text = TextBox23.Text
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        PictureBox28.BackgroundImage = PictureBox4.BackgroundImage
        Label3.Text = "High Energy Pellet (HEP)"
        Label4.Text = TextBox24.Text
    End Sub

    ''' <summary>
    ''' This handler reads TextBox27, while the next two read TextBox25 and TextBox26, so text box
    ''' numbers do not run in handler order.
    ''' </summary>
    Private Sub PictureBox22_Click(sender As Object, e As EventArgs) Handles PictureBox22.Click
        PictureBox28.BackgroundImage = PictureBox22.BackgroundImage
        Label3.Text = "Energy Pellet Bonk"
        Label4.Text = TextBox27.Text
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        PictureBox28.BackgroundImage = PictureBox8.BackgroundImage
        Label3.Text = "Cake"
        Label4.Text = TextBox25.Text
    End Sub

    ''' <summary>
    ''' If PictureBox27 has no background image, PictureBox28's BackgroundImage becomes Nothing and
    ''' the panel shows no picture.
    ''' </summary>
    Private Sub PictureBox27_Click(sender As Object, e As EventArgs) Handles PictureBox27.Click
        PictureBox28.BackgroundImage = PictureBox27.BackgroundImage
        Label3.Text = "Blank"
        Label4.Text = TextBox26.Text
    End Sub
End Class
