Public Class PlayerTests
    Inherits WindowTest

    Private Shared Function LastSound(ByVal Player As Form4) As Byte()
        Dim Sound As New System.IO.MemoryStream
        Player.mediaSoundPlayer.Stream.Position = 0
        Player.mediaSoundPlayer.Stream.CopyTo(Sound)
        Return Sound.ToArray()
    End Function

    Private Shared Function Bytes(ByVal Resource As System.IO.Stream) As Byte()
        Dim Sound As New System.IO.MemoryStream
        Resource.CopyTo(Sound)
        Return Sound.ToArray()
    End Function

    <Fact>
    Public Sub PlaysTheChosenSourceToTheEnd()
        Dim Player = Opened(Of Form4)(AddressOf Main().btnMplayer.PerformClick)
        Main().txtOutput.Text = "·-"
        Main().txtInput.Text = "-·"
        Player.radOutput.Checked = True
        Answer("Yes")
        Player.btnPlay.PerformClick()
        Assert.Equal(Bytes(Global.Morse_Code_Translator.My.Resources.dah), LastSound(Player))
        Player.radInput.Checked = True
        Answer("Yes")
        Player.btnPlay.PerformClick()
        Assert.Equal(Bytes(Global.Morse_Code_Translator.My.Resources.dih), LastSound(Player))
    End Sub
End Class
