''' <summary>
''' Shows the default form, checks its background and captions, then clicks each note once before
''' closing.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ShowsTheGradientAndPlaysEachNoteInOrder()
        Dim form = My.Forms.Form1
        form.Show()
        Assert.Equal(My.Resources.farbverlauf.Size, form.BackgroundImage.Size)
        ' Captions must match the order of the AddNote calls.
        Assert.Equal({"c", "d", "e", "f", "g", "a", "h", "c1"}, form.Controls.Cast(Of Button).Select(Function(b) b.Text))
        For Each note As Button In form.Controls
            note.PerformClick()
        Next
        form.Close()
    End Sub
End Class
