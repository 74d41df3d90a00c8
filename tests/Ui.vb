' Each test starts from a new main window, as the program opens it.
Public MustInherit Class WindowTest
    Protected Sub New()
        Global.Morse_Code_Translator.My.MyProject.Forms.Form1 = Nothing
    End Sub
End Class

' Helpers that drive the program as a user does.
Module Ui
    ' The window that My.Application opens as its main form, shown as the user sees it.
    Function Main() As Form1
        Main = Global.Morse_Code_Translator.My.MyProject.Forms.Form1
        Main.Show()
    End Function

    ' Runs Click and returns the window of type T that it opened.
    Function Opened(Of T As Form)(ByVal Click As Action) As T
        Click()
        Opened = Application.OpenForms.OfType(Of T)().Last()
    End Function

    ' Once a modal window (a MsgBox or a file dialog) shows a button whose text is Button, types
    ' Typed into its file name box, when given, and clicks that button. The timer it returns is
    ' stopped once it has answered.
    Function Answer(ByVal Button As String, Optional ByVal Typed As String = Nothing) As Timer
        Dim Wait As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler Wait.Tick, Sub()
                                  Dim Dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                  If Dialog Is Nothing Then Exit Sub
                                  Dim Target = Controls(Dialog).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = Button)
                                  If Target Is Nothing Then Exit Sub
                                  Wait.Stop()
                                  If Typed IsNot Nothing Then Controls(Dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Typed
                                  Target.PerformClick()
                              End Sub
        Return Wait
    End Function

    Private Function Controls(ByVal Parent As Control) As IEnumerable(Of Control)
        Return Parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function
End Module
