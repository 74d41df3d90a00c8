Public Class MainWindowTests
    Inherits WindowTest

    <Fact>
    Public Sub StartOpensForm1ThroughMyApplication()
        Dim Opens As Boolean
        Dim Check As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler Check.Tick, Sub()
                                   Check.Stop()
                                   Dim Windows = Application.OpenForms.OfType(Of Form1)().ToList()
                                   Opens = Windows.Count = 1 AndAlso Windows(0) Is Global.Morse_Code_Translator.My.MyProject.Forms.Form1
                                   Windows.ForEach(Sub(w) w.Close())
                               End Sub
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.True(Opens)
    End Sub

    <Fact>
    Public Sub TranslatesSosToMorse()
        Dim f = Main()
        f.txtInput.Text = "SOS"
        f.btnConvert.PerformClick()
        Assert.Equal("··· --- ··· ", f.txtOutput.Text)
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpWindow()
        Dim Help = Opened(Of frmHelp)(AddressOf Main().HelpToolStripMenuItem3.PerformClick)
        Assert.Contains("Translate", Help.txtHelp.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Dim About = Opened(Of Form3)(AddressOf Main().AboutToolStripMenuItem1.PerformClick)
        Assert.Equal("Version 1.0.0.1", About.LabelVersion.Text)
    End Sub
End Class
