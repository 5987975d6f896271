<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DS1863Setting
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.values = New System.Windows.Forms.ListBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.EQFRAME = New System.Windows.Forms.GroupBox
        Me.EVAL = New System.Windows.Forms.TextBox
        Me.Etxt = New System.Windows.Forms.Label
        Me.DVAL = New System.Windows.Forms.TextBox
        Me.dtxt = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.CVAL = New System.Windows.Forms.TextBox
        Me.CTXT = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.EQCAL = New System.Windows.Forms.Button
        Me.CALVAL = New System.Windows.Forms.ListBox
        Me.BVAL = New System.Windows.Forms.TextBox
        Me.BTXT = New System.Windows.Forms.Label
        Me.ATXT = New System.Windows.Forms.Label
        Me.EQFILL = New System.Windows.Forms.Button
        Me.AVAL = New System.Windows.Forms.TextBox
        Me.EQTXT = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.EQFRAME.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(181, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(287, 84)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Change Individual Values (Hex or Dec Values)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(91, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "New Value:"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(20, 50)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(48, 17)
        Me.RadioButton2.TabIndex = 20
        Me.RadioButton2.Text = "Dec "
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(20, 34)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(44, 17)
        Me.RadioButton1.TabIndex = 19
        Me.RadioButton1.Text = "Hex"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(171, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 20)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Select All"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(211, 43)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(49, 20)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "Fill"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(155, 42)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(52, 20)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Text = "00"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(69, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 13)
        Me.Label7.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(104, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "(00 toFF)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Select Memory Location(s) In List"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Show Values As:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Temperature/Address/Data"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Hexadecimal Values", "Decimal Values"})
        Me.ComboBox1.Location = New System.Drawing.Point(98, 6)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(217, 21)
        Me.ComboBox1.TabIndex = 11
        '
        'values
        '
        Me.values.FormattingEnabled = True
        Me.values.Location = New System.Drawing.Point(9, 54)
        Me.values.Name = "values"
        Me.values.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.values.Size = New System.Drawing.Size(163, 355)
        Me.values.TabIndex = 10
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.EQFRAME)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(178, 123)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(290, 286)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Fill Table Using Equations (Use Decimal Values)"
        '
        'EQFRAME
        '
        Me.EQFRAME.Controls.Add(Me.EVAL)
        Me.EQFRAME.Controls.Add(Me.Etxt)
        Me.EQFRAME.Controls.Add(Me.DVAL)
        Me.EQFRAME.Controls.Add(Me.dtxt)
        Me.EQFRAME.Controls.Add(Me.Label9)
        Me.EQFRAME.Controls.Add(Me.CVAL)
        Me.EQFRAME.Controls.Add(Me.CTXT)
        Me.EQFRAME.Controls.Add(Me.Label11)
        Me.EQFRAME.Controls.Add(Me.Label10)
        Me.EQFRAME.Controls.Add(Me.EQCAL)
        Me.EQFRAME.Controls.Add(Me.CALVAL)
        Me.EQFRAME.Controls.Add(Me.BVAL)
        Me.EQFRAME.Controls.Add(Me.BTXT)
        Me.EQFRAME.Controls.Add(Me.ATXT)
        Me.EQFRAME.Controls.Add(Me.EQFILL)
        Me.EQFRAME.Controls.Add(Me.AVAL)
        Me.EQFRAME.Controls.Add(Me.EQTXT)
        Me.EQFRAME.Location = New System.Drawing.Point(7, 62)
        Me.EQFRAME.Name = "EQFRAME"
        Me.EQFRAME.Size = New System.Drawing.Size(277, 218)
        Me.EQFRAME.TabIndex = 35
        Me.EQFRAME.TabStop = False
        Me.EQFRAME.Text = "Linear Ramp"
        '
        'EVAL
        '
        Me.EVAL.Location = New System.Drawing.Point(168, 63)
        Me.EVAL.MaxLength = 12
        Me.EVAL.Name = "EVAL"
        Me.EVAL.Size = New System.Drawing.Size(98, 20)
        Me.EVAL.TabIndex = 36
        Me.EVAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Etxt
        '
        Me.Etxt.AutoSize = True
        Me.Etxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etxt.Location = New System.Drawing.Point(139, 63)
        Me.Etxt.Name = "Etxt"
        Me.Etxt.Size = New System.Drawing.Size(31, 18)
        Me.Etxt.TabIndex = 35
        Me.Etxt.Text = "E ="
        '
        'DVAL
        '
        Me.DVAL.Location = New System.Drawing.Point(33, 63)
        Me.DVAL.MaxLength = 12
        Me.DVAL.Name = "DVAL"
        Me.DVAL.Size = New System.Drawing.Size(94, 20)
        Me.DVAL.TabIndex = 34
        Me.DVAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dtxt
        '
        Me.dtxt.AutoSize = True
        Me.dtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtxt.Location = New System.Drawing.Point(1, 63)
        Me.dtxt.Name = "dtxt"
        Me.dtxt.Size = New System.Drawing.Size(32, 18)
        Me.dtxt.TabIndex = 33
        Me.dtxt.Text = "D ="
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(75, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(162, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Temp/Data(dec)/Data(Sel Units)"
        '
        'CVAL
        '
        Me.CVAL.Location = New System.Drawing.Point(215, 37)
        Me.CVAL.MaxLength = 8
        Me.CVAL.Name = "CVAL"
        Me.CVAL.Size = New System.Drawing.Size(59, 20)
        Me.CVAL.TabIndex = 31
        Me.CVAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CTXT
        '
        Me.CTXT.AutoSize = True
        Me.CTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CTXT.Location = New System.Drawing.Point(185, 37)
        Me.CTXT.Name = "CTXT"
        Me.CTXT.Size = New System.Drawing.Size(32, 18)
        Me.CTXT.TabIndex = 30
        Me.CTXT.Text = "C ="
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 195)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(162, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Fill Table With Calculated Values"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 26)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Calculate " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Values"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EQCAL
        '
        Me.EQCAL.Location = New System.Drawing.Point(12, 133)
        Me.EQCAL.Name = "EQCAL"
        Me.EQCAL.Size = New System.Drawing.Size(49, 20)
        Me.EQCAL.TabIndex = 27
        Me.EQCAL.Text = "CAL"
        '
        'CALVAL
        '
        Me.CALVAL.FormattingEnabled = True
        Me.CALVAL.Location = New System.Drawing.Point(67, 105)
        Me.CALVAL.Name = "CALVAL"
        Me.CALVAL.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.CALVAL.Size = New System.Drawing.Size(199, 82)
        Me.CALVAL.TabIndex = 26
        '
        'BVAL
        '
        Me.BVAL.Location = New System.Drawing.Point(125, 37)
        Me.BVAL.MaxLength = 8
        Me.BVAL.Name = "BVAL"
        Me.BVAL.Size = New System.Drawing.Size(57, 20)
        Me.BVAL.TabIndex = 25
        Me.BVAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTXT
        '
        Me.BTXT.AutoSize = True
        Me.BTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTXT.Location = New System.Drawing.Point(96, 37)
        Me.BTXT.Name = "BTXT"
        Me.BTXT.Size = New System.Drawing.Size(31, 18)
        Me.BTXT.TabIndex = 24
        Me.BTXT.Text = "B ="
        '
        'ATXT
        '
        Me.ATXT.AutoSize = True
        Me.ATXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ATXT.Location = New System.Drawing.Point(3, 37)
        Me.ATXT.Name = "ATXT"
        Me.ATXT.Size = New System.Drawing.Size(30, 18)
        Me.ATXT.TabIndex = 23
        Me.ATXT.Text = "A ="
        '
        'EQFILL
        '
        Me.EQFILL.Enabled = False
        Me.EQFILL.Location = New System.Drawing.Point(189, 189)
        Me.EQFILL.Name = "EQFILL"
        Me.EQFILL.Size = New System.Drawing.Size(53, 25)
        Me.EQFILL.TabIndex = 22
        Me.EQFILL.Text = "Fill"
        '
        'AVAL
        '
        Me.AVAL.Location = New System.Drawing.Point(33, 37)
        Me.AVAL.MaxLength = 8
        Me.AVAL.Name = "AVAL"
        Me.AVAL.Size = New System.Drawing.Size(59, 20)
        Me.AVAL.TabIndex = 21
        Me.AVAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EQTXT
        '
        Me.EQTXT.AutoSize = True
        Me.EQTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EQTXT.Location = New System.Drawing.Point(13, 14)
        Me.EQTXT.Name = "EQTXT"
        Me.EQTXT.Size = New System.Drawing.Size(196, 15)
        Me.EQTXT.TabIndex = 19
        Me.EQTXT.Text = "Data Value = A + B * TEMP (deg C)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Select Equation Type:"
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteCustomSource.AddRange(New String() {"Linear Ramp", "Power Function", "Polynomial "})
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Linear Function", "Power Function", "Polynomial Function (2nd)", "Polynomial Function (3rd)", "Polynomial Function (4th)"})
        Me.ComboBox2.Location = New System.Drawing.Point(118, 35)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(155, 21)
        Me.ComboBox2.TabIndex = 22
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(173, 13)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(60, 20)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Select All"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(163, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Select Memory Location(s) In List"
        '
        'DS1863Setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(476, 416)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.values)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DS1863Setting"
        Me.Opacity = 0.95
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DS1863 Temperature Settings"
        Me.TransparencyKey = System.Drawing.Color.Red
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.EQFRAME.ResumeLayout(False)
        Me.EQFRAME.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents values As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents EQFRAME As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CVAL As System.Windows.Forms.TextBox
    Friend WithEvents CTXT As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents EQCAL As System.Windows.Forms.Button
    Friend WithEvents CALVAL As System.Windows.Forms.ListBox
    Friend WithEvents BVAL As System.Windows.Forms.TextBox
    Friend WithEvents BTXT As System.Windows.Forms.Label
    Friend WithEvents ATXT As System.Windows.Forms.Label
    Friend WithEvents EQFILL As System.Windows.Forms.Button
    Friend WithEvents AVAL As System.Windows.Forms.TextBox
    Friend WithEvents EQTXT As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EVAL As System.Windows.Forms.TextBox
    Friend WithEvents Etxt As System.Windows.Forms.Label
    Friend WithEvents DVAL As System.Windows.Forms.TextBox
    Friend WithEvents dtxt As System.Windows.Forms.Label
End Class
