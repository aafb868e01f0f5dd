''' <summary>
''' The file being tweaked. Reads and writes bytes at an offset; each write reaches the file at
''' once.
''' </summary>
Public Class TweakState

    Private ReadOnly _path As String

    Public Sub New(ByVal path As String)
        _path = path
    End Sub

    Public Function ReadBytes(ByVal offset As Integer, ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Using stream As New System.IO.FileStream(_path, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            stream.Position = offset
            stream.Read(buffer, 0, count)
        End Using
        Return buffer
    End Function

    Public Sub WriteBytes(ByVal offset As Integer, ByVal bytes As Byte())
        Using stream As New System.IO.FileStream(_path, System.IO.FileMode.Open, System.IO.FileAccess.Write)
            stream.Position = offset
            stream.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

End Class
