''' <summary>
''' Turns typed or pasted text into canonical Morse: "·" for dot, "-" for dash, a space between
''' letters and "/" between words. The result goes to the main form's input box. The checkbox
''' chooses between a fixed set of accepted symbols and the single characters the user enters in the
''' four settings boxes, and it disables the settings group while the fixed set is in use.
''' Characters that match neither set are dropped.
''' </summary>
Public Class Form5
    Private Sub chkAutoCovertion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAutoCovertion.CheckedChanged
        If chkAutoCovertion.Checked Then
            grpSettings.Enabled = False
            lblInfo.Text = "Auto-Conversion Mode, the Converter will detect and convert Morse automatically."

        Else
            grpSettings.Enabled = True
            lblInfo.Text = "Please select conversion settings."
        End If

    End Sub

    Private Sub btnQuickConvert_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQuickConvert.Click


        Dim b As String
        Dim finished As String
        Dim strInput As String
        Dim n As String
        Dim dot As String
        Dim dash As String
        Dim lspc As String
        Dim wspc As String

        strInput = txtToConvert.Text
        If chkAutoCovertion.Checked Then
            ' Each pass removes the first character and maps it, so the loop ends when the text is
            ' used up; empty input leaves the result empty.
            Do Until Len(strInput) = 0
                n = Mid(strInput, 1, 1)
                strInput = Mid(strInput, 2)
                ' For example, "._ |" becomes "·- /".
                If n = "·" OrElse n = "." Then
                    b = "·"
                ElseIf n = "-" OrElse n = "_" Then
                    b = "-"
                ElseIf n = " " Then
                    b = " "
                ElseIf n = "/" OrElse n = "\" OrElse n = "|" Then
                    b = "/"
                Else
                    b = ""
                End If
                finished = finished & b
            Loop

        ElseIf Not chkAutoCovertion.Checked Then
            dot = txtDot.Text
            dash = txtDash.Text
            wspc = txtWSpacer.Text
            lspc = txtLSpacer.Text
            Do Until Len(strInput) = 0
                n = Mid(strInput, 1, 1)
                strInput = Mid(strInput, 2)
                ' The tests run in this order, so if two settings boxes hold the same character,
                ' the earlier test wins; box text longer than one character never matches.
                If n = dot Then
                    b = "·"
                ElseIf n = dash Then
                    b = "-"
                ElseIf n = lspc Then
                    b = " "
                ElseIf n = wspc Then
                    b = "/"
                Else
                    b = ""
                End If
                finished = finished & b

            Loop
        End If

        ' Overwrites whatever the main input box held.
        Form1.txtInput.Text = finished

        MsgBox("Morse Code Convertion completed, the resulting Morse is in the Input Box of the Main Windows", MsgBoxStyle.Information, "Conversion Complete")
    End Sub

    Private Sub btnPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaste.Click
        txtToConvert.Paste()
    End Sub
End Class
