''' <summary>
''' Stand-in for the player program, which is not to be had here: a console program whose only
''' purpose is to carry a file version of its own beside MuiPlay.exe, which About reads.
''' </summary>
Module mplayer

    Sub Main()
    End Sub

End Module
