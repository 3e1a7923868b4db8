' Stand-in for VTFCmd.exe, the outside Windows program that turns an image into a texture; the
' real one can't be had here. It takes the one argument the program passes, the path of an image,
' and writes <same name>.vtf beside it: a VTF 7.2 texture with one frame, one mipmap, no
' low-resolution image and BGRA8888 pixels, top row first.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Runtime.InteropServices

Module VTFCmd
    Private Const HeaderSize As Integer = 80
    Private Const FormatBGRA8888 As UInteger = 12
    Private Const NoImage As UInteger = &HFFFFFFFFUI

    Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: VTFCmd.exe <image>")
            Return 2
        End If
        Dim image As Bitmap
        Try
            image = New Bitmap(args(0))
        Catch ex As Exception
            Console.Error.WriteLine("VTFCmd: cannot read " & args(0) & ": " & ex.Message)
            Return 1
        End Try
        Dim target = Path.ChangeExtension(args(0), ".vtf")
        Using image
            Dim area = New Rectangle(0, 0, image.Width, image.Height)
            Dim data = image.LockBits(area, ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
            ' 32 bpp ARGB lies in memory as B, G, R, A: the order of BGRA8888.
            Dim pixels(image.Width * image.Height * 4 - 1) As Byte
            For row = 0 To image.Height - 1
                Marshal.Copy(data.Scan0 + row * data.Stride, pixels, row * image.Width * 4, image.Width * 4)
            Next
            image.UnlockBits(data)
            Using writer As New BinaryWriter(File.Create(target))
                writer.Write(New Byte() {86, 84, 70, 0})                    ' "VTF"
                writer.Write(7UI) : writer.Write(2UI)                        ' version 7.2
                writer.Write(CUInt(HeaderSize))
                writer.Write(CUShort(image.Width)) : writer.Write(CUShort(image.Height))
                writer.Write(0UI)                                            ' flags
                writer.Write(1US) : writer.Write(0US)                        ' frames, first frame
                writer.Write(New Byte(3) {})
                For Each channel In Reflectivity(pixels)
                    writer.Write(channel)
                Next
                writer.Write(New Byte(3) {})
                writer.Write(1.0F)                                           ' bump map scale
                writer.Write(FormatBGRA8888)
                writer.Write(CByte(1))                                       ' mipmaps
                writer.Write(NoImage) : writer.Write(CByte(0)) : writer.Write(CByte(0))
                writer.Write(1US)                                            ' depth
                writer.Write(New Byte(HeaderSize - CInt(writer.BaseStream.Position) - 1) {})
                writer.Write(pixels)
            End Using
            Console.WriteLine("VTFCmd: wrote " & target & " (" & image.Width & " x " & image.Height & ", BGRA8888)")
        End Using
        Return 0
    End Function

    ' The mean red, green and blue of the image, each from 0 to 1.
    Private Function Reflectivity(pixels As Byte()) As Single()
        Dim sums(2) As Double
        For i = 0 To pixels.Length - 1 Step 4
            sums(0) += pixels(i + 2) : sums(1) += pixels(i + 1) : sums(2) += pixels(i)
        Next
        Dim count = Math.Max(1, pixels.Length \ 4) * 255.0
        Return {CSng(sums(0) / count), CSng(sums(1) / count), CSng(sums(2) / count)}
    End Function
End Module
