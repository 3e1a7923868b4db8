Imports System.ComponentModel
Imports System.IO
Imports Res = Light_Board_Genie.My.Resources.Resources

' The board picture (Timer5, SaveFileDialog2) and its texture (OpenFileDialog1, VTFCmd.exe).
Public Class PictureTests
    <Fact>
    Public Sub BoardIsCapturedAfterARebuildAndSavedAsPng()
        Ui.Run(Sub()
                   ' The unique temporary name keeps the saved PNG from clashing with other files.
                   Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "board-" & Guid.NewGuid().ToString("N") & ".png")
                   Using board = OpenBoard()
                       board.ComboBox1.SelectedIndex = 2
                       board.CheckBox1.Checked = True
                       Rebuilt(board)
                       ' The rebuild starts Timer5, the capture; the picture is ready to save only
                       ' once Timer5 has stopped.
                       Assert.True(board.Timer5.Enabled)
                       Assert.True(Pump(Function() Not board.Timer5.Enabled))
                       board.SaveFileDialog2.FileName = path
                       ' OnFileOk runs the dialog's save handler without showing the dialog,
                       ' writing to the FileName set above.
                       Raise(board.SaveFileDialog2, "OnFileOk", New CancelEventArgs())
                       Using saved As New Bitmap(path)
                           Assert.Equal(New Size(512, 1024), saved.Size)
                           Dim icon = board.PictureBox2.Bounds
                           ' Sampling 40 px inside PictureBox2's Bounds assumes the capture uses
                           ' the same coordinates as the preview's parent, so the lit cube_button
                           ' icon must sit there.
                           Assert.Equal(Pixel(Res._120px_Chamber_icon_cube_button_on), saved.GetPixel(icon.X + 40, icon.Y + 40))
                           ' A point away from the icons must show the liteboard background.
                           Assert.Equal(Pixel(Res.liteboard), saved.GetPixel(300, 500))
                       End Using
                   End Using
                   File.Delete(path)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChosenImageIsConvertedToAVtfBesideIt()
        Ui.Run(Sub()
                   Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "vtf " & Guid.NewGuid().ToString("N"))
                   Directory.CreateDirectory(folder)
                   Dim image = IO.Path.Combine(folder, "my board.png")
                   ' Only pixel (0,0) is set, to A=255, R=10, G=20, B=30.
                   Using picture As New Bitmap(3, 2)
                       picture.SetPixel(0, 0, Color.FromArgb(255, 10, 20, 30))
                       picture.Save(image, Imaging.ImageFormat.Png)
                   End Using
                   Dim texture = IO.Path.Combine(folder, "my board.vtf")
                   Dim here = Environment.CurrentDirectory
                   ' The program starts VTFCmd.exe by bare name, from its own folder.
                   Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
                   Try
                       Using board = OpenBoard()
                           board.OpenFileDialog1.FileName = image
                           Raise(board.OpenFileDialog1, "OnFileOk", New CancelEventArgs())
                           ' The converter runs apart from the test, so the wait lasts until the
                           ' file has its full length: an 80-byte header plus 3 × 2 pixels × 4
                           ' bytes = 104.
                           Assert.True(Pump(Function() File.Exists(texture) AndAlso New FileInfo(texture).Length = 80 + 3 * 2 * 4))
                       End Using
                   Finally
                       Environment.CurrentDirectory = here
                   End Try
                   Threading.Thread.Sleep(200)
                   Dim bytes = File.ReadAllBytes(texture)
                   Assert.Equal({86, 84, 70, 0}, bytes.Take(4).Select(Function(b) CInt(b)))
                   ' Offsets 4, 8 and 12 hold the version 7 and 2 and the header size of 80.
                   Assert.Equal({7UI, 2UI, 80UI}, {0, 1, 2}.Select(Function(i) BitConverter.ToUInt32(bytes, 4 + 4 * i)))
                   ' Width and height sit at offsets 16 and 18, after the signature, the two
                   ' version words and the header size.
                   Assert.Equal({3US, 2US}, {16, 18}.Select(Function(at) BitConverter.ToUInt16(bytes, at)))
                   ' Offset 52 follows 24 bytes of frames, padding, reflectivity floats, padding
                   ' and bump scale after the flags, and holds format 12.
                   Assert.Equal(12UI, BitConverter.ToUInt32(bytes, 52))
                   ' Pixel data begins at byte 80, top row first, so (0,0) comes first in B, G, R,
                   ' A order: 30, 20, 10, 255.
                   Assert.Equal({30, 20, 10, 255}, bytes.Skip(80).Take(4).Select(Function(b) CInt(b)))
                   Directory.Delete(folder, True)
               End Sub)
    End Sub
End Class
