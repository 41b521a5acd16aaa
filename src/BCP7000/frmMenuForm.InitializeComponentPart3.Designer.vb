Partial Class frmMenuForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenuForm))
        '
        'TextBox10
        '
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(77, 25)
        Me.TextBox10.TabIndex = 13
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox72.Location = New System.Drawing.Point(348, 16)
        Me.CheckBox72.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(81, 22)
        Me.CheckBox72.TabIndex = 12
        Me.CheckBox72.Text = "EAN-13"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(255, 52)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(54, 19)
        Me.Label59.TabIndex = 11
        Me.Label59.Text = "(HEX)"
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(133, 48)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(77, 25)
        Me.TextBox9.TabIndex = 9
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox73.Location = New System.Drawing.Point(108, 16)
        Me.CheckBox73.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(158, 22)
        Me.CheckBox73.TabIndex = 8
        Me.CheckBox73.Text = "Code 39 / Code 32"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.OliveDrab
        Me.Button57.Enabled = False
        Me.Button57.Image = CType(resources.GetObject("Button57.Image"), System.Drawing.Image)
        Me.Button57.Location = New System.Drawing.Point(693, 309)
        Me.Button57.Margin = New System.Windows.Forms.Padding(4)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(35, 32)
        Me.Button57.TabIndex = 66
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.OliveDrab
        Me.Button58.Enabled = False
        Me.Button58.Image = CType(resources.GetObject("Button58.Image"), System.Drawing.Image)
        Me.Button58.Location = New System.Drawing.Point(452, 309)
        Me.Button58.Margin = New System.Windows.Forms.Padding(4)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(35, 32)
        Me.Button58.TabIndex = 62
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.OliveDrab
        Me.Button59.Enabled = False
        Me.Button59.Image = CType(resources.GetObject("Button59.Image"), System.Drawing.Image)
        Me.Button59.Location = New System.Drawing.Point(212, 309)
        Me.Button59.Margin = New System.Windows.Forms.Padding(4)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(35, 32)
        Me.Button59.TabIndex = 58
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.OliveDrab
        Me.Button54.Enabled = False
        Me.Button54.Image = CType(resources.GetObject("Button54.Image"), System.Drawing.Image)
        Me.Button54.Location = New System.Drawing.Point(693, 241)
        Me.Button54.Margin = New System.Windows.Forms.Padding(4)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(35, 32)
        Me.Button54.TabIndex = 54
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.OliveDrab
        Me.Button55.Enabled = False
        Me.Button55.Image = CType(resources.GetObject("Button55.Image"), System.Drawing.Image)
        Me.Button55.Location = New System.Drawing.Point(452, 241)
        Me.Button55.Margin = New System.Windows.Forms.Padding(4)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(35, 32)
        Me.Button55.TabIndex = 50
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.OliveDrab
        Me.Button56.Enabled = False
        Me.Button56.Image = CType(resources.GetObject("Button56.Image"), System.Drawing.Image)
        Me.Button56.Location = New System.Drawing.Point(212, 241)
        Me.Button56.Margin = New System.Windows.Forms.Padding(4)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(35, 32)
        Me.Button56.TabIndex = 46
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.OliveDrab
        Me.Button51.Enabled = False
        Me.Button51.Image = CType(resources.GetObject("Button51.Image"), System.Drawing.Image)
        Me.Button51.Location = New System.Drawing.Point(693, 176)
        Me.Button51.Margin = New System.Windows.Forms.Padding(4)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(35, 32)
        Me.Button51.TabIndex = 42
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.OliveDrab
        Me.Button52.Enabled = False
        Me.Button52.Image = CType(resources.GetObject("Button52.Image"), System.Drawing.Image)
        Me.Button52.Location = New System.Drawing.Point(452, 176)
        Me.Button52.Margin = New System.Windows.Forms.Padding(4)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(35, 32)
        Me.Button52.TabIndex = 38
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.OliveDrab
        Me.Button53.Enabled = False
        Me.Button53.Image = CType(resources.GetObject("Button53.Image"), System.Drawing.Image)
        Me.Button53.Location = New System.Drawing.Point(212, 176)
        Me.Button53.Margin = New System.Windows.Forms.Padding(4)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(35, 32)
        Me.Button53.TabIndex = 34
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.OliveDrab
        Me.Button48.Enabled = False
        Me.Button48.Image = CType(resources.GetObject("Button48.Image"), System.Drawing.Image)
        Me.Button48.Location = New System.Drawing.Point(693, 111)
        Me.Button48.Margin = New System.Windows.Forms.Padding(4)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(35, 32)
        Me.Button48.TabIndex = 30
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.OliveDrab
        Me.Button49.Enabled = False
        Me.Button49.Image = CType(resources.GetObject("Button49.Image"), System.Drawing.Image)
        Me.Button49.Location = New System.Drawing.Point(452, 111)
        Me.Button49.Margin = New System.Windows.Forms.Padding(4)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(35, 32)
        Me.Button49.TabIndex = 26
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.OliveDrab
        Me.Button50.Enabled = False
        Me.Button50.Image = CType(resources.GetObject("Button50.Image"), System.Drawing.Image)
        Me.Button50.Location = New System.Drawing.Point(212, 111)
        Me.Button50.Margin = New System.Windows.Forms.Padding(4)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(35, 32)
        Me.Button50.TabIndex = 22
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.OliveDrab
        Me.Button47.Enabled = False
        Me.Button47.Image = CType(resources.GetObject("Button47.Image"), System.Drawing.Image)
        Me.Button47.Location = New System.Drawing.Point(693, 44)
        Me.Button47.Margin = New System.Windows.Forms.Padding(4)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(35, 32)
        Me.Button47.TabIndex = 18
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.OliveDrab
        Me.Button46.Enabled = False
        Me.Button46.Image = CType(resources.GetObject("Button46.Image"), System.Drawing.Image)
        Me.Button46.Location = New System.Drawing.Point(452, 44)
        Me.Button46.Margin = New System.Windows.Forms.Padding(4)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(35, 32)
        Me.Button46.TabIndex = 14
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.OliveDrab
        Me.Button45.Enabled = False
        Me.Button45.Image = CType(resources.GetObject("Button45.Image"), System.Drawing.Image)
        Me.Button45.Location = New System.Drawing.Point(212, 44)
        Me.Button45.Margin = New System.Windows.Forms.Padding(4)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(35, 32)
        Me.Button45.TabIndex = 10
        Me.Button45.UseVisualStyleBackColor = False
        '
        'tbWAND
        '
        Me.tbWAND.BackColor = System.Drawing.Color.Moccasin
        Me.tbWAND.Controls.Add(Me.CheckBox87)
        Me.tbWAND.Controls.Add(Me.CheckBox74)
        Me.tbWAND.Controls.Add(Me.CheckBox75)
        Me.tbWAND.Controls.Add(Me.CheckBox76)
        Me.tbWAND.Controls.Add(Me.Button33)
        Me.tbWAND.Controls.Add(Me.Button34)
        Me.tbWAND.Location = New System.Drawing.Point(4, 29)
        Me.tbWAND.Margin = New System.Windows.Forms.Padding(4)
        Me.tbWAND.Name = "tbWAND"
        Me.tbWAND.Size = New System.Drawing.Size(900, 373)
        Me.tbWAND.TabIndex = 17
        Me.tbWAND.Text = "GS1"
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Enabled = False
        Me.CheckBox87.Location = New System.Drawing.Point(309, 201)
        Me.CheckBox87.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(155, 21)
        Me.CheckBox87.TabIndex = 17
        Me.CheckBox87.Text = "Prefix Code Enable"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Enabled = False
        Me.CheckBox74.Location = New System.Drawing.Point(512, 201)
        Me.CheckBox74.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(222, 21)
        Me.CheckBox74.TabIndex = 16
        Me.CheckBox74.Text = "Translate RSS-14 to UCC128"
        Me.CheckBox74.UseVisualStyleBackColor = True
        Me.CheckBox74.Visible = False
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Enabled = False
        Me.CheckBox75.Location = New System.Drawing.Point(309, 149)
        Me.CheckBox75.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(143, 21)
        Me.CheckBox75.TabIndex = 15
        Me.CheckBox75.Text = "Send Check Digit"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(309, 100)
        Me.CheckBox76.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox76.TabIndex = 14
        Me.CheckBox76.Text = "Enable"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(537, 431)
        Me.Button33.Margin = New System.Windows.Forms.Padding(4)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(136, 39)
        Me.Button33.TabIndex = 7
        Me.Button33.Text = "Default"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(280, 431)
        Me.Button34.Margin = New System.Windows.Forms.Padding(4)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(136, 39)
        Me.Button34.TabIndex = 6
        Me.Button34.Text = "Accept"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'tb2of5IATA
        '
        Me.tb2of5IATA.BackColor = System.Drawing.Color.Goldenrod
        Me.tb2of5IATA.Controls.Add(Me.CheckBox77)
        Me.tb2of5IATA.Controls.Add(Me.CheckBox78)
        Me.tb2of5IATA.Controls.Add(Me.CheckBox79)
        Me.tb2of5IATA.Controls.Add(Me.CheckBox80)
        Me.tb2of5IATA.Controls.Add(Me.GroupBox14)
        Me.tb2of5IATA.Location = New System.Drawing.Point(4, 29)
        Me.tb2of5IATA.Margin = New System.Windows.Forms.Padding(4)
        Me.tb2of5IATA.Name = "tb2of5IATA"
        Me.tb2of5IATA.Size = New System.Drawing.Size(900, 373)
        Me.tb2of5IATA.TabIndex = 2
        Me.tb2of5IATA.Text = "Industrial 2 of 5 / IATA"
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Enabled = False
        Me.CheckBox77.Location = New System.Drawing.Point(512, 82)
        Me.CheckBox77.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(58, 21)
        Me.CheckBox77.TabIndex = 14
        Me.CheckBox77.Text = "IATA"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Enabled = False
        Me.CheckBox78.Location = New System.Drawing.Point(180, 136)
        Me.CheckBox78.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(140, 21)
        Me.CheckBox78.TabIndex = 13
        Me.CheckBox78.Text = "Verify Checksum"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Checked = True
        Me.CheckBox79.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox79.Enabled = False
        Me.CheckBox79.Location = New System.Drawing.Point(180, 82)
        Me.CheckBox79.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(202, 21)
        Me.CheckBox79.TabIndex = 12
        Me.CheckBox79.Text = "Transmit Check Character"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(180, 34)
        Me.CheckBox80.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox80.TabIndex = 11
        Me.CheckBox80.Text = "Enable"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label60)
        Me.GroupBox14.Controls.Add(Me.Label61)
        Me.GroupBox14.Controls.Add(Me.Button39)
        Me.GroupBox14.Controls.Add(Me.Button40)
        Me.GroupBox14.Controls.Add(Me.TextBox3)
        Me.GroupBox14.Controls.Add(Me.TextBox4)
        Me.GroupBox14.Controls.Add(Me.RadioButton3)
        Me.GroupBox14.Controls.Add(Me.RadioButton4)
        Me.GroupBox14.Enabled = False
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(180, 185)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Size = New System.Drawing.Size(552, 138)
        Me.GroupBox14.TabIndex = 10
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Barcode Length"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(481, 82)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(54, 19)
        Me.Label60.TabIndex = 7
        Me.Label60.Text = "(HEX)"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(481, 46)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(54, 19)
        Me.Label61.TabIndex = 6
        Me.Label61.Text = "(HEX)"
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.OliveDrab
        Me.Button39.Image = CType(resources.GetObject("Button39.Image"), System.Drawing.Image)
        Me.Button39.Location = New System.Drawing.Point(439, 78)
        Me.Button39.Margin = New System.Windows.Forms.Padding(4)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(35, 32)
        Me.Button39.TabIndex = 5
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.OliveDrab
        Me.Button40.Image = CType(resources.GetObject("Button40.Image"), System.Drawing.Image)
        Me.Button40.Location = New System.Drawing.Point(439, 38)
        Me.Button40.Margin = New System.Windows.Forms.Padding(4)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(35, 32)
        Me.Button40.TabIndex = 4
        Me.Button40.UseVisualStyleBackColor = False
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(360, 80)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(77, 25)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Text = "021800"
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(360, 41)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(77, 25)
        Me.TextBox4.TabIndex = 2
        Me.TextBox4.Text = "0218"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(55, 78)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(231, 23)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.Text = "User Define Length Setting:"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(55, 42)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(206, 23)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Barcode Length Setting:"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'tbMatrix2of5
        '
        Me.tbMatrix2of5.BackColor = System.Drawing.Color.MintCream
        Me.tbMatrix2of5.Controls.Add(Me.CheckBox81)
        Me.tbMatrix2of5.Controls.Add(Me.CheckBox82)
        Me.tbMatrix2of5.Controls.Add(Me.CheckBox83)
        Me.tbMatrix2of5.Controls.Add(Me.GroupBox15)
        Me.tbMatrix2of5.Location = New System.Drawing.Point(4, 29)
        Me.tbMatrix2of5.Margin = New System.Windows.Forms.Padding(4)
        Me.tbMatrix2of5.Name = "tbMatrix2of5"
        Me.tbMatrix2of5.Size = New System.Drawing.Size(900, 373)
        Me.tbMatrix2of5.TabIndex = 3
        Me.tbMatrix2of5.Text = "Matrix 2 of 5"
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Enabled = False
        Me.CheckBox81.Location = New System.Drawing.Point(181, 136)
        Me.CheckBox81.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(140, 21)
        Me.CheckBox81.TabIndex = 17
        Me.CheckBox81.Text = "Verify Checksum"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Checked = True
        Me.CheckBox82.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox82.Enabled = False
        Me.CheckBox82.Location = New System.Drawing.Point(181, 82)
        Me.CheckBox82.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(202, 21)
        Me.CheckBox82.TabIndex = 16
        Me.CheckBox82.Text = "Transmit Check Character"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(181, 34)
        Me.CheckBox83.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox83.TabIndex = 15
        Me.CheckBox83.Text = "Enable"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label62)
        Me.GroupBox15.Controls.Add(Me.Label63)
        Me.GroupBox15.Controls.Add(Me.Button41)
        Me.GroupBox15.Controls.Add(Me.Button42)
        Me.GroupBox15.Controls.Add(Me.TextBox5)
        Me.GroupBox15.Controls.Add(Me.TextBox6)
        Me.GroupBox15.Controls.Add(Me.RadioButton5)
        Me.GroupBox15.Controls.Add(Me.RadioButton6)
        Me.GroupBox15.Enabled = False
        Me.GroupBox15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(181, 184)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox15.Size = New System.Drawing.Size(552, 136)
        Me.GroupBox15.TabIndex = 14
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Barcode Length"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(481, 82)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(54, 19)
        Me.Label62.TabIndex = 7
        Me.Label62.Text = "(HEX)"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(481, 46)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(54, 19)
        Me.Label63.TabIndex = 6
        Me.Label63.Text = "(HEX)"
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.OliveDrab
        Me.Button41.Image = CType(resources.GetObject("Button41.Image"), System.Drawing.Image)
        Me.Button41.Location = New System.Drawing.Point(439, 78)
        Me.Button41.Margin = New System.Windows.Forms.Padding(4)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(35, 32)
        Me.Button41.TabIndex = 5
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.OliveDrab
        Me.Button42.Image = CType(resources.GetObject("Button42.Image"), System.Drawing.Image)
        Me.Button42.Location = New System.Drawing.Point(439, 38)
        Me.Button42.Margin = New System.Windows.Forms.Padding(4)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(35, 32)
        Me.Button42.TabIndex = 4
        Me.Button42.UseVisualStyleBackColor = False
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(360, 80)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(77, 25)
        Me.TextBox5.TabIndex = 3
        Me.TextBox5.Text = "022800"
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(360, 41)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(77, 25)
        Me.TextBox6.TabIndex = 2
        Me.TextBox6.Text = "0228"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(55, 78)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(231, 23)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "User Define Length Setting:"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(55, 42)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(206, 23)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Barcode Length Setting:"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'tbChinaPostage
        '
        Me.tbChinaPostage.BackColor = System.Drawing.Color.Ivory
        Me.tbChinaPostage.Controls.Add(Me.CheckBox84)
        Me.tbChinaPostage.Controls.Add(Me.CheckBox85)
        Me.tbChinaPostage.Controls.Add(Me.CheckBox86)
        Me.tbChinaPostage.Controls.Add(Me.GroupBox16)
        Me.tbChinaPostage.Location = New System.Drawing.Point(4, 29)
        Me.tbChinaPostage.Margin = New System.Windows.Forms.Padding(4)
        Me.tbChinaPostage.Name = "tbChinaPostage"
        Me.tbChinaPostage.Size = New System.Drawing.Size(900, 373)
        Me.tbChinaPostage.TabIndex = 4
        Me.tbChinaPostage.Text = "China Postage"
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Enabled = False
        Me.CheckBox84.Location = New System.Drawing.Point(180, 135)
        Me.CheckBox84.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(140, 21)
        Me.CheckBox84.TabIndex = 17
        Me.CheckBox84.Text = "Verify Checksum"
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Checked = True
        Me.CheckBox85.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox85.Enabled = False
        Me.CheckBox85.Location = New System.Drawing.Point(180, 81)
        Me.CheckBox85.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(202, 21)
        Me.CheckBox85.TabIndex = 16
        Me.CheckBox85.Text = "Transmit Check Character"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(180, 32)
        Me.CheckBox86.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox86.TabIndex = 15
        Me.CheckBox86.Text = "Enable"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label64)
        Me.GroupBox16.Controls.Add(Me.Label65)
        Me.GroupBox16.Controls.Add(Me.Button60)
        Me.GroupBox16.Controls.Add(Me.Button61)
        Me.GroupBox16.Controls.Add(Me.TextBox7)
        Me.GroupBox16.Controls.Add(Me.TextBox8)
        Me.GroupBox16.Controls.Add(Me.RadioButton7)
        Me.GroupBox16.Controls.Add(Me.RadioButton8)
        Me.GroupBox16.Enabled = False
        Me.GroupBox16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(180, 186)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox16.Size = New System.Drawing.Size(552, 138)
        Me.GroupBox16.TabIndex = 14
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Barcode Length"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(481, 82)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(54, 19)
        Me.Label64.TabIndex = 7
        Me.Label64.Text = "(HEX)"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(481, 46)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(54, 19)
        Me.Label65.TabIndex = 6
        Me.Label65.Text = "(HEX)"
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.OliveDrab
        Me.Button60.Image = CType(resources.GetObject("Button60.Image"), System.Drawing.Image)
        Me.Button60.Location = New System.Drawing.Point(439, 78)
        Me.Button60.Margin = New System.Windows.Forms.Padding(4)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(35, 32)
        Me.Button60.TabIndex = 5
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.OliveDrab
        Me.Button61.Image = CType(resources.GetObject("Button61.Image"), System.Drawing.Image)
        Me.Button61.Location = New System.Drawing.Point(439, 38)
        Me.Button61.Margin = New System.Windows.Forms.Padding(4)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(35, 32)
        Me.Button61.TabIndex = 4
        Me.Button61.UseVisualStyleBackColor = False
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(360, 80)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(77, 25)
        Me.TextBox7.TabIndex = 3
        Me.TextBox7.Text = "043000"
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(360, 41)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(77, 25)
        Me.TextBox8.TabIndex = 2
        Me.TextBox8.Text = "0430"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(55, 78)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(231, 23)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.Text = "User Define Length Setting:"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Checked = True
        Me.RadioButton8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.Location = New System.Drawing.Point(55, 42)
        Me.RadioButton8.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(206, 23)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Barcode Length Setting:"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'tbCheck
        '
        Me.tbCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbCheck.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbCheck.Controls.Add(Me.NumericUpDown1)
        Me.tbCheck.Controls.Add(Me.Label66)
        Me.tbCheck.Location = New System.Drawing.Point(4, 29)
        Me.tbCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.tbCheck.Name = "tbCheck"
        Me.tbCheck.Size = New System.Drawing.Size(900, 373)
        Me.tbCheck.TabIndex = 18
        Me.tbCheck.Text = "Verify "
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(441, 36)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(68, 29)
        Me.NumericUpDown1.TabIndex = 1
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(36, 39)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(387, 22)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "The number of barcode scaned verify times :"
        '
        'cbLookup6
        '
        Me.cbLookup6.Enabled = False
        Me.cbLookup6.FormattingEnabled = True
        Me.cbLookup6.Items.AddRange(New Object() {"None", "Lookup1", "Lookup2", "Lookup3"})
        Me.cbLookup6.Location = New System.Drawing.Point(513, 301)
        Me.cbLookup6.Margin = New System.Windows.Forms.Padding(4)
        Me.cbLookup6.Name = "cbLookup6"
        Me.cbLookup6.Size = New System.Drawing.Size(101, 26)
        Me.cbLookup6.TabIndex = 84
        Me.cbLookup6.Text = "None"
        Me.cbLookup6.Visible = False
        '
        'cbLookup5
        '
        Me.cbLookup5.Enabled = False
        Me.cbLookup5.FormattingEnabled = True
        Me.cbLookup5.Items.AddRange(New Object() {"None", "Lookup1", "Lookup2", "Lookup3"})
        Me.cbLookup5.Location = New System.Drawing.Point(513, 264)
        Me.cbLookup5.Margin = New System.Windows.Forms.Padding(4)
        Me.cbLookup5.Name = "cbLookup5"
        Me.cbLookup5.Size = New System.Drawing.Size(101, 26)
        Me.cbLookup5.TabIndex = 83
        Me.cbLookup5.Text = "None"
        Me.cbLookup5.Visible = False
        '
        'cbLookup4
        '
        Me.cbLookup4.Enabled = False
        Me.cbLookup4.FormattingEnabled = True
        Me.cbLookup4.Items.AddRange(New Object() {"None", "Lookup1", "Lookup2", "Lookup3"})
        Me.cbLookup4.Location = New System.Drawing.Point(513, 228)
        Me.cbLookup4.Margin = New System.Windows.Forms.Padding(4)
        Me.cbLookup4.Name = "cbLookup4"
        Me.cbLookup4.Size = New System.Drawing.Size(101, 26)
        Me.cbLookup4.TabIndex = 82
        Me.cbLookup4.Text = "None"
        Me.cbLookup4.Visible = False
        '
        'cbLookup3
        '
        Me.cbLookup3.Enabled = False
        Me.cbLookup3.FormattingEnabled = True
        Me.cbLookup3.Items.AddRange(New Object() {"None", "Lookup1", "Lookup2", "Lookup3"})
        Me.cbLookup3.Location = New System.Drawing.Point(513, 190)
        Me.cbLookup3.Margin = New System.Windows.Forms.Padding(4)
        Me.cbLookup3.Name = "cbLookup3"
        Me.cbLookup3.Size = New System.Drawing.Size(101, 26)
        Me.cbLookup3.TabIndex = 81
        Me.cbLookup3.Text = "None"
        Me.cbLookup3.Visible = False
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label11.Location = New System.Drawing.Point(513, 95)
        Me.label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(61, 18)
        Me.label11.TabIndex = 79
        Me.label11.Text = "Lookup"
        Me.label11.Visible = False
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.Location = New System.Drawing.Point(25, 19)
        Me.label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(56, 19)
        Me.label23.TabIndex = 0
        Me.label23.Text = "Name:"
        '
        'cbLookup2
        '
        Me.cbLookup2.Enabled = False
        Me.cbLookup2.FormattingEnabled = True
        Me.cbLookup2.Items.AddRange(New Object() {"None", "Lookup1", "Lookup2", "Lookup3"})
        Me.cbLookup2.Location = New System.Drawing.Point(513, 155)
        Me.cbLookup2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbLookup2.Name = "cbLookup2"
        Me.cbLookup2.Size = New System.Drawing.Size(101, 26)
        Me.cbLookup2.TabIndex = 80
        Me.cbLookup2.Text = "None"
        Me.cbLookup2.Visible = False
        '
        'cbMenuName
        '
        Me.cbMenuName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMenuName.FormattingEnabled = True
        Me.cbMenuName.Items.AddRange(New Object() {"Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10"})
        Me.cbMenuName.Location = New System.Drawing.Point(95, 15)
        Me.cbMenuName.Margin = New System.Windows.Forms.Padding(4)
        Me.cbMenuName.Name = "cbMenuName"
        Me.cbMenuName.Size = New System.Drawing.Size(127, 26)
        Me.cbMenuName.TabIndex = 1
        '
        'cbLookup1
        '
        Me.cbLookup1.Enabled = False
        Me.cbLookup1.FormattingEnabled = True
        Me.cbLookup1.Items.AddRange(New Object() {"None", "Lookup1", "Lookup2", "Lookup3"})
        Me.cbLookup1.Location = New System.Drawing.Point(513, 118)
        Me.cbLookup1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbLookup1.Name = "cbLookup1"
        Me.cbLookup1.Size = New System.Drawing.Size(101, 26)
        Me.cbLookup1.TabIndex = 78
        Me.cbLookup1.Text = "None"
        Me.cbLookup1.Visible = False
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.Location = New System.Drawing.Point(40, 71)
        Me.label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(42, 19)
        Me.label24.TabIndex = 2
        Me.label24.Text = "Esc:"
        '
        'Property8
        '
        Me.Property8.Enabled = False
        Me.Property8.Location = New System.Drawing.Point(803, 372)
        Me.Property8.Margin = New System.Windows.Forms.Padding(4)
        Me.Property8.Name = "Property8"
        Me.Property8.Size = New System.Drawing.Size(87, 29)
        Me.Property8.TabIndex = 77
        Me.Property8.Text = "More..."
        Me.Property8.UseVisualStyleBackColor = True
        '
        'Property7
        '
        Me.Property7.Enabled = False
        Me.Property7.Location = New System.Drawing.Point(803, 336)
        Me.Property7.Margin = New System.Windows.Forms.Padding(4)
        Me.Property7.Name = "Property7"
        Me.Property7.Size = New System.Drawing.Size(87, 29)
        Me.Property7.TabIndex = 76
        Me.Property7.Text = "More..."
        Me.Property7.UseVisualStyleBackColor = True
        '
        'Property6
        '
        Me.Property6.Enabled = False
        Me.Property6.Location = New System.Drawing.Point(803, 300)
        Me.Property6.Margin = New System.Windows.Forms.Padding(4)
        Me.Property6.Name = "Property6"
        Me.Property6.Size = New System.Drawing.Size(87, 29)
        Me.Property6.TabIndex = 75
        Me.Property6.Text = "More..."
        Me.Property6.UseVisualStyleBackColor = True
        '
        'Property5
        '
        Me.Property5.Enabled = False
        Me.Property5.Location = New System.Drawing.Point(803, 264)
        Me.Property5.Margin = New System.Windows.Forms.Padding(4)
        Me.Property5.Name = "Property5"
        Me.Property5.Size = New System.Drawing.Size(87, 29)
        Me.Property5.TabIndex = 74
        Me.Property5.Text = "More..."
        Me.Property5.UseVisualStyleBackColor = True
        '
        'Property4
        '
        Me.Property4.Enabled = False
        Me.Property4.Location = New System.Drawing.Point(803, 228)
        Me.Property4.Margin = New System.Windows.Forms.Padding(4)
        Me.Property4.Name = "Property4"
        Me.Property4.Size = New System.Drawing.Size(87, 29)
        Me.Property4.TabIndex = 73
        Me.Property4.Text = "More..."
        Me.Property4.UseVisualStyleBackColor = True
        '
        'Property3
        '
        Me.Property3.Enabled = False
        Me.Property3.Location = New System.Drawing.Point(803, 191)
        Me.Property3.Margin = New System.Windows.Forms.Padding(4)
    End Sub
End Class
