Imports System.Linq

Public Class GuideTests
    <Fact>
    Public Sub ClickingASignShowsItsIconTitleAndNote()
        Ui.Run(Sub()
                   Dim board = OpenBoard()
                   ' Button4 opens the guide window; Single expects exactly one Form2 to be open.
                   board.Button4.PerformClick()
                   Dim guide = Application.OpenForms.OfType(Of Form2)().Single()
                   Raise(guide.PictureBox10, "OnClick", EventArgs.Empty)
                   ' A sign's click copies the very image object into PictureBox28, its title into
                   ' Label3 and the text of its matching text box into Label4.
                   Assert.Same(guide.PictureBox10.BackgroundImage, guide.PictureBox28.BackgroundImage)
                   Assert.Equal("Cube Button", guide.Label3.Text)
                   Assert.Equal(guide.TextBox2.Text, guide.Label4.Text)
                   Raise(guide.PictureBox22, "OnClick", EventArgs.Empty)
                   Assert.Equal("Energy Pellet Bonk", guide.Label3.Text)
                   Assert.Equal(guide.TextBox27.Text, guide.Label4.Text)
                   ' The guide is closed and the board disposed by hand, because neither is held
                   ' in a Using block here.
                   guide.Close()
                   board.Dispose()
               End Sub)
    End Sub
End Class
