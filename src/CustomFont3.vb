Imports System.Drawing.Text
Imports System.Runtime.InteropServices
Imports System.Drawing

Module CustomFont3
    Private _pfc As PrivateFontCollection = Nothing
    Public ReadOnly Property GetInstance(ByVal Size As Single, ByVal style As FontStyle) As Font
        Get
            ' The collection is built on first use only; later calls reuse it and return a new
            ' Font each time.
            If (_pfc Is Nothing) Then
                LoadFont()
            End If
            Return New Font(_pfc.Families(0), Size, style)
        End Get
    End Property

    Private Sub LoadFont()

        Dim _fontMemoryPointer As IntPtr = Nothing
        Try
            _pfc = New PrivateFontCollection()
            ' AddMemoryFont takes a pointer and a length, so the resource bytes are first copied
            ' into unmanaged memory. The collection reads the font from there while it is used,
            ' so that memory is kept for the rest of the program.
            _fontMemoryPointer = Marshal.AllocCoTaskMem(My.Resources.UniversLTStd_BoldCn.Length)
            Marshal.Copy(My.Resources.UniversLTStd_BoldCn, 0, _fontMemoryPointer, My.Resources.UniversLTStd_BoldCn.Length)
            _pfc.AddMemoryFont(_fontMemoryPointer, My.Resources.UniversLTStd_BoldCn.Length)

        Catch ex As Exception

        End Try

    End Sub
End Module
