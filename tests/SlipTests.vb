Public Class SlipTests
    Inherits WindowTest

    <Fact>
    Public Sub EmptyInputGivesEmptyOutput()
        Main().txtInput.Text = ""
        Main().txtOutput.Text = "old"
        Main().btnConvert.PerformClick()
        Assert.Equal("", Main().txtOutput.Text)
    End Sub

    <Fact>
    Public Sub SaveOutputReplacesTheFile()
        Dim Path = System.IO.Path.GetTempFileName()
        System.IO.File.WriteAllText(Path, "older and longer text")
        Main().txtOutput.Text = "··· --- ··· "
        Answer("Save", Path)
        Answer("OK")
        Main().SaveToolStripMenuItem.PerformClick()
        Assert.Equal("··· --- ··· ", System.IO.File.ReadAllText(Path))
    End Sub

    <Fact>
    Public Sub MorseToTextAppliesAfterConversion()
        Dim f = Main()
        f.radMorseText.Checked = True
        f.chkCopyCode.Checked = True
        f.chkClearText.Checked = True
        f.txtInput.Text = "··· --- ··· "
        f.btnConvert.PerformClick()
        Assert.Equal("SOS", Clipboard.GetText())
        Assert.Equal("", f.txtInput.Text)
    End Sub
End Class
