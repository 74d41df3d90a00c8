<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.txtOutput = New System.Windows.Forms.TextBox()
        Me.btnConvert = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblUnknown = New System.Windows.Forms.Label()
        Me.txtRepOther = New System.Windows.Forms.TextBox()
        Me.radRepOther = New System.Windows.Forms.RadioButton()
        Me.radRepPlus = New System.Windows.Forms.RadioButton()
        Me.radRepUnkChar = New System.Windows.Forms.RadioButton()
        Me.radRepNA = New System.Windows.Forms.RadioButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearOutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TranslateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewClearEverythingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenTextInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMorseOutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteInputTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearInputTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyMorseOutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearMorseOutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkPuncandPro = New System.Windows.Forms.CheckBox()
        Me.chkLandN = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkClearText = New System.Windows.Forms.CheckBox()
        Me.chkCopyCode = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.radMorseText = New System.Windows.Forms.RadioButton()
        Me.radTextMorse = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnMplayer = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtInput
        '
        Me.txtInput.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.txtInput.Location = New System.Drawing.Point(12, 52)
        Me.txtInput.Multiline = True
        Me.txtInput.Name = "txtInput"
        Me.txtInput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInput.Size = New System.Drawing.Size(330, 360)
        Me.txtInput.TabIndex = 0
        '
        'txtOutput
        '
        Me.txtOutput.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutput.Location = New System.Drawing.Point(390, 51)
        Me.txtOutput.Multiline = True
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOutput.Size = New System.Drawing.Size(330, 360)
        Me.txtOutput.TabIndex = 1
        '
        'btnConvert
        '
        Me.btnConvert.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConvert.Image = CType(resources.GetObject("btnConvert.Image"), System.Drawing.Image)
        Me.btnConvert.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConvert.Location = New System.Drawing.Point(520, 503)
        Me.btnConvert.Name = "btnConvert"
        Me.btnConvert.Size = New System.Drawing.Size(200, 44)
        Me.btnConvert.TabIndex = 2
        Me.btnConvert.Text = "Translate"
        Me.btnConvert.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConvert.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Input :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(387, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Output :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblUnknown)
        Me.GroupBox1.Controls.Add(Me.txtRepOther)
        Me.GroupBox1.Controls.Add(Me.radRepOther)
        Me.GroupBox1.Controls.Add(Me.radRepPlus)
        Me.GroupBox1.Controls.Add(Me.radRepUnkChar)
        Me.GroupBox1.Controls.Add(Me.radRepNA)
        Me.GroupBox1.Location = New System.Drawing.Point(324, 417)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(190, 130)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Replace unknown characters with :"
        '
        'lblUnknown
        '
        Me.lblUnknown.AutoSize = True
        Me.lblUnknown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnknown.Location = New System.Drawing.Point(0, 0)
        Me.lblUnknown.MaximumSize = New System.Drawing.Size(190, 130)
        Me.lblUnknown.MinimumSize = New System.Drawing.Size(190, 130)
        Me.lblUnknown.Name = "lblUnknown"
        Me.lblUnknown.Size = New System.Drawing.Size(190, 130)
        Me.lblUnknown.TabIndex = 2
        Me.lblUnknown.Text = "Unknown Input Characters will NOT have an output in this Mode"
        Me.lblUnknown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblUnknown.Visible = False
        '
        'txtRepOther
        '
        Me.txtRepOther.Location = New System.Drawing.Point(31, 82)
        Me.txtRepOther.MaxLength = 12
        Me.txtRepOther.Name = "txtRepOther"
        Me.txtRepOther.Size = New System.Drawing.Size(100, 20)
        Me.txtRepOther.TabIndex = 4
        '
        'radRepOther
        '
        Me.radRepOther.AutoSize = True
        Me.radRepOther.Location = New System.Drawing.Point(11, 85)
        Me.radRepOther.Name = "radRepOther"
        Me.radRepOther.Size = New System.Drawing.Size(14, 13)
        Me.radRepOther.TabIndex = 3
        Me.radRepOther.UseVisualStyleBackColor = True
        '
        'radRepPlus
        '
        Me.radRepPlus.AutoSize = True
        Me.radRepPlus.Location = New System.Drawing.Point(11, 62)
        Me.radRepPlus.Name = "radRepPlus"
        Me.radRepPlus.Size = New System.Drawing.Size(31, 17)
        Me.radRepPlus.TabIndex = 2
        Me.radRepPlus.Text = "+"
        Me.radRepPlus.UseVisualStyleBackColor = True
        '
        'radRepUnkChar
        '
        Me.radRepUnkChar.AutoSize = True
        Me.radRepUnkChar.Location = New System.Drawing.Point(11, 39)
        Me.radRepUnkChar.Name = "radRepUnkChar"
        Me.radRepUnkChar.Size = New System.Drawing.Size(158, 17)
        Me.radRepUnkChar.TabIndex = 1
        Me.radRepUnkChar.Text = "[UNKNOWN CHARACTER]"
        Me.radRepUnkChar.UseVisualStyleBackColor = True
        '
        'radRepNA
        '
        Me.radRepNA.AutoSize = True
        Me.radRepNA.Checked = True
        Me.radRepNA.Location = New System.Drawing.Point(11, 16)
        Me.radRepNA.Name = "radRepNA"
        Me.radRepNA.Size = New System.Drawing.Size(53, 17)
        Me.radRepNA.TabIndex = 0
        Me.radRepNA.TabStop = True
        Me.radRepNA.Text = "*N/A*"
        Me.radRepNA.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem1, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(732, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.toolStripSeparator, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.toolStripSeparator5, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(181, 6)
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.OpenToolStripMenuItem.Text = "&Open Input"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SaveToolStripMenuItem.Text = "&Save Output"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(181, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.ExitToolStripMenuItem1.Text = "E&xit"
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.toolStripSeparator8, Me.ClearInputToolStripMenuItem, Me.ClearOutputToolStripMenuItem})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem1.Text = "&Edit"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t Output"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy Output"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste Input"
        '
        'toolStripSeparator8
        '
        Me.toolStripSeparator8.Name = "toolStripSeparator8"
        Me.toolStripSeparator8.Size = New System.Drawing.Size(183, 6)
        '
        'ClearInputToolStripMenuItem
        '
        Me.ClearInputToolStripMenuItem.Name = "ClearInputToolStripMenuItem"
        Me.ClearInputToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ClearInputToolStripMenuItem.Text = "Clear Input"
        '
        'ClearOutputToolStripMenuItem
        '
        Me.ClearOutputToolStripMenuItem.Name = "ClearOutputToolStripMenuItem"
        Me.ClearOutputToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ClearOutputToolStripMenuItem.Text = "Clear Output"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomizeToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Image = CType(resources.GetObject("CustomizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.CustomizeToolStripMenuItem.Text = "M - &Player"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.OptionsToolStripMenuItem.Text = "Morse &Converter"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem3, Me.toolStripSeparator9, Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem2.Text = "&Help"
        '
        'HelpToolStripMenuItem3
        '
        Me.HelpToolStripMenuItem3.Name = "HelpToolStripMenuItem3"
        Me.HelpToolStripMenuItem3.Size = New System.Drawing.Size(126, 22)
        Me.HelpToolStripMenuItem3.Text = "&Help"
        '
        'toolStripSeparator9
        '
        Me.toolStripSeparator9.Name = "toolStripSeparator9"
        Me.toolStripSeparator9.Size = New System.Drawing.Size(123, 6)
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Image = CType(resources.GetObject("AboutToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(126, 22)
        Me.AboutToolStripMenuItem1.Text = "&About..."
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TranslateToolStripMenuItem, Me.NewClearEverythingToolStripMenuItem, Me.ToolStripSeparator1, Me.OpenTextInputToolStripMenuItem, Me.SaveMorseOutputToolStripMenuItem, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'TranslateToolStripMenuItem
        '
        Me.TranslateToolStripMenuItem.Image = CType(resources.GetObject("TranslateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TranslateToolStripMenuItem.Name = "TranslateToolStripMenuItem"
        Me.TranslateToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.TranslateToolStripMenuItem.Text = "Translate"
        '
        'NewClearEverythingToolStripMenuItem
        '
        Me.NewClearEverythingToolStripMenuItem.Image = CType(resources.GetObject("NewClearEverythingToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewClearEverythingToolStripMenuItem.Name = "NewClearEverythingToolStripMenuItem"
        Me.NewClearEverythingToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.NewClearEverythingToolStripMenuItem.Text = "New (Clear Everything)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(194, 6)
        '
        'OpenTextInputToolStripMenuItem
        '
        Me.OpenTextInputToolStripMenuItem.Image = CType(resources.GetObject("OpenTextInputToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenTextInputToolStripMenuItem.Name = "OpenTextInputToolStripMenuItem"
        Me.OpenTextInputToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.OpenTextInputToolStripMenuItem.Text = "Open Text Input"
        '
        'SaveMorseOutputToolStripMenuItem
        '
        Me.SaveMorseOutputToolStripMenuItem.Image = CType(resources.GetObject("SaveMorseOutputToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveMorseOutputToolStripMenuItem.Name = "SaveMorseOutputToolStripMenuItem"
        Me.SaveMorseOutputToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.SaveMorseOutputToolStripMenuItem.Text = "Save Morse Output"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(194, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PasteInputTextToolStripMenuItem, Me.ClearInputTextToolStripMenuItem, Me.ToolStripSeparator2, Me.CopyMorseOutputToolStripMenuItem, Me.ClearMorseOutputToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'PasteInputTextToolStripMenuItem
        '
        Me.PasteInputTextToolStripMenuItem.Image = CType(resources.GetObject("PasteInputTextToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteInputTextToolStripMenuItem.Name = "PasteInputTextToolStripMenuItem"
        Me.PasteInputTextToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.PasteInputTextToolStripMenuItem.Text = "Paste Input Text"
        '
        'ClearInputTextToolStripMenuItem
        '
        Me.ClearInputTextToolStripMenuItem.Image = CType(resources.GetObject("ClearInputTextToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClearInputTextToolStripMenuItem.Name = "ClearInputTextToolStripMenuItem"
        Me.ClearInputTextToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ClearInputTextToolStripMenuItem.Text = "Clear Input Text"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(176, 6)
        '
        'CopyMorseOutputToolStripMenuItem
        '
        Me.CopyMorseOutputToolStripMenuItem.Image = CType(resources.GetObject("CopyMorseOutputToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyMorseOutputToolStripMenuItem.Name = "CopyMorseOutputToolStripMenuItem"
        Me.CopyMorseOutputToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.CopyMorseOutputToolStripMenuItem.Text = "Copy Morse Output"
        '
        'ClearMorseOutputToolStripMenuItem
        '
        Me.ClearMorseOutputToolStripMenuItem.Image = CType(resources.GetObject("ClearMorseOutputToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClearMorseOutputToolStripMenuItem.Name = "ClearMorseOutputToolStripMenuItem"
        Me.ClearMorseOutputToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ClearMorseOutputToolStripMenuItem.Text = "Clear Morse Output"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.ToolStripSeparator3, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Image = CType(resources.GetObject("HelpToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(226, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(223, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.AboutToolStripMenuItem.Text = "About Morse Code Translator"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkPuncandPro)
        Me.GroupBox2.Controls.Add(Me.chkLandN)
        Me.GroupBox2.Location = New System.Drawing.Point(158, 488)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(160, 57)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Morse code :"
        '
        'chkPuncandPro
        '
        Me.chkPuncandPro.AutoSize = True
        Me.chkPuncandPro.Checked = True
        Me.chkPuncandPro.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPuncandPro.Location = New System.Drawing.Point(11, 39)
        Me.chkPuncandPro.Name = "chkPuncandPro"
        Me.chkPuncandPro.Size = New System.Drawing.Size(147, 17)
        Me.chkPuncandPro.TabIndex = 1
        Me.chkPuncandPro.Text = "Punctuation and Prosigns"
        Me.chkPuncandPro.UseVisualStyleBackColor = True
        '
        'chkLandN
        '
        Me.chkLandN.AutoSize = True
        Me.chkLandN.Checked = True
        Me.chkLandN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLandN.Location = New System.Drawing.Point(11, 17)
        Me.chkLandN.Name = "chkLandN"
        Me.chkLandN.Size = New System.Drawing.Size(126, 17)
        Me.chkLandN.TabIndex = 0
        Me.chkLandN.Text = "Letters and Numerals"
        Me.chkLandN.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkClearText)
        Me.GroupBox3.Controls.Add(Me.chkCopyCode)
        Me.GroupBox3.Location = New System.Drawing.Point(520, 417)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 80)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "After Convertion :"
        '
        'chkClearText
        '
        Me.chkClearText.AutoSize = True
        Me.chkClearText.Location = New System.Drawing.Point(9, 49)
        Me.chkClearText.Name = "chkClearText"
        Me.chkClearText.Size = New System.Drawing.Size(101, 17)
        Me.chkClearText.TabIndex = 1
        Me.chkClearText.Text = "Clear Input Text"
        Me.chkClearText.UseVisualStyleBackColor = True
        '
        'chkCopyCode
        '
        Me.chkCopyCode.AutoSize = True
        Me.chkCopyCode.Location = New System.Drawing.Point(9, 26)
        Me.chkCopyCode.Name = "chkCopyCode"
        Me.chkCopyCode.Size = New System.Drawing.Size(109, 17)
        Me.chkCopyCode.TabIndex = 0
        Me.chkCopyCode.Text = "Copy Output Text"
        Me.chkCopyCode.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.radMorseText)
        Me.GroupBox4.Controls.Add(Me.radTextMorse)
        Me.GroupBox4.Location = New System.Drawing.Point(158, 417)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(160, 65)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Input / Output"
        '
        'radMorseText
        '
        Me.radMorseText.AutoSize = True
        Me.radMorseText.Location = New System.Drawing.Point(10, 38)
        Me.radMorseText.Name = "radMorseText"
        Me.radMorseText.Size = New System.Drawing.Size(86, 17)
        Me.radMorseText.TabIndex = 1
        Me.radMorseText.TabStop = True
        Me.radMorseText.Text = "Morse / Text"
        Me.radMorseText.UseVisualStyleBackColor = True
        '
        'radTextMorse
        '
        Me.radTextMorse.AutoSize = True
        Me.radTextMorse.Checked = True
        Me.radTextMorse.Location = New System.Drawing.Point(10, 16)
        Me.radTextMorse.Name = "radTextMorse"
        Me.radTextMorse.Size = New System.Drawing.Size(86, 17)
        Me.radTextMorse.TabIndex = 0
        Me.radTextMorse.TabStop = True
        Me.radTextMorse.Text = "Text / Morse"
        Me.radTextMorse.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 479)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 68)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Launch Morse Code Converter"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnMplayer
        '
        Me.btnMplayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMplayer.Image = CType(resources.GetObject("btnMplayer.Image"), System.Drawing.Image)
        Me.btnMplayer.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMplayer.Location = New System.Drawing.Point(12, 418)
        Me.btnMplayer.Name = "btnMplayer"
        Me.btnMplayer.Size = New System.Drawing.Size(140, 55)
        Me.btnMplayer.TabIndex = 13
        Me.btnMplayer.Text = "M-Player"
        Me.btnMplayer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMplayer.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(732, 563)
        Me.Controls.Add(Me.btnMplayer)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnConvert)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(740, 597)
        Me.MinimumSize = New System.Drawing.Size(740, 597)
        Me.Name = "Form1"
        Me.Text = "Morse Code Translator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox
    Friend WithEvents btnConvert As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radRepOther As System.Windows.Forms.RadioButton
    Friend WithEvents radRepPlus As System.Windows.Forms.RadioButton
    Friend WithEvents radRepUnkChar As System.Windows.Forms.RadioButton
    Friend WithEvents radRepNA As System.Windows.Forms.RadioButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtRepOther As System.Windows.Forms.TextBox
    Friend WithEvents chkPuncandPro As System.Windows.Forms.CheckBox
    Friend WithEvents chkLandN As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkClearText As System.Windows.Forms.CheckBox
    Friend WithEvents chkCopyCode As System.Windows.Forms.CheckBox
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TranslateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewClearEverythingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteInputTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearInputTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyMorseOutputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearMorseOutputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenTextInputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMorseOutputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents radMorseText As System.Windows.Forms.RadioButton
    Friend WithEvents radTextMorse As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnMplayer As System.Windows.Forms.Button
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearInputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearOutputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblUnknown As System.Windows.Forms.Label

End Class
