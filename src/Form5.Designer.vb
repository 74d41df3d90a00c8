<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.txtToConvert = New System.Windows.Forms.TextBox()
        Me.btnQuickConvert = New System.Windows.Forms.Button()
        Me.grpSettings = New System.Windows.Forms.GroupBox()
        Me.txtDot = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtWSpacer = New System.Windows.Forms.TextBox()
        Me.txtLSpacer = New System.Windows.Forms.TextBox()
        Me.txtDash = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkAutoCovertion = New System.Windows.Forms.CheckBox()
        Me.btnPaste = New System.Windows.Forms.Button()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.grpSettings.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtToConvert
        '
        Me.txtToConvert.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.txtToConvert.Location = New System.Drawing.Point(12, 12)
        Me.txtToConvert.Multiline = True
        Me.txtToConvert.Name = "txtToConvert"
        Me.txtToConvert.Size = New System.Drawing.Size(321, 153)
        Me.txtToConvert.TabIndex = 0
        '
        'btnQuickConvert
        '
        Me.btnQuickConvert.Location = New System.Drawing.Point(339, 142)
        Me.btnQuickConvert.Name = "btnQuickConvert"
        Me.btnQuickConvert.Size = New System.Drawing.Size(136, 23)
        Me.btnQuickConvert.TabIndex = 1
        Me.btnQuickConvert.Text = "Convert Now"
        Me.btnQuickConvert.UseVisualStyleBackColor = True
        '
        'grpSettings
        '
        Me.grpSettings.Controls.Add(Me.txtDot)
        Me.grpSettings.Controls.Add(Me.Label4)
        Me.grpSettings.Controls.Add(Me.txtWSpacer)
        Me.grpSettings.Controls.Add(Me.txtLSpacer)
        Me.grpSettings.Controls.Add(Me.txtDash)
        Me.grpSettings.Controls.Add(Me.Label2)
        Me.grpSettings.Controls.Add(Me.Label3)
        Me.grpSettings.Controls.Add(Me.Label1)
        Me.grpSettings.Enabled = False
        Me.grpSettings.Location = New System.Drawing.Point(339, 32)
        Me.grpSettings.Name = "grpSettings"
        Me.grpSettings.Size = New System.Drawing.Size(136, 103)
        Me.grpSettings.TabIndex = 2
        Me.grpSettings.TabStop = False
        Me.grpSettings.Text = "Convertion Settings"
        '
        'txtDot
        '
        Me.txtDot.Location = New System.Drawing.Point(85, 17)
        Me.txtDot.Name = "txtDot"
        Me.txtDot.Size = New System.Drawing.Size(34, 20)
        Me.txtDot.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Word Spacer:"
        '
        'txtWSpacer
        '
        Me.txtWSpacer.Location = New System.Drawing.Point(85, 80)
        Me.txtWSpacer.Name = "txtWSpacer"
        Me.txtWSpacer.Size = New System.Drawing.Size(34, 20)
        Me.txtWSpacer.TabIndex = 10
        '
        'txtLSpacer
        '
        Me.txtLSpacer.Location = New System.Drawing.Point(85, 59)
        Me.txtLSpacer.Name = "txtLSpacer"
        Me.txtLSpacer.Size = New System.Drawing.Size(34, 20)
        Me.txtLSpacer.TabIndex = 9
        '
        'txtDash
        '
        Me.txtDash.Location = New System.Drawing.Point(85, 38)
        Me.txtDash.Name = "txtDash"
        Me.txtDash.Size = New System.Drawing.Size(34, 20)
        Me.txtDash.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Dot:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Letter Spacer:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Dash:"
        '
        'chkAutoCovertion
        '
        Me.chkAutoCovertion.AutoSize = True
        Me.chkAutoCovertion.Checked = True
        Me.chkAutoCovertion.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAutoCovertion.Location = New System.Drawing.Point(339, 12)
        Me.chkAutoCovertion.Name = "chkAutoCovertion"
        Me.chkAutoCovertion.Size = New System.Drawing.Size(104, 17)
        Me.chkAutoCovertion.TabIndex = 0
        Me.chkAutoCovertion.Text = "Auto-Conversion"
        Me.chkAutoCovertion.UseVisualStyleBackColor = True
        '
        'btnPaste
        '
        Me.btnPaste.Image = CType(resources.GetObject("btnPaste.Image"), System.Drawing.Image)
        Me.btnPaste.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPaste.Location = New System.Drawing.Point(12, 171)
        Me.btnPaste.Name = "btnPaste"
        Me.btnPaste.Size = New System.Drawing.Size(68, 23)
        Me.btnPaste.TabIndex = 3
        Me.btnPaste.Text = "Paste"
        Me.btnPaste.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPaste.UseVisualStyleBackColor = True
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Location = New System.Drawing.Point(86, 176)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(394, 13)
        Me.lblInfo.TabIndex = 4
        Me.lblInfo.Text = "Auto-Conversion Mode, the Converter will detect and convert Morse automatically."
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 201)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.btnPaste)
        Me.Controls.Add(Me.chkAutoCovertion)
        Me.Controls.Add(Me.grpSettings)
        Me.Controls.Add(Me.btnQuickConvert)
        Me.Controls.Add(Me.txtToConvert)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(498, 235)
        Me.MinimumSize = New System.Drawing.Size(498, 235)
        Me.Name = "Form5"
        Me.Text = "Morse Code Converter"
        Me.grpSettings.ResumeLayout(False)
        Me.grpSettings.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtToConvert As System.Windows.Forms.TextBox
    Friend WithEvents btnQuickConvert As System.Windows.Forms.Button
    Friend WithEvents grpSettings As System.Windows.Forms.GroupBox
    Friend WithEvents txtWSpacer As System.Windows.Forms.TextBox
    Friend WithEvents txtLSpacer As System.Windows.Forms.TextBox
    Friend WithEvents txtDash As System.Windows.Forms.TextBox
    Friend WithEvents txtDot As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkAutoCovertion As System.Windows.Forms.CheckBox
    Friend WithEvents btnPaste As System.Windows.Forms.Button
    Friend WithEvents lblInfo As System.Windows.Forms.Label
End Class
