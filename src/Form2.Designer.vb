<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtHelp = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtHelp
        '
        Me.txtHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHelp.Location = New System.Drawing.Point(0, 0)
        Me.txtHelp.Multiline = True
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.ReadOnly = True
        Me.txtHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHelp.Size = New System.Drawing.Size(434, 281)
        Me.txtHelp.TabIndex = 0
        Me.txtHelp.TabStop = False
        Me.txtHelp.Text = "Main window: type or open text in Input, choose Text / Morse or Morse / Text, then" & _
            " click Translate. The result appears in Output." & vbCrLf & vbCrLf & _
            "Morse is written with ""·"" for a dot and ""-"" for a dash, a space after each code" & _
            " and ""/"" between words, e.g. ""··· --- ··· ""." & vbCrLf & vbCrLf & _
            "Morse code: Punctuation and Prosigns translates punctuation too. Replace unknown" & _
            " characters with: what to write for a character that has no code. After Convertion" & _
            ": copy the output or clear the input after each translation." & vbCrLf & vbCrLf & _
            "M-Player: choose Input or Output and click Play Morse to hear it." & vbCrLf & vbCrLf & _
            "Morse Code Converter: paste Morse written with other symbols, keep Auto-Conversion" & _
            " or name the dot, dash and spacers yourself, then click Convert Now; the result goes" & _
            " to the Input of the main window."
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 281)
        Me.Controls.Add(Me.txtHelp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHelp"
        Me.Text = "Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtHelp As System.Windows.Forms.TextBox
End Class
