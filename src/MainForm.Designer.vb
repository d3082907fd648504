<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.WordList = New System.Windows.Forms.ListBox
        Me.SuggestionBox = New System.Windows.Forms.ListBox
        Me.MenuListBox = New System.Windows.Forms.ListBox
        Me.MenuButton = New System.Windows.Forms.PictureBox
        Me.ManglishDispay = New System.Windows.Forms.TextBox
        Me.ManglishTextBox = New System.Windows.Forms.TextBox
        Me.EditorTextBox = New System.Windows.Forms.TextBox
        Me.AboutButton = New System.Windows.Forms.PictureBox
        Me.HelpButton = New System.Windows.Forms.PictureBox
        Me.ClearButton = New System.Windows.Forms.PictureBox
        Me.CopyButton = New System.Windows.Forms.PictureBox
        Me.ManglishFontSize = New System.Windows.Forms.ComboBox
        Me.Button171 = New System.Windows.Forms.Button
        Me.Button170 = New System.Windows.Forms.Button
        Me.Button169 = New System.Windows.Forms.Button
        Me.Button168 = New System.Windows.Forms.Button
        Me.Button167 = New System.Windows.Forms.Button
        Me.Button166 = New System.Windows.Forms.Button
        Me.Button165 = New System.Windows.Forms.Button
        Me.Button164 = New System.Windows.Forms.Button
        Me.Button163 = New System.Windows.Forms.Button
        Me.Button162 = New System.Windows.Forms.Button
        Me.Button161 = New System.Windows.Forms.Button
        Me.Button160 = New System.Windows.Forms.Button
        Me.Button159 = New System.Windows.Forms.Button
        Me.Button158 = New System.Windows.Forms.Button
        Me.Button157 = New System.Windows.Forms.Button
        Me.Button156 = New System.Windows.Forms.Button
        Me.Button155 = New System.Windows.Forms.Button
        Me.Button154 = New System.Windows.Forms.Button
        Me.Button153 = New System.Windows.Forms.Button
        Me.Button152 = New System.Windows.Forms.Button
        Me.Button151 = New System.Windows.Forms.Button
        Me.Button150 = New System.Windows.Forms.Button
        Me.Button149 = New System.Windows.Forms.Button
        Me.Button148 = New System.Windows.Forms.Button
        Me.Button147 = New System.Windows.Forms.Button
        Me.Button146 = New System.Windows.Forms.Button
        Me.Button145 = New System.Windows.Forms.Button
        Me.Button144 = New System.Windows.Forms.Button
        Me.Button143 = New System.Windows.Forms.Button
        Me.Button142 = New System.Windows.Forms.Button
        Me.Button141 = New System.Windows.Forms.Button
        Me.Button140 = New System.Windows.Forms.Button
        Me.Button139 = New System.Windows.Forms.Button
        Me.Button138 = New System.Windows.Forms.Button
        Me.Button137 = New System.Windows.Forms.Button
        Me.Button136 = New System.Windows.Forms.Button
        Me.Button135 = New System.Windows.Forms.Button
        Me.Button134 = New System.Windows.Forms.Button
        Me.Button133 = New System.Windows.Forms.Button
        Me.Button132 = New System.Windows.Forms.Button
        Me.Button131 = New System.Windows.Forms.Button
        Me.Button130 = New System.Windows.Forms.Button
        Me.Button129 = New System.Windows.Forms.Button
        Me.Button128 = New System.Windows.Forms.Button
        Me.Button127 = New System.Windows.Forms.Button
        Me.Button126 = New System.Windows.Forms.Button
        Me.Button125 = New System.Windows.Forms.Button
        Me.Button124 = New System.Windows.Forms.Button
        Me.Button123 = New System.Windows.Forms.Button
        Me.Button122 = New System.Windows.Forms.Button
        Me.Button121 = New System.Windows.Forms.Button
        Me.Button120 = New System.Windows.Forms.Button
        Me.Button119 = New System.Windows.Forms.Button
        Me.Button118 = New System.Windows.Forms.Button
        Me.Button117 = New System.Windows.Forms.Button
        Me.Button116 = New System.Windows.Forms.Button
        Me.Button115 = New System.Windows.Forms.Button
        Me.Button114 = New System.Windows.Forms.Button
        Me.Button113 = New System.Windows.Forms.Button
        Me.Button112 = New System.Windows.Forms.Button
        Me.Button111 = New System.Windows.Forms.Button
        Me.Button110 = New System.Windows.Forms.Button
        Me.Button109 = New System.Windows.Forms.Button
        Me.Button108 = New System.Windows.Forms.Button
        Me.Button107 = New System.Windows.Forms.Button
        Me.Button106 = New System.Windows.Forms.Button
        Me.Button105 = New System.Windows.Forms.Button
        Me.Button104 = New System.Windows.Forms.Button
        Me.Button103 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.Button101 = New System.Windows.Forms.Button
        Me.Button100 = New System.Windows.Forms.Button
        Me.Button99 = New System.Windows.Forms.Button
        Me.Button98 = New System.Windows.Forms.Button
        Me.Button97 = New System.Windows.Forms.Button
        Me.Button96 = New System.Windows.Forms.Button
        Me.Button95 = New System.Windows.Forms.Button
        Me.Button94 = New System.Windows.Forms.Button
        Me.Button93 = New System.Windows.Forms.Button
        Me.Button92 = New System.Windows.Forms.Button
        Me.Button91 = New System.Windows.Forms.Button
        Me.Button90 = New System.Windows.Forms.Button
        Me.Button89 = New System.Windows.Forms.Button
        Me.Button88 = New System.Windows.Forms.Button
        Me.Button87 = New System.Windows.Forms.Button
        Me.Button86 = New System.Windows.Forms.Button
        Me.Button85 = New System.Windows.Forms.Button
        Me.Button84 = New System.Windows.Forms.Button
        Me.Button83 = New System.Windows.Forms.Button
        Me.Button82 = New System.Windows.Forms.Button
        Me.Button81 = New System.Windows.Forms.Button
        Me.Button80 = New System.Windows.Forms.Button
        Me.Button79 = New System.Windows.Forms.Button
        Me.Button78 = New System.Windows.Forms.Button
        Me.Button77 = New System.Windows.Forms.Button
        Me.Button76 = New System.Windows.Forms.Button
        Me.Button75 = New System.Windows.Forms.Button
        Me.Button74 = New System.Windows.Forms.Button
        Me.Button73 = New System.Windows.Forms.Button
        Me.Button72 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ZoomView = New System.Windows.Forms.RichTextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.EditorFontSizeCombo = New System.Windows.Forms.ComboBox
        Me.MinimizeButton = New System.Windows.Forms.Button
        Me.CloseButton = New System.Windows.Forms.Button
        CType(Me.MenuButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AboutButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClearButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CopyButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WordList
        '
        Me.WordList.BackColor = System.Drawing.Color.AntiqueWhite
        Me.WordList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WordList.ForeColor = System.Drawing.Color.SaddleBrown
        Me.WordList.FormattingEnabled = True
        Me.WordList.Location = New System.Drawing.Point(378, 64)
        Me.WordList.Name = "WordList"
        Me.WordList.Size = New System.Drawing.Size(70, 67)
        Me.WordList.Sorted = True
        Me.WordList.TabIndex = 397
        Me.WordList.Visible = False
        '
        'SuggestionBox
        '
        Me.SuggestionBox.BackColor = System.Drawing.Color.AntiqueWhite
        Me.SuggestionBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SuggestionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuggestionBox.ForeColor = System.Drawing.Color.Black
        Me.SuggestionBox.FormattingEnabled = True
        Me.SuggestionBox.ItemHeight = 20
        Me.SuggestionBox.Location = New System.Drawing.Point(411, 40)
        Me.SuggestionBox.Name = "SuggestionBox"
        Me.SuggestionBox.Size = New System.Drawing.Size(70, 62)
        Me.SuggestionBox.TabIndex = 396
        Me.SuggestionBox.Visible = False
        '
        'MenuListBox
        '
        Me.MenuListBox.BackColor = System.Drawing.Color.LightSalmon
        Me.MenuListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuListBox.FormattingEnabled = True
        Me.MenuListBox.ItemHeight = 16
        Me.MenuListBox.Location = New System.Drawing.Point(484, 81)
        Me.MenuListBox.Name = "MenuListBox"
        Me.MenuListBox.Size = New System.Drawing.Size(44, 50)
        Me.MenuListBox.TabIndex = 395
        '
        'MenuButton
        '
        Me.MenuButton.BackgroundImage = CType(resources.GetObject("MenuButton.BackgroundImage"), System.Drawing.Image)
        Me.MenuButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuButton.Location = New System.Drawing.Point(496, 51)
        Me.MenuButton.Name = "MenuButton"
        Me.MenuButton.Size = New System.Drawing.Size(47, 24)
        Me.MenuButton.TabIndex = 394
        Me.MenuButton.TabStop = False
        '
        'ManglishDispay
        '
        Me.ManglishDispay.BackColor = System.Drawing.Color.Bisque
        Me.ManglishDispay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ManglishDispay.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManglishDispay.Location = New System.Drawing.Point(175, 103)
        Me.ManglishDispay.Name = "ManglishDispay"
        Me.ManglishDispay.ReadOnly = True
        Me.ManglishDispay.Size = New System.Drawing.Size(167, 23)
        Me.ManglishDispay.TabIndex = 393
        Me.ManglishDispay.WordWrap = False
        '
        'ManglishTextBox
        '
        Me.ManglishTextBox.BackColor = System.Drawing.Color.Bisque
        Me.ManglishTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ManglishTextBox.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManglishTextBox.ForeColor = System.Drawing.Color.Black
        Me.ManglishTextBox.Location = New System.Drawing.Point(-6, 103)
        Me.ManglishTextBox.Name = "ManglishTextBox"
        Me.ManglishTextBox.Size = New System.Drawing.Size(167, 23)
        Me.ManglishTextBox.TabIndex = 392
        Me.ManglishTextBox.WordWrap = False
        '
        'EditorTextBox
        '
        Me.EditorTextBox.AcceptsReturn = True
        Me.EditorTextBox.AcceptsTab = True
        Me.EditorTextBox.BackColor = System.Drawing.Color.PeachPuff
        Me.EditorTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EditorTextBox.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.EditorTextBox.Location = New System.Drawing.Point(-6, 20)
        Me.EditorTextBox.Multiline = True
        Me.EditorTextBox.Name = "EditorTextBox"
        Me.EditorTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EditorTextBox.Size = New System.Drawing.Size(269, 77)
        Me.EditorTextBox.TabIndex = 391
        '
        'AboutButton
        '
        Me.AboutButton.BackgroundImage = CType(resources.GetObject("AboutButton.BackgroundImage"), System.Drawing.Image)
        Me.AboutButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AboutButton.Location = New System.Drawing.Point(340, 89)
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(47, 24)
        Me.AboutButton.TabIndex = 390
        Me.AboutButton.TabStop = False
        Me.AboutButton.Visible = False
        '
        'HelpButton
        '
        Me.HelpButton.BackgroundImage = CType(resources.GetObject("HelpButton.BackgroundImage"), System.Drawing.Image)
        Me.HelpButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpButton.Location = New System.Drawing.Point(277, 87)
        Me.HelpButton.Name = "HelpButton"
        Me.HelpButton.Size = New System.Drawing.Size(47, 24)
        Me.HelpButton.TabIndex = 389
        Me.HelpButton.TabStop = False
        Me.HelpButton.Visible = False
        '
        'ClearButton
        '
        Me.ClearButton.BackgroundImage = CType(resources.GetObject("ClearButton.BackgroundImage"), System.Drawing.Image)
        Me.ClearButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClearButton.Location = New System.Drawing.Point(337, 59)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(47, 24)
        Me.ClearButton.TabIndex = 388
        Me.ClearButton.TabStop = False
        '
        'CopyButton
        '
        Me.CopyButton.BackgroundImage = CType(resources.GetObject("CopyButton.BackgroundImage"), System.Drawing.Image)
        Me.CopyButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CopyButton.Location = New System.Drawing.Point(276, 57)
        Me.CopyButton.Name = "CopyButton"
        Me.CopyButton.Size = New System.Drawing.Size(47, 24)
        Me.CopyButton.TabIndex = 387
        Me.CopyButton.TabStop = False
        '
        'ManglishFontSize
        '
        Me.ManglishFontSize.BackColor = System.Drawing.Color.Chocolate
        Me.ManglishFontSize.DropDownHeight = 50
        Me.ManglishFontSize.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ManglishFontSize.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManglishFontSize.ForeColor = System.Drawing.Color.MistyRose
        Me.ManglishFontSize.FormattingEnabled = True
        Me.ManglishFontSize.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ManglishFontSize.IntegralHeight = False
        Me.ManglishFontSize.Location = New System.Drawing.Point(289, 117)
        Me.ManglishFontSize.MaxDropDownItems = 10
        Me.ManglishFontSize.Name = "ManglishFontSize"
        Me.ManglishFontSize.Size = New System.Drawing.Size(37, 24)
        Me.ManglishFontSize.TabIndex = 386
        '
        'Button171
        '
        Me.Button171.BackColor = System.Drawing.Color.PeachPuff
        Me.Button171.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button171.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button171.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button171.Location = New System.Drawing.Point(576, 300)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(35, 22)
        Me.Button171.TabIndex = 385
        Me.Button171.UseVisualStyleBackColor = True
        '
        'Button170
        '
        Me.Button170.BackColor = System.Drawing.Color.PeachPuff
        Me.Button170.BackgroundImage = CType(resources.GetObject("Button170.BackgroundImage"), System.Drawing.Image)
        Me.Button170.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button170.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button170.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button170.Location = New System.Drawing.Point(528, 300)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(35, 22)
        Me.Button170.TabIndex = 384
        Me.Button170.UseVisualStyleBackColor = True
        '
        'Button169
        '
        Me.Button169.BackColor = System.Drawing.Color.PeachPuff
        Me.Button169.BackgroundImage = CType(resources.GetObject("Button169.BackgroundImage"), System.Drawing.Image)
        Me.Button169.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button169.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button169.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button169.Location = New System.Drawing.Point(486, 300)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(35, 22)
        Me.Button169.TabIndex = 383
        Me.Button169.UseVisualStyleBackColor = True
        '
        'Button168
        '
        Me.Button168.BackColor = System.Drawing.Color.PeachPuff
        Me.Button168.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button168.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button168.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button168.Location = New System.Drawing.Point(452, 303)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(35, 22)
        Me.Button168.TabIndex = 382
        Me.Button168.UseVisualStyleBackColor = True
        '
        'Button167
        '
        Me.Button167.BackColor = System.Drawing.Color.PeachPuff
        Me.Button167.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button167.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button167.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button167.Location = New System.Drawing.Point(418, 303)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(35, 22)
        Me.Button167.TabIndex = 381
        Me.Button167.UseVisualStyleBackColor = True
        '
        'Button166
        '
        Me.Button166.BackColor = System.Drawing.Color.PeachPuff
        Me.Button166.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button166.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button166.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button166.Location = New System.Drawing.Point(385, 303)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(35, 22)
        Me.Button166.TabIndex = 380
        Me.Button166.UseVisualStyleBackColor = True
        '
        'Button165
        '
        Me.Button165.BackColor = System.Drawing.Color.PeachPuff
        Me.Button165.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button165.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button165.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button165.Location = New System.Drawing.Point(356, 300)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(35, 22)
        Me.Button165.TabIndex = 379
        Me.Button165.UseVisualStyleBackColor = True
        '
        'Button164
        '
        Me.Button164.BackColor = System.Drawing.Color.PeachPuff
        Me.Button164.BackgroundImage = CType(resources.GetObject("Button164.BackgroundImage"), System.Drawing.Image)
        Me.Button164.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button164.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button164.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button164.Location = New System.Drawing.Point(320, 300)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(35, 22)
        Me.Button164.TabIndex = 378
        Me.Button164.UseVisualStyleBackColor = True
        '
        'Button163
        '
        Me.Button163.BackColor = System.Drawing.Color.PeachPuff
        Me.Button163.BackgroundImage = CType(resources.GetObject("Button163.BackgroundImage"), System.Drawing.Image)
        Me.Button163.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button163.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button163.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button163.Location = New System.Drawing.Point(288, 300)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(35, 22)
        Me.Button163.TabIndex = 377
        Me.Button163.UseVisualStyleBackColor = True
        '
        'Button162
        '
        Me.Button162.BackColor = System.Drawing.Color.PeachPuff
        Me.Button162.BackgroundImage = CType(resources.GetObject("Button162.BackgroundImage"), System.Drawing.Image)
        Me.Button162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button162.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button162.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button162.Location = New System.Drawing.Point(248, 300)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(35, 22)
        Me.Button162.TabIndex = 376
        Me.Button162.UseVisualStyleBackColor = True
        '
        'Button161
        '
        Me.Button161.BackColor = System.Drawing.Color.PeachPuff
        Me.Button161.BackgroundImage = CType(resources.GetObject("Button161.BackgroundImage"), System.Drawing.Image)
        Me.Button161.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button161.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button161.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button161.Location = New System.Drawing.Point(217, 300)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(35, 22)
        Me.Button161.TabIndex = 375
        Me.Button161.UseVisualStyleBackColor = True
        '
        'Button160
        '
        Me.Button160.BackColor = System.Drawing.Color.PeachPuff
        Me.Button160.BackgroundImage = CType(resources.GetObject("Button160.BackgroundImage"), System.Drawing.Image)
        Me.Button160.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button160.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button160.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button160.Location = New System.Drawing.Point(177, 300)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(35, 22)
        Me.Button160.TabIndex = 374
        Me.Button160.UseVisualStyleBackColor = True
        '
        'Button159
        '
        Me.Button159.BackColor = System.Drawing.Color.PeachPuff
        Me.Button159.BackgroundImage = CType(resources.GetObject("Button159.BackgroundImage"), System.Drawing.Image)
        Me.Button159.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button159.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button159.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button159.Location = New System.Drawing.Point(136, 300)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(35, 22)
        Me.Button159.TabIndex = 373
        Me.Button159.UseVisualStyleBackColor = True
        '
        'Button158
        '
        Me.Button158.BackColor = System.Drawing.Color.PeachPuff
        Me.Button158.BackgroundImage = CType(resources.GetObject("Button158.BackgroundImage"), System.Drawing.Image)
        Me.Button158.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button158.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button158.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button158.Location = New System.Drawing.Point(101, 300)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(35, 22)
        Me.Button158.TabIndex = 372
        Me.Button158.UseVisualStyleBackColor = True
        '
        'Button157
        '
        Me.Button157.BackColor = System.Drawing.Color.PeachPuff
        Me.Button157.BackgroundImage = CType(resources.GetObject("Button157.BackgroundImage"), System.Drawing.Image)
        Me.Button157.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button157.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button157.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button157.Location = New System.Drawing.Point(70, 300)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(35, 22)
        Me.Button157.TabIndex = 371
        Me.Button157.UseVisualStyleBackColor = True
        '
        'Button156
        '
        Me.Button156.BackColor = System.Drawing.Color.PeachPuff
        Me.Button156.BackgroundImage = CType(resources.GetObject("Button156.BackgroundImage"), System.Drawing.Image)
        Me.Button156.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button156.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button156.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button156.Location = New System.Drawing.Point(39, 300)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(35, 22)
        Me.Button156.TabIndex = 370
        Me.Button156.UseVisualStyleBackColor = True
        '
        'Button155
        '
        Me.Button155.BackColor = System.Drawing.Color.PeachPuff
        Me.Button155.BackgroundImage = CType(resources.GetObject("Button155.BackgroundImage"), System.Drawing.Image)
        Me.Button155.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button155.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button155.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button155.Location = New System.Drawing.Point(9, 300)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(35, 22)
        Me.Button155.TabIndex = 369
        Me.Button155.UseVisualStyleBackColor = True
        '
        'Button154
        '
        Me.Button154.BackColor = System.Drawing.Color.PeachPuff
        Me.Button154.BackgroundImage = CType(resources.GetObject("Button154.BackgroundImage"), System.Drawing.Image)
        Me.Button154.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button154.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button154.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button154.Location = New System.Drawing.Point(-23, 300)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(35, 22)
        Me.Button154.TabIndex = 368
        Me.Button154.UseVisualStyleBackColor = True
        '
        'Button153
        '
        Me.Button153.BackColor = System.Drawing.Color.PeachPuff
        Me.Button153.BackgroundImage = CType(resources.GetObject("Button153.BackgroundImage"), System.Drawing.Image)
        Me.Button153.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button153.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button153.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button153.Location = New System.Drawing.Point(-54, 300)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(35, 22)
        Me.Button153.TabIndex = 367
        Me.Button153.UseVisualStyleBackColor = True
        '
        'Button152
        '
        Me.Button152.BackColor = System.Drawing.Color.PeachPuff
        Me.Button152.BackgroundImage = CType(resources.GetObject("Button152.BackgroundImage"), System.Drawing.Image)
        Me.Button152.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button152.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button152.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button152.Location = New System.Drawing.Point(508, 275)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(35, 22)
        Me.Button152.TabIndex = 366
        Me.Button152.UseVisualStyleBackColor = True
        '
        'Button151
        '
        Me.Button151.BackColor = System.Drawing.Color.PeachPuff
        Me.Button151.BackgroundImage = CType(resources.GetObject("Button151.BackgroundImage"), System.Drawing.Image)
        Me.Button151.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button151.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button151.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button151.Location = New System.Drawing.Point(478, 275)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(35, 22)
        Me.Button151.TabIndex = 365
        Me.Button151.UseVisualStyleBackColor = True
        '
        'Button150
        '
        Me.Button150.BackColor = System.Drawing.Color.PeachPuff
        Me.Button150.BackgroundImage = CType(resources.GetObject("Button150.BackgroundImage"), System.Drawing.Image)
        Me.Button150.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button150.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button150.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button150.Location = New System.Drawing.Point(453, 275)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(35, 22)
        Me.Button150.TabIndex = 364
        Me.Button150.UseVisualStyleBackColor = True
        '
        'Button149
        '
        Me.Button149.BackColor = System.Drawing.Color.PeachPuff
        Me.Button149.BackgroundImage = CType(resources.GetObject("Button149.BackgroundImage"), System.Drawing.Image)
        Me.Button149.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button149.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button149.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button149.Location = New System.Drawing.Point(425, 275)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(35, 22)
        Me.Button149.TabIndex = 363
        Me.Button149.UseVisualStyleBackColor = True
        '
        'Button148
        '
        Me.Button148.BackColor = System.Drawing.Color.PeachPuff
        Me.Button148.BackgroundImage = CType(resources.GetObject("Button148.BackgroundImage"), System.Drawing.Image)
        Me.Button148.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button148.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button148.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button148.Location = New System.Drawing.Point(389, 276)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(35, 22)
        Me.Button148.TabIndex = 362
        Me.Button148.UseVisualStyleBackColor = True
        '
        'Button147
        '
        Me.Button147.BackColor = System.Drawing.Color.PeachPuff
        Me.Button147.BackgroundImage = CType(resources.GetObject("Button147.BackgroundImage"), System.Drawing.Image)
        Me.Button147.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button147.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button147.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button147.Location = New System.Drawing.Point(356, 276)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(35, 22)
        Me.Button147.TabIndex = 361
        Me.Button147.UseVisualStyleBackColor = True
        '
        'Button146
        '
        Me.Button146.BackColor = System.Drawing.Color.PeachPuff
        Me.Button146.BackgroundImage = CType(resources.GetObject("Button146.BackgroundImage"), System.Drawing.Image)
        Me.Button146.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button146.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button146.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button146.Location = New System.Drawing.Point(320, 276)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(35, 22)
        Me.Button146.TabIndex = 360
        Me.Button146.UseVisualStyleBackColor = True
        '
        'Button145
        '
        Me.Button145.BackColor = System.Drawing.Color.PeachPuff
        Me.Button145.BackgroundImage = CType(resources.GetObject("Button145.BackgroundImage"), System.Drawing.Image)
        Me.Button145.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button145.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button145.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button145.Location = New System.Drawing.Point(289, 276)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(35, 22)
        Me.Button145.TabIndex = 359
        Me.Button145.UseVisualStyleBackColor = True
        '
        'Button144
        '
        Me.Button144.BackColor = System.Drawing.Color.PeachPuff
        Me.Button144.BackgroundImage = CType(resources.GetObject("Button144.BackgroundImage"), System.Drawing.Image)
        Me.Button144.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button144.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button144.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button144.Location = New System.Drawing.Point(258, 276)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(35, 22)
        Me.Button144.TabIndex = 358
        Me.Button144.UseVisualStyleBackColor = True
        '
        'Button143
        '
        Me.Button143.BackColor = System.Drawing.Color.PeachPuff
        Me.Button143.BackgroundImage = CType(resources.GetObject("Button143.BackgroundImage"), System.Drawing.Image)
        Me.Button143.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button143.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button143.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button143.Location = New System.Drawing.Point(228, 276)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(35, 22)
        Me.Button143.TabIndex = 357
        Me.Button143.UseVisualStyleBackColor = True
        '
        'Button142
        '
        Me.Button142.BackColor = System.Drawing.Color.PeachPuff
        Me.Button142.BackgroundImage = CType(resources.GetObject("Button142.BackgroundImage"), System.Drawing.Image)
        Me.Button142.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button142.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button142.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button142.Location = New System.Drawing.Point(197, 276)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(35, 22)
        Me.Button142.TabIndex = 356
        Me.Button142.UseVisualStyleBackColor = True
        '
        'Button141
        '
        Me.Button141.BackColor = System.Drawing.Color.PeachPuff
        Me.Button141.BackgroundImage = CType(resources.GetObject("Button141.BackgroundImage"), System.Drawing.Image)
        Me.Button141.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button141.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button141.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button141.Location = New System.Drawing.Point(167, 276)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(35, 22)
        Me.Button141.TabIndex = 355
        Me.Button141.UseVisualStyleBackColor = True
        '
        'Button140
        '
        Me.Button140.BackColor = System.Drawing.Color.PeachPuff
        Me.Button140.BackgroundImage = CType(resources.GetObject("Button140.BackgroundImage"), System.Drawing.Image)
        Me.Button140.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button140.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button140.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button140.Location = New System.Drawing.Point(136, 276)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(35, 22)
        Me.Button140.TabIndex = 354
        Me.Button140.UseVisualStyleBackColor = True
        '
        'Button139
        '
        Me.Button139.BackColor = System.Drawing.Color.PeachPuff
        Me.Button139.BackgroundImage = CType(resources.GetObject("Button139.BackgroundImage"), System.Drawing.Image)
        Me.Button139.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button139.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button139.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button139.Location = New System.Drawing.Point(101, 276)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(35, 22)
        Me.Button139.TabIndex = 353
        Me.Button139.UseVisualStyleBackColor = True
        '
        'Button138
        '
        Me.Button138.BackColor = System.Drawing.Color.PeachPuff
        Me.Button138.BackgroundImage = CType(resources.GetObject("Button138.BackgroundImage"), System.Drawing.Image)
        Me.Button138.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button138.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button138.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button138.Location = New System.Drawing.Point(70, 276)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(35, 22)
        Me.Button138.TabIndex = 352
        Me.Button138.UseVisualStyleBackColor = True
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.Color.PeachPuff
        Me.Button137.BackgroundImage = CType(resources.GetObject("Button137.BackgroundImage"), System.Drawing.Image)
        Me.Button137.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button137.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button137.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button137.Location = New System.Drawing.Point(39, 276)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(35, 22)
        Me.Button137.TabIndex = 351
        Me.Button137.UseVisualStyleBackColor = True
        '
        'Button136
        '
        Me.Button136.BackColor = System.Drawing.Color.PeachPuff
        Me.Button136.BackgroundImage = CType(resources.GetObject("Button136.BackgroundImage"), System.Drawing.Image)
        Me.Button136.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button136.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button136.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button136.Location = New System.Drawing.Point(9, 276)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(35, 22)
        Me.Button136.TabIndex = 350
        Me.Button136.UseVisualStyleBackColor = True
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.Color.PeachPuff
        Me.Button135.BackgroundImage = CType(resources.GetObject("Button135.BackgroundImage"), System.Drawing.Image)
        Me.Button135.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button135.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button135.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button135.Location = New System.Drawing.Point(-23, 276)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(35, 22)
        Me.Button135.TabIndex = 349
        Me.Button135.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.BackColor = System.Drawing.Color.PeachPuff
        Me.Button134.BackgroundImage = CType(resources.GetObject("Button134.BackgroundImage"), System.Drawing.Image)
        Me.Button134.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button134.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button134.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button134.Location = New System.Drawing.Point(-54, 276)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(35, 22)
        Me.Button134.TabIndex = 348
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Button133
        '
        Me.Button133.BackColor = System.Drawing.Color.PeachPuff
        Me.Button133.BackgroundImage = CType(resources.GetObject("Button133.BackgroundImage"), System.Drawing.Image)
        Me.Button133.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button133.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button133.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button133.Location = New System.Drawing.Point(528, 260)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(35, 22)
        Me.Button133.TabIndex = 347
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Button132
        '
        Me.Button132.BackColor = System.Drawing.Color.PeachPuff
        Me.Button132.BackgroundImage = CType(resources.GetObject("Button132.BackgroundImage"), System.Drawing.Image)
        Me.Button132.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button132.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button132.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button132.Location = New System.Drawing.Point(487, 260)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(35, 22)
        Me.Button132.TabIndex = 346
        Me.Button132.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.BackColor = System.Drawing.Color.PeachPuff
        Me.Button131.BackgroundImage = CType(resources.GetObject("Button131.BackgroundImage"), System.Drawing.Image)
        Me.Button131.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button131.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button131.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button131.Location = New System.Drawing.Point(446, 260)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(35, 22)
        Me.Button131.TabIndex = 345
        Me.Button131.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.BackColor = System.Drawing.Color.PeachPuff
        Me.Button130.BackgroundImage = CType(resources.GetObject("Button130.BackgroundImage"), System.Drawing.Image)
        Me.Button130.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button130.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button130.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button130.Location = New System.Drawing.Point(410, 260)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(35, 22)
        Me.Button130.TabIndex = 344
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button129
        '
        Me.Button129.BackColor = System.Drawing.Color.PeachPuff
        Me.Button129.BackgroundImage = CType(resources.GetObject("Button129.BackgroundImage"), System.Drawing.Image)
        Me.Button129.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button129.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button129.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button129.Location = New System.Drawing.Point(352, 260)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(35, 22)
        Me.Button129.TabIndex = 343
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button128
        '
        Me.Button128.BackColor = System.Drawing.Color.PeachPuff
        Me.Button128.BackgroundImage = CType(resources.GetObject("Button128.BackgroundImage"), System.Drawing.Image)
        Me.Button128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button128.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button128.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button128.Location = New System.Drawing.Point(320, 260)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(35, 22)
        Me.Button128.TabIndex = 342
        Me.Button128.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.BackColor = System.Drawing.Color.PeachPuff
        Me.Button127.BackgroundImage = CType(resources.GetObject("Button127.BackgroundImage"), System.Drawing.Image)
        Me.Button127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button127.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button127.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button127.Location = New System.Drawing.Point(289, 260)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(35, 22)
        Me.Button127.TabIndex = 341
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button126
        '
        Me.Button126.BackColor = System.Drawing.Color.PeachPuff
        Me.Button126.BackgroundImage = CType(resources.GetObject("Button126.BackgroundImage"), System.Drawing.Image)
        Me.Button126.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button126.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button126.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button126.Location = New System.Drawing.Point(258, 260)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(35, 22)
        Me.Button126.TabIndex = 340
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.BackColor = System.Drawing.Color.PeachPuff
        Me.Button125.BackgroundImage = CType(resources.GetObject("Button125.BackgroundImage"), System.Drawing.Image)
        Me.Button125.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button125.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button125.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button125.Location = New System.Drawing.Point(228, 260)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(35, 22)
        Me.Button125.TabIndex = 339
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.PeachPuff
        Me.Button124.BackgroundImage = CType(resources.GetObject("Button124.BackgroundImage"), System.Drawing.Image)
        Me.Button124.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button124.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button124.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button124.Location = New System.Drawing.Point(197, 260)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(35, 22)
        Me.Button124.TabIndex = 338
        Me.Button124.UseVisualStyleBackColor = True
        '
        'Button123
        '
        Me.Button123.BackColor = System.Drawing.Color.PeachPuff
        Me.Button123.BackgroundImage = CType(resources.GetObject("Button123.BackgroundImage"), System.Drawing.Image)
        Me.Button123.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button123.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button123.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button123.Location = New System.Drawing.Point(167, 260)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(35, 22)
        Me.Button123.TabIndex = 337
        Me.Button123.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.BackColor = System.Drawing.Color.PeachPuff
        Me.Button122.BackgroundImage = CType(resources.GetObject("Button122.BackgroundImage"), System.Drawing.Image)
        Me.Button122.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button122.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button122.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button122.Location = New System.Drawing.Point(136, 260)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(35, 22)
        Me.Button122.TabIndex = 336
        Me.Button122.UseVisualStyleBackColor = True
        '
        'Button121
        '
        Me.Button121.BackColor = System.Drawing.Color.PeachPuff
        Me.Button121.BackgroundImage = CType(resources.GetObject("Button121.BackgroundImage"), System.Drawing.Image)
        Me.Button121.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button121.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button121.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button121.Location = New System.Drawing.Point(175, 251)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(35, 22)
        Me.Button121.TabIndex = 335
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.PeachPuff
        Me.Button120.BackgroundImage = CType(resources.GetObject("Button120.BackgroundImage"), System.Drawing.Image)
        Me.Button120.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button120.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button120.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button120.Location = New System.Drawing.Point(101, 260)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(35, 22)
        Me.Button120.TabIndex = 334
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.PeachPuff
        Me.Button119.BackgroundImage = CType(resources.GetObject("Button119.BackgroundImage"), System.Drawing.Image)
        Me.Button119.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button119.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button119.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button119.Location = New System.Drawing.Point(70, 260)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(35, 22)
        Me.Button119.TabIndex = 333
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.PeachPuff
        Me.Button118.BackgroundImage = CType(resources.GetObject("Button118.BackgroundImage"), System.Drawing.Image)
        Me.Button118.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button118.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button118.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button118.Location = New System.Drawing.Point(39, 260)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(35, 22)
        Me.Button118.TabIndex = 332
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.PeachPuff
        Me.Button117.BackgroundImage = CType(resources.GetObject("Button117.BackgroundImage"), System.Drawing.Image)
        Me.Button117.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button117.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button117.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button117.Location = New System.Drawing.Point(9, 260)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(35, 22)
        Me.Button117.TabIndex = 331
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.PeachPuff
        Me.Button116.BackgroundImage = CType(resources.GetObject("Button116.BackgroundImage"), System.Drawing.Image)
        Me.Button116.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button116.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button116.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button116.Location = New System.Drawing.Point(-23, 260)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(35, 22)
        Me.Button116.TabIndex = 330
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.PeachPuff
        Me.Button115.BackgroundImage = CType(resources.GetObject("Button115.BackgroundImage"), System.Drawing.Image)
        Me.Button115.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button115.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button115.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button115.Location = New System.Drawing.Point(-54, 260)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(35, 22)
        Me.Button115.TabIndex = 329
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.PeachPuff
        Me.Button114.BackgroundImage = CType(resources.GetObject("Button114.BackgroundImage"), System.Drawing.Image)
        Me.Button114.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button114.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button114.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button114.Location = New System.Drawing.Point(569, 243)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(35, 22)
        Me.Button114.TabIndex = 328
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.PeachPuff
        Me.Button113.BackgroundImage = CType(resources.GetObject("Button113.BackgroundImage"), System.Drawing.Image)
        Me.Button113.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button113.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button113.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button113.Location = New System.Drawing.Point(528, 243)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(35, 22)
        Me.Button113.TabIndex = 327
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.PeachPuff
        Me.Button112.BackgroundImage = CType(resources.GetObject("Button112.BackgroundImage"), System.Drawing.Image)
        Me.Button112.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button112.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button112.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button112.Location = New System.Drawing.Point(487, 243)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(35, 22)
        Me.Button112.TabIndex = 326
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.PeachPuff
        Me.Button111.BackgroundImage = CType(resources.GetObject("Button111.BackgroundImage"), System.Drawing.Image)
        Me.Button111.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button111.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button111.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button111.Location = New System.Drawing.Point(446, 243)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(35, 22)
        Me.Button111.TabIndex = 325
        Me.Button111.UseVisualStyleBackColor = True
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.PeachPuff
        Me.Button110.BackgroundImage = CType(resources.GetObject("Button110.BackgroundImage"), System.Drawing.Image)
        Me.Button110.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button110.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button110.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button110.Location = New System.Drawing.Point(410, 243)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(35, 22)
        Me.Button110.TabIndex = 324
        Me.Button110.UseVisualStyleBackColor = True
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.PeachPuff
        Me.Button109.BackgroundImage = CType(resources.GetObject("Button109.BackgroundImage"), System.Drawing.Image)
        Me.Button109.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button109.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button109.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button109.Location = New System.Drawing.Point(370, 243)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(35, 22)
        Me.Button109.TabIndex = 323
        Me.Button109.UseVisualStyleBackColor = True
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.PeachPuff
        Me.Button108.BackgroundImage = CType(resources.GetObject("Button108.BackgroundImage"), System.Drawing.Image)
        Me.Button108.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button108.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button108.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button108.Location = New System.Drawing.Point(340, 243)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(35, 22)
        Me.Button108.TabIndex = 322
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.PeachPuff
        Me.Button107.BackgroundImage = CType(resources.GetObject("Button107.BackgroundImage"), System.Drawing.Image)
        Me.Button107.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button107.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button107.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button107.Location = New System.Drawing.Point(311, 243)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(35, 22)
        Me.Button107.TabIndex = 321
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.PeachPuff
        Me.Button106.BackgroundImage = CType(resources.GetObject("Button106.BackgroundImage"), System.Drawing.Image)
        Me.Button106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button106.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button106.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button106.Location = New System.Drawing.Point(279, 243)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(35, 22)
        Me.Button106.TabIndex = 320
        Me.Button106.UseVisualStyleBackColor = True
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.PeachPuff
        Me.Button105.BackgroundImage = CType(resources.GetObject("Button105.BackgroundImage"), System.Drawing.Image)
        Me.Button105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button105.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button105.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button105.Location = New System.Drawing.Point(248, 243)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(35, 22)
        Me.Button105.TabIndex = 319
        Me.Button105.UseVisualStyleBackColor = True
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.PeachPuff
        Me.Button104.BackgroundImage = CType(resources.GetObject("Button104.BackgroundImage"), System.Drawing.Image)
        Me.Button104.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button104.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button104.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button104.Location = New System.Drawing.Point(217, 243)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(35, 22)
        Me.Button104.TabIndex = 318
        Me.Button104.UseVisualStyleBackColor = True
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.PeachPuff
        Me.Button103.BackgroundImage = CType(resources.GetObject("Button103.BackgroundImage"), System.Drawing.Image)
        Me.Button103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button103.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button103.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button103.Location = New System.Drawing.Point(187, 243)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(35, 22)
        Me.Button103.TabIndex = 317
        Me.Button103.UseVisualStyleBackColor = True
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.PeachPuff
        Me.Button102.BackgroundImage = CType(resources.GetObject("Button102.BackgroundImage"), System.Drawing.Image)
        Me.Button102.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button102.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button102.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button102.Location = New System.Drawing.Point(156, 243)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(35, 22)
        Me.Button102.TabIndex = 316
        Me.Button102.UseVisualStyleBackColor = True
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.PeachPuff
        Me.Button101.BackgroundImage = CType(resources.GetObject("Button101.BackgroundImage"), System.Drawing.Image)
        Me.Button101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button101.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button101.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button101.Location = New System.Drawing.Point(126, 243)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(35, 22)
        Me.Button101.TabIndex = 315
        Me.Button101.UseVisualStyleBackColor = True
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.PeachPuff
        Me.Button100.BackgroundImage = CType(resources.GetObject("Button100.BackgroundImage"), System.Drawing.Image)
        Me.Button100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button100.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button100.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button100.Location = New System.Drawing.Point(93, 243)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(35, 22)
        Me.Button100.TabIndex = 314
        Me.Button100.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.PeachPuff
        Me.Button99.BackgroundImage = CType(resources.GetObject("Button99.BackgroundImage"), System.Drawing.Image)
        Me.Button99.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button99.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button99.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button99.Location = New System.Drawing.Point(60, 243)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(35, 22)
        Me.Button99.TabIndex = 313
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.PeachPuff
        Me.Button98.BackgroundImage = CType(resources.GetObject("Button98.BackgroundImage"), System.Drawing.Image)
        Me.Button98.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button98.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button98.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.Location = New System.Drawing.Point(28, 243)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(35, 22)
        Me.Button98.TabIndex = 312
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.PeachPuff
        Me.Button97.BackgroundImage = CType(resources.GetObject("Button97.BackgroundImage"), System.Drawing.Image)
        Me.Button97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button97.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button97.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.Location = New System.Drawing.Point(-13, 243)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(35, 22)
        Me.Button97.TabIndex = 311
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.PeachPuff
        Me.Button96.BackgroundImage = CType(resources.GetObject("Button96.BackgroundImage"), System.Drawing.Image)
        Me.Button96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button96.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button96.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button96.Location = New System.Drawing.Point(-54, 243)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(35, 22)
        Me.Button96.TabIndex = 310
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.PeachPuff
        Me.Button95.BackgroundImage = CType(resources.GetObject("Button95.BackgroundImage"), System.Drawing.Image)
        Me.Button95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button95.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button95.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.Location = New System.Drawing.Point(553, 223)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(35, 22)
        Me.Button95.TabIndex = 309
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.PeachPuff
        Me.Button94.BackgroundImage = CType(resources.GetObject("Button94.BackgroundImage"), System.Drawing.Image)
        Me.Button94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button94.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button94.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.Location = New System.Drawing.Point(512, 223)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(35, 22)
        Me.Button94.TabIndex = 308
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.PeachPuff
        Me.Button93.BackgroundImage = CType(resources.GetObject("Button93.BackgroundImage"), System.Drawing.Image)
        Me.Button93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button93.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button93.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button93.Location = New System.Drawing.Point(471, 223)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(35, 22)
        Me.Button93.TabIndex = 307
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.PeachPuff
        Me.Button92.BackgroundImage = CType(resources.GetObject("Button92.BackgroundImage"), System.Drawing.Image)
        Me.Button92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button92.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button92.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.Location = New System.Drawing.Point(440, 223)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(35, 22)
        Me.Button92.TabIndex = 306
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.PeachPuff
        Me.Button91.BackgroundImage = CType(resources.GetObject("Button91.BackgroundImage"), System.Drawing.Image)
        Me.Button91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button91.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button91.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.Location = New System.Drawing.Point(405, 223)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(35, 22)
        Me.Button91.TabIndex = 305
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.PeachPuff
        Me.Button90.BackgroundImage = CType(resources.GetObject("Button90.BackgroundImage"), System.Drawing.Image)
        Me.Button90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button90.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button90.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button90.Location = New System.Drawing.Point(370, 223)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(35, 22)
        Me.Button90.TabIndex = 304
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.PeachPuff
        Me.Button89.BackgroundImage = CType(resources.GetObject("Button89.BackgroundImage"), System.Drawing.Image)
        Me.Button89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button89.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.Location = New System.Drawing.Point(340, 223)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(35, 22)
        Me.Button89.TabIndex = 303
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.PeachPuff
        Me.Button88.BackgroundImage = CType(resources.GetObject("Button88.BackgroundImage"), System.Drawing.Image)
        Me.Button88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button88.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button88.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.Location = New System.Drawing.Point(308, 223)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(35, 22)
        Me.Button88.TabIndex = 302
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.PeachPuff
        Me.Button87.BackgroundImage = CType(resources.GetObject("Button87.BackgroundImage"), System.Drawing.Image)
        Me.Button87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button87.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button87.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.Location = New System.Drawing.Point(270, 223)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(35, 22)
        Me.Button87.TabIndex = 301
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.PeachPuff
        Me.Button86.BackgroundImage = CType(resources.GetObject("Button86.BackgroundImage"), System.Drawing.Image)
        Me.Button86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button86.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button86.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.Location = New System.Drawing.Point(238, 223)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(35, 22)
        Me.Button86.TabIndex = 300
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.PeachPuff
        Me.Button85.BackgroundImage = CType(resources.GetObject("Button85.BackgroundImage"), System.Drawing.Image)
        Me.Button85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button85.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button85.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.Location = New System.Drawing.Point(197, 223)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(35, 22)
        Me.Button85.TabIndex = 299
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.PeachPuff
        Me.Button84.BackgroundImage = CType(resources.GetObject("Button84.BackgroundImage"), System.Drawing.Image)
        Me.Button84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button84.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button84.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.Location = New System.Drawing.Point(167, 223)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(35, 22)
        Me.Button84.TabIndex = 298
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.PeachPuff
        Me.Button83.BackgroundImage = CType(resources.GetObject("Button83.BackgroundImage"), System.Drawing.Image)
        Me.Button83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button83.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button83.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.Location = New System.Drawing.Point(134, 223)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(35, 22)
        Me.Button83.TabIndex = 297
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.PeachPuff
        Me.Button82.BackgroundImage = CType(resources.GetObject("Button82.BackgroundImage"), System.Drawing.Image)
        Me.Button82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button82.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button82.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.Location = New System.Drawing.Point(101, 223)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(35, 22)
        Me.Button82.TabIndex = 296
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.PeachPuff
        Me.Button81.BackgroundImage = CType(resources.GetObject("Button81.BackgroundImage"), System.Drawing.Image)
        Me.Button81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button81.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.Location = New System.Drawing.Point(70, 223)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(35, 22)
        Me.Button81.TabIndex = 295
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.PeachPuff
        Me.Button80.BackgroundImage = CType(resources.GetObject("Button80.BackgroundImage"), System.Drawing.Image)
        Me.Button80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button80.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button80.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.Location = New System.Drawing.Point(39, 223)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(35, 22)
        Me.Button80.TabIndex = 294
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.PeachPuff
        Me.Button79.BackgroundImage = CType(resources.GetObject("Button79.BackgroundImage"), System.Drawing.Image)
        Me.Button79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.Location = New System.Drawing.Point(9, 223)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(35, 22)
        Me.Button79.TabIndex = 293
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.PeachPuff
        Me.Button78.BackgroundImage = CType(resources.GetObject("Button78.BackgroundImage"), System.Drawing.Image)
        Me.Button78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button78.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.Location = New System.Drawing.Point(-23, 223)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(35, 22)
        Me.Button78.TabIndex = 292
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.PeachPuff
        Me.Button77.BackgroundImage = CType(resources.GetObject("Button77.BackgroundImage"), System.Drawing.Image)
        Me.Button77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button77.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button77.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.Location = New System.Drawing.Point(-54, 223)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(35, 22)
        Me.Button77.TabIndex = 291
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.PeachPuff
        Me.Button76.BackgroundImage = CType(resources.GetObject("Button76.BackgroundImage"), System.Drawing.Image)
        Me.Button76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button76.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button76.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.Location = New System.Drawing.Point(542, 201)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(35, 22)
        Me.Button76.TabIndex = 290
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.PeachPuff
        Me.Button75.BackgroundImage = CType(resources.GetObject("Button75.BackgroundImage"), System.Drawing.Image)
        Me.Button75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button75.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button75.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.Location = New System.Drawing.Point(501, 204)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(35, 22)
        Me.Button75.TabIndex = 289
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.PeachPuff
        Me.Button74.BackgroundImage = CType(resources.GetObject("Button74.BackgroundImage"), System.Drawing.Image)
        Me.Button74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button74.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.Location = New System.Drawing.Point(471, 204)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(35, 22)
        Me.Button74.TabIndex = 288
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.PeachPuff
        Me.Button73.BackgroundImage = CType(resources.GetObject("Button73.BackgroundImage"), System.Drawing.Image)
        Me.Button73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button73.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button73.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.Location = New System.Drawing.Point(438, 201)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(35, 22)
        Me.Button73.TabIndex = 287
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.PeachPuff
        Me.Button72.BackgroundImage = CType(resources.GetObject("Button72.BackgroundImage"), System.Drawing.Image)
        Me.Button72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.Location = New System.Drawing.Point(397, 204)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(35, 22)
        Me.Button72.TabIndex = 286
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.PeachPuff
        Me.Button71.BackgroundImage = CType(resources.GetObject("Button71.BackgroundImage"), System.Drawing.Image)
        Me.Button71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.Location = New System.Drawing.Point(361, 204)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(35, 22)
        Me.Button71.TabIndex = 285
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.PeachPuff
        Me.Button70.BackgroundImage = CType(resources.GetObject("Button70.BackgroundImage"), System.Drawing.Image)
        Me.Button70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button70.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.Location = New System.Drawing.Point(329, 206)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(35, 22)
        Me.Button70.TabIndex = 284
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.PeachPuff
        Me.Button69.BackgroundImage = CType(resources.GetObject("Button69.BackgroundImage"), System.Drawing.Image)
        Me.Button69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button69.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.Location = New System.Drawing.Point(288, 205)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(35, 22)
        Me.Button69.TabIndex = 283
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.PeachPuff
        Me.Button68.BackgroundImage = CType(resources.GetObject("Button68.BackgroundImage"), System.Drawing.Image)
        Me.Button68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button68.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.Location = New System.Drawing.Point(258, 204)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(35, 22)
        Me.Button68.TabIndex = 282
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.PeachPuff
        Me.Button67.BackgroundImage = CType(resources.GetObject("Button67.BackgroundImage"), System.Drawing.Image)
        Me.Button67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button67.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button67.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.Location = New System.Drawing.Point(228, 201)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(35, 22)
        Me.Button67.TabIndex = 281
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.PeachPuff
        Me.Button66.BackgroundImage = CType(resources.GetObject("Button66.BackgroundImage"), System.Drawing.Image)
        Me.Button66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button66.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.Location = New System.Drawing.Point(197, 201)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(35, 22)
        Me.Button66.TabIndex = 280
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.PeachPuff
        Me.Button65.BackgroundImage = CType(resources.GetObject("Button65.BackgroundImage"), System.Drawing.Image)
        Me.Button65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.Location = New System.Drawing.Point(167, 201)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(35, 22)
        Me.Button65.TabIndex = 279
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.PeachPuff
        Me.Button64.BackgroundImage = CType(resources.GetObject("Button64.BackgroundImage"), System.Drawing.Image)
        Me.Button64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.Location = New System.Drawing.Point(136, 201)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(35, 22)
        Me.Button64.TabIndex = 278
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.PeachPuff
        Me.Button63.BackgroundImage = CType(resources.GetObject("Button63.BackgroundImage"), System.Drawing.Image)
        Me.Button63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.Location = New System.Drawing.Point(101, 201)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(35, 22)
        Me.Button63.TabIndex = 277
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.PeachPuff
        Me.Button62.BackgroundImage = CType(resources.GetObject("Button62.BackgroundImage"), System.Drawing.Image)
        Me.Button62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.Location = New System.Drawing.Point(70, 201)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(35, 22)
        Me.Button62.TabIndex = 276
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.PeachPuff
        Me.Button61.BackgroundImage = CType(resources.GetObject("Button61.BackgroundImage"), System.Drawing.Image)
        Me.Button61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.Location = New System.Drawing.Point(39, 201)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(35, 22)
        Me.Button61.TabIndex = 275
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.PeachPuff
        Me.Button60.BackgroundImage = CType(resources.GetObject("Button60.BackgroundImage"), System.Drawing.Image)
        Me.Button60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.Location = New System.Drawing.Point(9, 204)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(35, 22)
        Me.Button60.TabIndex = 274
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.PeachPuff
        Me.Button59.BackgroundImage = CType(resources.GetObject("Button59.BackgroundImage"), System.Drawing.Image)
        Me.Button59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.Location = New System.Drawing.Point(-21, 205)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(35, 22)
        Me.Button59.TabIndex = 273
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.PeachPuff
        Me.Button58.BackgroundImage = CType(resources.GetObject("Button58.BackgroundImage"), System.Drawing.Image)
        Me.Button58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.Location = New System.Drawing.Point(-54, 201)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(35, 22)
        Me.Button58.TabIndex = 272
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.PeachPuff
        Me.Button57.BackgroundImage = CType(resources.GetObject("Button57.BackgroundImage"), System.Drawing.Image)
        Me.Button57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.Location = New System.Drawing.Point(515, 185)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(35, 22)
        Me.Button57.TabIndex = 271
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.PeachPuff
        Me.Button56.BackgroundImage = CType(resources.GetObject("Button56.BackgroundImage"), System.Drawing.Image)
        Me.Button56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.Location = New System.Drawing.Point(471, 183)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(35, 22)
        Me.Button56.TabIndex = 270
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.PeachPuff
        Me.Button55.BackgroundImage = CType(resources.GetObject("Button55.BackgroundImage"), System.Drawing.Image)
        Me.Button55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.Location = New System.Drawing.Point(440, 185)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(35, 22)
        Me.Button55.TabIndex = 269
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.PeachPuff
        Me.Button54.BackgroundImage = CType(resources.GetObject("Button54.BackgroundImage"), System.Drawing.Image)
        Me.Button54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.Location = New System.Drawing.Point(413, 185)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(35, 22)
        Me.Button54.TabIndex = 268
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.PeachPuff
        Me.Button53.BackgroundImage = CType(resources.GetObject("Button53.BackgroundImage"), System.Drawing.Image)
        Me.Button53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.Location = New System.Drawing.Point(381, 185)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(35, 22)
        Me.Button53.TabIndex = 267
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.PeachPuff
        Me.Button52.BackgroundImage = CType(resources.GetObject("Button52.BackgroundImage"), System.Drawing.Image)
        Me.Button52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.Location = New System.Drawing.Point(349, 185)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(35, 22)
        Me.Button52.TabIndex = 266
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.PeachPuff
        Me.Button51.BackgroundImage = CType(resources.GetObject("Button51.BackgroundImage"), System.Drawing.Image)
        Me.Button51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.Location = New System.Drawing.Point(317, 185)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(35, 22)
        Me.Button51.TabIndex = 265
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.PeachPuff
        Me.Button50.BackgroundImage = CType(resources.GetObject("Button50.BackgroundImage"), System.Drawing.Image)
        Me.Button50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.Location = New System.Drawing.Point(288, 183)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(35, 22)
        Me.Button50.TabIndex = 264
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.PeachPuff
        Me.Button49.BackgroundImage = CType(resources.GetObject("Button49.BackgroundImage"), System.Drawing.Image)
        Me.Button49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.Location = New System.Drawing.Point(258, 185)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(35, 22)
        Me.Button49.TabIndex = 263
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.PeachPuff
        Me.Button48.BackgroundImage = CType(resources.GetObject("Button48.BackgroundImage"), System.Drawing.Image)
        Me.Button48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.Location = New System.Drawing.Point(228, 183)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(35, 22)
        Me.Button48.TabIndex = 262
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.PeachPuff
        Me.Button47.BackgroundImage = CType(resources.GetObject("Button47.BackgroundImage"), System.Drawing.Image)
        Me.Button47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.Location = New System.Drawing.Point(197, 184)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(35, 22)
        Me.Button47.TabIndex = 261
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.PeachPuff
        Me.Button46.BackgroundImage = CType(resources.GetObject("Button46.BackgroundImage"), System.Drawing.Image)
        Me.Button46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Location = New System.Drawing.Point(167, 183)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(35, 22)
        Me.Button46.TabIndex = 260
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.PeachPuff
        Me.Button45.BackgroundImage = CType(resources.GetObject("Button45.BackgroundImage"), System.Drawing.Image)
        Me.Button45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.Location = New System.Drawing.Point(136, 185)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(35, 22)
        Me.Button45.TabIndex = 259
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.PeachPuff
        Me.Button44.BackgroundImage = CType(resources.GetObject("Button44.BackgroundImage"), System.Drawing.Image)
        Me.Button44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.Location = New System.Drawing.Point(101, 184)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(35, 22)
        Me.Button44.TabIndex = 258
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.PeachPuff
        Me.Button43.BackgroundImage = CType(resources.GetObject("Button43.BackgroundImage"), System.Drawing.Image)
        Me.Button43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(70, 185)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(35, 22)
        Me.Button43.TabIndex = 257
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.PeachPuff
        Me.Button42.BackgroundImage = CType(resources.GetObject("Button42.BackgroundImage"), System.Drawing.Image)
        Me.Button42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.Location = New System.Drawing.Point(39, 184)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(35, 22)
        Me.Button42.TabIndex = 256
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.PeachPuff
        Me.Button41.BackgroundImage = CType(resources.GetObject("Button41.BackgroundImage"), System.Drawing.Image)
        Me.Button41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.Location = New System.Drawing.Point(9, 185)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(35, 22)
        Me.Button41.TabIndex = 255
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.PeachPuff
        Me.Button40.BackgroundImage = CType(resources.GetObject("Button40.BackgroundImage"), System.Drawing.Image)
        Me.Button40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(-23, 185)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(35, 22)
        Me.Button40.TabIndex = 254
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.PeachPuff
        Me.Button39.BackgroundImage = CType(resources.GetObject("Button39.BackgroundImage"), System.Drawing.Image)
        Me.Button39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.Location = New System.Drawing.Point(-54, 184)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(35, 22)
        Me.Button39.TabIndex = 253
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.PeachPuff
        Me.Button38.BackgroundImage = CType(resources.GetObject("Button38.BackgroundImage"), System.Drawing.Image)
        Me.Button38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(501, 166)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(35, 22)
        Me.Button38.TabIndex = 252
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.PeachPuff
        Me.Button37.BackgroundImage = CType(resources.GetObject("Button37.BackgroundImage"), System.Drawing.Image)
        Me.Button37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.Location = New System.Drawing.Point(471, 166)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(35, 22)
        Me.Button37.TabIndex = 251
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.PeachPuff
        Me.Button36.BackgroundImage = CType(resources.GetObject("Button36.BackgroundImage"), System.Drawing.Image)
        Me.Button36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(440, 166)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(35, 22)
        Me.Button36.TabIndex = 250
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.PeachPuff
        Me.Button35.BackgroundImage = CType(resources.GetObject("Button35.BackgroundImage"), System.Drawing.Image)
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(410, 166)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(35, 22)
        Me.Button35.TabIndex = 249
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.PeachPuff
        Me.Button34.BackgroundImage = CType(resources.GetObject("Button34.BackgroundImage"), System.Drawing.Image)
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(381, 166)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(35, 22)
        Me.Button34.TabIndex = 248
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.PeachPuff
        Me.Button33.BackgroundImage = CType(resources.GetObject("Button33.BackgroundImage"), System.Drawing.Image)
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(349, 166)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(35, 22)
        Me.Button33.TabIndex = 247
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.PeachPuff
        Me.Button32.BackgroundImage = CType(resources.GetObject("Button32.BackgroundImage"), System.Drawing.Image)
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(317, 166)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(35, 22)
        Me.Button32.TabIndex = 246
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.PeachPuff
        Me.Button31.BackgroundImage = CType(resources.GetObject("Button31.BackgroundImage"), System.Drawing.Image)
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(288, 164)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(35, 22)
        Me.Button31.TabIndex = 245
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.PeachPuff
        Me.Button30.BackgroundImage = CType(resources.GetObject("Button30.BackgroundImage"), System.Drawing.Image)
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(258, 166)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(35, 22)
        Me.Button30.TabIndex = 244
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.PeachPuff
        Me.Button29.BackgroundImage = CType(resources.GetObject("Button29.BackgroundImage"), System.Drawing.Image)
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(228, 164)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(35, 22)
        Me.Button29.TabIndex = 243
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.PeachPuff
        Me.Button28.BackgroundImage = CType(resources.GetObject("Button28.BackgroundImage"), System.Drawing.Image)
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(197, 164)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(35, 22)
        Me.Button28.TabIndex = 242
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.PeachPuff
        Me.Button27.BackgroundImage = CType(resources.GetObject("Button27.BackgroundImage"), System.Drawing.Image)
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(167, 166)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(35, 22)
        Me.Button27.TabIndex = 241
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.PeachPuff
        Me.Button26.BackgroundImage = CType(resources.GetObject("Button26.BackgroundImage"), System.Drawing.Image)
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(136, 166)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(35, 22)
        Me.Button26.TabIndex = 240
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.PeachPuff
        Me.Button25.BackgroundImage = CType(resources.GetObject("Button25.BackgroundImage"), System.Drawing.Image)
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(101, 166)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(35, 22)
        Me.Button25.TabIndex = 239
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.PeachPuff
        Me.Button24.BackgroundImage = CType(resources.GetObject("Button24.BackgroundImage"), System.Drawing.Image)
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(70, 166)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(35, 22)
        Me.Button24.TabIndex = 238
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.PeachPuff
        Me.Button23.BackgroundImage = CType(resources.GetObject("Button23.BackgroundImage"), System.Drawing.Image)
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(39, 166)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(35, 22)
        Me.Button23.TabIndex = 237
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.PeachPuff
        Me.Button22.BackgroundImage = CType(resources.GetObject("Button22.BackgroundImage"), System.Drawing.Image)
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(9, 166)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(35, 22)
        Me.Button22.TabIndex = 236
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.PeachPuff
        Me.Button21.BackgroundImage = CType(resources.GetObject("Button21.BackgroundImage"), System.Drawing.Image)
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(-23, 166)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(35, 22)
        Me.Button21.TabIndex = 235
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.PeachPuff
        Me.Button20.BackgroundImage = CType(resources.GetObject("Button20.BackgroundImage"), System.Drawing.Image)
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(-54, 166)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(35, 22)
        Me.Button20.TabIndex = 234
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.PeachPuff
        Me.Button19.BackgroundImage = CType(resources.GetObject("Button19.BackgroundImage"), System.Drawing.Image)
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(501, 149)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(35, 22)
        Me.Button19.TabIndex = 233
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.PeachPuff
        Me.Button18.BackgroundImage = CType(resources.GetObject("Button18.BackgroundImage"), System.Drawing.Image)
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(471, 147)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(35, 22)
        Me.Button18.TabIndex = 232
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.PeachPuff
        Me.Button17.BackgroundImage = CType(resources.GetObject("Button17.BackgroundImage"), System.Drawing.Image)
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(440, 149)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(35, 22)
        Me.Button17.TabIndex = 231
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.PeachPuff
        Me.Button16.BackgroundImage = CType(resources.GetObject("Button16.BackgroundImage"), System.Drawing.Image)
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(410, 147)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(35, 22)
        Me.Button16.TabIndex = 230
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.PeachPuff
        Me.Button15.BackgroundImage = CType(resources.GetObject("Button15.BackgroundImage"), System.Drawing.Image)
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(381, 147)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(35, 22)
        Me.Button15.TabIndex = 229
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.PeachPuff
        Me.Button14.BackgroundImage = CType(resources.GetObject("Button14.BackgroundImage"), System.Drawing.Image)
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(349, 147)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(35, 22)
        Me.Button14.TabIndex = 228
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.PeachPuff
        Me.Button13.BackgroundImage = CType(resources.GetObject("Button13.BackgroundImage"), System.Drawing.Image)
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(317, 147)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(35, 22)
        Me.Button13.TabIndex = 227
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.PeachPuff
        Me.Button12.BackgroundImage = CType(resources.GetObject("Button12.BackgroundImage"), System.Drawing.Image)
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(288, 147)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(35, 22)
        Me.Button12.TabIndex = 226
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.PeachPuff
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(258, 147)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(35, 22)
        Me.Button11.TabIndex = 225
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.PeachPuff
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(228, 149)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(35, 22)
        Me.Button10.TabIndex = 224
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.PeachPuff
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(197, 149)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(35, 22)
        Me.Button9.TabIndex = 223
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.PeachPuff
        Me.Button8.BackgroundImage = CType(resources.GetObject("Button8.BackgroundImage"), System.Drawing.Image)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(167, 147)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(35, 22)
        Me.Button8.TabIndex = 222
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.PeachPuff
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(136, 149)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(35, 22)
        Me.Button7.TabIndex = 221
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.PeachPuff
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(101, 149)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(35, 22)
        Me.Button6.TabIndex = 220
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.PeachPuff
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(70, 149)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(35, 22)
        Me.Button5.TabIndex = 219
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.PeachPuff
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(39, 149)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(35, 22)
        Me.Button4.TabIndex = 218
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PeachPuff
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(9, 149)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(35, 22)
        Me.Button3.TabIndex = 217
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ZoomView
        '
        Me.ZoomView.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.ZoomView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ZoomView.Font = New System.Drawing.Font("Microsoft Sans Serif", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoomView.ForeColor = System.Drawing.Color.SaddleBrown
        Me.ZoomView.Location = New System.Drawing.Point(553, 117)
        Me.ZoomView.MaxLength = 1
        Me.ZoomView.Multiline = False
        Me.ZoomView.Name = "ZoomView"
        Me.ZoomView.ReadOnly = True
        Me.ZoomView.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.ZoomView.Size = New System.Drawing.Size(28, 28)
        Me.ZoomView.TabIndex = 216
        Me.ZoomView.Text = ""
        Me.ZoomView.WordWrap = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PeachPuff
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(-23, 149)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(35, 22)
        Me.Button2.TabIndex = 215
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PeachPuff
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(-54, 149)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 22)
        Me.Button1.TabIndex = 214
        Me.Button1.UseVisualStyleBackColor = False
        '
        'EditorFontSizeCombo
        '
        Me.EditorFontSizeCombo.BackColor = System.Drawing.Color.Chocolate
        Me.EditorFontSizeCombo.DropDownHeight = 50
        Me.EditorFontSizeCombo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.EditorFontSizeCombo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorFontSizeCombo.ForeColor = System.Drawing.Color.MistyRose
        Me.EditorFontSizeCombo.FormattingEnabled = True
        Me.EditorFontSizeCombo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.EditorFontSizeCombo.IntegralHeight = False
        Me.EditorFontSizeCombo.Location = New System.Drawing.Point(361, 20)
        Me.EditorFontSizeCombo.MaxDropDownItems = 10
        Me.EditorFontSizeCombo.Name = "EditorFontSizeCombo"
        Me.EditorFontSizeCombo.Size = New System.Drawing.Size(37, 24)
        Me.EditorFontSizeCombo.TabIndex = 213
        '
        'MinimizeButton
        '
        Me.MinimizeButton.BackgroundImage = CType(resources.GetObject("MinimizeButton.BackgroundImage"), System.Drawing.Image)
        Me.MinimizeButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MinimizeButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MinimizeButton.Location = New System.Drawing.Point(518, 25)
        Me.MinimizeButton.Name = "MinimizeButton"
        Me.MinimizeButton.Size = New System.Drawing.Size(25, 23)
        Me.MinimizeButton.TabIndex = 399
        Me.MinimizeButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.BackgroundImage = CType(resources.GetObject("CloseButton.BackgroundImage"), System.Drawing.Image)
        Me.CloseButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CloseButton.Location = New System.Drawing.Point(484, 21)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(25, 23)
        Me.CloseButton.TabIndex = 398
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(568, 337)
        Me.Controls.Add(Me.MinimizeButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.WordList)
        Me.Controls.Add(Me.SuggestionBox)
        Me.Controls.Add(Me.MenuListBox)
        Me.Controls.Add(Me.MenuButton)
        Me.Controls.Add(Me.ManglishDispay)
        Me.Controls.Add(Me.ManglishTextBox)
        Me.Controls.Add(Me.EditorTextBox)
        Me.Controls.Add(Me.AboutButton)
        Me.Controls.Add(Me.HelpButton)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.CopyButton)
        Me.Controls.Add(Me.ManglishFontSize)
        Me.Controls.Add(Me.Button171)
        Me.Controls.Add(Me.Button170)
        Me.Controls.Add(Me.Button169)
        Me.Controls.Add(Me.Button168)
        Me.Controls.Add(Me.Button167)
        Me.Controls.Add(Me.Button166)
        Me.Controls.Add(Me.Button165)
        Me.Controls.Add(Me.Button164)
        Me.Controls.Add(Me.Button163)
        Me.Controls.Add(Me.Button162)
        Me.Controls.Add(Me.Button161)
        Me.Controls.Add(Me.Button160)
        Me.Controls.Add(Me.Button159)
        Me.Controls.Add(Me.Button158)
        Me.Controls.Add(Me.Button157)
        Me.Controls.Add(Me.Button156)
        Me.Controls.Add(Me.Button155)
        Me.Controls.Add(Me.Button154)
        Me.Controls.Add(Me.Button153)
        Me.Controls.Add(Me.Button152)
        Me.Controls.Add(Me.Button151)
        Me.Controls.Add(Me.Button150)
        Me.Controls.Add(Me.Button149)
        Me.Controls.Add(Me.Button148)
        Me.Controls.Add(Me.Button147)
        Me.Controls.Add(Me.Button146)
        Me.Controls.Add(Me.Button145)
        Me.Controls.Add(Me.Button144)
        Me.Controls.Add(Me.Button143)
        Me.Controls.Add(Me.Button142)
        Me.Controls.Add(Me.Button141)
        Me.Controls.Add(Me.Button140)
        Me.Controls.Add(Me.Button139)
        Me.Controls.Add(Me.Button138)
        Me.Controls.Add(Me.Button137)
        Me.Controls.Add(Me.Button136)
        Me.Controls.Add(Me.Button135)
        Me.Controls.Add(Me.Button134)
        Me.Controls.Add(Me.Button133)
        Me.Controls.Add(Me.Button132)
        Me.Controls.Add(Me.Button131)
        Me.Controls.Add(Me.Button130)
        Me.Controls.Add(Me.Button129)
        Me.Controls.Add(Me.Button128)
        Me.Controls.Add(Me.Button127)
        Me.Controls.Add(Me.Button126)
        Me.Controls.Add(Me.Button125)
        Me.Controls.Add(Me.Button124)
        Me.Controls.Add(Me.Button123)
        Me.Controls.Add(Me.Button122)
        Me.Controls.Add(Me.Button121)
        Me.Controls.Add(Me.Button120)
        Me.Controls.Add(Me.Button119)
        Me.Controls.Add(Me.Button118)
        Me.Controls.Add(Me.Button117)
        Me.Controls.Add(Me.Button116)
        Me.Controls.Add(Me.Button115)
        Me.Controls.Add(Me.Button114)
        Me.Controls.Add(Me.Button113)
        Me.Controls.Add(Me.Button112)
        Me.Controls.Add(Me.Button111)
        Me.Controls.Add(Me.Button110)
        Me.Controls.Add(Me.Button109)
        Me.Controls.Add(Me.Button108)
        Me.Controls.Add(Me.Button107)
        Me.Controls.Add(Me.Button106)
        Me.Controls.Add(Me.Button105)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.Button103)
        Me.Controls.Add(Me.Button102)
        Me.Controls.Add(Me.Button101)
        Me.Controls.Add(Me.Button100)
        Me.Controls.Add(Me.Button99)
        Me.Controls.Add(Me.Button98)
        Me.Controls.Add(Me.Button97)
        Me.Controls.Add(Me.Button96)
        Me.Controls.Add(Me.Button95)
        Me.Controls.Add(Me.Button94)
        Me.Controls.Add(Me.Button93)
        Me.Controls.Add(Me.Button92)
        Me.Controls.Add(Me.Button91)
        Me.Controls.Add(Me.Button90)
        Me.Controls.Add(Me.Button89)
        Me.Controls.Add(Me.Button88)
        Me.Controls.Add(Me.Button87)
        Me.Controls.Add(Me.Button86)
        Me.Controls.Add(Me.Button85)
        Me.Controls.Add(Me.Button84)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.Button66)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ZoomView)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.EditorFontSizeCombo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MainForm"
        Me.TransparencyKey = System.Drawing.Color.Transparent
        CType(Me.MenuButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AboutButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HelpButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClearButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CopyButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button171 As System.Windows.Forms.Button
    Friend WithEvents Button170 As System.Windows.Forms.Button
    Friend WithEvents Button169 As System.Windows.Forms.Button
    Friend WithEvents Button168 As System.Windows.Forms.Button
    Friend WithEvents Button167 As System.Windows.Forms.Button
    Friend WithEvents Button166 As System.Windows.Forms.Button
    Friend WithEvents Button165 As System.Windows.Forms.Button
    Friend WithEvents Button164 As System.Windows.Forms.Button
    Friend WithEvents Button163 As System.Windows.Forms.Button
    Friend WithEvents Button162 As System.Windows.Forms.Button
    Friend WithEvents Button161 As System.Windows.Forms.Button
    Friend WithEvents Button160 As System.Windows.Forms.Button
    Friend WithEvents Button159 As System.Windows.Forms.Button
    Friend WithEvents Button158 As System.Windows.Forms.Button
    Friend WithEvents Button157 As System.Windows.Forms.Button
    Friend WithEvents Button156 As System.Windows.Forms.Button
    Friend WithEvents Button155 As System.Windows.Forms.Button
    Friend WithEvents Button154 As System.Windows.Forms.Button
    Friend WithEvents Button153 As System.Windows.Forms.Button
    Friend WithEvents Button152 As System.Windows.Forms.Button
    Friend WithEvents Button151 As System.Windows.Forms.Button
    Friend WithEvents Button150 As System.Windows.Forms.Button
    Friend WithEvents Button149 As System.Windows.Forms.Button
    Friend WithEvents Button148 As System.Windows.Forms.Button
    Friend WithEvents Button147 As System.Windows.Forms.Button
    Friend WithEvents Button146 As System.Windows.Forms.Button
    Friend WithEvents Button145 As System.Windows.Forms.Button
    Friend WithEvents Button144 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
End Class
