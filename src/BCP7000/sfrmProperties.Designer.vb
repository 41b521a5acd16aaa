<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmProperties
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
        Me.button2 = New System.Windows.Forms.Button()
        Me.button1 = New System.Windows.Forms.Button()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.tbMaxLength = New System.Windows.Forms.TextBox()
        Me.tbStartPos = New System.Windows.Forms.TextBox()
        Me.cbAutoEnter = New System.Windows.Forms.CheckBox()
        Me.cbReadPartialBarcode = New System.Windows.Forms.CheckBox()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbxAlign = New System.Windows.Forms.ComboBox()
        Me.tbFixDataLength = New System.Windows.Forms.TextBox()
        Me.cbFixdata = New System.Windows.Forms.CheckBox()
        Me.cbAddSuffix = New System.Windows.Forms.CheckBox()
        Me.cbAddPrefix = New System.Windows.Forms.CheckBox()
        Me.cbInitValue = New System.Windows.Forms.CheckBox()
        Me.tbSuffix = New System.Windows.Forms.TextBox()
        Me.tbPrefix = New System.Windows.Forms.TextBox()
        Me.tbInitialValue = New System.Windows.Forms.TextBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.groupBox2.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'button2
        '
        Me.button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.button2.Location = New System.Drawing.Point(351, 210)
        Me.button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(126, 36)
        Me.button2.TabIndex = 11
        Me.button2.Text = "Cancel"
        Me.button2.UseVisualStyleBackColor = True
        '
        'button1
        '
        Me.button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.button1.Location = New System.Drawing.Point(78, 210)
        Me.button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(126, 36)
        Me.button1.TabIndex = 10
        Me.button1.Text = "OK"
        Me.button1.UseVisualStyleBackColor = True
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.label4)
        Me.groupBox2.Controls.Add(Me.label3)
        Me.groupBox2.Controls.Add(Me.tbMaxLength)
        Me.groupBox2.Controls.Add(Me.tbStartPos)
        Me.groupBox2.Controls.Add(Me.cbAutoEnter)
        Me.groupBox2.Controls.Add(Me.cbReadPartialBarcode)
        Me.groupBox2.Location = New System.Drawing.Point(288, 33)
        Me.groupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.groupBox2.Size = New System.Drawing.Size(245, 169)
        Me.groupBox2.TabIndex = 9
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Barcode Input"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.label4.Location = New System.Drawing.Point(37, 83)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(118, 17)
        Me.label4.TabIndex = 8
        Me.label4.Text = "Maximum length:"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.label3.Location = New System.Drawing.Point(37, 55)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(97, 17)
        Me.label3.TabIndex = 7
        Me.label3.Text = "Start position:"
        '
        'tbMaxLength
        '
        Me.tbMaxLength.Enabled = False
        Me.tbMaxLength.Location = New System.Drawing.Point(156, 77)
        Me.tbMaxLength.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbMaxLength.Name = "tbMaxLength"
        Me.tbMaxLength.Size = New System.Drawing.Size(66, 25)
        Me.tbMaxLength.TabIndex = 6
        '
        'tbStartPos
        '
        Me.tbStartPos.Enabled = False
        Me.tbStartPos.Location = New System.Drawing.Point(156, 49)
        Me.tbStartPos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbStartPos.Name = "tbStartPos"
        Me.tbStartPos.Size = New System.Drawing.Size(66, 25)
        Me.tbStartPos.TabIndex = 5
        '
        'cbAutoEnter
        '
        Me.cbAutoEnter.AutoSize = True
        Me.cbAutoEnter.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbAutoEnter.Location = New System.Drawing.Point(17, 108)
        Me.cbAutoEnter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbAutoEnter.Name = "cbAutoEnter"
        Me.cbAutoEnter.Size = New System.Drawing.Size(113, 21)
        Me.cbAutoEnter.TabIndex = 2
        Me.cbAutoEnter.Text = "Auto ENTER"
        Me.cbAutoEnter.UseVisualStyleBackColor = True
        '
        'cbReadPartialBarcode
        '
        Me.cbReadPartialBarcode.AutoSize = True
        Me.cbReadPartialBarcode.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbReadPartialBarcode.Location = New System.Drawing.Point(17, 25)
        Me.cbReadPartialBarcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbReadPartialBarcode.Name = "cbReadPartialBarcode"
        Me.cbReadPartialBarcode.Size = New System.Drawing.Size(165, 21)
        Me.cbReadPartialBarcode.TabIndex = 1
        Me.cbReadPartialBarcode.Text = "Read partial barcode"
        Me.cbReadPartialBarcode.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.cbxAlign)
        Me.groupBox1.Controls.Add(Me.tbFixDataLength)
        Me.groupBox1.Controls.Add(Me.cbFixdata)
        Me.groupBox1.Controls.Add(Me.cbAddSuffix)
        Me.groupBox1.Controls.Add(Me.cbAddPrefix)
        Me.groupBox1.Controls.Add(Me.cbInitValue)
        Me.groupBox1.Controls.Add(Me.tbSuffix)
        Me.groupBox1.Controls.Add(Me.tbPrefix)
        Me.groupBox1.Controls.Add(Me.tbInitialValue)
        Me.groupBox1.Location = New System.Drawing.Point(19, 33)
        Me.groupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.groupBox1.Size = New System.Drawing.Size(254, 169)
        Me.groupBox1.TabIndex = 8
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Field Data"
        '
        'cbxAlign
        '
        Me.cbxAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAlign.Enabled = False
        Me.cbxAlign.FormattingEnabled = True
        Me.cbxAlign.Items.AddRange(New Object() {"Left aligned(padded with space)", "Right aligned(fill with space)", "Left aligned(padded with 0)", "Right aligned(fill with 0)"})
        Me.cbxAlign.Location = New System.Drawing.Point(52, 47)
        Me.cbxAlign.Name = "cbxAlign"
        Me.cbxAlign.Size = New System.Drawing.Size(177, 25)
        Me.cbxAlign.TabIndex = 12
        Me.cbxAlign.Visible = False
        '
        'tbFixDataLength
        '
        Me.tbFixDataLength.Enabled = False
        Me.tbFixDataLength.Location = New System.Drawing.Point(163, 20)
        Me.tbFixDataLength.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbFixDataLength.MaxLength = 50
        Me.tbFixDataLength.Name = "tbFixDataLength"
        Me.tbFixDataLength.Size = New System.Drawing.Size(66, 25)
        Me.tbFixDataLength.TabIndex = 11
        Me.tbFixDataLength.Text = "0"
        '
        'cbFixdata
        '
        Me.cbFixdata.AutoSize = True
        Me.cbFixdata.Location = New System.Drawing.Point(19, 22)
        Me.cbFixdata.Name = "cbFixdata"
        Me.cbFixdata.Size = New System.Drawing.Size(124, 21)
        Me.cbFixdata.TabIndex = 10
        Me.cbFixdata.Text = "Fix data length"
        Me.cbFixdata.UseVisualStyleBackColor = True
        '
        'cbAddSuffix
        '
        Me.cbAddSuffix.AutoSize = True
        Me.cbAddSuffix.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbAddSuffix.Location = New System.Drawing.Point(19, 135)
        Me.cbAddSuffix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbAddSuffix.Name = "cbAddSuffix"
        Me.cbAddSuffix.Size = New System.Drawing.Size(129, 21)
        Me.cbAddSuffix.TabIndex = 9
        Me.cbAddSuffix.Text = "Add suffix code"
        Me.cbAddSuffix.UseVisualStyleBackColor = True
        '
        'cbAddPrefix
        '
        Me.cbAddPrefix.AutoSize = True
        Me.cbAddPrefix.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbAddPrefix.Location = New System.Drawing.Point(19, 108)
        Me.cbAddPrefix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbAddPrefix.Name = "cbAddPrefix"
        Me.cbAddPrefix.Size = New System.Drawing.Size(130, 21)
        Me.cbAddPrefix.TabIndex = 8
        Me.cbAddPrefix.Text = "Add prefix code"
        Me.cbAddPrefix.UseVisualStyleBackColor = True
        '
        'cbInitValue
        '
        Me.cbInitValue.AutoSize = True
        Me.cbInitValue.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbInitValue.Location = New System.Drawing.Point(19, 81)
        Me.cbInitValue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbInitValue.Name = "cbInitValue"
        Me.cbInitValue.Size = New System.Drawing.Size(144, 21)
        Me.cbInitValue.TabIndex = 7
        Me.cbInitValue.Text = "Initial value or text"
        Me.cbInitValue.UseVisualStyleBackColor = True
        '
        'tbSuffix
        '
        Me.tbSuffix.Enabled = False
        Me.tbSuffix.Location = New System.Drawing.Point(163, 132)
        Me.tbSuffix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbSuffix.MaxLength = 10
        Me.tbSuffix.Name = "tbSuffix"
        Me.tbSuffix.Size = New System.Drawing.Size(66, 25)
        Me.tbSuffix.TabIndex = 6
        '
        'tbPrefix
        '
        Me.tbPrefix.Enabled = False
        Me.tbPrefix.Location = New System.Drawing.Point(163, 104)
        Me.tbPrefix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbPrefix.MaxLength = 10
        Me.tbPrefix.Name = "tbPrefix"
        Me.tbPrefix.Size = New System.Drawing.Size(66, 25)
        Me.tbPrefix.TabIndex = 5
        '
        'tbInitialValue
        '
        Me.tbInitialValue.Enabled = False
        Me.tbInitialValue.Location = New System.Drawing.Point(163, 77)
        Me.tbInitialValue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbInitialValue.MaxLength = 50
        Me.tbInitialValue.Name = "tbInitialValue"
        Me.tbInitialValue.Size = New System.Drawing.Size(66, 25)
        Me.tbInitialValue.TabIndex = 4
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.label2.Location = New System.Drawing.Point(292, 9)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(65, 19)
        Me.label2.TabIndex = 7
        Me.label2.Text = "Line #1"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.label1.Location = New System.Drawing.Point(17, 10)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(73, 19)
        Me.label1.TabIndex = 6
        Me.label1.Text = "Form #1"
        '
        'sfrmProperties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.OliveDrab
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.ClientSize = New System.Drawing.Size(553, 258)
        Me.ControlBox = False
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "sfrmProperties"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Properties"
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents tbMaxLength As System.Windows.Forms.TextBox
    Private WithEvents tbStartPos As System.Windows.Forms.TextBox
    Private WithEvents cbAutoEnter As System.Windows.Forms.CheckBox
    Private WithEvents cbReadPartialBarcode As System.Windows.Forms.CheckBox
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents cbAddSuffix As System.Windows.Forms.CheckBox
    Private WithEvents cbAddPrefix As System.Windows.Forms.CheckBox
    Private WithEvents cbInitValue As System.Windows.Forms.CheckBox
    Private WithEvents tbSuffix As System.Windows.Forms.TextBox
    Private WithEvents tbPrefix As System.Windows.Forms.TextBox
    Private WithEvents tbInitialValue As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents cbxAlign As System.Windows.Forms.ComboBox
    Private WithEvents tbFixDataLength As System.Windows.Forms.TextBox
    Friend WithEvents cbFixdata As System.Windows.Forms.CheckBox
End Class
