<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmBrowse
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
        Me.bnCancel = New System.Windows.Forms.Button
        Me.bnOK = New System.Windows.Forms.Button
        Me.tbPassword = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbbCOMPorts = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbFile = New System.Windows.Forms.TextBox
        Me.bnFile = New System.Windows.Forms.Button
        Me.rbAppend = New System.Windows.Forms.RadioButton
        Me.rbOverwrite = New System.Windows.Forms.RadioButton
        Me.ckbView = New System.Windows.Forms.CheckBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.SuspendLayout()
        '
        'bnCancel
        '
        Me.bnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.bnCancel.Location = New System.Drawing.Point(179, 210)
        Me.bnCancel.Name = "bnCancel"
        Me.bnCancel.Size = New System.Drawing.Size(102, 30)
        Me.bnCancel.TabIndex = 5
        Me.bnCancel.Text = "Cancel"
        Me.bnCancel.UseVisualStyleBackColor = False
        '
        'bnOK
        '
        Me.bnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.bnOK.Location = New System.Drawing.Point(30, 210)
        Me.bnOK.Name = "bnOK"
        Me.bnOK.Size = New System.Drawing.Size(102, 30)
        Me.bnOK.TabIndex = 4
        Me.bnOK.Text = "OK"
        Me.bnOK.UseVisualStyleBackColor = False
        '
        'tbPassword
        '
        Me.tbPassword.Location = New System.Drawing.Point(179, 75)
        Me.tbPassword.MaxLength = 8
        Me.tbPassword.Name = "tbPassword"
        Me.tbPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tbPassword.Size = New System.Drawing.Size(112, 26)
        Me.tbPassword.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Enter Your Password :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(76, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "COM Port :"
        '
        'cbbCOMPorts
        '
        Me.cbbCOMPorts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbCOMPorts.Location = New System.Drawing.Point(179, 13)
        Me.cbbCOMPorts.Name = "cbbCOMPorts"
        Me.cbbCOMPorts.Size = New System.Drawing.Size(125, 27)
        Me.cbbCOMPorts.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"4800", "9600", "19200", "38400"})
        Me.ComboBox1.Location = New System.Drawing.Point(179, 44)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(78, 27)
        Me.ComboBox1.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(71, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Baud Rate :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Data File :"
        '
        'tbFile
        '
        Me.tbFile.Location = New System.Drawing.Point(12, 138)
        Me.tbFile.Name = "tbFile"
        Me.tbFile.ReadOnly = True
        Me.tbFile.Size = New System.Drawing.Size(250, 26)
        Me.tbFile.TabIndex = 3
        '
        'bnFile
        '
        Me.bnFile.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.bnFile.Location = New System.Drawing.Point(266, 136)
        Me.bnFile.Name = "bnFile"
        Me.bnFile.Size = New System.Drawing.Size(38, 30)
        Me.bnFile.TabIndex = 10
        Me.bnFile.Text = "..."
        Me.bnFile.UseVisualStyleBackColor = False
        '
        'rbAppend
        '
        Me.rbAppend.AutoSize = True
        Me.rbAppend.Location = New System.Drawing.Point(12, 172)
        Me.rbAppend.Name = "rbAppend"
        Me.rbAppend.TabIndex = 11
        Me.rbAppend.Text = "Append"
        '
        'rbOverwrite
        '
        Me.rbOverwrite.AutoSize = True
        Me.rbOverwrite.Location = New System.Drawing.Point(110, 172)
        Me.rbOverwrite.Name = "rbOverwrite"
        Me.rbOverwrite.TabIndex = 12
        Me.rbOverwrite.Text = "Overwrite"
        '
        'ckbView
        '
        Me.ckbView.AutoSize = True
        Me.ckbView.Location = New System.Drawing.Point(220, 172)
        Me.ckbView.Name = "ckbView"
        Me.ckbView.TabIndex = 13
        Me.ckbView.Text = "View"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.OverwritePrompt = False
        '
        'sfrmBrowse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkKhaki
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.ClientSize = New System.Drawing.Size(314, 280)
        Me.ControlBox = False
        Me.Controls.Add(Me.ckbView)
        Me.Controls.Add(Me.rbOverwrite)
        Me.Controls.Add(Me.rbAppend)
        Me.Controls.Add(Me.bnFile)
        Me.Controls.Add(Me.tbFile)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.bnCancel)
        Me.Controls.Add(Me.bnOK)
        Me.Controls.Add(Me.tbPassword)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbbCOMPorts)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "sfrmBrowse"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "                 Receive Data"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bnCancel As System.Windows.Forms.Button
    Friend WithEvents bnOK As System.Windows.Forms.Button
    Friend WithEvents tbPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbbCOMPorts As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbFile As System.Windows.Forms.TextBox
    Friend WithEvents bnFile As System.Windows.Forms.Button
    Friend WithEvents rbAppend As System.Windows.Forms.RadioButton
    Friend WithEvents rbOverwrite As System.Windows.Forms.RadioButton
    Friend WithEvents ckbView As System.Windows.Forms.CheckBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
