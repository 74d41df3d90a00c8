<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.radOutput = New System.Windows.Forms.RadioButton()
        Me.radInput = New System.Windows.Forms.RadioButton()
        Me.btnPlay = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'radOutput
        '
        Me.radOutput.AutoSize = True
        Me.radOutput.Location = New System.Drawing.Point(12, 47)
        Me.radOutput.Name = "radOutput"
        Me.radOutput.Size = New System.Drawing.Size(57, 17)
        Me.radOutput.TabIndex = 0
        Me.radOutput.TabStop = True
        Me.radOutput.Text = "Output"
        Me.radOutput.UseVisualStyleBackColor = True
        '
        'radInput
        '
        Me.radInput.AutoSize = True
        Me.radInput.Location = New System.Drawing.Point(12, 29)
        Me.radInput.Name = "radInput"
        Me.radInput.Size = New System.Drawing.Size(49, 17)
        Me.radInput.TabIndex = 1
        Me.radInput.TabStop = True
        Me.radInput.Text = "Input"
        Me.radInput.UseVisualStyleBackColor = True
        '
        'btnPlay
        '
        Me.btnPlay.Location = New System.Drawing.Point(75, 29)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(75, 35)
        Me.btnPlay.TabIndex = 3
        Me.btnPlay.Text = "Play Morse"
        Me.btnPlay.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Source:"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(159, 70)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.radOutput)
        Me.Controls.Add(Me.radInput)
        Me.Controls.Add(Me.btnPlay)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form4"
        Me.Text = "M - Player"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents radOutput As System.Windows.Forms.RadioButton
    Friend WithEvents radInput As System.Windows.Forms.RadioButton
    Friend WithEvents btnPlay As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
