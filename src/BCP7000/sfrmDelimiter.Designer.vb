<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmDelimiter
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
        Me.tbC2 = New System.Windows.Forms.TextBox()
        Me.tbC1 = New System.Windows.Forms.TextBox()
        Me.tbV2 = New System.Windows.Forms.TextBox()
        Me.tbV1 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cbDelimiter = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'tbC2
        '
        Me.tbC2.Location = New System.Drawing.Point(285, 129)
        Me.tbC2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbC2.MaxLength = 1
        Me.tbC2.Name = "tbC2"
        Me.tbC2.Size = New System.Drawing.Size(49, 25)
        Me.tbC2.TabIndex = 41
        '
        'tbC1
        '
        Me.tbC1.Location = New System.Drawing.Point(224, 129)
        Me.tbC1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbC1.MaxLength = 1
        Me.tbC1.Name = "tbC1"
        Me.tbC1.Size = New System.Drawing.Size(49, 25)
        Me.tbC1.TabIndex = 40
        Me.tbC1.Text = ","
        '
        'tbV2
        '
        Me.tbV2.Location = New System.Drawing.Point(285, 91)
        Me.tbV2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbV2.MaxLength = 3
        Me.tbV2.Name = "tbV2"
        Me.tbV2.Size = New System.Drawing.Size(49, 25)
        Me.tbV2.TabIndex = 39
        '
        'tbV1
        '
        Me.tbV1.Location = New System.Drawing.Point(224, 91)
        Me.tbV1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbV1.MaxLength = 3
        Me.tbV1.Name = "tbV1"
        Me.tbV1.Size = New System.Drawing.Size(49, 25)
        Me.tbV1.TabIndex = 38
        Me.tbV1.Text = "44"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label42.Location = New System.Drawing.Point(161, 135)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 19)
        Me.Label42.TabIndex = 37
        Me.Label42.Text = "Text :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label41.Location = New System.Drawing.Point(101, 99)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(108, 19)
        Me.Label41.TabIndex = 36
        Me.Label41.Text = "ASCII Value :"
        '
        'cbDelimiter
        '
        Me.cbDelimiter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDelimiter.FormattingEnabled = True
        Me.cbDelimiter.Items.AddRange(New Object() {"0", "1", "2"})
        Me.cbDelimiter.Location = New System.Drawing.Point(224, 44)
        Me.cbDelimiter.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbDelimiter.Name = "cbDelimiter"
        Me.cbDelimiter.Size = New System.Drawing.Size(97, 23)
        Me.cbDelimiter.TabIndex = 35
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label40.Location = New System.Drawing.Point(41, 22)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(177, 58)
        Me.Label40.TabIndex = 34
        Me.Label40.Text = "Enter Your Current Data Fields Delimiter :"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(224, 175)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(188, 45)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Start CSV Conversion"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'sfrmDelimiter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.IndianRed
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ClientSize = New System.Drawing.Size(469, 248)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tbC2)
        Me.Controls.Add(Me.tbC1)
        Me.Controls.Add(Me.tbV2)
        Me.Controls.Add(Me.tbV1)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.cbDelimiter)
        Me.Controls.Add(Me.Label40)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "sfrmDelimiter"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Delimiter Conversion"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbC2 As System.Windows.Forms.TextBox
    Friend WithEvents tbC1 As System.Windows.Forms.TextBox
    Friend WithEvents tbV2 As System.Windows.Forms.TextBox
    Friend WithEvents tbV1 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents cbDelimiter As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
