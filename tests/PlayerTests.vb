''' <summary>
''' Checks that the player window, Form4, plays the chosen box's Morse through to its last sound.
''' </summary>
Public Class PlayerTests
    Inherits WindowTest

    ''' <summary>
    ''' Rewinds to the start before copying, so streams already read by playback compare in full.
    ''' </summary>
    Private Shared Function Bytes(ByVal Sound As System.IO.Stream) As Byte()
        Dim Copy As New System.IO.MemoryStream
        Sound.Position = 0
        Sound.CopyTo(Copy)
        Return Copy.ToArray()
    End Function

    <Fact>
    Public Sub PlaysTheChosenSourceToTheEnd()
        Dim Player = Opened(Of Form4)(AddressOf Main().btnMplayer.PerformClick)
        ' Output ends in a dash and input in a dot, so the final sound shows which box was played.
        Main().txtOutput.Text = "·-"
        Main().txtInput.Text = "-·"
        Player.radOutput.Checked = True
        Answer("Yes")
        Player.btnPlay.PerformClick()
        Assert.Equal(Bytes(Global.Morse_Code_Translator.My.Resources.dah), Bytes(Player.mediaSoundPlayer.Stream))
        Player = Opened(Of Form4)(AddressOf Main().CustomizeToolStripMenuItem.PerformClick)
        Player.radInput.Checked = True
        Answer("Yes")
        Player.btnPlay.PerformClick()
        Assert.Equal(Bytes(Global.Morse_Code_Translator.My.Resources.dih), Bytes(Player.mediaSoundPlayer.Stream))
    End Sub
End Class
