Partial Class frmMenuForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenuForm))
        Me.CheckBox22.Enabled = False
        Me.CheckBox22.Location = New System.Drawing.Point(193, 135)
        Me.CheckBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(140, 21)
        Me.CheckBox22.TabIndex = 9
        Me.CheckBox22.Text = "Verify Checksum"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.Enabled = False
        Me.CheckBox23.Location = New System.Drawing.Point(193, 81)
        Me.CheckBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(202, 21)
        Me.CheckBox23.TabIndex = 8
        Me.CheckBox23.Text = "Transmit Check Character"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(193, 32)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox24.TabIndex = 7
        Me.CheckBox24.Text = "Enable"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.Button38)
        Me.GroupBox8.Controls.Add(Me.Button37)
        Me.GroupBox8.Controls.Add(Me.TextBox2)
        Me.GroupBox8.Controls.Add(Me.TextBox1)
        Me.GroupBox8.Controls.Add(Me.RadioButton2)
        Me.GroupBox8.Controls.Add(Me.RadioButton1)
        Me.GroupBox8.Enabled = False
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(193, 185)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Size = New System.Drawing.Size(552, 138)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Barcode Length"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(481, 82)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(54, 19)
        Me.Label43.TabIndex = 7
        Me.Label43.Text = "(HEX)"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(481, 46)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(54, 19)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "(HEX)"
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.OliveDrab
        Me.Button38.Enabled = False
        Me.Button38.Image = CType(resources.GetObject("Button38.Image"), System.Drawing.Image)
        Me.Button38.Location = New System.Drawing.Point(439, 78)
        Me.Button38.Margin = New System.Windows.Forms.Padding(4)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(35, 32)
        Me.Button38.TabIndex = 5
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.OliveDrab
        Me.Button37.Enabled = False
        Me.Button37.Image = CType(resources.GetObject("Button37.Image"), System.Drawing.Image)
        Me.Button37.Location = New System.Drawing.Point(439, 38)
        Me.Button37.Margin = New System.Windows.Forms.Padding(4)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(35, 32)
        Me.Button37.TabIndex = 4
        Me.Button37.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(360, 80)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(77, 25)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.Text = "043000"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(360, 41)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(77, 25)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "0430"
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(55, 78)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(265, 25)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "User Define Length Setting:"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(55, 40)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(247, 25)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Barcode Length Setting:"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'tbEAN13
        '
        Me.tbEAN13.BackColor = System.Drawing.Color.PaleTurquoise
        Me.tbEAN13.Controls.Add(Me.CheckBox39)
        Me.tbEAN13.Controls.Add(Me.CheckBox38)
        Me.tbEAN13.Controls.Add(Me.CheckBox40)
        Me.tbEAN13.Controls.Add(Me.CheckBox41)
        Me.tbEAN13.Controls.Add(Me.CheckBox42)
        Me.tbEAN13.Controls.Add(Me.CheckBox43)
        Me.tbEAN13.Location = New System.Drawing.Point(4, 29)
        Me.tbEAN13.Margin = New System.Windows.Forms.Padding(4)
        Me.tbEAN13.Name = "tbEAN13"
        Me.tbEAN13.Size = New System.Drawing.Size(900, 373)
        Me.tbEAN13.TabIndex = 11
        Me.tbEAN13.Text = "EAN-13 / JAN-13"
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(227, 241)
        Me.CheckBox39.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(145, 21)
        Me.CheckBox39.TabIndex = 24
        Me.CheckBox39.Text = "Truncate 1st digit."
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Checked = True
        Me.CheckBox38.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox38.Location = New System.Drawing.Point(227, 175)
        Me.CheckBox38.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(205, 21)
        Me.CheckBox38.TabIndex = 23
        Me.CheckBox38.Text = "Transmit Check Character."
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Checked = True
        Me.CheckBox40.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox40.Location = New System.Drawing.Point(489, 112)
        Me.CheckBox40.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(98, 21)
        Me.CheckBox40.TabIndex = 22
        Me.CheckBox40.Text = "Checkdigit"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(227, 112)
        Me.CheckBox41.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(112, 21)
        Me.CheckBox41.TabIndex = 21
        Me.CheckBox41.Text = "ADD-ON 2/5"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(489, 54)
        Me.CheckBox42.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(149, 21)
        Me.CheckBox42.TabIndex = 20
        Me.CheckBox42.Text = "Truncate 2nd digit."
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Checked = True
        Me.CheckBox43.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox43.Location = New System.Drawing.Point(227, 54)
        Me.CheckBox43.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox43.TabIndex = 19
        Me.CheckBox43.Text = "Enable"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'tbUPCA
        '
        Me.tbUPCA.BackColor = System.Drawing.Color.LemonChiffon
        Me.tbUPCA.Controls.Add(Me.CheckBox44)
        Me.tbUPCA.Controls.Add(Me.CheckBox45)
        Me.tbUPCA.Controls.Add(Me.CheckBox46)
        Me.tbUPCA.Controls.Add(Me.CheckBox47)
        Me.tbUPCA.Controls.Add(Me.CheckBox48)
        Me.tbUPCA.Location = New System.Drawing.Point(4, 29)
        Me.tbUPCA.Margin = New System.Windows.Forms.Padding(4)
        Me.tbUPCA.Name = "tbUPCA"
        Me.tbUPCA.Size = New System.Drawing.Size(900, 373)
        Me.tbUPCA.TabIndex = 12
        Me.tbUPCA.Text = "UPC-A"
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(229, 244)
        Me.CheckBox44.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(179, 21)
        Me.CheckBox44.TabIndex = 30
        Me.CheckBox44.Text = "Truncate Leading Digit."
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Checked = True
        Me.CheckBox45.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox45.Location = New System.Drawing.Point(229, 178)
        Me.CheckBox45.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(205, 21)
        Me.CheckBox45.TabIndex = 29
        Me.CheckBox45.Text = "Transmit Check Character."
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(229, 115)
        Me.CheckBox46.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(112, 21)
        Me.CheckBox46.TabIndex = 27
        Me.CheckBox46.Text = "ADD-ON 2/5"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(492, 56)
        Me.CheckBox47.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(203, 21)
        Me.CheckBox47.TabIndex = 26
        Me.CheckBox47.Text = "UPC-A Convert to EAN-13."
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Checked = True
        Me.CheckBox48.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox48.Location = New System.Drawing.Point(229, 56)
        Me.CheckBox48.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox48.TabIndex = 25
        Me.CheckBox48.Text = "Enable"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'tbEAN8
        '
        Me.tbEAN8.BackColor = System.Drawing.Color.MintCream
        Me.tbEAN8.Controls.Add(Me.GroupBox13)
        Me.tbEAN8.Controls.Add(Me.CheckBox49)
        Me.tbEAN8.Controls.Add(Me.CheckBox50)
        Me.tbEAN8.Controls.Add(Me.CheckBox51)
        Me.tbEAN8.Controls.Add(Me.CheckBox52)
        Me.tbEAN8.Location = New System.Drawing.Point(4, 29)
        Me.tbEAN8.Margin = New System.Windows.Forms.Padding(4)
        Me.tbEAN8.Name = "tbEAN8"
        Me.tbEAN8.Size = New System.Drawing.Size(900, 373)
        Me.tbEAN8.TabIndex = 13
        Me.tbEAN8.Text = "EAN-8 / JAN-8"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RadioButton21)
        Me.GroupBox13.Controls.Add(Me.RadioButton22)
        Me.GroupBox13.Controls.Add(Me.RadioButton23)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(437, 54)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Size = New System.Drawing.Size(293, 238)
        Me.GroupBox13.TabIndex = 35
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "EAN-8 Convert to EAN-13"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Checked = True
        Me.RadioButton21.Location = New System.Drawing.Point(47, 174)
        Me.RadioButton21.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(82, 22)
        Me.RadioButton21.TabIndex = 2
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "Disable"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.Location = New System.Drawing.Point(47, 96)
        Me.RadioButton22.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(212, 70)
        Me.RadioButton22.TabIndex = 1
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "Enable 2 [add zeros in the middle of barcode]"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.Location = New System.Drawing.Point(47, 40)
        Me.RadioButton23.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(212, 58)
        Me.RadioButton23.TabIndex = 0
        Me.RadioButton23.Text = "Enable 1 [add zeros in the front of barcode]"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(160, 252)
        Me.CheckBox49.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(179, 21)
        Me.CheckBox49.TabIndex = 34
        Me.CheckBox49.Text = "Truncate Leading Digit."
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Checked = True
        Me.CheckBox50.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox50.Location = New System.Drawing.Point(160, 186)
        Me.CheckBox50.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(205, 21)
        Me.CheckBox50.TabIndex = 33
        Me.CheckBox50.Text = "Transmit Check Character."
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(160, 124)
        Me.CheckBox51.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(112, 21)
        Me.CheckBox51.TabIndex = 32
        Me.CheckBox51.Text = "ADD-ON 2/5"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Checked = True
        Me.CheckBox52.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox52.Location = New System.Drawing.Point(160, 65)
        Me.CheckBox52.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox52.TabIndex = 31
        Me.CheckBox52.Text = "Enable"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'tbUPCE
        '
        Me.tbUPCE.BackColor = System.Drawing.Color.LavenderBlush
        Me.tbUPCE.Controls.Add(Me.CheckBox53)
        Me.tbUPCE.Controls.Add(Me.CheckBox54)
        Me.tbUPCE.Controls.Add(Me.CheckBox55)
        Me.tbUPCE.Controls.Add(Me.CheckBox56)
        Me.tbUPCE.Controls.Add(Me.CheckBox57)
        Me.tbUPCE.Location = New System.Drawing.Point(4, 29)
        Me.tbUPCE.Margin = New System.Windows.Forms.Padding(4)
        Me.tbUPCE.Name = "tbUPCE"
        Me.tbUPCE.Size = New System.Drawing.Size(900, 373)
        Me.tbUPCE.TabIndex = 14
        Me.tbUPCE.Text = "UPC-E"
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(228, 245)
        Me.CheckBox53.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(179, 21)
        Me.CheckBox53.TabIndex = 35
        Me.CheckBox53.Text = "Truncate Leading Digit."
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Checked = True
        Me.CheckBox54.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox54.Location = New System.Drawing.Point(228, 179)
        Me.CheckBox54.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(205, 21)
        Me.CheckBox54.TabIndex = 34
        Me.CheckBox54.Text = "Transmit Check Character."
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(228, 116)
        Me.CheckBox55.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(112, 21)
        Me.CheckBox55.TabIndex = 33
        Me.CheckBox55.Text = "ADD-ON 2/5"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(491, 58)
        Me.CheckBox56.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(196, 21)
        Me.CheckBox56.TabIndex = 32
        Me.CheckBox56.Text = "UPC-E Convert to UPC-A"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Checked = True
        Me.CheckBox57.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox57.Location = New System.Drawing.Point(228, 58)
        Me.CheckBox57.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox57.TabIndex = 31
        Me.CheckBox57.Text = "Enable"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'tbISBN
        '
        Me.tbISBN.BackColor = System.Drawing.Color.Lavender
        Me.tbISBN.Controls.Add(Me.CheckBox58)
        Me.tbISBN.Location = New System.Drawing.Point(4, 29)
        Me.tbISBN.Margin = New System.Windows.Forms.Padding(4)
        Me.tbISBN.Name = "tbISBN"
        Me.tbISBN.Size = New System.Drawing.Size(900, 373)
        Me.tbISBN.TabIndex = 15
        Me.tbISBN.Text = "ISBN / ISSN"
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(379, 149)
        Me.CheckBox58.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox58.TabIndex = 32
        Me.CheckBox58.Text = "Enable"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'tbCodeID
        '
        Me.tbCodeID.BackColor = System.Drawing.Color.AliceBlue
        Me.tbCodeID.Controls.Add(Me.Label45)
        Me.tbCodeID.Controls.Add(Me.TextBox21)
        Me.tbCodeID.Controls.Add(Me.CheckBox67)
        Me.tbCodeID.Controls.Add(Me.Label46)
        Me.tbCodeID.Controls.Add(Me.TextBox22)
        Me.tbCodeID.Controls.Add(Me.CheckBox68)
        Me.tbCodeID.Controls.Add(Me.Label47)
        Me.tbCodeID.Controls.Add(Me.TextBox23)
        Me.tbCodeID.Controls.Add(Me.CheckBox69)
        Me.tbCodeID.Controls.Add(Me.Label48)
        Me.tbCodeID.Controls.Add(Me.TextBox18)
        Me.tbCodeID.Controls.Add(Me.CheckBox64)
        Me.tbCodeID.Controls.Add(Me.Label49)
        Me.tbCodeID.Controls.Add(Me.TextBox19)
        Me.tbCodeID.Controls.Add(Me.CheckBox65)
        Me.tbCodeID.Controls.Add(Me.Label50)
        Me.tbCodeID.Controls.Add(Me.TextBox20)
        Me.tbCodeID.Controls.Add(Me.CheckBox66)
        Me.tbCodeID.Controls.Add(Me.Label51)
        Me.tbCodeID.Controls.Add(Me.TextBox15)
        Me.tbCodeID.Controls.Add(Me.CheckBox61)
        Me.tbCodeID.Controls.Add(Me.Label52)
        Me.tbCodeID.Controls.Add(Me.TextBox16)
        Me.tbCodeID.Controls.Add(Me.CheckBox62)
        Me.tbCodeID.Controls.Add(Me.Label53)
        Me.tbCodeID.Controls.Add(Me.TextBox17)
        Me.tbCodeID.Controls.Add(Me.CheckBox63)
        Me.tbCodeID.Controls.Add(Me.Label54)
        Me.tbCodeID.Controls.Add(Me.TextBox12)
        Me.tbCodeID.Controls.Add(Me.CheckBox59)
        Me.tbCodeID.Controls.Add(Me.Label55)
        Me.tbCodeID.Controls.Add(Me.TextBox13)
        Me.tbCodeID.Controls.Add(Me.CheckBox60)
        Me.tbCodeID.Controls.Add(Me.Label56)
        Me.tbCodeID.Controls.Add(Me.TextBox14)
        Me.tbCodeID.Controls.Add(Me.CheckBox70)
        Me.tbCodeID.Controls.Add(Me.Label57)
        Me.tbCodeID.Controls.Add(Me.TextBox11)
        Me.tbCodeID.Controls.Add(Me.CheckBox71)
        Me.tbCodeID.Controls.Add(Me.Label58)
        Me.tbCodeID.Controls.Add(Me.TextBox10)
        Me.tbCodeID.Controls.Add(Me.CheckBox72)
        Me.tbCodeID.Controls.Add(Me.Label59)
        Me.tbCodeID.Controls.Add(Me.TextBox9)
        Me.tbCodeID.Controls.Add(Me.CheckBox73)
        Me.tbCodeID.Controls.Add(Me.Button57)
        Me.tbCodeID.Controls.Add(Me.Button58)
        Me.tbCodeID.Controls.Add(Me.Button59)
        Me.tbCodeID.Controls.Add(Me.Button54)
        Me.tbCodeID.Controls.Add(Me.Button55)
        Me.tbCodeID.Controls.Add(Me.Button56)
        Me.tbCodeID.Controls.Add(Me.Button51)
        Me.tbCodeID.Controls.Add(Me.Button52)
        Me.tbCodeID.Controls.Add(Me.Button53)
        Me.tbCodeID.Controls.Add(Me.Button48)
        Me.tbCodeID.Controls.Add(Me.Button49)
        Me.tbCodeID.Controls.Add(Me.Button50)
        Me.tbCodeID.Controls.Add(Me.Button47)
        Me.tbCodeID.Controls.Add(Me.Button46)
        Me.tbCodeID.Controls.Add(Me.Button45)
        Me.tbCodeID.Location = New System.Drawing.Point(4, 29)
        Me.tbCodeID.Margin = New System.Windows.Forms.Padding(4)
        Me.tbCodeID.Name = "tbCodeID"
        Me.tbCodeID.Size = New System.Drawing.Size(900, 373)
        Me.tbCodeID.TabIndex = 16
        Me.tbCodeID.Text = "Code ID"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(736, 318)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(54, 19)
        Me.Label45.TabIndex = 67
        Me.Label45.Text = "(HEX)"
        '
        'TextBox21
        '
        Me.TextBox21.Enabled = False
        Me.TextBox21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(615, 312)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(77, 25)
        Me.TextBox21.TabIndex = 65
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox67.Location = New System.Drawing.Point(589, 281)
        Me.CheckBox67.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(76, 22)
        Me.CheckBox67.TabIndex = 64
        Me.CheckBox67.Text = "UPC-A"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(495, 318)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(54, 19)
        Me.Label46.TabIndex = 63
        Me.Label46.Text = "(HEX)"
        '
        'TextBox22
        '
        Me.TextBox22.Enabled = False
        Me.TextBox22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(373, 312)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(77, 25)
        Me.TextBox22.TabIndex = 61
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox68.Location = New System.Drawing.Point(348, 281)
        Me.CheckBox68.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(116, 22)
        Me.CheckBox68.TabIndex = 60
        Me.CheckBox68.Text = "Matrix 2 of 5"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(255, 318)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(54, 19)
        Me.Label47.TabIndex = 59
        Me.Label47.Text = "(HEX)"
        '
        'TextBox23
        '
        Me.TextBox23.Enabled = False
        Me.TextBox23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(133, 312)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(77, 25)
        Me.TextBox23.TabIndex = 57
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox69.Location = New System.Drawing.Point(108, 281)
        Me.CheckBox69.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(130, 22)
        Me.CheckBox69.TabIndex = 56
        Me.CheckBox69.Text = "MSI/PLESSEY"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(736, 250)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(54, 19)
        Me.Label48.TabIndex = 55
        Me.Label48.Text = "(HEX)"
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(615, 245)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(77, 25)
        Me.TextBox18.TabIndex = 53
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox64.Location = New System.Drawing.Point(589, 214)
        Me.CheckBox64.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(73, 22)
        Me.CheckBox64.TabIndex = 52
        Me.CheckBox64.Text = "EAN-8"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(495, 250)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(54, 19)
        Me.Label49.TabIndex = 51
        Me.Label49.Text = "(HEX)"
        '
        'TextBox19
        '
        Me.TextBox19.Enabled = False
        Me.TextBox19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(373, 245)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(77, 25)
        Me.TextBox19.TabIndex = 49
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox65.Location = New System.Drawing.Point(348, 214)
        Me.CheckBox65.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(153, 22)
        Me.CheckBox65.TabIndex = 48
        Me.CheckBox65.Text = "Interleaved 2 of 5"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(255, 250)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(54, 19)
        Me.Label50.TabIndex = 47
        Me.Label50.Text = "(HEX)"
        '
        'TextBox20
        '
        Me.TextBox20.Enabled = False
        Me.TextBox20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(133, 245)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(77, 25)
        Me.TextBox20.TabIndex = 45
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox66.Location = New System.Drawing.Point(108, 214)
        Me.CheckBox66.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(88, 22)
        Me.CheckBox66.TabIndex = 44
        Me.CheckBox66.Text = "Code 93"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(736, 185)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(54, 19)
        Me.Label51.TabIndex = 43
        Me.Label51.Text = "(HEX)"
        '
        'TextBox15
        '
        Me.TextBox15.Enabled = False
        Me.TextBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(615, 180)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(77, 25)
        Me.TextBox15.TabIndex = 41
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox61.Location = New System.Drawing.Point(589, 149)
        Me.CheckBox61.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(148, 22)
        Me.CheckBox61.TabIndex = 40
        Me.CheckBox61.Text = "CODABAR / NW7"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(495, 185)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(54, 19)
        Me.Label52.TabIndex = 39
        Me.Label52.Text = "(HEX)"
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(373, 180)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(77, 25)
        Me.TextBox16.TabIndex = 37
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Enabled = False
        Me.CheckBox62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox62.Location = New System.Drawing.Point(348, 149)
        Me.CheckBox62.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(80, 22)
        Me.CheckBox62.TabIndex = 36
        Me.CheckBox62.Text = "Code 4"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(255, 185)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(54, 19)
        Me.Label53.TabIndex = 35
        Me.Label53.Text = "(HEX)"
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(133, 180)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(77, 25)
        Me.TextBox17.TabIndex = 33
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox63.Location = New System.Drawing.Point(108, 149)
        Me.CheckBox63.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(133, 22)
        Me.CheckBox63.TabIndex = 32
        Me.CheckBox63.Text = "China Postage"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(736, 120)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(54, 19)
        Me.Label54.TabIndex = 31
        Me.Label54.Text = "(HEX)"
        '
        'TextBox12
        '
        Me.TextBox12.Enabled = False
        Me.TextBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(615, 115)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(77, 25)
        Me.TextBox12.TabIndex = 29
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox59.Location = New System.Drawing.Point(589, 84)
        Me.CheckBox59.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(87, 22)
        Me.CheckBox59.TabIndex = 28
        Me.CheckBox59.Text = "Code 11"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(495, 120)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(54, 19)
        Me.Label55.TabIndex = 27
        Me.Label55.Text = "(HEX)"
        '
        'TextBox13
        '
        Me.TextBox13.Enabled = False
        Me.TextBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(373, 115)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(77, 25)
        Me.TextBox13.TabIndex = 25
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox60.Location = New System.Drawing.Point(348, 84)
        Me.CheckBox60.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(77, 22)
        Me.CheckBox60.TabIndex = 24
        Me.CheckBox60.Text = "UPC-E"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(255, 120)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(54, 19)
        Me.Label56.TabIndex = 23
        Me.Label56.Text = "(HEX)"
        '
        'TextBox14
        '
        Me.TextBox14.Enabled = False
        Me.TextBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(133, 115)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(77, 25)
        Me.TextBox14.TabIndex = 21
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox70.Location = New System.Drawing.Point(108, 84)
        Me.CheckBox70.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(138, 22)
        Me.CheckBox70.TabIndex = 20
        Me.CheckBox70.Text = "Industrial 2 of 5"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(736, 52)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(54, 19)
        Me.Label57.TabIndex = 19
        Me.Label57.Text = "(HEX)"
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(615, 48)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(77, 25)
        Me.TextBox11.TabIndex = 17
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox71.Location = New System.Drawing.Point(589, 16)
        Me.CheckBox71.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(96, 22)
        Me.CheckBox71.TabIndex = 16
        Me.CheckBox71.Text = "Code 128"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(495, 52)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(54, 19)
        Me.Label58.TabIndex = 15
        Me.Label58.Text = "(HEX)"
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(373, 48)
    End Sub

End Class
