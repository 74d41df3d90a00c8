''' <summary>
''' Opens the converter window, Form5, and checks that quick conversion rewrites foreign Morse
''' symbols into the main input box.
''' </summary>
Public Class ConverterTests
    Inherits WindowTest

    <Fact>
    Public Sub AutoConversionPastesAndConvertsIntoTheMainInput()
        Dim Converter = Opened(Of Form5)(AddressOf Main().OptionsToolStripMenuItem.PerformClick)
        ' With the default symbols, "." and "·" give "·", "-" and "_" give "-", the space stays,
        ' "/", "\" and "|" give "/", and "x" is dropped.
        Clipboard.SetText(".·-_ /\|x")
        Converter.btnPaste.PerformClick()
        Dim Said = Answer("OK")
        Converter.btnQuickConvert.PerformClick()
        Assert.Equal("··-- ///", Main().txtInput.Text)
        Assert.False(Said.Enabled)
    End Sub

    <Fact>
    Public Sub ConversionSettingsNameTheSymbolsAndAnEmptyBoxConvertsNothing()
        Dim Converter = Opened(Of Form5)(AddressOf Main().Button1.PerformClick)
        Converter.chkAutoCovertion.Checked = False
        Assert.True(Converter.grpSettings.Enabled)
        Converter.txtDot.Text = "o"
        Converter.txtDash.Text = "="
        Converter.txtLSpacer.Text = "_"
        ' Traced: "o" gives "·", "=" gives "-", "_" gives a space, and "|" and "." are dropped.
        Converter.txtToConvert.Text = "o=_|.o_"
        Answer("OK")
        Converter.btnQuickConvert.PerformClick()
        Assert.Equal("·- · ", Main().txtInput.Text)
    End Sub
End Class
