''' <summary>
''' Types into the main window's input, clicks Convert and checks the output, for text to Morse and
''' Morse to text, unknown symbols and the after-conversion options.
''' </summary>
Public Class TranslationTests
    Inherits WindowTest

    ''' <summary>
    ''' Goes through the button as a user would and returns whatever the output box then holds.
    ''' </summary>
    Private Shared Function Translate(ByVal Input As String) As String
        Main().txtInput.Text = Input
        Main().btnConvert.PerformClick()
        Return Main().txtOutput.Text
    End Function

    ' Text / Morse

    <Fact>
    Public Sub TranslatesLettersNumeralsPunctuationAndWordSpaces()
        ' Letters are case-insensitive, each code ends with a space, and a word gap becomes "/ ".
        Assert.Equal("··· --- ··· / ·---- ··--·· ", Translate("Sos 1?"))
    End Sub

    <Fact>
    Public Sub UnknownCharactersTakeTheChosenReplacement()
        Dim f = Main()
        f.txtRepOther.Text = "<?>"
        Dim Choices = {f.radRepNA, f.radRepUnkChar, f.radRepPlus, f.radRepOther}
        Dim Replacements = {"*N/A* ", "[UNKNOWN CHARACTER] ", "+ ", "<?> "}
        ' Tries each replacement choice in turn, with "#" as the unknown character; the custom
        ' text also gains a trailing space.
        For i = 0 To 3
            Choices(i).Checked = True
            Assert.Equal(Replacements(i), Translate("#"))
        Next
    End Sub

    <Fact>
    Public Sub PunctuationUncheckedTakesTheReplacement()
        Main().chkPuncandPro.Checked = False
        Main().radRepPlus.Checked = True
        Assert.Equal("··· + ", Translate("S."))
    End Sub

    <Fact>
    Public Sub EmptyInputGivesEmptyOutput()
        Main().txtOutput.Text = "old"
        ' Empty input clears even an existing output.
        Assert.Equal("", Translate(""))
    End Sub

    <Fact>
    Public Sub AfterConversionCopiesTheOutputAndClearsTheInput()
        Main().chkCopyCode.Checked = True
        Main().chkClearText.Checked = True
        Assert.Equal("· ", Translate("E"))
        Assert.Equal("· ", Clipboard.GetText())
        Assert.Equal("", Main().txtInput.Text)
    End Sub

    ' Morse / Text

    <Fact>
    Public Sub TranslatesMorseToText()
        Main().radMorseText.Checked = True
        Assert.Equal("SOS A", Translate("··· --- ··· / ·- "))
        ' Morse to text disables GroupBox1 and shows lblUnknown.
        Assert.False(Main().GroupBox1.Enabled)
        Assert.True(Main().lblUnknown.Visible)
    End Sub

    <Fact>
    Public Sub AmpersandAndUnderscoreComeBackFromMorse()
        ' Round trip: the Morse made from "A&_" must translate back unchanged.
        Dim Code = Translate("A&_")
        Main().radMorseText.Checked = True
        Assert.Equal("A&_", Translate(Code))
    End Sub

    <Fact>
    Public Sub UnknownMorseGivesNothing()
        Main().radMorseText.Checked = True
        ' The unrecognised pattern between the two dots gives nothing, leaving "EE".
        Assert.Equal("EE", Translate("· ·-·-·-·- · "))
    End Sub

    <Fact>
    Public Sub MorseWithoutATrailingSpaceShowsTheErrorAndKeepsTheOutput()
        Main().radMorseText.Checked = True
        Main().txtOutput.Text = "old"
        Dim Shown = Answer("OK")
        ' Without a final space the Morse is rejected with a message, and the old output stays.
        Assert.Equal("old", Translate("··· ---"))
        Assert.False(Shown.Enabled)
    End Sub

    <Fact>
    Public Sub MorseToTextAppliesAfterConversion()
        Main().radMorseText.Checked = True
        Main().chkCopyCode.Checked = True
        Main().chkClearText.Checked = True
        Assert.Equal("SOS", Translate("··· --- ··· "))
        Assert.Equal("SOS", Clipboard.GetText())
        Assert.Equal("", Main().txtInput.Text)
    End Sub
End Class
