' Converts text in txtInput to Morse code, or Morse code back to text, and writes the result to
' txtOutput when btnConvert is clicked. Morse uses the middle dot for short elements and the
' hyphen for long ones. Text to Morse takes the input one uppercased character at a time through
' MorseCode and Compiler, and Compiler puts a space after every code. Morse to text splits off
' space-terminated codes with MorseFinder and decodes each one with the MorseToText lookup, so it
' depends on that trailing-space format. Both directions use chkPuncandPro for punctuation and
' fall back to NoCharacter, and AfterConversion then applies the copy and clear options.
Imports System.IO
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Public Class Form1
    'Ver. 1.0.0.1'
    Public Function MorseCode(ByVal InputLeter As String) As String
        Select Case InputLeter
            'Letters'
            Case "A"
                MorseCode = "·-" : Exit Function
            Case "B"
                MorseCode = "-···" : Exit Function
            Case "C"
                MorseCode = "-·-·" : Exit Function
            Case "D"
                MorseCode = "-··" : Exit Function
            Case "E"
                MorseCode = "·" : Exit Function
            Case "F"
                MorseCode = "··-·" : Exit Function
            Case "G"
                MorseCode = "--·" : Exit Function
            Case "H"
                MorseCode = "····" : Exit Function
            Case "I"
                MorseCode = "··" : Exit Function
            Case "J"
                MorseCode = "·---" : Exit Function
            Case "K"
                MorseCode = "-·-" : Exit Function
            Case "L"
                MorseCode = "·-··" : Exit Function
            Case "M"
                MorseCode = "--" : Exit Function
            Case "N"
                MorseCode = "-·" : Exit Function
            Case "O"
                MorseCode = "---" : Exit Function
            Case "P"
                MorseCode = "·--·" : Exit Function
            Case "Q"
                MorseCode = "--·-" : Exit Function
            Case "R"
                MorseCode = "·-·" : Exit Function
            Case "S"
                MorseCode = "···" : Exit Function
            Case "T"
                MorseCode = "-" : Exit Function
            Case "U"
                MorseCode = "··-" : Exit Function
            Case "V"
                MorseCode = "···-" : Exit Function
            Case "W"
                MorseCode = "·--" : Exit Function
            Case "X"
                MorseCode = "-··-" : Exit Function
            Case "Y"
                MorseCode = "-·--" : Exit Function
            Case "Z"
                MorseCode = "--··" : Exit Function
                'Numeral'
            Case "0"
                MorseCode = "-----" : Exit Function
            Case "1"
                MorseCode = "·----" : Exit Function
            Case "2"
                MorseCode = "··---" : Exit Function
            Case "3"
                MorseCode = "···--" : Exit Function
            Case "4"
                MorseCode = "····-" : Exit Function
            Case "5"
                MorseCode = "·····" : Exit Function
            Case "6"
                MorseCode = "-····" : Exit Function
            Case "7"
                MorseCode = "--···" : Exit Function
            Case "8"
                MorseCode = "---··" : Exit Function
            Case "9"
                MorseCode = "----·" : Exit Function

                'Others'
            Case " "
                ' A space becomes the word separator "/", which Compiler also follows with a
                ' space, so "HI T" yields "···· ·· / - ".
                MorseCode = "/" : Exit Function
            ' A carriage return becomes a full CR LF so line breaks survive in the output; the LF
            ' that follows it in a text box is handled by the next case.
            Case vbCr
                MorseCode = vbCrLf : Exit Function
            ' The LF half of a line break leaves the result as Nothing, and Compiler still appends
            ' a space. For "A", CR, LF, "B" the output is "·- ", CR LF, " ", " ", "-··· ", which
            ' MorseToText reads back as A, a line break, an empty code and B.
            Case vbLf
                Exit Function
            Case "."
                ' Every punctuation case follows this pattern: the code is returned only when
                ' chkPuncandPro is checked, and otherwise the character is treated as unknown. The
                ' reverse table uses the same checkbox, so both directions agree.
                If chkPuncandPro.Checked = True Then
                    MorseCode = "·-·-·-"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case ","
                If chkPuncandPro.Checked = True Then
                    MorseCode = "--··--"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case "?"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "··--··"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case "'"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "·----·"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case "!"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "-·-·--"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case "/"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "-··-·"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case "("
                If chkPuncandPro.Checked = True Then
                    MorseCode = "-·--·"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case ")"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "-·--·-"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case "&"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "·-···"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case ":"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "---···"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case ";"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "-·-·-·"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case "="
                If chkPuncandPro.Checked = True Then
                    MorseCode = "-···-"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case "\"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "-··-·"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case "-"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "-····-"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case "_"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "··--·-"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case ControlChars.Quote
                If chkPuncandPro.Checked = True Then
                    MorseCode = "·-··-·"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case "$"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "···-··-"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case "@"
                If chkPuncandPro.Checked = True Then
                    MorseCode = "·--·-·"
                Else
                    MorseCode = NoCharacter()
                End If
                Exit Function
            Case Else
                ' Unlisted characters get the replacement chosen by the radio buttons; this
                ' includes lowercase letters if a caller skips uppercasing.
                MorseCode = NoCharacter()
                Exit Function
        End Select
    End Function
    ''' <summary>
    ''' Chooses the text that stands in for a character or code with no mapping. It is declared
    ''' without a return type, so it returns Object, and callers convert it to String implicitly. If
    ''' none of the listed radio buttons is checked it returns Nothing, which concatenation treats
    ''' as an empty string.
    ''' </summary>
    Public Function NoCharacter()
        ' radMorseText is tested first, so in Morse-to-text mode unknown codes always become an
        ' empty string, whatever replacement is selected. The other branches only matter when
        ' converting text to Morse.
        If radMorseText.Checked = True Then
            NoCharacter = ("")
            Exit Function

        ElseIf radRepNA.Checked = True Then
            NoCharacter = ("*N/A*")
            Exit Function

        ElseIf radRepUnkChar.Checked = True Then
            NoCharacter = ("[UNKNOWN CHARACTER]")
            Exit Function
        ElseIf radRepPlus.Checked = True Then
            NoCharacter = ("+")
            Exit Function
        ElseIf radRepOther.Checked = True Then
            ' An empty txtRepOther makes unknown characters vanish, leaving only Compiler's
            ' trailing space.
            NoCharacter = (txtRepOther.Text)
            Exit Function
        End If
    End Function


    ''' <summary>
    ''' Appends one code and a separating space to the running output, which is held by reference.
    ''' The space after every code, including the last, is the delimiter MorseFinder looks for when
    ''' converting back, so dropping it breaks that direction. Compiled may start as Nothing, which
    ''' + treats as empty.
    ''' </summary>
    Private Sub Compiler(ByVal One As String, ByRef Compiled As String)
        Compiled = Compiled + One & " "
    End Sub
    ''' <summary>
    ''' Converts the whole input to Morse. It repeatedly takes the first character, translates it
    ''' and drops it from the remaining string until nothing is left, then shows the result and
    ''' applies the post-conversion options.
    ''' </summary>
    Private Sub TranslateNow()
        Dim Compiled, MorseLetter, Letter As String
        Letter = txtInput.Text
        ' The test comes first, as in MorseToText, so an empty input gives an empty output.
        Do Until Letter = ""
            ' Uppercasing lets lowercase letters match MorseCode's uppercase cases, so "hi" and
            ' "HI" give the same code.
            Letter = UCase(Letter)
            MorseLetter = Strings.Left(Letter, 1)
            'pass Leter To MorseCode() Function
            MorseLetter = MorseCode(MorseLetter)
            ' Mid from position 2 removes the character just handled; on the last character it
            ' yields "", which ends the loop.
            Letter = Mid(Letter, 2)
            ' pass Output code, MorseLetter To Compiler() Sub
            Compiler(MorseLetter, Compiled)
        Loop
        txtOutput.Text = (Compiled)
        ' This must run after the output is written, because it may copy txtOutput to the
        ' clipboard.
        AfterConversion()
    End Sub
    Private Sub AfterConversion()
        ' Selecting all first makes Copy put the whole output on the clipboard, not just any
        ' earlier selection.
        If chkCopyCode.Checked = True Then
            txtOutput.SelectAll()
            txtOutput.Copy()
        End If
        ' The input is cleared only after the result is shown, so the output stays while the input
        ' box is ready for new text.
        If chkClearText.Checked = True Then
            txtInput.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Dispatches on the direction radio buttons; if neither is checked, the click does nothing.
    ''' </summary>
    Private Sub btnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert.Click
        If radTextMorse.Checked = True Then
            TranslateNow()
        ElseIf radMorseText.Checked = True Then
            MorseToText()
        End If
    End Sub
    ''' <summary>
    ''' Setting Checked back to True on every change keeps this box permanently checked. Unchecking
    ''' raises this event, which rechecks the box; that raises the event once more, but with no
    ''' further change. MorseCode translates letters and digits unconditionally in any case.
    ''' </summary>
    Private Sub chkLandN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLandN.CheckedChanged
        chkLandN.Checked = True
        Exit Sub
    End Sub

    ''' <summary>
    ''' Loads a file into the input box. Any failure, including a cancelled dialog, is swallowed and
    ''' leaves the input as it was.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim LoadLetter As System.IO.StreamReader
        Dim LoadDialog As New OpenFileDialog()
        LoadDialog.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        LoadDialog.CheckFileExists = True
        LoadDialog.Title = "Open"
        ' The dialog result is not checked here; a cancel is instead detected when the OpenFile
        ' call below throws because no file was chosen.
        LoadDialog.ShowDialog(Me)
        Try
            ' Opening and immediately closing the stream only checks that a file was chosen and
            ' can be opened; if it throws, the Catch exits before the input is touched.
            LoadDialog.OpenFile().Close()
            ' File.OpenText reads UTF-8, matching File.CreateText in Save, so the middle dots in
            ' saved Morse survive a save-then-load round trip.
            LoadLetter = System.IO.File.OpenText(LoadDialog.FileName)
            txtInput.Text = LoadLetter.ReadToEnd
            LoadLetter.Close()
        Catch ex As Exception
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Writes the current output, not the input, to the chosen file. Like Open, it ignores the
    ''' dialog result and lets the Catch absorb a cancel or a write error.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim SaveLetter As System.IO.StreamWriter
        Dim SaveDialog As New SaveFileDialog()
        SaveDialog.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        SaveDialog.CheckPathExists = True
        SaveDialog.Title = "Save"
        SaveDialog.ShowDialog(Me)
        Try
            ' CreateText replaces an existing file, whose replacement the dialog has confirmed, and
            ' creates it if it is absent. On Cancel the empty file name makes it throw, and the
            ' Catch returns without saving.
            SaveLetter = System.IO.File.CreateText(SaveDialog.FileName)
            SaveLetter.Write(txtOutput.Text)
            SaveLetter.Flush()
            SaveLetter.Close()
        Catch ex As Exception
            Exit Sub
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Resets the options to text-to-Morse mode with *N/A* as the replacement and punctuation on,
    ''' and empties all three text boxes. Focus goes to the input so typing can start at once.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        radTextMorse.Checked = True
        txtInput.Clear()
        txtOutput.Clear()
        txtRepOther.Clear()
        chkCopyCode.Checked = False
        chkClearText.Checked = False
        radRepNA.Checked = True
        chkPuncandPro.Checked = True
        txtInput.Focus()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Cut and Copy act on the entire output regardless of the current selection, while Paste
    ''' inserts into the input at the caret.
    ''' </summary>
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        txtOutput.SelectAll()
        txtOutput.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        txtOutput.SelectAll()
        txtOutput.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        txtInput.Paste()
    End Sub

    Private Sub ClearInputToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearInputToolStripMenuItem.Click
        txtInput.Clear()
    End Sub
    Private Sub ClearOutputToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearOutputToolStripMenuItem.Click
        txtOutput.Clear()
    End Sub
    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        ' Answering Yes runs End, which stops the program at once, so every open window closes
        ' without the forms' normal closing sequence.
        If MsgBox("Exit Morse Code Converter", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exit") = MsgBoxResult.Yes Then
            End
        End If
    End Sub
    ''' <summary>
    ''' Each click creates and shows a new modeless window, so repeated clicks open several copies;
    ''' the same holds for the Help, Customize, btnMplayer, Button1 and Options handlers.
    ''' </summary>
    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        Dim About As New Form3
        About.Show()
    End Sub
    Private Sub HelpToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem3.Click
        Dim Help As New frmHelp
        Help.Show()
    End Sub
    ''' <summary>
    ''' Customize and btnMplayer both open a new Form4, and Button1 and Options both open a new
    ''' Form5.
    ''' </summary>
    Private Sub CustomizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomizeToolStripMenuItem.Click
        Dim Form4 As New Form4
        Form4.Show()
    End Sub
    Private Sub btnMplayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMplayer.Click
        Dim Mplayer As New Form4
        Mplayer.Show()

    End Sub

    ''' <summary>
    ''' Reverse lookup from one Morse code to its character, written into Letter by reference.
    ''' Inside this method the parameter named MorseCode shadows the MorseCode function. Letters,
    ''' digits, "/" and line breaks always decode, while punctuation decodes only when chkPuncandPro
    ''' is checked.
    ''' </summary>
    Private Sub MorseToText(ByVal MorseCode As String, ByRef Letter As String)
        Select Case MorseCode
            'Letters'
            Case "·-"
                Letter = "A" : Exit Sub
            Case "-···"
                Letter = "B" : Exit Sub
            Case "-·-·"
                Letter = "C" : Exit Sub
            Case "-··"
                Letter = "D" : Exit Sub
            Case "·"
                Letter = "E" : Exit Sub
            Case "··-·"
                Letter = "F" : Exit Sub
            Case "--·"
                Letter = "G" : Exit Sub
            Case "····"
                Letter = "H" : Exit Sub
            Case "··"
                Letter = "I" : Exit Sub
            Case "·---"
                Letter = "J" : Exit Sub
            Case "-·-"
                Letter = "K" : Exit Sub
            Case "·-··"
                Letter = "L" : Exit Sub
            Case "--"
                Letter = "M" : Exit Sub
            Case "-·"
                Letter = "N" : Exit Sub
            Case "---"
                Letter = "O" : Exit Sub
            Case "·--·"
                Letter = "P" : Exit Sub
            Case "--·-"
                Letter = "Q" : Exit Sub
            Case "·-·"
                Letter = "R" : Exit Sub
            Case "···"
                Letter = "S" : Exit Sub
            Case "-"
                Letter = "T" : Exit Sub
            Case "··-"
                Letter = "U" : Exit Sub
            Case "···-"
                Letter = "V" : Exit Sub
            Case "·--"
                Letter = "W" : Exit Sub
            Case "-··-"
                Letter = "X" : Exit Sub
            Case "-·--"
                Letter = "Y" : Exit Sub
            Case "--··"
                Letter = "Z" : Exit Sub
                'Numeral'
            Case "-----"
                Letter = "0" : Exit Sub
            Case "·----"
                Letter = "1" : Exit Sub
            Case "··---"
                Letter = "2" : Exit Sub
            Case "···--"
                Letter = "3" : Exit Sub
            Case "····-"
                Letter = "4" : Exit Sub
            Case "·····"
                Letter = "5" : Exit Sub
            Case "-····"
                Letter = "6" : Exit Sub
            Case "--···"
                Letter = "7" : Exit Sub
            Case "---··"
                Letter = "8" : Exit Sub
            Case "----·"
                Letter = "9" : Exit Sub

                'Others'
            Case "/"
                ' "/" is the separator written for a space, so "···· ·· / - " decodes to "HI T".
                Letter = " " : Exit Sub
            ' MorseFinder splits on spaces only, so the CR LF that Compiler emits for a line break
            ' arrives here as one code and is turned back into a line break.
            Case vbCr, vbCrLf
                Letter = vbCrLf : Exit Sub
            Case vbLf
                Exit Sub
            Case "·-·-·-"
                If chkPuncandPro.Checked = True Then
                    Letter = "."
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "--··--"
                If chkPuncandPro.Checked = True Then
                    Letter = ","
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "··--··"
                If chkPuncandPro.Checked = True Then
                    Letter = "?"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "·----·"
                If chkPuncandPro.Checked = True Then
                    Letter = "'"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "-·-·--"
                If chkPuncandPro.Checked = True Then
                    Letter = "!"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "-··-·"
                If chkPuncandPro.Checked = True Then
                    Letter = "/"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "-·--·"
                If chkPuncandPro.Checked = True Then
                    Letter = "("
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "-·--·-"
                If chkPuncandPro.Checked = True Then
                    Letter = ")"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "·-···"
                If chkPuncandPro.Checked = True Then
                    Letter = "&"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "---···"
                If chkPuncandPro.Checked = True Then
                    Letter = ":"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "-·-·-·"
                If chkPuncandPro.Checked = True Then
                    Letter = ";"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "-···-"
                If chkPuncandPro.Checked = True Then
                    Letter = "="
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "-··-·"
                If chkPuncandPro.Checked = True Then
                    Letter = "\"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "-····-"
                If chkPuncandPro.Checked = True Then
                    Letter = "-"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "··--·-"
                If chkPuncandPro.Checked = True Then
                    Letter = "_"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "·-··-·"
                If chkPuncandPro.Checked = True Then
                    Letter = ControlChars.Quote
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "···-··-"
                If chkPuncandPro.Checked = True Then
                    Letter = "$"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            Case "·--·-·"
                If chkPuncandPro.Checked = True Then
                    Letter = "@"
                Else
                    Letter = NoCharacter()
                End If
                Exit Sub
            ' Anything else becomes NoCharacter's result, which is an empty string in
            ' Morse-to-text mode, so the code is dropped. This covers a misspelled code and the
            ' empty code produced by two adjacent spaces.
            Case Else
                Letter = NoCharacter()
                Exit Sub
        End Select
    End Sub
    ''' <summary>
    ''' Splits off the first space-terminated code: MCode gets the characters before the first
    ''' space, and Code keeps everything after it. For "·- -··· " it gives MCode "·-" and leaves
    ''' "-··· ".
    ''' </summary>
    Private Sub MorseFinder(ByRef Code As String, ByRef MCode As String)
        Strings.LTrim(Code)
        ' With no space left, InStr returns 0, so the length becomes -1 and Mid throws;
        ' MorseToText catches that and reports the input as malformed. A leading space gives
        ' length 0 and an empty MCode.
        MCode = Mid(Code, 1, (InStr(Code, " ") - 1))
        Code = Mid(Code, InStr(Code, " ") + 1)
    End Sub
    ''' <summary>
    ''' Converts space-separated Morse back to text. It takes one code at a time with MorseFinder,
    ''' decodes it and appends the character until the input is used up. Every code, including the
    ''' last, must be followed by a space, as TranslateNow's output always is.
    ''' </summary>
    Private Sub MorseToText()
        Dim Input, MorseInBetween, Letter, Text As String
        Input = txtInput.Text
        While Input <> ""
            Try
                ' If the remaining input has no space, the Catch shows an error and exits without
                ' touching the output, so characters already decoded in this pass are lost. "·-"
                ' with no trailing space fails, while "·- " decodes to "A".
                MorseFinder(Input, MorseInBetween)
            Catch ex As Exception
                MsgBox("The Morse Input is either:" & vbCrLf & _
                       "1- Too Short, Please Enter a larger Input (2 Characters Minimum)." & vbCrLf & _
                       "2- Not Created Using ""Morse Code Translator"", Please use the ""Morse Code Converter"" To convert your code.", MsgBoxStyle.Critical)
                Exit Sub
            End Try
            MorseToText(MorseInBetween, Letter)
            ' Text starts as Nothing, which += treats as empty; an empty Letter from an unknown
            ' code adds nothing.
            Text += Letter
        End While
        ' Empty input skips the loop and writes Nothing, which clears the output.
        txtOutput.Text = Text
        AfterConversion()
    End Sub
    ''' <summary>
    ''' In Morse-to-text mode GroupBox1 is disabled and lblUnknown is shown. NoCharacter separately
    ''' returns "" in this mode, so unknown codes are dropped whatever GroupBox1 holds.
    ''' </summary>
    Private Sub radMorseText_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radMorseText.CheckedChanged
        If radMorseText.Checked = True Then
            GroupBox1.Enabled = False
            lblUnknown.Visible = True
        ElseIf radMorseText.Checked = False Then
            GroupBox1.Enabled = True
            lblUnknown.Visible = False
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim A As New Form5
        A.Show()
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Dim A As New Form5
        A.Show()
    End Sub
End Class
