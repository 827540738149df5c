Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'ModesToolStripMenuItem
        '
        Me.ModesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DemoModeToolStripMenuItem, Me.NormalModeToolStripMenuItem})
        Me.ModesToolStripMenuItem.Name = "ModesToolStripMenuItem"
        Me.ModesToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ModesToolStripMenuItem.Text = "Modes"
        '
        'DemoModeToolStripMenuItem
        '
        Me.DemoModeToolStripMenuItem.Name = "DemoModeToolStripMenuItem"
        Me.DemoModeToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.DemoModeToolStripMenuItem.Text = "Demo Mode"
        '
        'NormalModeToolStripMenuItem
        '
        Me.NormalModeToolStripMenuItem.Name = "NormalModeToolStripMenuItem"
        Me.NormalModeToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.NormalModeToolStripMenuItem.Text = "Normal Mode"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1, Me.InstructionsToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.AboutToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'InstructionsToolStripMenuItem
        '
        Me.InstructionsToolStripMenuItem.Name = "InstructionsToolStripMenuItem"
        Me.InstructionsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.InstructionsToolStripMenuItem.Text = "Instructions"
        '
        'MainTick
        '
        Me.MainTick.Enabled = True
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 4800
        '
        'LoadTimer
        '
        Me.LoadTimer.Enabled = True
        Me.LoadTimer.Interval = 500
        '
        'TimerTimer
        '
        Me.TimerTimer.Enabled = True
        Me.TimerTimer.Interval = 1000
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(354, 181)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(130, 23)
        Me.Button67.TabIndex = 277
        Me.Button67.Text = "go to online converter"
        Me.ToolTip1.SetToolTip(Me.Button67, "http://media.io/")
        Me.Button67.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.GroupBox39)
        Me.GroupBox23.Controls.Add(Me.GroupBox33)
        Me.GroupBox23.Controls.Add(Me.GroupBox40)
        Me.GroupBox23.Controls.Add(Me.GroupBox31)
        Me.GroupBox23.Controls.Add(Me.GroupBox42)
        Me.GroupBox23.Controls.Add(Me.GroupBox34)
        Me.GroupBox23.Controls.Add(Me.GroupBox44)
        Me.GroupBox23.Controls.Add(Me.GroupBox29)
        Me.GroupBox23.Controls.Add(Me.GroupBox36)
        Me.GroupBox23.Controls.Add(Me.GroupBox22)
        Me.GroupBox23.Controls.Add(Me.GroupBox37)
        Me.GroupBox23.Controls.Add(Me.GroupBox21)
        Me.GroupBox23.Location = New System.Drawing.Point(14, 234)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(628, 375)
        Me.GroupBox23.TabIndex = 261
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Timer Summary"
        Me.ToolTip1.SetToolTip(Me.GroupBox23, "Reset Timer")
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Button58)
        Me.GroupBox39.Controls.Add(Me.RadioButton19)
        Me.GroupBox39.Controls.Add(Me.MaskedTextBox19)
        Me.GroupBox39.Controls.Add(Me.MaskedTextBox20)
        Me.GroupBox39.Controls.Add(Me.RadioButton20)
        Me.GroupBox39.Controls.Add(Me.Panel34)
        Me.GroupBox39.Controls.Add(Me.Label78)
        Me.GroupBox39.Controls.Add(Me.TextBox22)
        Me.GroupBox39.Controls.Add(Me.Label79)
        Me.GroupBox39.Controls.Add(Me.Label80)
        Me.GroupBox39.Location = New System.Drawing.Point(475, 250)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(140, 107)
        Me.GroupBox39.TabIndex = 297
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Timer 12"
        '
        'Button58
        '
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.Red
        Me.Button58.Location = New System.Drawing.Point(111, 80)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(22, 22)
        Me.Button58.TabIndex = 297
        Me.Button58.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button58, "Reset Timer")
        Me.Button58.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Checked = True
        Me.RadioButton19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton19.Location = New System.Drawing.Point(60, 83)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton19.TabIndex = 266
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "OFF"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'MaskedTextBox19
        '
        Me.MaskedTextBox19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox19.Location = New System.Drawing.Point(80, 55)
        Me.MaskedTextBox19.Mask = "00:00"
        Me.MaskedTextBox19.Name = "MaskedTextBox19"
        Me.MaskedTextBox19.ReadOnly = True
        Me.MaskedTextBox19.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox19.TabIndex = 293
        Me.MaskedTextBox19.Text = "0000"
        Me.MaskedTextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox19.ValidatingType = GetType(Date)
        '
        'MaskedTextBox20
        '
        Me.MaskedTextBox20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox20.Location = New System.Drawing.Point(7, 55)
        Me.MaskedTextBox20.Mask = "00:00"
        Me.MaskedTextBox20.Name = "MaskedTextBox20"
        Me.MaskedTextBox20.ReadOnly = True
        Me.MaskedTextBox20.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox20.TabIndex = 292
        Me.MaskedTextBox20.Text = "0000"
        Me.MaskedTextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox20.ValidatingType = GetType(Date)
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton20.Location = New System.Drawing.Point(19, 83)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton20.TabIndex = 265
        Me.RadioButton20.Text = "ON"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Gray
        Me.Panel34.Location = New System.Drawing.Point(60, 55)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(20, 23)
        Me.Panel34.TabIndex = 291
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(81, 41)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(51, 13)
        Me.Label78.TabIndex = 265
        Me.Label78.Text = "Time OFF"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox22.Location = New System.Drawing.Point(44, 18)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(89, 20)
        Me.TextBox22.TabIndex = 270
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "Nickname"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(11, 22)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(30, 13)
        Me.Label79.TabIndex = 269
        Me.Label79.Text = "Rec:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(10, 41)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(46, 13)
        Me.Label80.TabIndex = 264
        Me.Label80.Text = "Time ON"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Button50)
        Me.GroupBox33.Controls.Add(Me.RadioButton11)
        Me.GroupBox33.Controls.Add(Me.MaskedTextBox11)
        Me.GroupBox33.Controls.Add(Me.MaskedTextBox12)
        Me.GroupBox33.Controls.Add(Me.RadioButton12)
        Me.GroupBox33.Controls.Add(Me.Panel30)
        Me.GroupBox33.Controls.Add(Me.Label66)
        Me.GroupBox33.Controls.Add(Me.TextBox18)
        Me.GroupBox33.Controls.Add(Me.Label67)
        Me.GroupBox33.Controls.Add(Me.Label68)
        Me.GroupBox33.Location = New System.Drawing.Point(475, 137)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(140, 107)
        Me.GroupBox33.TabIndex = 297
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Timer 8"
        '
        'Button50
        '
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.Red
        Me.Button50.Location = New System.Drawing.Point(111, 80)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(22, 22)
        Me.Button50.TabIndex = 297
        Me.Button50.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button50, "Reset Timer")
        Me.Button50.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Checked = True
        Me.RadioButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.Location = New System.Drawing.Point(60, 83)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton11.TabIndex = 266
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "OFF"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'MaskedTextBox11
        '
        Me.MaskedTextBox11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox11.Location = New System.Drawing.Point(80, 55)
        Me.MaskedTextBox11.Mask = "00:00"
        Me.MaskedTextBox11.Name = "MaskedTextBox11"
        Me.MaskedTextBox11.ReadOnly = True
        Me.MaskedTextBox11.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox11.TabIndex = 293
        Me.MaskedTextBox11.Text = "0000"
        Me.MaskedTextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox11.ValidatingType = GetType(Date)
        '
        'MaskedTextBox12
        '
        Me.MaskedTextBox12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox12.Location = New System.Drawing.Point(7, 55)
        Me.MaskedTextBox12.Mask = "00:00"
        Me.MaskedTextBox12.Name = "MaskedTextBox12"
        Me.MaskedTextBox12.ReadOnly = True
        Me.MaskedTextBox12.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox12.TabIndex = 292
        Me.MaskedTextBox12.Text = "0000"
        Me.MaskedTextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox12.ValidatingType = GetType(Date)
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton12.Location = New System.Drawing.Point(19, 83)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton12.TabIndex = 265
        Me.RadioButton12.Text = "ON"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Gray
        Me.Panel30.Location = New System.Drawing.Point(60, 55)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(20, 23)
        Me.Panel30.TabIndex = 291
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(81, 41)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(51, 13)
        Me.Label66.TabIndex = 265
        Me.Label66.Text = "Time OFF"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox18.Location = New System.Drawing.Point(44, 18)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(89, 20)
        Me.TextBox18.TabIndex = 270
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "Nickname"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(11, 22)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(30, 13)
        Me.Label67.TabIndex = 269
        Me.Label67.Text = "Rec:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(10, 41)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(46, 13)
        Me.Label68.TabIndex = 264
        Me.Label68.Text = "Time ON"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Button57)
        Me.GroupBox40.Controls.Add(Me.RadioButton21)
        Me.GroupBox40.Controls.Add(Me.MaskedTextBox21)
        Me.GroupBox40.Controls.Add(Me.MaskedTextBox22)
        Me.GroupBox40.Controls.Add(Me.RadioButton22)
        Me.GroupBox40.Controls.Add(Me.Panel35)
        Me.GroupBox40.Controls.Add(Me.Label81)
        Me.GroupBox40.Controls.Add(Me.TextBox23)
        Me.GroupBox40.Controls.Add(Me.Label82)
        Me.GroupBox40.Controls.Add(Me.Label83)
        Me.GroupBox40.Location = New System.Drawing.Point(321, 250)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(140, 107)
        Me.GroupBox40.TabIndex = 299
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Timer 11"
        '
        'Button57
        '
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.Red
        Me.Button57.Location = New System.Drawing.Point(111, 80)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(22, 22)
        Me.Button57.TabIndex = 297
        Me.Button57.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button57, "Reset Timer")
        Me.Button57.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Checked = True
        Me.RadioButton21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton21.Location = New System.Drawing.Point(60, 83)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton21.TabIndex = 266
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "OFF"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'MaskedTextBox21
        '
        Me.MaskedTextBox21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox21.Location = New System.Drawing.Point(80, 55)
        Me.MaskedTextBox21.Mask = "00:00"
        Me.MaskedTextBox21.Name = "MaskedTextBox21"
        Me.MaskedTextBox21.ReadOnly = True
        Me.MaskedTextBox21.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox21.TabIndex = 293
        Me.MaskedTextBox21.Text = "0000"
        Me.MaskedTextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox21.ValidatingType = GetType(Date)
        '
        'MaskedTextBox22
        '
        Me.MaskedTextBox22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox22.Location = New System.Drawing.Point(7, 55)
        Me.MaskedTextBox22.Mask = "00:00"
        Me.MaskedTextBox22.Name = "MaskedTextBox22"
        Me.MaskedTextBox22.ReadOnly = True
        Me.MaskedTextBox22.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox22.TabIndex = 292
        Me.MaskedTextBox22.Text = "0000"
        Me.MaskedTextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox22.ValidatingType = GetType(Date)
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton22.Location = New System.Drawing.Point(19, 83)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton22.TabIndex = 265
        Me.RadioButton22.Text = "ON"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Gray
        Me.Panel35.Location = New System.Drawing.Point(60, 55)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(20, 23)
        Me.Panel35.TabIndex = 291
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(81, 41)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(51, 13)
        Me.Label81.TabIndex = 265
        Me.Label81.Text = "Time OFF"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox23.Location = New System.Drawing.Point(44, 18)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(89, 20)
        Me.TextBox23.TabIndex = 270
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "Nickname"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(11, 22)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(30, 13)
        Me.Label82.TabIndex = 269
        Me.Label82.Text = "Rec:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(10, 41)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(46, 13)
        Me.Label83.TabIndex = 264
        Me.Label83.Text = "Time ON"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Button49)
        Me.GroupBox31.Controls.Add(Me.RadioButton9)
        Me.GroupBox31.Controls.Add(Me.MaskedTextBox9)
        Me.GroupBox31.Controls.Add(Me.MaskedTextBox10)
        Me.GroupBox31.Controls.Add(Me.RadioButton10)
        Me.GroupBox31.Controls.Add(Me.Panel29)
        Me.GroupBox31.Controls.Add(Me.Label60)
        Me.GroupBox31.Controls.Add(Me.TextBox17)
        Me.GroupBox31.Controls.Add(Me.Label61)
        Me.GroupBox31.Controls.Add(Me.Label62)
        Me.GroupBox31.Location = New System.Drawing.Point(475, 24)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(140, 107)
        Me.GroupBox31.TabIndex = 295
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Timer 4"
        '
        'Button49
        '
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.Red
        Me.Button49.Location = New System.Drawing.Point(111, 80)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(22, 22)
        Me.Button49.TabIndex = 297
        Me.Button49.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button49, "Reset Timer")
        Me.Button49.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Checked = True
        Me.RadioButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.Location = New System.Drawing.Point(60, 83)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton9.TabIndex = 266
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "OFF"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'MaskedTextBox9
        '
        Me.MaskedTextBox9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox9.Location = New System.Drawing.Point(80, 55)
        Me.MaskedTextBox9.Mask = "00:00"
        Me.MaskedTextBox9.Name = "MaskedTextBox9"
        Me.MaskedTextBox9.ReadOnly = True
        Me.MaskedTextBox9.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox9.TabIndex = 293
        Me.MaskedTextBox9.Text = "0000"
        Me.MaskedTextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox9.ValidatingType = GetType(Date)
        '
        'MaskedTextBox10
        '
        Me.MaskedTextBox10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox10.Location = New System.Drawing.Point(7, 55)
        Me.MaskedTextBox10.Mask = "00:00"
        Me.MaskedTextBox10.Name = "MaskedTextBox10"
        Me.MaskedTextBox10.ReadOnly = True
        Me.MaskedTextBox10.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox10.TabIndex = 292
        Me.MaskedTextBox10.Text = "0000"
        Me.MaskedTextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox10.ValidatingType = GetType(Date)
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton10.Location = New System.Drawing.Point(19, 83)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton10.TabIndex = 265
        Me.RadioButton10.Text = "ON"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Gray
        Me.Panel29.Location = New System.Drawing.Point(60, 55)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(20, 23)
        Me.Panel29.TabIndex = 291
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(81, 41)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(51, 13)
        Me.Label60.TabIndex = 265
        Me.Label60.Text = "Time OFF"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox17.Location = New System.Drawing.Point(44, 18)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(89, 20)
        Me.TextBox17.TabIndex = 270
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "Nickname"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(11, 22)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(30, 13)
        Me.Label61.TabIndex = 269
        Me.Label61.Text = "Rec:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(10, 41)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(46, 13)
        Me.Label62.TabIndex = 264
        Me.Label62.Text = "Time ON"
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.Button56)
        Me.GroupBox42.Controls.Add(Me.RadioButton23)
        Me.GroupBox42.Controls.Add(Me.MaskedTextBox23)
        Me.GroupBox42.Controls.Add(Me.MaskedTextBox24)
        Me.GroupBox42.Controls.Add(Me.RadioButton24)
        Me.GroupBox42.Controls.Add(Me.Panel36)
        Me.GroupBox42.Controls.Add(Me.Label84)
        Me.GroupBox42.Controls.Add(Me.TextBox24)
        Me.GroupBox42.Controls.Add(Me.Label85)
        Me.GroupBox42.Controls.Add(Me.Label86)
        Me.GroupBox42.Location = New System.Drawing.Point(167, 250)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(140, 107)
        Me.GroupBox42.TabIndex = 298
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Timer 10"
        '
        'Button56
        '
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.Red
        Me.Button56.Location = New System.Drawing.Point(111, 80)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(22, 22)
        Me.Button56.TabIndex = 297
        Me.Button56.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button56, "Reset Timer")
        Me.Button56.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Checked = True
        Me.RadioButton23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton23.Location = New System.Drawing.Point(60, 83)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton23.TabIndex = 266
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "OFF"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'MaskedTextBox23
        '
        Me.MaskedTextBox23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox23.Location = New System.Drawing.Point(80, 55)
        Me.MaskedTextBox23.Mask = "00:00"
        Me.MaskedTextBox23.Name = "MaskedTextBox23"
        Me.MaskedTextBox23.ReadOnly = True
        Me.MaskedTextBox23.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox23.TabIndex = 293
        Me.MaskedTextBox23.Text = "0000"
        Me.MaskedTextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox23.ValidatingType = GetType(Date)
        '
        'MaskedTextBox24
        '
        Me.MaskedTextBox24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox24.Location = New System.Drawing.Point(7, 55)
        Me.MaskedTextBox24.Mask = "00:00"
        Me.MaskedTextBox24.Name = "MaskedTextBox24"
        Me.MaskedTextBox24.ReadOnly = True
        Me.MaskedTextBox24.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox24.TabIndex = 292
        Me.MaskedTextBox24.Text = "0000"
        Me.MaskedTextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox24.ValidatingType = GetType(Date)
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton24.Location = New System.Drawing.Point(19, 83)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton24.TabIndex = 265
        Me.RadioButton24.Text = "ON"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Gray
        Me.Panel36.Location = New System.Drawing.Point(60, 55)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(20, 23)
        Me.Panel36.TabIndex = 291
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(81, 41)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(51, 13)
        Me.Label84.TabIndex = 265
        Me.Label84.Text = "Time OFF"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox24.Location = New System.Drawing.Point(44, 18)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(89, 20)
        Me.TextBox24.TabIndex = 270
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "Nickname"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(11, 22)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(30, 13)
        Me.Label85.TabIndex = 269
        Me.Label85.Text = "Rec:"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(10, 41)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(46, 13)
        Me.Label86.TabIndex = 264
        Me.Label86.Text = "Time ON"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Button51)
        Me.GroupBox34.Controls.Add(Me.RadioButton13)
        Me.GroupBox34.Controls.Add(Me.MaskedTextBox13)
        Me.GroupBox34.Controls.Add(Me.MaskedTextBox14)
        Me.GroupBox34.Controls.Add(Me.RadioButton14)
        Me.GroupBox34.Controls.Add(Me.Panel31)
        Me.GroupBox34.Controls.Add(Me.Label69)
        Me.GroupBox34.Controls.Add(Me.TextBox19)
        Me.GroupBox34.Controls.Add(Me.Label70)
        Me.GroupBox34.Controls.Add(Me.Label71)
        Me.GroupBox34.Location = New System.Drawing.Point(321, 137)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(140, 107)
        Me.GroupBox34.TabIndex = 299
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Timer 7"
        '
        'Button51
        '
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.Red
        Me.Button51.Location = New System.Drawing.Point(111, 80)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(22, 22)
        Me.Button51.TabIndex = 297
        Me.Button51.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button51, "Reset Timer")
        Me.Button51.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton13.Location = New System.Drawing.Point(60, 83)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton13.TabIndex = 266
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "OFF"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'MaskedTextBox13
        '
        Me.MaskedTextBox13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox13.Location = New System.Drawing.Point(80, 55)
        Me.MaskedTextBox13.Mask = "00:00"
        Me.MaskedTextBox13.Name = "MaskedTextBox13"
        Me.MaskedTextBox13.ReadOnly = True
        Me.MaskedTextBox13.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox13.TabIndex = 293
        Me.MaskedTextBox13.Text = "0000"
        Me.MaskedTextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox13.ValidatingType = GetType(Date)
        '
        'MaskedTextBox14
        '
        Me.MaskedTextBox14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox14.Location = New System.Drawing.Point(7, 55)
        Me.MaskedTextBox14.Mask = "00:00"
        Me.MaskedTextBox14.Name = "MaskedTextBox14"
        Me.MaskedTextBox14.ReadOnly = True
        Me.MaskedTextBox14.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox14.TabIndex = 292
        Me.MaskedTextBox14.Text = "0000"
        Me.MaskedTextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox14.ValidatingType = GetType(Date)
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton14.Location = New System.Drawing.Point(19, 83)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton14.TabIndex = 265
        Me.RadioButton14.Text = "ON"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Gray
        Me.Panel31.Location = New System.Drawing.Point(60, 55)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(20, 23)
        Me.Panel31.TabIndex = 291
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(81, 41)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(51, 13)
        Me.Label69.TabIndex = 265
        Me.Label69.Text = "Time OFF"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox19.Location = New System.Drawing.Point(44, 18)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(89, 20)
        Me.TextBox19.TabIndex = 270
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "Nickname"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(11, 22)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(30, 13)
        Me.Label70.TabIndex = 269
        Me.Label70.Text = "Rec:"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(10, 41)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(46, 13)
        Me.Label71.TabIndex = 264
        Me.Label71.Text = "Time ON"
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Button55)
        Me.GroupBox44.Controls.Add(Me.RadioButton25)
        Me.GroupBox44.Controls.Add(Me.MaskedTextBox25)
        Me.GroupBox44.Controls.Add(Me.MaskedTextBox26)
        Me.GroupBox44.Controls.Add(Me.RadioButton26)
        Me.GroupBox44.Controls.Add(Me.Panel37)
        Me.GroupBox44.Controls.Add(Me.Label87)
        Me.GroupBox44.Controls.Add(Me.TextBox25)
        Me.GroupBox44.Controls.Add(Me.Label88)
        Me.GroupBox44.Controls.Add(Me.Label89)
        Me.GroupBox44.Location = New System.Drawing.Point(13, 250)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(140, 107)
        Me.GroupBox44.TabIndex = 296
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Timer 9"
        '
        'Button55
        '
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.Red
        Me.Button55.Location = New System.Drawing.Point(110, 80)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(22, 22)
        Me.Button55.TabIndex = 297
        Me.Button55.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button55, "Reset Timer")
        Me.Button55.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Checked = True
        Me.RadioButton25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton25.Location = New System.Drawing.Point(59, 83)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton25.TabIndex = 266
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "OFF"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'MaskedTextBox25
        '
        Me.MaskedTextBox25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox25.Location = New System.Drawing.Point(80, 55)
        Me.MaskedTextBox25.Mask = "00:00"
        Me.MaskedTextBox25.Name = "MaskedTextBox25"
        Me.MaskedTextBox25.ReadOnly = True
        Me.MaskedTextBox25.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox25.TabIndex = 293
        Me.MaskedTextBox25.Text = "0000"
        Me.MaskedTextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox25.ValidatingType = GetType(Date)
        '
        'MaskedTextBox26
        '
        Me.MaskedTextBox26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox26.Location = New System.Drawing.Point(7, 55)
        Me.MaskedTextBox26.Mask = "00:00"
        Me.MaskedTextBox26.Name = "MaskedTextBox26"
        Me.MaskedTextBox26.ReadOnly = True
        Me.MaskedTextBox26.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox26.TabIndex = 292
        Me.MaskedTextBox26.Text = "0000"
        Me.MaskedTextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox26.ValidatingType = GetType(Date)
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton26.Location = New System.Drawing.Point(19, 83)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton26.TabIndex = 265
        Me.RadioButton26.Text = "ON"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Gray
        Me.Panel37.Location = New System.Drawing.Point(60, 55)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(20, 23)
        Me.Panel37.TabIndex = 291
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(81, 41)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(51, 13)
        Me.Label87.TabIndex = 265
        Me.Label87.Text = "Time OFF"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox25.Location = New System.Drawing.Point(44, 18)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(89, 20)
        Me.TextBox25.TabIndex = 270
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = "Nickname"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(11, 22)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(30, 13)
        Me.Label88.TabIndex = 269
        Me.Label88.Text = "Rec:"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(10, 41)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(46, 13)
        Me.Label89.TabIndex = 264
        Me.Label89.Text = "Time ON"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Button48)
        Me.GroupBox29.Controls.Add(Me.RadioButton7)
        Me.GroupBox29.Controls.Add(Me.MaskedTextBox7)
        Me.GroupBox29.Controls.Add(Me.MaskedTextBox8)
        Me.GroupBox29.Controls.Add(Me.RadioButton8)
        Me.GroupBox29.Controls.Add(Me.Panel28)
        Me.GroupBox29.Controls.Add(Me.Label45)
        Me.GroupBox29.Controls.Add(Me.TextBox4)
        Me.GroupBox29.Controls.Add(Me.Label46)
        Me.GroupBox29.Controls.Add(Me.Label47)
        Me.GroupBox29.Location = New System.Drawing.Point(321, 24)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(140, 107)
        Me.GroupBox29.TabIndex = 295
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Timer 3"
        '
        'Button48
        '
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.Red
        Me.Button48.Location = New System.Drawing.Point(111, 80)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(22, 22)
        Me.Button48.TabIndex = 297
        Me.Button48.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button48, "Reset Timer")
        Me.Button48.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(60, 83)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton7.TabIndex = 266
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "OFF"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox7.Location = New System.Drawing.Point(80, 55)
        Me.MaskedTextBox7.Mask = "00:00"
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.MaskedTextBox7.ReadOnly = True
        Me.MaskedTextBox7.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox7.TabIndex = 293
        Me.MaskedTextBox7.Text = "0000"
        Me.MaskedTextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox7.ValidatingType = GetType(Date)
        '
        'MaskedTextBox8
        '
        Me.MaskedTextBox8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox8.Location = New System.Drawing.Point(7, 55)
        Me.MaskedTextBox8.Mask = "00:00"
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        Me.MaskedTextBox8.ReadOnly = True
        Me.MaskedTextBox8.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox8.TabIndex = 292
        Me.MaskedTextBox8.Text = "0000"
        Me.MaskedTextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox8.ValidatingType = GetType(Date)
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.Location = New System.Drawing.Point(19, 83)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton8.TabIndex = 265
        Me.RadioButton8.Text = "ON"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Gray
        Me.Panel28.Location = New System.Drawing.Point(60, 55)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(20, 23)
        Me.Panel28.TabIndex = 291
        '
        'Label45
        '
        Me.Label45.AutoSize = True
    End Sub

#End Region

End Class
