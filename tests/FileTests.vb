''' <summary>
''' Checks the Open and Save menu items against a temporary file, answering each file dialog by
''' timer.
''' </summary>
Public Class FileTests
    Inherits WindowTest

    <Fact>
    Public Sub OpenInputReplacesTheInputAndCancelKeepsIt()
        Dim Path = System.IO.Path.GetTempFileName()
        System.IO.File.WriteAllText(Path, "SOS")
        Main().txtInput.Text = "old"
        ' Each answer is queued before its click, because the click blocks inside the modal dialog
        ' until the timer presses the button.
        Answer("Open", Path)
        Main().OpenToolStripMenuItem.PerformClick()
        Assert.Equal("SOS", Main().txtInput.Text)
        Answer("Cancel")
        Main().OpenToolStripMenuItem.PerformClick()
        Assert.Equal("SOS", Main().txtInput.Text)
    End Sub

    <Fact>
    Public Sub SaveOutputReplacesTheFileAndCancelWritesNothing()
        Dim Path = System.IO.Path.GetTempFileName()
        System.IO.File.WriteAllText(Path, "older and longer text")
        Main().txtOutput.Text = "··· --- ··· "
        Answer("Save", Path)
        ' A message box follows the save, so a second answer waits for it.
        Answer("OK")
        Main().SaveToolStripMenuItem.PerformClick()
        ' No trace of the longer older text remains.
        Assert.Equal("··· --- ··· ", System.IO.File.ReadAllText(Path))
        Main().txtOutput.Text = "-"
        Answer("Cancel", Path)
        Main().SaveToolStripMenuItem.PerformClick()
        Assert.Equal("··· --- ··· ", System.IO.File.ReadAllText(Path))
    End Sub
End Class
