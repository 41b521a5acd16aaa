Partial Class frmMenuForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenuForm))
        Me.cbName.Location = New System.Drawing.Point(84, 16)
        Me.cbName.Margin = New System.Windows.Forms.Padding(4)
        Me.cbName.Name = "cbName"
        Me.cbName.Size = New System.Drawing.Size(100, 26)
        Me.cbName.TabIndex = 1
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(16, 24)
        Me.label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(59, 19)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Name:"
        '
        'tabMenu
        '
        Me.tabMenu.BackColor = System.Drawing.Color.Peru
        Me.tabMenu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabMenu.Controls.Add(Me.cbNext10)
        Me.tabMenu.Controls.Add(Me.cbNext9)
        Me.tabMenu.Controls.Add(Me.cbNext8)
        Me.tabMenu.Controls.Add(Me.Label36)
        Me.tabMenu.Controls.Add(Me.Label37)
        Me.tabMenu.Controls.Add(Me.Label38)
        Me.tabMenu.Controls.Add(Me.tbItem10)
        Me.tabMenu.Controls.Add(Me.tbItem9)
        Me.tabMenu.Controls.Add(Me.tbItem8)
        Me.tabMenu.Controls.Add(Me.cbNext7)
        Me.tabMenu.Controls.Add(Me.cbNext6)
        Me.tabMenu.Controls.Add(Me.cbNext5)
        Me.tabMenu.Controls.Add(Me.cbNext4)
        Me.tabMenu.Controls.Add(Me.cbNext3)
        Me.tabMenu.Controls.Add(Me.cbNext2)
        Me.tabMenu.Controls.Add(Me.cbNext1)
        Me.tabMenu.Controls.Add(Me.label35)
        Me.tabMenu.Controls.Add(Me.label34)
        Me.tabMenu.Controls.Add(Me.label31)
        Me.tabMenu.Controls.Add(Me.label32)
        Me.tabMenu.Controls.Add(Me.label33)
        Me.tabMenu.Controls.Add(Me.label29)
        Me.tabMenu.Controls.Add(Me.label30)
        Me.tabMenu.Controls.Add(Me.label28)
        Me.tabMenu.Controls.Add(Me.label27)
        Me.tabMenu.Controls.Add(Me.label26)
        Me.tabMenu.Controls.Add(Me.tbItem7)
        Me.tabMenu.Controls.Add(Me.tbItem6)
        Me.tabMenu.Controls.Add(Me.tbItem5)
        Me.tabMenu.Controls.Add(Me.tbItem4)
        Me.tabMenu.Controls.Add(Me.tbItem3)
        Me.tabMenu.Controls.Add(Me.tbItem2)
        Me.tabMenu.Controls.Add(Me.tbItem1)
        Me.tabMenu.Controls.Add(Me.groupBox1)
        Me.tabMenu.Controls.Add(Me.label25)
        Me.tabMenu.Controls.Add(Me.tbCaption)
        Me.tabMenu.Controls.Add(Me.cbMenuESC)
        Me.tabMenu.Controls.Add(Me.label24)
        Me.tabMenu.Controls.Add(Me.cbMenuName)
        Me.tabMenu.Controls.Add(Me.label23)
        Me.tabMenu.ForeColor = System.Drawing.Color.Black
        Me.tabMenu.Location = New System.Drawing.Point(4, 29)
        Me.tabMenu.Margin = New System.Windows.Forms.Padding(4)
        Me.tabMenu.Name = "tabMenu"
        Me.tabMenu.Padding = New System.Windows.Forms.Padding(4)
        Me.tabMenu.Size = New System.Drawing.Size(927, 429)
        Me.tabMenu.TabIndex = 2
        Me.tabMenu.Text = "Menu"
        '
        'cbNext10
        '
        Me.cbNext10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext10.FormattingEnabled = True
        Me.cbNext10.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext10.Location = New System.Drawing.Point(735, 364)
        Me.cbNext10.Margin = New System.Windows.Forms.Padding(4)
        Me.cbNext10.Name = "cbNext10"
        Me.cbNext10.Size = New System.Drawing.Size(127, 26)
        Me.cbNext10.TabIndex = 39
        '
        'cbNext9
        '
        Me.cbNext9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext9.FormattingEnabled = True
        Me.cbNext9.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext9.Location = New System.Drawing.Point(735, 330)
        Me.cbNext9.Margin = New System.Windows.Forms.Padding(4)
        Me.cbNext9.Name = "cbNext9"
        Me.cbNext9.Size = New System.Drawing.Size(127, 26)
        Me.cbNext9.TabIndex = 38
        '
        'cbNext8
        '
        Me.cbNext8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext8.FormattingEnabled = True
        Me.cbNext8.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext8.Location = New System.Drawing.Point(735, 296)
        Me.cbNext8.Margin = New System.Windows.Forms.Padding(4)
        Me.cbNext8.Name = "cbNext8"
        Me.cbNext8.Size = New System.Drawing.Size(127, 26)
        Me.cbNext8.TabIndex = 37
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(424, 371)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(36, 19)
        Me.Label36.TabIndex = 36
        Me.Label36.Text = "#10"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(424, 339)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(27, 19)
        Me.Label37.TabIndex = 35
        Me.Label37.Text = "#9"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(424, 308)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(27, 19)
        Me.Label38.TabIndex = 34
        Me.Label38.Text = "#8"
        '
        'tbItem10
        '
        Me.tbItem10.Location = New System.Drawing.Point(487, 366)
        Me.tbItem10.Margin = New System.Windows.Forms.Padding(4)
        Me.tbItem10.MaxLength = 18
        Me.tbItem10.Name = "tbItem10"
        Me.tbItem10.Size = New System.Drawing.Size(239, 26)
        Me.tbItem10.TabIndex = 33
        '
        'tbItem9
        '
        Me.tbItem9.Location = New System.Drawing.Point(487, 332)
        Me.tbItem9.Margin = New System.Windows.Forms.Padding(4)
        Me.tbItem9.MaxLength = 18
        Me.tbItem9.Name = "tbItem9"
        Me.tbItem9.Size = New System.Drawing.Size(239, 26)
        Me.tbItem9.TabIndex = 32
        '
        'tbItem8
        '
        Me.tbItem8.Location = New System.Drawing.Point(487, 299)
        Me.tbItem8.Margin = New System.Windows.Forms.Padding(4)
        Me.tbItem8.MaxLength = 18
        Me.tbItem8.Name = "tbItem8"
        Me.tbItem8.Size = New System.Drawing.Size(239, 26)
        Me.tbItem8.TabIndex = 31
        '
        'cbNext7
        '
        Me.cbNext7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext7.FormattingEnabled = True
        Me.cbNext7.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext7.Location = New System.Drawing.Point(735, 262)
        Me.cbNext7.Margin = New System.Windows.Forms.Padding(4)
        Me.cbNext7.Name = "cbNext7"
        Me.cbNext7.Size = New System.Drawing.Size(127, 26)
        Me.cbNext7.TabIndex = 30
        '
        'cbNext6
        '
        Me.cbNext6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext6.FormattingEnabled = True
        Me.cbNext6.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext6.Location = New System.Drawing.Point(735, 229)
        Me.cbNext6.Margin = New System.Windows.Forms.Padding(4)
        Me.cbNext6.Name = "cbNext6"
        Me.cbNext6.Size = New System.Drawing.Size(127, 26)
        Me.cbNext6.TabIndex = 29
        '
        'cbNext5
        '
        Me.cbNext5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext5.FormattingEnabled = True
        Me.cbNext5.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext5.Location = New System.Drawing.Point(735, 195)
        Me.cbNext5.Margin = New System.Windows.Forms.Padding(4)
        Me.cbNext5.Name = "cbNext5"
        Me.cbNext5.Size = New System.Drawing.Size(127, 26)
        Me.cbNext5.TabIndex = 28
        '
        'cbNext4
        '
        Me.cbNext4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext4.FormattingEnabled = True
        Me.cbNext4.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext4.Location = New System.Drawing.Point(735, 161)
        Me.cbNext4.Margin = New System.Windows.Forms.Padding(4)
        Me.cbNext4.Name = "cbNext4"
        Me.cbNext4.Size = New System.Drawing.Size(127, 26)
        Me.cbNext4.TabIndex = 27
        '
        'cbNext3
        '
        Me.cbNext3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext3.FormattingEnabled = True
        Me.cbNext3.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext3.Location = New System.Drawing.Point(735, 128)
        Me.cbNext3.Margin = New System.Windows.Forms.Padding(4)
        Me.cbNext3.Name = "cbNext3"
        Me.cbNext3.Size = New System.Drawing.Size(127, 26)
        Me.cbNext3.TabIndex = 26
        '
        'cbNext2
        '
        Me.cbNext2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext2.FormattingEnabled = True
        Me.cbNext2.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext2.Location = New System.Drawing.Point(735, 95)
        Me.cbNext2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbNext2.Name = "cbNext2"
        Me.cbNext2.Size = New System.Drawing.Size(127, 26)
        Me.cbNext2.TabIndex = 25
        '
        'cbNext1
        '
        Me.cbNext1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext1.FormattingEnabled = True
        Me.cbNext1.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext1.Location = New System.Drawing.Point(735, 62)
        Me.cbNext1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbNext1.Name = "cbNext1"
        Me.cbNext1.Size = New System.Drawing.Size(127, 26)
        Me.cbNext1.TabIndex = 24
        '
        'label35
        '
        Me.label35.AutoSize = True
        Me.label35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label35.Location = New System.Drawing.Point(769, 34)
        Me.label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label35.Name = "label35"
        Me.label35.Size = New System.Drawing.Size(45, 19)
        Me.label35.TabIndex = 23
        Me.label35.Text = "Next"
        '
        'label34
        '
        Me.label34.AutoSize = True
        Me.label34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label34.Location = New System.Drawing.Point(551, 34)
        Me.label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label34.Name = "label34"
        Me.label34.Size = New System.Drawing.Size(91, 19)
        Me.label34.TabIndex = 22
        Me.label34.Text = "Item Name"
        '
        'label31
        '
        Me.label31.AutoSize = True
        Me.label31.Location = New System.Drawing.Point(424, 270)
        Me.label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label31.Name = "label31"
        Me.label31.Size = New System.Drawing.Size(27, 19)
        Me.label31.TabIndex = 21
        Me.label31.Text = "#7"
        '
        'label32
        '
        Me.label32.AutoSize = True
        Me.label32.Location = New System.Drawing.Point(424, 238)
        Me.label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label32.Name = "label32"
        Me.label32.Size = New System.Drawing.Size(27, 19)
        Me.label32.TabIndex = 20
        Me.label32.Text = "#6"
        '
        'label33
        '
        Me.label33.AutoSize = True
        Me.label33.Location = New System.Drawing.Point(424, 206)
        Me.label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label33.Name = "label33"
        Me.label33.Size = New System.Drawing.Size(27, 19)
        Me.label33.TabIndex = 19
        Me.label33.Text = "#5"
        '
        'label29
        '
        Me.label29.AutoSize = True
        Me.label29.Location = New System.Drawing.Point(424, 171)
        Me.label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(27, 19)
        Me.label29.TabIndex = 18
        Me.label29.Text = "#4"
        '
        'label30
        '
        Me.label30.AutoSize = True
        Me.label30.Location = New System.Drawing.Point(424, 136)
        Me.label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(27, 19)
        Me.label30.TabIndex = 17
        Me.label30.Text = "#3"
        '
        'label28
        '
        Me.label28.AutoSize = True
        Me.label28.Location = New System.Drawing.Point(424, 102)
        Me.label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(27, 19)
        Me.label28.TabIndex = 16
        Me.label28.Text = "#2"
        '
        'label27
        '
        Me.label27.AutoSize = True
        Me.label27.Location = New System.Drawing.Point(424, 69)
        Me.label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(27, 19)
        Me.label27.TabIndex = 15
        Me.label27.Text = "#1"
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label26.Location = New System.Drawing.Point(389, 34)
        Me.label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(74, 19)
        Me.label26.TabIndex = 14
        Me.label26.Text = "Item No."
        '
        'tbItem7
        '
        Me.tbItem7.Location = New System.Drawing.Point(487, 265)
        Me.tbItem7.Margin = New System.Windows.Forms.Padding(4)
        Me.tbItem7.MaxLength = 18
        Me.tbItem7.Name = "tbItem7"
        Me.tbItem7.Size = New System.Drawing.Size(239, 26)
        Me.tbItem7.TabIndex = 13
        '
        'tbItem6
        '
        Me.tbItem6.Location = New System.Drawing.Point(487, 231)
        Me.tbItem6.Margin = New System.Windows.Forms.Padding(4)
        Me.tbItem6.MaxLength = 18
        Me.tbItem6.Name = "tbItem6"
        Me.tbItem6.Size = New System.Drawing.Size(239, 26)
        Me.tbItem6.TabIndex = 12
        '
        'tbItem5
        '
        Me.tbItem5.Location = New System.Drawing.Point(487, 198)
        Me.tbItem5.Margin = New System.Windows.Forms.Padding(4)
        Me.tbItem5.MaxLength = 18
        Me.tbItem5.Name = "tbItem5"
        Me.tbItem5.Size = New System.Drawing.Size(239, 26)
        Me.tbItem5.TabIndex = 11
        '
        'tabStartup
        '
        Me.tabStartup.BackColor = System.Drawing.Color.DarkCyan
        Me.tabStartup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabStartup.Controls.Add(Me.tbC2)
        Me.tabStartup.Controls.Add(Me.tbC1)
        Me.tabStartup.Controls.Add(Me.tbV2)
        Me.tabStartup.Controls.Add(Me.tbV1)
        Me.tabStartup.Controls.Add(Me.Label42)
        Me.tabStartup.Controls.Add(Me.Label41)
        Me.tabStartup.Controls.Add(Me.cbDelimiter)
        Me.tabStartup.Controls.Add(Me.Label40)
        Me.tabStartup.Controls.Add(Me.cbStartFrom)
        Me.tabStartup.Controls.Add(Me.Label39)
        Me.tabStartup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabStartup.Location = New System.Drawing.Point(4, 29)
        Me.tabStartup.Margin = New System.Windows.Forms.Padding(4)
        Me.tabStartup.Name = "tabStartup"
        Me.tabStartup.Padding = New System.Windows.Forms.Padding(4)
        Me.tabStartup.Size = New System.Drawing.Size(927, 429)
        Me.tabStartup.TabIndex = 5
        Me.tabStartup.Text = "Startup"
        '
        'tbC2
        '
        Me.tbC2.Location = New System.Drawing.Point(821, 84)
        Me.tbC2.Margin = New System.Windows.Forms.Padding(4)
        Me.tbC2.MaxLength = 1
        Me.tbC2.Name = "tbC2"
        Me.tbC2.Size = New System.Drawing.Size(44, 25)
        Me.tbC2.TabIndex = 33
        '
        'tbC1
        '
        Me.tbC1.Location = New System.Drawing.Point(760, 84)
        Me.tbC1.Margin = New System.Windows.Forms.Padding(4)
        Me.tbC1.MaxLength = 1
        Me.tbC1.Name = "tbC1"
        Me.tbC1.Size = New System.Drawing.Size(49, 25)
        Me.tbC1.TabIndex = 32
        '
        'tbV2
        '
        Me.tbV2.Location = New System.Drawing.Point(551, 84)
        Me.tbV2.Margin = New System.Windows.Forms.Padding(4)
        Me.tbV2.MaxLength = 3
        Me.tbV2.Name = "tbV2"
        Me.tbV2.Size = New System.Drawing.Size(49, 25)
        Me.tbV2.TabIndex = 31
        '
        'tbV1
        '
        Me.tbV1.Location = New System.Drawing.Point(489, 84)
        Me.tbV1.Margin = New System.Windows.Forms.Padding(4)
        Me.tbV1.MaxLength = 3
        Me.tbV1.Name = "tbV1"
        Me.tbV1.Size = New System.Drawing.Size(49, 25)
        Me.tbV1.TabIndex = 30
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label42.Location = New System.Drawing.Point(697, 90)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 19)
        Me.Label42.TabIndex = 29
        Me.Label42.Text = "Text :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label41.Location = New System.Drawing.Point(367, 90)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(108, 19)
        Me.Label41.TabIndex = 28
        Me.Label41.Text = "ASCII Value :"
        '
        'cbDelimiter
        '
        Me.cbDelimiter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDelimiter.FormattingEnabled = True
        Me.cbDelimiter.Items.AddRange(New Object() {"0", "1", "2"})
        Me.cbDelimiter.Location = New System.Drawing.Point(204, 81)
        Me.cbDelimiter.Margin = New System.Windows.Forms.Padding(4)
        Me.cbDelimiter.Name = "cbDelimiter"
        Me.cbDelimiter.Size = New System.Drawing.Size(97, 25)
        Me.cbDelimiter.TabIndex = 27
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label40.Location = New System.Drawing.Point(32, 84)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(162, 19)
        Me.Label40.TabIndex = 26
        Me.Label40.Text = "Data fields delimiter :"
        '
        'cbStartFrom
        '
        Me.cbStartFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbStartFrom.FormattingEnabled = True
        Me.cbStartFrom.Items.AddRange(New Object() {"Form1", "Menu1"})
        Me.cbStartFrom.Location = New System.Drawing.Point(204, 31)
        Me.cbStartFrom.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStartFrom.Name = "cbStartFrom"
        Me.cbStartFrom.Size = New System.Drawing.Size(127, 25)
        Me.cbStartFrom.TabIndex = 25
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label39.Location = New System.Drawing.Point(31, 34)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(156, 19)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Program start from :"
        '
        'btCancel
        '
        Me.btCancel.BackColor = System.Drawing.Color.DarkGreen
        Me.btCancel.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btCancel.ForeColor = System.Drawing.Color.Gold
        Me.btCancel.Location = New System.Drawing.Point(784, 482)
        Me.btCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.btCancel.Name = "btCancel"
        Me.btCancel.Size = New System.Drawing.Size(167, 45)
        Me.btCancel.TabIndex = 5
        Me.btCancel.Text = "Cancel"
        Me.btCancel.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(403, 345)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(102, 31)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "Default"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(210, 345)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(102, 31)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "Accept"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CheckBox9)
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(337, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(178, 227)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Code 32"
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Enabled = False
        Me.CheckBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(38, 69)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(101, 21)
        Me.CheckBox9.TabIndex = 1
        Me.CheckBox9.Text = "Verify Stick"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.Location = New System.Drawing.Point(38, 34)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox10.TabIndex = 0
        Me.CheckBox10.Text = "Enable"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(48, 56)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(264, 227)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Code 39"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(38, 174)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(140, 21)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "Verify Checksum"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(38, 139)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(202, 21)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "Transmit Check Character"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(38, 104)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(229, 21)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Transmit Start / End Character"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(38, 69)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(92, 21)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Full ASCII"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(38, 34)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Enable"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(403, 345)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(102, 31)
        Me.Button10.TabIndex = 3
        Me.Button10.Text = "Default"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(210, 345)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(102, 31)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "Accept"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.CheckBox6)
        Me.GroupBox4.Controls.Add(Me.CheckBox7)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(337, 56)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(178, 227)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Code 32"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(38, 69)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(101, 21)
        Me.CheckBox6.TabIndex = 1
        Me.CheckBox6.Text = "Verify Stick"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(38, 34)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox7.TabIndex = 0
        Me.CheckBox7.Text = "Enable"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox8)
        Me.GroupBox5.Controls.Add(Me.CheckBox11)
        Me.GroupBox5.Controls.Add(Me.CheckBox12)
        Me.GroupBox5.Controls.Add(Me.CheckBox13)
        Me.GroupBox5.Controls.Add(Me.CheckBox14)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(48, 56)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(264, 227)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Code 39"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(38, 174)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(140, 21)
        Me.CheckBox8.TabIndex = 4
        Me.CheckBox8.Text = "Verify Checksum"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.Location = New System.Drawing.Point(38, 139)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(202, 21)
        Me.CheckBox11.TabIndex = 3
        Me.CheckBox11.Text = "Transmit Check Character"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox12.Location = New System.Drawing.Point(38, 104)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(229, 21)
        Me.CheckBox12.TabIndex = 2
        Me.CheckBox12.Text = "Transmit Start / End Character"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.Location = New System.Drawing.Point(38, 69)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(92, 21)
        Me.CheckBox13.TabIndex = 1
        Me.CheckBox13.Text = "Full ASCII"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox14.Location = New System.Drawing.Point(38, 34)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox14.TabIndex = 0
        Me.CheckBox14.Text = "Enable"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "NoGo.bmp")
        Me.ImageList1.Images.SetKeyName(1, "ClickDown.bmp")
        '
        'frmMenuForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.SeaGreen
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(964, 534)
        Me.Controls.Add(Me.btOK)
        Me.Controls.Add(Me.tbcAPTemplate)
        Me.Controls.Add(Me.btCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmMenuForm"
        Me.Text = "Application Template"
        Me.tabBarcode.ResumeLayout(False)
        Me.BarcodeConfig.ResumeLayout(False)
        Me.tbCode39.ResumeLayout(False)
        Me.tbCode39.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.tbCode128.ResumeLayout(False)
        Me.tbCode128.PerformLayout()
        Me.tbCode11.ResumeLayout(False)
        Me.tbCode11.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.tbCode93.ResumeLayout(False)
        Me.tbCode93.PerformLayout()
        Me.tbMSI.ResumeLayout(False)
        Me.tbMSI.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.tbCodabar.ResumeLayout(False)
        Me.tbCodabar.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.tb2of5.ResumeLayout(False)
        Me.tb2of5.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.tbEAN13.ResumeLayout(False)
        Me.tbEAN13.PerformLayout()
        Me.tbUPCA.ResumeLayout(False)
        Me.tbUPCA.PerformLayout()
        Me.tbEAN8.ResumeLayout(False)
        Me.tbEAN8.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.tbUPCE.ResumeLayout(False)
        Me.tbUPCE.PerformLayout()
        Me.tbISBN.ResumeLayout(False)
        Me.tbISBN.PerformLayout()
        Me.tbCodeID.ResumeLayout(False)
        Me.tbCodeID.PerformLayout()
        Me.tbWAND.ResumeLayout(False)
        Me.tbWAND.PerformLayout()
        Me.tb2of5IATA.ResumeLayout(False)
        Me.tb2of5IATA.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.tbMatrix2of5.ResumeLayout(False)
        Me.tbMatrix2of5.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.tbChinaPostage.ResumeLayout(False)
        Me.tbChinaPostage.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.tbCheck.ResumeLayout(False)
        Me.tbCheck.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.tbcAPTemplate.ResumeLayout(False)
        Me.tabForm.ResumeLayout(False)
        Me.tabForm.PerformLayout()
        Me.tabMenu.ResumeLayout(False)
        Me.tabMenu.PerformLayout()
        Me.tabStartup.ResumeLayout(False)
        Me.tabStartup.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
