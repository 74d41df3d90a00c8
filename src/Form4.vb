''' <summary>
''' Plays the text of Form1's input or output box as Morse sound after the user confirms. Characters
''' are taken off the front of a working string one at a time and mapped to dot, dash or pause sound
''' resources played with PlaySync, so the click handler blocks the UI thread until the whole text
''' has sounded.
''' </summary>
Public Class Form4

    Friend WithEvents mediaSoundPlayer As New Media.SoundPlayer

    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        Dim stmp As String
        Dim ctmp As String
        If MsgBox("You Cannot Stop the Morse Reading" & vbNewLine & "  Are you sure you want to continue?", MsgBoxStyle.YesNo, "Play?") = MsgBoxResult.Yes Then
            If radInput.Checked Then
                stmp = Form1.txtInput.Text
            ElseIf radOutput.Checked Then
                stmp = Form1.txtOutput.Text
            End If
            ' If neither radio button is checked, stmp stays Nothing, Len returns 0, and nothing
            ' is played.
            While (Len(stmp))
                ctmp = Mid(stmp, 1, 1)
                stmp = Mid(stmp, 2)
                Select Case ctmp
                    ' This matches the middle dot "·", not a full stop.
                    Case "·"
                        mediaSoundPlayer.Stream = My.Resources.dih
                        mediaSoundPlayer.PlaySync()
                    Case "-"
                        mediaSoundPlayer.Stream = My.Resources.dah
                        mediaSoundPlayer.PlaySync()
                    ' A space plays the pause three times, while a slash plays it once.
                    Case " "
                        mediaSoundPlayer.Stream = My.Resources.mpause
                        mediaSoundPlayer.PlaySync()
                        mediaSoundPlayer.PlaySync()
                        mediaSoundPlayer.PlaySync()
                    Case "/"
                        mediaSoundPlayer.Stream = My.Resources.mpause
                        mediaSoundPlayer.PlaySync()
                End Select
                ' The 200 ms gap follows every character, including ones that match no case.
                Threading.Thread.Sleep(200)
            End While
        End If
    End Sub
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mediaSoundPlayer.Stop()
    End Sub
End Class
