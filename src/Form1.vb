''' <summary>
''' Builds a fixed-size window of eight note buttons over a gradient background. Each click reads
''' its sound's stream from resources again and plays it without blocking.
''' </summary>
Public Class Form1
    Inherits Form

    Public Sub New()
        Me.BackgroundImage = My.Resources.farbverlauf
        Me.ClientSize = New Size(490, 45)
        AddNote("c", Function() My.Resources.c)
        AddNote("d", Function() My.Resources.d)
        AddNote("e", Function() My.Resources.e)
        AddNote("f", Function() My.Resources.f)
        AddNote("g", Function() My.Resources.g)
        AddNote("a", Function() My.Resources.a)
        AddNote("h", Function() My.Resources.h)
        AddNote("c1", Function() My.Resources.c1)
    End Sub

    Private Sub AddNote(ByVal name As String, ByVal sound As Func(Of IO.Stream))
        ' The x position follows Controls.Count, so each button sits 60 pixels right of the last:
        ' the eighth is at 10 + 7*60 = 430.
        Dim button As New Button With {.Text = name, .Width = 50, .Location = New Point(10 + Controls.Count * 60, 10)}
        AddHandler button.Click, Sub() My.Computer.Audio.Play(sound(), AudioPlayMode.Background)
        Controls.Add(button)
    End Sub
End Class
