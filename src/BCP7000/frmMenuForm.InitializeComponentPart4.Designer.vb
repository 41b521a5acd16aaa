Partial Class frmMenuForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Property3
        '
        Me.Property3.Name = "Property3"
        Me.Property3.Size = New System.Drawing.Size(87, 29)
        Me.Property3.TabIndex = 72
        Me.Property3.Text = "More..."
        Me.Property3.UseVisualStyleBackColor = True
        '
        'Property2
        '
        Me.Property2.Enabled = False
        Me.Property2.Location = New System.Drawing.Point(803, 155)
        Me.Property2.Margin = New System.Windows.Forms.Padding(4)
        Me.Property2.Name = "Property2"
        Me.Property2.Size = New System.Drawing.Size(87, 29)
        Me.Property2.TabIndex = 71
        Me.Property2.Text = "More..."
        Me.Property2.UseVisualStyleBackColor = True
        '
        'cbMenuESC
        '
        Me.cbMenuESC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMenuESC.FormattingEnabled = True
        Me.cbMenuESC.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbMenuESC.Location = New System.Drawing.Point(95, 68)
        Me.cbMenuESC.Margin = New System.Windows.Forms.Padding(4)
        Me.cbMenuESC.Name = "cbMenuESC"
        Me.cbMenuESC.Size = New System.Drawing.Size(127, 26)
        Me.cbMenuESC.TabIndex = 3
        '
        'MaxLength8
        '
        Me.MaxLength8.Enabled = False
        Me.MaxLength8.Location = New System.Drawing.Point(712, 374)
        Me.MaxLength8.Margin = New System.Windows.Forms.Padding(4)
        Me.MaxLength8.Name = "MaxLength8"
        Me.MaxLength8.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength8.TabIndex = 70
        '
        'MaxLength7
        '
        Me.MaxLength7.Enabled = False
        Me.MaxLength7.Location = New System.Drawing.Point(712, 338)
        Me.MaxLength7.Margin = New System.Windows.Forms.Padding(4)
        Me.MaxLength7.Name = "MaxLength7"
        Me.MaxLength7.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength7.TabIndex = 69
        '
        'MaxLength6
        '
        Me.MaxLength6.Enabled = False
        Me.MaxLength6.Location = New System.Drawing.Point(712, 301)
        Me.MaxLength6.Margin = New System.Windows.Forms.Padding(4)
        Me.MaxLength6.Name = "MaxLength6"
        Me.MaxLength6.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength6.TabIndex = 68
        '
        'MaxLength4
        '
        Me.MaxLength4.Enabled = False
        Me.MaxLength4.Location = New System.Drawing.Point(712, 229)
        Me.MaxLength4.Margin = New System.Windows.Forms.Padding(4)
        Me.MaxLength4.Name = "MaxLength4"
        Me.MaxLength4.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength4.TabIndex = 66
        '
        'MaxLength5
        '
        Me.MaxLength5.Enabled = False
        Me.MaxLength5.Location = New System.Drawing.Point(712, 265)
        Me.MaxLength5.Margin = New System.Windows.Forms.Padding(4)
        Me.MaxLength5.Name = "MaxLength5"
        Me.MaxLength5.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength5.TabIndex = 67
        '
        'tbCaption
        '
        Me.tbCaption.Location = New System.Drawing.Point(95, 152)
        Me.tbCaption.Margin = New System.Windows.Forms.Padding(4)
        Me.tbCaption.MaxLength = 18
        Me.tbCaption.Name = "tbCaption"
        Me.tbCaption.Size = New System.Drawing.Size(231, 26)
        Me.tbCaption.TabIndex = 4
        '
        'bSaveCap
        '
        Me.bSaveCap.AutoSize = True
        Me.bSaveCap.Location = New System.Drawing.Point(51, 49)
        Me.bSaveCap.Margin = New System.Windows.Forms.Padding(4)
        Me.bSaveCap.Name = "bSaveCap"
        Me.bSaveCap.Size = New System.Drawing.Size(128, 23)
        Me.bSaveCap.TabIndex = 0
        Me.bSaveCap.Text = "Save Caption"
        Me.bSaveCap.UseVisualStyleBackColor = True
        '
        'MaxLength3
        '
        Me.MaxLength3.Enabled = False
        Me.MaxLength3.Location = New System.Drawing.Point(712, 192)
        Me.MaxLength3.Margin = New System.Windows.Forms.Padding(4)
        Me.MaxLength3.Name = "MaxLength3"
        Me.MaxLength3.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength3.TabIndex = 65
        '
        'MaxLength2
        '
        Me.MaxLength2.Enabled = False
        Me.MaxLength2.Location = New System.Drawing.Point(712, 156)
        Me.MaxLength2.Margin = New System.Windows.Forms.Padding(4)
        Me.MaxLength2.Name = "MaxLength2"
        Me.MaxLength2.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength2.TabIndex = 64
        '
        'label25
        '
        Me.label25.AutoSize = True
        Me.label25.Location = New System.Drawing.Point(25, 129)
        Me.label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(70, 19)
        Me.label25.TabIndex = 5
        Me.label25.Text = "Caption:"
        '
        'MaxLength1
        '
        Me.MaxLength1.Enabled = False
        Me.MaxLength1.Location = New System.Drawing.Point(712, 120)
        Me.MaxLength1.Margin = New System.Windows.Forms.Padding(4)
        Me.MaxLength1.Name = "MaxLength1"
        Me.MaxLength1.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength1.TabIndex = 63
        '
        'MinLength8
        '
        Me.MinLength8.Enabled = False
        Me.MinLength8.Location = New System.Drawing.Point(624, 374)
        Me.MinLength8.Margin = New System.Windows.Forms.Padding(4)
        Me.MinLength8.Name = "MinLength8"
        Me.MinLength8.Size = New System.Drawing.Size(65, 26)
        Me.MinLength8.TabIndex = 62
        '
        'MinLength7
        '
        Me.MinLength7.Enabled = False
        Me.MinLength7.Location = New System.Drawing.Point(624, 338)
        Me.MinLength7.Margin = New System.Windows.Forms.Padding(4)
        Me.MinLength7.Name = "MinLength7"
        Me.MinLength7.Size = New System.Drawing.Size(65, 26)
        Me.MinLength7.TabIndex = 61
        '
        'MinLength6
        '
        Me.MinLength6.Enabled = False
        Me.MinLength6.Location = New System.Drawing.Point(624, 301)
        Me.MinLength6.Margin = New System.Windows.Forms.Padding(4)
        Me.MinLength6.Name = "MinLength6"
        Me.MinLength6.Size = New System.Drawing.Size(65, 26)
        Me.MinLength6.TabIndex = 60
        '
        'MinLength5
        '
        Me.MinLength5.Enabled = False
        Me.MinLength5.Location = New System.Drawing.Point(624, 265)
        Me.MinLength5.Margin = New System.Windows.Forms.Padding(4)
        Me.MinLength5.Name = "MinLength5"
        Me.MinLength5.Size = New System.Drawing.Size(65, 26)
        Me.MinLength5.TabIndex = 59
        '
        'MinLength3
        '
        Me.MinLength3.Enabled = False
        Me.MinLength3.Location = New System.Drawing.Point(624, 192)
        Me.MinLength3.Margin = New System.Windows.Forms.Padding(4)
        Me.MinLength3.Name = "MinLength3"
        Me.MinLength3.Size = New System.Drawing.Size(65, 26)
        Me.MinLength3.TabIndex = 57
        '
        'MinLength4
        '
        Me.MinLength4.Enabled = False
        Me.MinLength4.Location = New System.Drawing.Point(624, 229)
        Me.MinLength4.Margin = New System.Windows.Forms.Padding(4)
        Me.MinLength4.Name = "MinLength4"
        Me.MinLength4.Size = New System.Drawing.Size(65, 26)
        Me.MinLength4.TabIndex = 58
        '
        'MinLength2
        '
        Me.MinLength2.Enabled = False
        Me.MinLength2.Location = New System.Drawing.Point(624, 156)
        Me.MinLength2.Margin = New System.Windows.Forms.Padding(4)
        Me.MinLength2.Name = "MinLength2"
        Me.MinLength2.Size = New System.Drawing.Size(65, 26)
        Me.MinLength2.TabIndex = 56
        '
        'DataSource8
        '
        Me.DataSource8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource8.Enabled = False
        Me.DataSource8.FormattingEnabled = True
        Me.DataSource8.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource8.Location = New System.Drawing.Point(488, 371)
        Me.DataSource8.Margin = New System.Windows.Forms.Padding(4)
        Me.DataSource8.Name = "DataSource8"
        Me.DataSource8.Size = New System.Drawing.Size(109, 26)
        Me.DataSource8.TabIndex = 55
        '
        'DataSource7
        '
        Me.DataSource7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource7.Enabled = False
        Me.DataSource7.FormattingEnabled = True
        Me.DataSource7.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource7.Location = New System.Drawing.Point(488, 335)
        Me.DataSource7.Margin = New System.Windows.Forms.Padding(4)
        Me.DataSource7.Name = "DataSource7"
        Me.DataSource7.Size = New System.Drawing.Size(109, 26)
        Me.DataSource7.TabIndex = 54
        '
        'bSaveSel
        '
        Me.bSaveSel.AutoSize = True
        Me.bSaveSel.Location = New System.Drawing.Point(51, 81)
        Me.bSaveSel.Margin = New System.Windows.Forms.Padding(4)
        Me.bSaveSel.Name = "bSaveSel"
        Me.bSaveSel.Size = New System.Drawing.Size(171, 23)
        Me.bSaveSel.TabIndex = 1
        Me.bSaveSel.Text = "Save Selected Item"
        Me.bSaveSel.UseVisualStyleBackColor = True
        '
        'DataSource6
        '
        Me.DataSource6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource6.Enabled = False
        Me.DataSource6.FormattingEnabled = True
        Me.DataSource6.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource6.Location = New System.Drawing.Point(488, 299)
        Me.DataSource6.Margin = New System.Windows.Forms.Padding(4)
        Me.DataSource6.Name = "DataSource6"
        Me.DataSource6.Size = New System.Drawing.Size(109, 26)
        Me.DataSource6.TabIndex = 53
        '
        'DataSource5
        '
        Me.DataSource5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource5.Enabled = False
        Me.DataSource5.FormattingEnabled = True
        Me.DataSource5.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource5.Location = New System.Drawing.Point(488, 262)
        Me.DataSource5.Margin = New System.Windows.Forms.Padding(4)
        Me.DataSource5.Name = "DataSource5"
        Me.DataSource5.Size = New System.Drawing.Size(109, 26)
        Me.DataSource5.TabIndex = 52
        '
        'DataSource4
        '
        Me.DataSource4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource4.Enabled = False
        Me.DataSource4.FormattingEnabled = True
        Me.DataSource4.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource4.Location = New System.Drawing.Point(488, 226)
        Me.DataSource4.Margin = New System.Windows.Forms.Padding(4)
        Me.DataSource4.Name = "DataSource4"
        Me.DataSource4.Size = New System.Drawing.Size(109, 26)
        Me.DataSource4.TabIndex = 51
        '
        'DataSource3
        '
        Me.DataSource3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource3.Enabled = False
        Me.DataSource3.FormattingEnabled = True
        Me.DataSource3.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource3.Location = New System.Drawing.Point(488, 190)
        Me.DataSource3.Margin = New System.Windows.Forms.Padding(4)
        Me.DataSource3.Name = "DataSource3"
        Me.DataSource3.Size = New System.Drawing.Size(109, 26)
        Me.DataSource3.TabIndex = 50
        '
        'DataSource2
        '
        Me.DataSource2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource2.Enabled = False
        Me.DataSource2.FormattingEnabled = True
        Me.DataSource2.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource2.Location = New System.Drawing.Point(487, 154)
        Me.DataSource2.Margin = New System.Windows.Forms.Padding(4)
        Me.DataSource2.Name = "DataSource2"
        Me.DataSource2.Size = New System.Drawing.Size(109, 26)
        Me.DataSource2.TabIndex = 49
        '
        'Prompt8
        '
        Me.Prompt8.Enabled = False
        Me.Prompt8.Location = New System.Drawing.Point(205, 372)
        Me.Prompt8.Margin = New System.Windows.Forms.Padding(4)
        Me.Prompt8.MaxLength = 18
        Me.Prompt8.Name = "Prompt8"
        Me.Prompt8.Size = New System.Drawing.Size(265, 26)
        Me.Prompt8.TabIndex = 48
        '
        'Prompt7
        '
        Me.Prompt7.Enabled = False
        Me.Prompt7.Location = New System.Drawing.Point(205, 336)
        Me.Prompt7.Margin = New System.Windows.Forms.Padding(4)
        Me.Prompt7.MaxLength = 18
        Me.Prompt7.Name = "Prompt7"
        Me.Prompt7.Size = New System.Drawing.Size(265, 26)
        Me.Prompt7.TabIndex = 47
        '
        'Prompt6
        '
        Me.Prompt6.Enabled = False
        Me.Prompt6.Location = New System.Drawing.Point(205, 300)
        Me.Prompt6.Margin = New System.Windows.Forms.Padding(4)
        Me.Prompt6.MaxLength = 18
        Me.Prompt6.Name = "Prompt6"
        Me.Prompt6.Size = New System.Drawing.Size(265, 26)
        Me.Prompt6.TabIndex = 46
        '
        'bPass
        '
        Me.bPass.AutoSize = True
        Me.bPass.Location = New System.Drawing.Point(51, 114)
        Me.bPass.Margin = New System.Windows.Forms.Padding(4)
        Me.bPass.Name = "bPass"
        Me.bPass.Size = New System.Drawing.Size(105, 23)
        Me.bPass.TabIndex = 2
        Me.bPass.Text = "Passdown"
        Me.bPass.UseVisualStyleBackColor = True
        '
        'Prompt5
        '
        Me.Prompt5.Enabled = False
        Me.Prompt5.Location = New System.Drawing.Point(205, 264)
        Me.Prompt5.Margin = New System.Windows.Forms.Padding(4)
        Me.Prompt5.MaxLength = 18
        Me.Prompt5.Name = "Prompt5"
        Me.Prompt5.Size = New System.Drawing.Size(265, 26)
        Me.Prompt5.TabIndex = 45
        '
        'Prompt4
        '
        Me.Prompt4.Enabled = False
        Me.Prompt4.Location = New System.Drawing.Point(205, 228)
        Me.Prompt4.Margin = New System.Windows.Forms.Padding(4)
        Me.Prompt4.MaxLength = 18
        Me.Prompt4.Name = "Prompt4"
        Me.Prompt4.Size = New System.Drawing.Size(265, 26)
        Me.Prompt4.TabIndex = 44
        '
        'Prompt3
        '
        Me.Prompt3.Enabled = False
        Me.Prompt3.Location = New System.Drawing.Point(205, 191)
        Me.Prompt3.Margin = New System.Windows.Forms.Padding(4)
        Me.Prompt3.MaxLength = 18
        Me.Prompt3.Name = "Prompt3"
        Me.Prompt3.Size = New System.Drawing.Size(265, 26)
        Me.Prompt3.TabIndex = 43
        '
        'tbItem4
        '
        Me.tbItem4.Location = New System.Drawing.Point(487, 164)
        Me.tbItem4.Margin = New System.Windows.Forms.Padding(4)
        Me.tbItem4.MaxLength = 18
        Me.tbItem4.Name = "tbItem4"
        Me.tbItem4.Size = New System.Drawing.Size(239, 26)
        Me.tbItem4.TabIndex = 10
        '
        'Prompt2
        '
        Me.Prompt2.Enabled = False
        Me.Prompt2.Location = New System.Drawing.Point(205, 155)
        Me.Prompt2.Margin = New System.Windows.Forms.Padding(4)
        Me.Prompt2.MaxLength = 18
        Me.Prompt2.Name = "Prompt2"
        Me.Prompt2.Size = New System.Drawing.Size(265, 26)
        Me.Prompt2.TabIndex = 42
        '
        'DataType8
        '
        Me.DataType8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType8.FormattingEnabled = True
        Me.DataType8.Items.AddRange(New Object() {"None", "Text", "Number", "Fix", "Prompt"})
        Me.DataType8.Location = New System.Drawing.Point(84, 371)
        Me.DataType8.Margin = New System.Windows.Forms.Padding(4)
        Me.DataType8.Name = "DataType8"
        Me.DataType8.Size = New System.Drawing.Size(100, 26)
        Me.DataType8.TabIndex = 41
        '
        'tbItem3
        '
        Me.tbItem3.Location = New System.Drawing.Point(487, 130)
        Me.tbItem3.Margin = New System.Windows.Forms.Padding(4)
        Me.tbItem3.MaxLength = 18
        Me.tbItem3.Name = "tbItem3"
        Me.tbItem3.Size = New System.Drawing.Size(239, 26)
        Me.tbItem3.TabIndex = 9
        '
        'tbItem2
        '
        Me.tbItem2.Location = New System.Drawing.Point(487, 98)
        Me.tbItem2.Margin = New System.Windows.Forms.Padding(4)
        Me.tbItem2.MaxLength = 18
        Me.tbItem2.Name = "tbItem2"
        Me.tbItem2.Size = New System.Drawing.Size(239, 26)
        Me.tbItem2.TabIndex = 8
        '
        'tbItem1
        '
        Me.tbItem1.Location = New System.Drawing.Point(487, 65)
        Me.tbItem1.Margin = New System.Windows.Forms.Padding(4)
        Me.tbItem1.MaxLength = 18
        Me.tbItem1.Name = "tbItem1"
        Me.tbItem1.Size = New System.Drawing.Size(239, 26)
        Me.tbItem1.TabIndex = 7
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.bPass)
        Me.groupBox1.Controls.Add(Me.bSaveSel)
        Me.groupBox1.Controls.Add(Me.bSaveCap)
        Me.groupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.groupBox1.Location = New System.Drawing.Point(44, 209)
        Me.groupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.groupBox1.Size = New System.Drawing.Size(297, 174)
        Me.groupBox1.TabIndex = 6
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Data"
        '
        'DataType7
        '
        Me.DataType7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType7.FormattingEnabled = True
        Me.DataType7.Items.AddRange(New Object() {"None", "Text", "Number", "Fix", "Prompt"})
        Me.DataType7.Location = New System.Drawing.Point(84, 335)
        Me.DataType7.Margin = New System.Windows.Forms.Padding(4)
        Me.DataType7.Name = "DataType7"
        Me.DataType7.Size = New System.Drawing.Size(100, 26)
        Me.DataType7.TabIndex = 40
        '
        'DataType6
        '
        Me.DataType6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType6.FormattingEnabled = True
        Me.DataType6.Items.AddRange(New Object() {"None", "Text", "Number", "Fix", "Prompt"})
        Me.DataType6.Location = New System.Drawing.Point(84, 299)
        Me.DataType6.Margin = New System.Windows.Forms.Padding(4)
        Me.DataType6.Name = "DataType6"
        Me.DataType6.Size = New System.Drawing.Size(100, 26)
        Me.DataType6.TabIndex = 39
        '
        'DataType5
        '
        Me.DataType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType5.FormattingEnabled = True
        Me.DataType5.Items.AddRange(New Object() {"None", "Text", "Number", "Fix", "Prompt"})
        Me.DataType5.Location = New System.Drawing.Point(84, 262)
        Me.DataType5.Margin = New System.Windows.Forms.Padding(4)
        Me.DataType5.Name = "DataType5"
        Me.DataType5.Size = New System.Drawing.Size(100, 26)
        Me.DataType5.TabIndex = 38
        '
        'DataType4
        '
        Me.DataType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType4.FormattingEnabled = True
        Me.DataType4.Items.AddRange(New Object() {"None", "Text", "Number", "Fix", "Prompt"})
        Me.DataType4.Location = New System.Drawing.Point(84, 226)
        Me.DataType4.Margin = New System.Windows.Forms.Padding(4)
        Me.DataType4.Name = "DataType4"
        Me.DataType4.Size = New System.Drawing.Size(100, 26)
        Me.DataType4.TabIndex = 37
        '
        'DataType3
        '
        Me.DataType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType3.FormattingEnabled = True
        Me.DataType3.Items.AddRange(New Object() {"None", "Text", "Number", "Fix", "Prompt"})
        Me.DataType3.Location = New System.Drawing.Point(84, 190)
        Me.DataType3.Margin = New System.Windows.Forms.Padding(4)
        Me.DataType3.Name = "DataType3"
        Me.DataType3.Size = New System.Drawing.Size(100, 26)
        Me.DataType3.TabIndex = 36
        '
        'DataType2
        '
        Me.DataType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType2.FormattingEnabled = True
        Me.DataType2.Items.AddRange(New Object() {"None", "Text", "Number", "Fix", "Prompt"})
        Me.DataType2.Location = New System.Drawing.Point(84, 154)
        Me.DataType2.Margin = New System.Windows.Forms.Padding(4)
        Me.DataType2.Name = "DataType2"
        Me.DataType2.Size = New System.Drawing.Size(100, 26)
        Me.DataType2.TabIndex = 35
        '
        'Property1
        '
        Me.Property1.Enabled = False
        Me.Property1.Location = New System.Drawing.Point(803, 119)
        Me.Property1.Margin = New System.Windows.Forms.Padding(4)
        Me.Property1.Name = "Property1"
        Me.Property1.Size = New System.Drawing.Size(87, 29)
        Me.Property1.TabIndex = 34
        Me.Property1.Text = "More..."
        Me.Property1.UseVisualStyleBackColor = True
        '
        'MinLength1
        '
        Me.MinLength1.Enabled = False
        Me.MinLength1.Location = New System.Drawing.Point(624, 120)
        Me.MinLength1.Margin = New System.Windows.Forms.Padding(4)
        Me.MinLength1.Name = "MinLength1"
        Me.MinLength1.Size = New System.Drawing.Size(65, 26)
        Me.MinLength1.TabIndex = 32
        '
        'DataSource1
        '
        Me.DataSource1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource1.Enabled = False
        Me.DataSource1.FormattingEnabled = True
        Me.DataSource1.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource1.Location = New System.Drawing.Point(488, 118)
        Me.DataSource1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataSource1.Name = "DataSource1"
        Me.DataSource1.Size = New System.Drawing.Size(109, 26)
        Me.DataSource1.TabIndex = 31
        '
        'Prompt1
        '
        Me.Prompt1.Enabled = False
        Me.Prompt1.Location = New System.Drawing.Point(205, 119)
        Me.Prompt1.Margin = New System.Windows.Forms.Padding(4)
        Me.Prompt1.MaxLength = 18
        Me.Prompt1.Name = "Prompt1"
        Me.Prompt1.Size = New System.Drawing.Size(265, 26)
        Me.Prompt1.TabIndex = 30
        '
        'DataType1
        '
        Me.DataType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType1.FormattingEnabled = True
        Me.DataType1.Items.AddRange(New Object() {"None", "Text", "Number", "Fix", "Prompt"})
        Me.DataType1.Location = New System.Drawing.Point(84, 118)
        Me.DataType1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataType1.Name = "DataType1"
        Me.DataType1.Size = New System.Drawing.Size(100, 26)
        Me.DataType1.TabIndex = 29
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label22.Location = New System.Drawing.Point(48, 382)
        Me.label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(24, 17)
        Me.label22.TabIndex = 28
        Me.label22.Text = "#8"
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label21.Location = New System.Drawing.Point(48, 346)
        Me.label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(24, 17)
        Me.label21.TabIndex = 27
        Me.label21.Text = "#7"
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label20.Location = New System.Drawing.Point(48, 310)
        Me.label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(24, 17)
        Me.label20.TabIndex = 26
        Me.label20.Text = "#6"
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label19.Location = New System.Drawing.Point(48, 274)
        Me.label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(24, 17)
        Me.label19.TabIndex = 25
        Me.label19.Text = "#5"
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label18.Location = New System.Drawing.Point(48, 238)
        Me.label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(24, 17)
        Me.label18.TabIndex = 24
        Me.label18.Text = "#4"
        '
        'tbcAPTemplate
        '
        Me.tbcAPTemplate.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tbcAPTemplate.ItemSize = New System.Drawing.Size(172, 25)
        Me.tbcAPTemplate.Size = New System.Drawing.Size(935, 462)
        Me.tbcAPTemplate.Controls.Add(Me.tabForm)
        Me.tbcAPTemplate.Controls.Add(Me.tabMenu)
        Me.tbcAPTemplate.Controls.Add(Me.tabBarcode)
        Me.tbcAPTemplate.Controls.Add(Me.tabStartup)
        Me.tbcAPTemplate.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.tbcAPTemplate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbcAPTemplate.Location = New System.Drawing.Point(16, 15)
        Me.tbcAPTemplate.Margin = New System.Windows.Forms.Padding(4)
        Me.tbcAPTemplate.Name = "tbcAPTemplate"
        Me.tbcAPTemplate.SelectedIndex = 0
        Me.tbcAPTemplate.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tbcAPTemplate.TabIndex = 3
        '
        'tabForm
        '
        Me.tabForm.BackColor = System.Drawing.Color.DarkSalmon
        Me.tabForm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabForm.Controls.Add(Me.Property8)
        Me.tabForm.Controls.Add(Me.Property7)
        Me.tabForm.Controls.Add(Me.Property6)
        Me.tabForm.Controls.Add(Me.Property5)
        Me.tabForm.Controls.Add(Me.Property4)
        Me.tabForm.Controls.Add(Me.Property3)
        Me.tabForm.Controls.Add(Me.Property2)
        Me.tabForm.Controls.Add(Me.MaxLength8)
        Me.tabForm.Controls.Add(Me.MaxLength7)
        Me.tabForm.Controls.Add(Me.MaxLength6)
        Me.tabForm.Controls.Add(Me.MaxLength5)
        Me.tabForm.Controls.Add(Me.MaxLength4)
        Me.tabForm.Controls.Add(Me.MaxLength3)
        Me.tabForm.Controls.Add(Me.MaxLength2)
        Me.tabForm.Controls.Add(Me.MaxLength1)
        Me.tabForm.Controls.Add(Me.MinLength8)
        Me.tabForm.Controls.Add(Me.MinLength7)
        Me.tabForm.Controls.Add(Me.MinLength6)
        Me.tabForm.Controls.Add(Me.MinLength5)
        Me.tabForm.Controls.Add(Me.MinLength4)
        Me.tabForm.Controls.Add(Me.MinLength3)
        Me.tabForm.Controls.Add(Me.MinLength2)
        Me.tabForm.Controls.Add(Me.DataSource8)
        Me.tabForm.Controls.Add(Me.DataSource7)
        Me.tabForm.Controls.Add(Me.DataSource6)
        Me.tabForm.Controls.Add(Me.DataSource5)
        Me.tabForm.Controls.Add(Me.DataSource4)
        Me.tabForm.Controls.Add(Me.DataSource3)
        Me.tabForm.Controls.Add(Me.DataSource2)
        Me.tabForm.Controls.Add(Me.Prompt8)
        Me.tabForm.Controls.Add(Me.Prompt7)
        Me.tabForm.Controls.Add(Me.Prompt6)
        Me.tabForm.Controls.Add(Me.Prompt5)
        Me.tabForm.Controls.Add(Me.Prompt4)
        Me.tabForm.Controls.Add(Me.Prompt3)
        Me.tabForm.Controls.Add(Me.Prompt2)
        Me.tabForm.Controls.Add(Me.DataType8)
        Me.tabForm.Controls.Add(Me.DataType7)
        Me.tabForm.Controls.Add(Me.DataType6)
        Me.tabForm.Controls.Add(Me.DataType5)
        Me.tabForm.Controls.Add(Me.DataType4)
        Me.tabForm.Controls.Add(Me.DataType3)
        Me.tabForm.Controls.Add(Me.DataType2)
        Me.tabForm.Controls.Add(Me.Property1)
        Me.tabForm.Controls.Add(Me.MinLength1)
        Me.tabForm.Controls.Add(Me.DataSource1)
        Me.tabForm.Controls.Add(Me.Prompt1)
        Me.tabForm.Controls.Add(Me.DataType1)
        Me.tabForm.Controls.Add(Me.label22)
        Me.tabForm.Controls.Add(Me.label21)
        Me.tabForm.Controls.Add(Me.label20)
        Me.tabForm.Controls.Add(Me.label19)
        Me.tabForm.Controls.Add(Me.label18)
        Me.tabForm.Controls.Add(Me.label17)
        Me.tabForm.Controls.Add(Me.label16)
        Me.tabForm.Controls.Add(Me.label15)
        Me.tabForm.Controls.Add(Me.label14)
        Me.tabForm.Controls.Add(Me.label13)
        Me.tabForm.Controls.Add(Me.label12)
        Me.tabForm.Controls.Add(Me.lbDataSource)
        Me.tabForm.Controls.Add(Me.label10)
        Me.tabForm.Controls.Add(Me.label9)
        Me.tabForm.Controls.Add(Me.label8)
        Me.tabForm.Controls.Add(Me.cbRecord)
        Me.tabForm.Controls.Add(Me.label6)
        Me.tabForm.Controls.Add(Me.cbLookup)
        Me.tabForm.Controls.Add(Me.label7)
        Me.tabForm.Controls.Add(Me.cbTimeStamp)
        Me.tabForm.Controls.Add(Me.label4)
        Me.tabForm.Controls.Add(Me.cbDateStamp)
        Me.tabForm.Controls.Add(Me.label5)
        Me.tabForm.Controls.Add(Me.cbNext)
        Me.tabForm.Controls.Add(Me.label3)
        Me.tabForm.Controls.Add(Me.cbESC)
        Me.tabForm.Controls.Add(Me.label2)
        Me.tabForm.Controls.Add(Me.cbName)
        Me.tabForm.Controls.Add(Me.label1)
        Me.tabForm.Controls.Add(Me.cbLookup8)
        Me.tabForm.Controls.Add(Me.cbLookup7)
        Me.tabForm.Controls.Add(Me.cbLookup6)
        Me.tabForm.Controls.Add(Me.cbLookup5)
        Me.tabForm.Controls.Add(Me.cbLookup4)
        Me.tabForm.Controls.Add(Me.cbLookup3)
        Me.tabForm.Controls.Add(Me.cbLookup2)
        Me.tabForm.Controls.Add(Me.cbLookup1)
        Me.tabForm.Controls.Add(Me.label11)
        Me.tabForm.Location = New System.Drawing.Point(4, 29)
        Me.tabForm.Margin = New System.Windows.Forms.Padding(4)
        Me.tabForm.Name = "tabForm"
        Me.tabForm.Padding = New System.Windows.Forms.Padding(4)
        Me.tabForm.Size = New System.Drawing.Size(927, 429)
        Me.tabForm.TabIndex = 0
        Me.tabForm.Text = "Form"
        Me.tabForm.UseVisualStyleBackColor = True
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label17.Location = New System.Drawing.Point(48, 201)
        Me.label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(24, 17)
        Me.label17.TabIndex = 23
        Me.label17.Text = "#3"
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label16.Location = New System.Drawing.Point(48, 165)
        Me.label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(24, 17)
        Me.label16.TabIndex = 22
        Me.label16.Text = "#2"
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label15.Location = New System.Drawing.Point(48, 129)
        Me.label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(24, 17)
        Me.label15.TabIndex = 21
        Me.label15.Text = "#1"
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label14.Location = New System.Drawing.Point(801, 96)
        Me.label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(83, 18)
        Me.label14.TabIndex = 20
        Me.label14.Text = "Properties"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label13.Location = New System.Drawing.Point(704, 96)
        Me.label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(91, 18)
        Me.label13.TabIndex = 19
        Me.label13.Text = "Max Length"
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label12.Location = New System.Drawing.Point(613, 96)
        Me.label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(88, 18)
        Me.label12.TabIndex = 18
        Me.label12.Text = "Min Length"
        '
        'lbDataSource
        '
        Me.lbDataSource.AutoSize = True
        Me.lbDataSource.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDataSource.Location = New System.Drawing.Point(488, 96)
        Me.lbDataSource.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbDataSource.Name = "lbDataSource"
        Me.lbDataSource.Size = New System.Drawing.Size(99, 18)
        Me.lbDataSource.TabIndex = 17
        Me.lbDataSource.Text = "Input Source"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label10.Location = New System.Drawing.Point(265, 95)
        Me.label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(59, 18)
        Me.label10.TabIndex = 16
        Me.label10.Text = "Prompt"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label9.Location = New System.Drawing.Point(92, 96)
        Me.label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(78, 18)
        Me.label9.TabIndex = 15
        Me.label9.Text = "Data Type"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label8.Location = New System.Drawing.Point(35, 96)
        Me.label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(39, 18)
        Me.label8.TabIndex = 14
        Me.label8.Text = "Line"
        '
        'cbRecord
        '
        Me.cbRecord.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRecord.FormattingEnabled = True
        Me.cbRecord.Items.AddRange(New Object() {"Save", "Passdown"})
        Me.cbRecord.Location = New System.Drawing.Point(759, 15)
        Me.cbRecord.Margin = New System.Windows.Forms.Padding(4)
        Me.cbRecord.Name = "cbRecord"
        Me.cbRecord.Size = New System.Drawing.Size(151, 26)
        Me.cbRecord.TabIndex = 13
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(684, 20)
        Me.label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(67, 19)
        Me.label6.TabIndex = 12
        Me.label6.Text = "Record:"
        '
        'cbLookup
        '
        Me.cbLookup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLookup.FormattingEnabled = True
        Me.cbLookup.Items.AddRange(New Object() {"None", "Lookup1", "Lookup2", "Lookup3"})
        Me.cbLookup.Location = New System.Drawing.Point(759, 52)
        Me.cbLookup.Margin = New System.Windows.Forms.Padding(4)
        Me.cbLookup.Name = "cbLookup"
        Me.cbLookup.Size = New System.Drawing.Size(151, 26)
        Me.cbLookup.TabIndex = 11
        Me.cbLookup.Visible = False
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(684, 58)
        Me.label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(67, 19)
        Me.label7.TabIndex = 10
        Me.label7.Text = "Lookup:"
        Me.label7.Visible = False
        '
        'cbTimeStamp
        '
        Me.cbTimeStamp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTimeStamp.FormattingEnabled = True
        Me.cbTimeStamp.Items.AddRange(New Object() {"None", "+hh:mm:ss", "hh:mm:ss+"})
        Me.cbTimeStamp.Location = New System.Drawing.Point(515, 52)
        Me.cbTimeStamp.Margin = New System.Windows.Forms.Padding(4)
        Me.cbTimeStamp.Name = "cbTimeStamp"
        Me.cbTimeStamp.Size = New System.Drawing.Size(143, 26)
        Me.cbTimeStamp.TabIndex = 9
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(407, 58)
        Me.label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(99, 19)
        Me.label4.TabIndex = 8
        Me.label4.Text = "Time Stamp:"
        '
        'cbDateStamp
        '
        Me.cbDateStamp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDateStamp.FormattingEnabled = True
        Me.cbDateStamp.Items.AddRange(New Object() {"None", "+yyyy/mm/dd", "yyyy/mm/dd+"})
        Me.cbDateStamp.Location = New System.Drawing.Point(515, 15)
        Me.cbDateStamp.Margin = New System.Windows.Forms.Padding(4)
        Me.cbDateStamp.Name = "cbDateStamp"
        Me.cbDateStamp.Size = New System.Drawing.Size(143, 26)
        Me.cbDateStamp.TabIndex = 7
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(407, 20)
        Me.label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(99, 19)
        Me.label5.TabIndex = 6
        Me.label5.Text = "Date Stamp:"
        '
        'cbNext
        '
        Me.cbNext.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext.FormattingEnabled = True
        Me.cbNext.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext.Location = New System.Drawing.Point(269, 52)
        Me.cbNext.Margin = New System.Windows.Forms.Padding(4)
        Me.cbNext.Name = "cbNext"
        Me.cbNext.Size = New System.Drawing.Size(99, 26)
        Me.cbNext.TabIndex = 5
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(213, 58)
        Me.label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(45, 19)
        Me.label3.TabIndex = 4
        Me.label3.Text = "Next:"
        '
        'cbESC
        '
        Me.cbESC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbESC.FormattingEnabled = True
        Me.cbESC.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbESC.Location = New System.Drawing.Point(269, 15)
        Me.cbESC.Margin = New System.Windows.Forms.Padding(4)
        Me.cbESC.Name = "cbESC"
        Me.cbESC.Size = New System.Drawing.Size(99, 26)
        Me.cbESC.TabIndex = 3
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(213, 20)
        Me.label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(42, 19)
        Me.label2.TabIndex = 2
        Me.label2.Text = "Esc:"
        '
        'cbName
        '
        Me.cbName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbName.FormattingEnabled = True
        Me.cbName.Items.AddRange(New Object() {"Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
    End Sub


End Class
