''' <summary>
''' Covers the main window's startup, options, menus and the windows they open, with each test
''' starting from a fresh Form1.
''' </summary>
Public Class MainWindowTests
    Inherits WindowTest

    <Fact>
    Public Sub StartOpensForm1ThroughMyApplication()
        Dim Opens As Boolean
        ' The timer is armed first because invoking the entry point runs the message loop and
        ' returns only after the main window is closed, which the tick does.
        Dim Check As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler Check.Tick, Sub()
                                   Check.Stop()
                                   Dim Windows = Application.OpenForms.OfType(Of Form1)().ToList()
                                   ' Passes only if exactly one Form1 is open and it is the
                                   ' instance that My.Application keeps.
                                   Opens = Windows.Count = 1 AndAlso Windows(0) Is Global.Morse_Code_Translator.My.MyProject.Forms.Form1
                                   Windows.ForEach(Sub(w) w.Close())
                               End Sub
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.True(Opens)
    End Sub

    <Fact>
    Public Sub LettersAndNumeralsCannotBeUnchecked()
        Main().chkLandN.Checked = False
        Assert.True(Main().chkLandN.Checked)
    End Sub

    <Fact>
    Public Sub NewRestoresTheDefaults()
        Dim f = Main()
        ' Every setting is moved off its default before New, so each assertion below proves that
        ' New reset it.
        f.radMorseText.Checked = True
        f.txtInput.Text = "in"
        f.txtOutput.Text = "out"
        f.txtRepOther.Text = "?"
        f.chkCopyCode.Checked = True
        f.chkClearText.Checked = True
        f.radRepPlus.Checked = True
        f.chkPuncandPro.Checked = False
        f.NewToolStripMenuItem.PerformClick()
        Assert.True(f.radTextMorse.Checked AndAlso f.radRepNA.Checked AndAlso f.chkPuncandPro.Checked AndAlso f.GroupBox1.Enabled)
        Assert.False(f.chkCopyCode.Checked OrElse f.chkClearText.Checked OrElse f.lblUnknown.Visible)
        Assert.Equal("", f.txtInput.Text & f.txtOutput.Text & f.txtRepOther.Text)
    End Sub

    <Fact>
    Public Sub ExitAnsweredNoKeepsTheWindow()
        ' Answering No to the exit question keeps the program open, and the stopped timer shows
        ' the question was asked.
        Dim Asked = Answer("No")
        Main().ExitToolStripMenuItem1.PerformClick()
        Assert.False(Asked.Enabled)
        Assert.True(Main().Visible)
    End Sub

    <Fact>
    Public Sub EditMenuCutsCopiesPastesAndClears()
        Dim f = Main()
        ' The clipboard is seeded with "x" so the cut is seen to replace it.
        Clipboard.SetText("x")
        f.txtOutput.Text = "·-"
        f.CutToolStripMenuItem.PerformClick()
        Assert.Equal("·-", Clipboard.GetText())
        Assert.Equal("", f.txtOutput.Text)
        f.txtOutput.Text = "-"
        f.CopyToolStripMenuItem.PerformClick()
        ' Paste goes into the input box, while the output keeps its copied text.
        f.PasteToolStripMenuItem.PerformClick()
        Assert.Equal("-", f.txtInput.Text)
        Assert.Equal("-", f.txtOutput.Text)
        f.ClearInputToolStripMenuItem.PerformClick()
        f.ClearOutputToolStripMenuItem.PerformClick()
        Assert.Equal("", f.txtInput.Text & f.txtOutput.Text)
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpWindow()
        ' The help text is checked only for containing the word Translate.
        Dim Help = Opened(Of frmHelp)(AddressOf Main().HelpToolStripMenuItem3.PerformClick)
        Assert.Contains("Translate", Help.txtHelp.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblysNameVersionAndDescription()
        ' The About window reads its product name, version and description from the assembly.
        Dim About = Opened(Of Form3)(AddressOf Main().AboutToolStripMenuItem1.PerformClick)
        Assert.Equal("Morse Code Translator", About.LabelProductName.Text)
        Assert.Equal("Version 1.0.0.1", About.LabelVersion.Text)
        Assert.StartsWith("Translates text to Morse code", About.TextBoxDescription.Text)
    End Sub
End Class
