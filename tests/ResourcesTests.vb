''' <summary>
''' Checks that each embedded sound starts with a wave header and each gradient image has a nonzero
''' size.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EverySoundIsAWaveAndEveryImageABitmap()
        For Each sound In {My.Resources.a, My.Resources.c, My.Resources.c1, My.Resources.d, My.Resources.dummy,
                           My.Resources.e, My.Resources.f, My.Resources.g, My.Resources.h}
            Dim header(11) As Byte
            ' Bytes 0–3 hold the RIFF tag and bytes 8–11 the WAVE type; the chunk size in bytes
            ' 4–7 is not checked.
            sound.Read(header, 0, 12)
            Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(header, 0, 4))
            Assert.Equal("WAVE", Text.Encoding.ASCII.GetString(header, 8, 4))
        Next
        For Each image In {My.Resources.farbverlauf, My.Resources.farbverlauf2, My.Resources.farbverlauf3}
            Assert.False(image.Size.IsEmpty)
        Next
    End Sub
End Class
