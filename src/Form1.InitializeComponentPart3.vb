Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(81, 41)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(51, 13)
        Me.Label45.TabIndex = 265
        Me.Label45.Text = "Time OFF"
        Me.TextBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox4.Location = New System.Drawing.Point(44, 18)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(89, 20)
        Me.TextBox4.TabIndex = 270
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "Nickname"
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(11, 22)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(30, 13)
        Me.Label46.TabIndex = 269
        Me.Label46.Text = "Rec:"
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(10, 41)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(46, 13)
        Me.Label47.TabIndex = 264
        Me.Label47.Text = "Time ON"
        Me.GroupBox36.Controls.Add(Me.Button52)
        Me.GroupBox36.Controls.Add(Me.RadioButton15)
        Me.GroupBox36.Controls.Add(Me.MaskedTextBox15)
        Me.GroupBox36.Controls.Add(Me.MaskedTextBox16)
        Me.GroupBox36.Controls.Add(Me.RadioButton16)
        Me.GroupBox36.Controls.Add(Me.Panel32)
        Me.GroupBox36.Controls.Add(Me.Label72)
        Me.GroupBox36.Controls.Add(Me.TextBox20)
        Me.GroupBox36.Controls.Add(Me.Label73)
        Me.GroupBox36.Controls.Add(Me.Label74)
        Me.GroupBox36.Location = New System.Drawing.Point(167, 137)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(140, 107)
        Me.GroupBox36.TabIndex = 298
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Timer 6"
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.Red
        Me.Button52.Location = New System.Drawing.Point(111, 80)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(22, 22)
        Me.Button52.TabIndex = 297
        Me.Button52.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button52, "Reset Timer")
        Me.Button52.UseVisualStyleBackColor = True
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Checked = True
        Me.RadioButton15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton15.Location = New System.Drawing.Point(60, 83)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton15.TabIndex = 266
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "OFF"
        Me.RadioButton15.UseVisualStyleBackColor = True
        Me.MaskedTextBox15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox15.Location = New System.Drawing.Point(80, 55)
        Me.MaskedTextBox15.Mask = "00:00"
        Me.MaskedTextBox15.Name = "MaskedTextBox15"
        Me.MaskedTextBox15.ReadOnly = True
        Me.MaskedTextBox15.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox15.TabIndex = 293
        Me.MaskedTextBox15.Text = "0000"
        Me.MaskedTextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox15.ValidatingType = GetType(Date)
        Me.MaskedTextBox16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox16.Location = New System.Drawing.Point(7, 55)
        Me.MaskedTextBox16.Mask = "00:00"
        Me.MaskedTextBox16.Name = "MaskedTextBox16"
        Me.MaskedTextBox16.ReadOnly = True
        Me.MaskedTextBox16.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox16.TabIndex = 292
        Me.MaskedTextBox16.Text = "0000"
        Me.MaskedTextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox16.ValidatingType = GetType(Date)
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton16.Location = New System.Drawing.Point(19, 83)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton16.TabIndex = 265
        Me.RadioButton16.Text = "ON"
        Me.RadioButton16.UseVisualStyleBackColor = True
        Me.Panel32.BackColor = System.Drawing.Color.Gray
        Me.Panel32.Location = New System.Drawing.Point(60, 55)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(20, 23)
        Me.Panel32.TabIndex = 291
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(81, 41)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(51, 13)
        Me.Label72.TabIndex = 265
        Me.Label72.Text = "Time OFF"
        Me.TextBox20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox20.Location = New System.Drawing.Point(44, 18)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(89, 20)
        Me.TextBox20.TabIndex = 270
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "Nickname"
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(11, 22)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(30, 13)
        Me.Label73.TabIndex = 269
        Me.Label73.Text = "Rec:"
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(10, 41)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(46, 13)
        Me.Label74.TabIndex = 264
        Me.Label74.Text = "Time ON"
        Me.GroupBox22.Controls.Add(Me.Button47)
        Me.GroupBox22.Controls.Add(Me.RadioButton5)
        Me.GroupBox22.Controls.Add(Me.MaskedTextBox3)
        Me.GroupBox22.Controls.Add(Me.MaskedTextBox4)
        Me.GroupBox22.Controls.Add(Me.RadioButton6)
        Me.GroupBox22.Controls.Add(Me.Panel4)
        Me.GroupBox22.Controls.Add(Me.Label42)
        Me.GroupBox22.Controls.Add(Me.TextBox3)
        Me.GroupBox22.Controls.Add(Me.Label43)
        Me.GroupBox22.Controls.Add(Me.Label44)
        Me.GroupBox22.Location = New System.Drawing.Point(167, 24)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(140, 107)
        Me.GroupBox22.TabIndex = 295
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Timer 2"
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.Red
        Me.Button47.Location = New System.Drawing.Point(111, 80)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(22, 22)
        Me.Button47.TabIndex = 297
        Me.Button47.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button47, "Reset Timer")
        Me.Button47.UseVisualStyleBackColor = True
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(60, 83)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton5.TabIndex = 266
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "OFF"
        Me.RadioButton5.UseVisualStyleBackColor = True
        Me.MaskedTextBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox3.Location = New System.Drawing.Point(80, 55)
        Me.MaskedTextBox3.Mask = "00:00"
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.ReadOnly = True
        Me.MaskedTextBox3.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox3.TabIndex = 293
        Me.MaskedTextBox3.Text = "0000"
        Me.MaskedTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox3.ValidatingType = GetType(Date)
        Me.MaskedTextBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox4.Location = New System.Drawing.Point(7, 55)
        Me.MaskedTextBox4.Mask = "00:00"
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.ReadOnly = True
        Me.MaskedTextBox4.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox4.TabIndex = 292
        Me.MaskedTextBox4.Text = "0000"
        Me.MaskedTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox4.ValidatingType = GetType(Date)
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(19, 83)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton6.TabIndex = 265
        Me.RadioButton6.Text = "ON"
        Me.RadioButton6.UseVisualStyleBackColor = True
        Me.Panel4.BackColor = System.Drawing.Color.Gray
        Me.Panel4.Location = New System.Drawing.Point(60, 55)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(20, 23)
        Me.Panel4.TabIndex = 291
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(81, 41)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(51, 13)
        Me.Label42.TabIndex = 265
        Me.Label42.Text = "Time OFF"
        Me.TextBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox3.Location = New System.Drawing.Point(44, 18)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(89, 20)
        Me.TextBox3.TabIndex = 270
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Nickname"
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(11, 22)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(30, 13)
        Me.Label43.TabIndex = 269
        Me.Label43.Text = "Rec:"
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(10, 41)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(46, 13)
        Me.Label44.TabIndex = 264
        Me.Label44.Text = "Time ON"
        Me.GroupBox37.Controls.Add(Me.Button53)
        Me.GroupBox37.Controls.Add(Me.RadioButton17)
        Me.GroupBox37.Controls.Add(Me.MaskedTextBox17)
        Me.GroupBox37.Controls.Add(Me.MaskedTextBox18)
        Me.GroupBox37.Controls.Add(Me.RadioButton18)
        Me.GroupBox37.Controls.Add(Me.Panel33)
        Me.GroupBox37.Controls.Add(Me.Label75)
        Me.GroupBox37.Controls.Add(Me.TextBox21)
        Me.GroupBox37.Controls.Add(Me.Label76)
        Me.GroupBox37.Controls.Add(Me.Label77)
        Me.GroupBox37.Location = New System.Drawing.Point(13, 137)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(140, 107)
        Me.GroupBox37.TabIndex = 296
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Timer 5"
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.Red
        Me.Button53.Location = New System.Drawing.Point(110, 80)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(22, 22)
        Me.Button53.TabIndex = 297
        Me.Button53.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button53, "Reset Timer")
        Me.Button53.UseVisualStyleBackColor = True
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Checked = True
        Me.RadioButton17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton17.Location = New System.Drawing.Point(59, 83)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton17.TabIndex = 266
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "OFF"
        Me.RadioButton17.UseVisualStyleBackColor = True
        Me.MaskedTextBox17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox17.Location = New System.Drawing.Point(80, 55)
        Me.MaskedTextBox17.Mask = "00:00"
        Me.MaskedTextBox17.Name = "MaskedTextBox17"
        Me.MaskedTextBox17.ReadOnly = True
        Me.MaskedTextBox17.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox17.TabIndex = 293
        Me.MaskedTextBox17.Text = "0000"
        Me.MaskedTextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox17.ValidatingType = GetType(Date)
        Me.MaskedTextBox18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox18.Location = New System.Drawing.Point(7, 55)
        Me.MaskedTextBox18.Mask = "00:00"
        Me.MaskedTextBox18.Name = "MaskedTextBox18"
        Me.MaskedTextBox18.ReadOnly = True
        Me.MaskedTextBox18.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox18.TabIndex = 292
        Me.MaskedTextBox18.Text = "0000"
        Me.MaskedTextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox18.ValidatingType = GetType(Date)
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton18.Location = New System.Drawing.Point(19, 83)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton18.TabIndex = 265
        Me.RadioButton18.Text = "ON"
        Me.RadioButton18.UseVisualStyleBackColor = True
        Me.Panel33.BackColor = System.Drawing.Color.Gray
        Me.Panel33.Location = New System.Drawing.Point(60, 55)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(20, 23)
        Me.Panel33.TabIndex = 291
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(81, 41)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(51, 13)
        Me.Label75.TabIndex = 265
        Me.Label75.Text = "Time OFF"
        Me.TextBox21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox21.Location = New System.Drawing.Point(44, 18)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(89, 20)
        Me.TextBox21.TabIndex = 270
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "Nickname"
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(11, 22)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(30, 13)
        Me.Label76.TabIndex = 269
        Me.Label76.Text = "Rec:"
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(10, 41)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(46, 13)
        Me.Label77.TabIndex = 264
        Me.Label77.Text = "Time ON"
        Me.GroupBox21.Controls.Add(Me.Button46)
        Me.GroupBox21.Controls.Add(Me.RadioButton3)
        Me.GroupBox21.Controls.Add(Me.MaskedTextBox5)
        Me.GroupBox21.Controls.Add(Me.MaskedTextBox6)
        Me.GroupBox21.Controls.Add(Me.RadioButton4)
        Me.GroupBox21.Controls.Add(Me.Panel3)
        Me.GroupBox21.Controls.Add(Me.Label63)
        Me.GroupBox21.Controls.Add(Me.TextBox2)
        Me.GroupBox21.Controls.Add(Me.Label65)
        Me.GroupBox21.Controls.Add(Me.Label64)
        Me.GroupBox21.Location = New System.Drawing.Point(13, 24)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(140, 107)
        Me.GroupBox21.TabIndex = 294
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Timer 1"
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.Red
        Me.Button46.Location = New System.Drawing.Point(110, 81)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(22, 22)
        Me.Button46.TabIndex = 296
        Me.Button46.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Button46, "Reset Timer")
        Me.Button46.UseVisualStyleBackColor = True
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(59, 83)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton3.TabIndex = 266
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "OFF"
        Me.RadioButton3.UseVisualStyleBackColor = True
        Me.MaskedTextBox5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox5.Location = New System.Drawing.Point(80, 55)
        Me.MaskedTextBox5.Mask = "00:00"
        Me.MaskedTextBox5.Name = "MaskedTextBox5"
        Me.MaskedTextBox5.ReadOnly = True
        Me.MaskedTextBox5.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox5.TabIndex = 293
        Me.MaskedTextBox5.Text = "0000"
        Me.MaskedTextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox5.ValidatingType = GetType(Date)
        Me.MaskedTextBox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskedTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox6.Location = New System.Drawing.Point(7, 55)
        Me.MaskedTextBox6.Mask = "00:00"
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.MaskedTextBox6.ReadOnly = True
        Me.MaskedTextBox6.Size = New System.Drawing.Size(53, 23)
        Me.MaskedTextBox6.TabIndex = 292
        Me.MaskedTextBox6.Text = "0000"
        Me.MaskedTextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox6.ValidatingType = GetType(Date)
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(19, 83)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton4.TabIndex = 265
        Me.RadioButton4.Text = "ON"
        Me.RadioButton4.UseVisualStyleBackColor = True
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Location = New System.Drawing.Point(60, 55)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(20, 23)
        Me.Panel3.TabIndex = 291
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(81, 41)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(51, 13)
        Me.Label63.TabIndex = 265
        Me.Label63.Text = "Time OFF"
        Me.TextBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox2.Location = New System.Drawing.Point(44, 18)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(89, 20)
        Me.TextBox2.TabIndex = 270
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Nickname"
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(11, 22)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(30, 13)
        Me.Label65.TabIndex = 269
        Me.Label65.Text = "Rec:"
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(10, 41)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(46, 13)
        Me.Label64.TabIndex = 264
        Me.Label64.Text = "Time ON"
        Me.chk_PlayOFFSound.AutoSize = True
        Me.chk_PlayOFFSound.Checked = Global.Remote_Outlet.My.MySettings.Default.PlayOFFSoundSave
        Me.chk_PlayOFFSound.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "PlayOFFSoundSave", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chk_PlayOFFSound.Location = New System.Drawing.Point(508, 89)
        Me.chk_PlayOFFSound.Name = "chk_PlayOFFSound"
        Me.chk_PlayOFFSound.Size = New System.Drawing.Size(103, 17)
        Me.chk_PlayOFFSound.TabIndex = 290
        Me.chk_PlayOFFSound.Text = "Play OFF Sound"
        Me.ToolTip1.SetToolTip(Me.chk_PlayOFFSound, "plays this sound when a device is turned OFF")
        Me.chk_PlayOFFSound.UseVisualStyleBackColor = True
        Me.chk_PlayONSound.AutoSize = True
        Me.chk_PlayONSound.Checked = Global.Remote_Outlet.My.MySettings.Default.PlayONSoundSave
        Me.chk_PlayONSound.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "PlayONSoundSave", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chk_PlayONSound.Location = New System.Drawing.Point(508, 47)
        Me.chk_PlayONSound.Name = "chk_PlayONSound"
        Me.chk_PlayONSound.Size = New System.Drawing.Size(99, 17)
        Me.chk_PlayONSound.TabIndex = 289
        Me.chk_PlayONSound.Text = "Play ON Sound"
        Me.ToolTip1.SetToolTip(Me.chk_PlayONSound, "plays this sound when a device is turned ON")
        Me.chk_PlayONSound.UseVisualStyleBackColor = True
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "REMO Console"
        Me.NotifyIcon1.Visible = True
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(104, 70)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItem1.Text = "Show"
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItem2.Text = "Hide"
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItem3.Text = "Close"
        Me.PrgmEditorTimer.Interval = 1000
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Gray
        Me.Label97.Location = New System.Drawing.Point(404, 694)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(90, 13)
        Me.Label97.TabIndex = 69
        Me.Label97.Text = "Program Editor"
        Me.updatelisttimer.Enabled = True
        Me.updatelisttimer.Interval = 3000
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Red
        Me.Label101.Location = New System.Drawing.Point(381, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(140, 26)
        Me.Label101.TabIndex = 223
        Me.Label101.Text = "Demo Mode"
        Me.Label101.Visible = False
        Me.InfoProgressBarTimer.Enabled = True
        Me.InfoProgressBarTimer.Interval = 10
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(568, 695)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(35, 13)
        Me.Label124.TabIndex = 276
        Me.Label124.Text = "Name"
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(620, 695)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(46, 13)
        Me.Label125.TabIndex = 277
        Me.Label125.Text = "Local IP"
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Controls.Add(Me.GroupBox59)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(682, 631)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Feedback"
        Me.GroupBox59.Controls.Add(Me.PictureBox1)
        Me.GroupBox59.Controls.Add(Me.GroupBox63)
        Me.GroupBox59.Controls.Add(Me.Label126)
        Me.GroupBox59.Location = New System.Drawing.Point(17, 20)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(652, 584)
        Me.GroupBox59.TabIndex = 0
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "Customer Feedback"
        Me.PictureBox1.Image = Global.Remote_Outlet.My.Resources.Resources.DallevelLogoBlackwithTM
        Me.PictureBox1.Location = New System.Drawing.Point(450, 413)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(196, 164)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        Me.GroupBox63.Controls.Add(Me.lbl_Thankyou)
        Me.GroupBox63.Controls.Add(Me.Label127)
        Me.GroupBox63.Controls.Add(Me.txt_OtherSubjectText)
        Me.GroupBox63.Controls.Add(Me.Label131)
        Me.GroupBox63.Controls.Add(Me.btn_SendFeedback)
        Me.GroupBox63.Controls.Add(Me.Label130)
        Me.GroupBox63.Controls.Add(Me.rtxt_FeedbackMsg)
        Me.GroupBox63.Location = New System.Drawing.Point(19, 84)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(539, 323)
        Me.GroupBox63.TabIndex = 9
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "Message"
        Me.lbl_Thankyou.AutoSize = True
        Me.lbl_Thankyou.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Thankyou.Location = New System.Drawing.Point(50, 273)
        Me.lbl_Thankyou.Name = "lbl_Thankyou"
        Me.lbl_Thankyou.Size = New System.Drawing.Size(114, 24)
        Me.lbl_Thankyou.TabIndex = 13
        Me.lbl_Thankyou.Text = "Thank you!"
        Me.lbl_Thankyou.Visible = False
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(41, 30)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(77, 13)
        Me.Label127.TabIndex = 11
        Me.Label127.Text = "Type a subject"
        Me.txt_OtherSubjectText.Location = New System.Drawing.Point(44, 48)
        Me.txt_OtherSubjectText.Name = "txt_OtherSubjectText"
        Me.txt_OtherSubjectText.Size = New System.Drawing.Size(463, 20)
        Me.txt_OtherSubjectText.TabIndex = 1
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(41, 344)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(0, 13)
        Me.Label131.TabIndex = 10
        Me.btn_SendFeedback.Location = New System.Drawing.Point(420, 274)
        Me.btn_SendFeedback.Name = "btn_SendFeedback"
        Me.btn_SendFeedback.Size = New System.Drawing.Size(75, 23)
        Me.btn_SendFeedback.TabIndex = 3
        Me.btn_SendFeedback.Text = "Send"
        Me.btn_SendFeedback.UseVisualStyleBackColor = True
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(41, 110)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(397, 13)
        Me.Label130.TabIndex = 8
        Me.Label130.Text = "Use the textbox below to enter your message. When you are finished click ""Send""."
        Me.rtxt_FeedbackMsg.Location = New System.Drawing.Point(44, 134)
        Me.rtxt_FeedbackMsg.Name = "rtxt_FeedbackMsg"
        Me.rtxt_FeedbackMsg.Size = New System.Drawing.Size(463, 133)
        Me.rtxt_FeedbackMsg.TabIndex = 2
        Me.rtxt_FeedbackMsg.Text = ""
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(33, 42)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(535, 39)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = resources.GetString("Label126.Text")
        Me.TabPage5.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage5.Controls.Add(Me.GroupBox57)
        Me.TabPage5.Controls.Add(Me.GroupBox56)
        Me.TabPage5.Controls.Add(Me.GroupBox61)
        Me.TabPage5.Controls.Add(Me.GroupBox60)
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(682, 631)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Program Controls & Info"
        Me.GroupBox57.Controls.Add(Me.Label110)
        Me.GroupBox57.Controls.Add(Me.Label109)
        Me.GroupBox57.Controls.Add(Me.Label108)
        Me.GroupBox57.Controls.Add(Me.Label107)
        Me.GroupBox57.Controls.Add(Me.Label106)
        Me.GroupBox57.Location = New System.Drawing.Point(301, 231)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(359, 174)
        Me.GroupBox57.TabIndex = 5
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "General Info"
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(87, 137)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(184, 13)
        Me.Label110.TabIndex = 4
        Me.Label110.Text = "http://www.outletvendor.example/"
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(102, 112)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(155, 13)
        Me.Label109.TabIndex = 3
        Me.Label109.Text = "Check for updated versions at: "
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(140, 87)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(78, 13)
        Me.Label108.TabIndex = 2
        Me.Label108.Tag = " "
        Me.Label108.Text = "Copyright 2011"
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(143, 62)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(72, 13)
        Me.Label107.TabIndex = 1
        Me.Label107.Text = "Version 1.2.3 "
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Chiller", 28.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Blue
        Me.Label106.Location = New System.Drawing.Point(78, 18)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(202, 44)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "REMO Console"
        Me.GroupBox56.Controls.Add(Me.Label105)
        Me.GroupBox56.Controls.Add(Me.CheckBox25)
        Me.GroupBox56.Controls.Add(Me.Label104)
        Me.GroupBox56.Location = New System.Drawing.Point(301, 133)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(359, 92)
        Me.GroupBox56.TabIndex = 276
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Turn OFF all receivers at Exit"
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Red
        Me.Label105.Location = New System.Drawing.Point(33, 56)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(293, 26)
        Me.Label105.TabIndex = 276
        Me.Label105.Text = "Again, for proper operation it is recommended to leave these " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "boxes checked."
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Checked = Global.Remote_Outlet.My.MySettings.Default.DisAtExit
        Me.CheckBox25.CheckState = Global.Remote_Outlet.My.MySettings.Default.OFFAtExit
        Me.CheckBox25.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Global.Remote_Outlet.My.MySettings.Default, "OFFAtExit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox25.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "DisAtExit", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox25.Location = New System.Drawing.Point(21, 24)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox25.TabIndex = 0
        Me.CheckBox25.Text = "All OFF at Exit"
        Me.CheckBox25.UseVisualStyleBackColor = True
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(136, 24)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(217, 26)
        Me.Label104.TabIndex = 275
        Me.Label104.Text = "For the same reasons as above the program " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will turn OFF all receivers upon e" & _
            "xiting."
        Me.GroupBox61.Controls.Add(Me.Label118)
        Me.GroupBox61.Controls.Add(Me.Label113)
        Me.GroupBox61.Controls.Add(Me.Label117)
        Me.GroupBox61.Controls.Add(Me.Label114)
        Me.GroupBox61.Controls.Add(Me.Label115)
        Me.GroupBox61.Location = New System.Drawing.Point(20, 111)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(275, 294)
        Me.GroupBox61.TabIndex = 4
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "Program Editor Example"
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(10, 249)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(242, 39)
        Me.Label118.TabIndex = 294
        Me.Label118.Text = "Example:  Bitty's are only in 1 increments" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B,1            For multiple you " & _
            "must put several B,1 in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B,1            a row"
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(6, 207)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(251, 39)
        Me.Label113.TabIndex = 293
        Me.Label113.Text = "Note: the speed of a Bitty can push  the controller" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " and may cause erratic" & _
            " operation. If 1 causes erratic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " behavior try 2 or 3. "
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(9, 77)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(256, 39)
        Me.Label117.TabIndex = 292
        Me.Label117.Text = "Delay options: Bitty, Seconds, Minutes, Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " = B,S,M,H. (Bitty is about 1/4" & _
            " second or 250ms)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ex: 1 Second = S,1, 2 Minutes = M,2, 4 Hours" & _
            " = 4,H "
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(9, 25)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(260, 39)
        Me.Label114.TabIndex = 290
        Me.Label114.Text = "Receiver Modules:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Structure: R,(Channel),(Receiver #),(ON=1 O" & _
            "FF=0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ex: Turn ON Channel 1 Receiver 3.  Solution: R,1,3,1"
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(9, 126)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(246, 78)
        Me.Label115.TabIndex = 289
        Me.Label115.Text = "Example:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Channel 1 Receiver 2 ON for 1 sec, OFF for 3 sec " & Global.Microsoft.VisualBasic.ChrW(13) & "" & _
            Global.Microsoft.VisualBasic.ChrW(10) & "1,2,1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S,1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1,2,0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S,3 "
        Me.GroupBox60.Controls.Add(Me.chk_PlayOFFSound)
        Me.GroupBox60.Controls.Add(Me.chk_PlayONSound)
        Me.GroupBox60.Controls.Add(Me.btn_BrowseforMusic)
        Me.GroupBox60.Controls.Add(Me.btn_BrowseforOFFSound)
        Me.GroupBox60.Controls.Add(Me.btn_BrowseforONSound)
        Me.GroupBox60.Controls.Add(Me.Label128)
        Me.GroupBox60.Controls.Add(Me.Button71)
        Me.GroupBox60.Controls.Add(Me.Label112)
        Me.GroupBox60.Controls.Add(Me.Button68)
        Me.GroupBox60.Controls.Add(Me.Label111)
        Me.GroupBox60.Controls.Add(Me.txt_MusicPath)
        Me.GroupBox60.Controls.Add(Me.Button67)
        Me.GroupBox60.Controls.Add(Me.Button66)
        Me.GroupBox60.Controls.Add(Me.Button65)
        Me.GroupBox60.Controls.Add(Me.Button64)
        Me.GroupBox60.Controls.Add(Me.Button63)
        Me.GroupBox60.Controls.Add(Me.Button62)
        Me.GroupBox60.Controls.Add(Me.Label103)
        Me.GroupBox60.Controls.Add(Me.txt_OFFSoundPath)
        Me.GroupBox60.Controls.Add(Me.Label102)
        Me.GroupBox60.Controls.Add(Me.txt_ONSoundPath)
        Me.GroupBox60.Location = New System.Drawing.Point(20, 411)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(640, 210)
        Me.GroupBox60.TabIndex = 4
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "Sounds"
        Me.btn_BrowseforMusic.Location = New System.Drawing.Point(18, 134)
        Me.btn_BrowseforMusic.Name = "btn_BrowseforMusic"
        Me.btn_BrowseforMusic.Size = New System.Drawing.Size(61, 23)
        Me.btn_BrowseforMusic.TabIndex = 288
        Me.btn_BrowseforMusic.Text = "Browse..."
        Me.btn_BrowseforMusic.UseVisualStyleBackColor = True
        Me.btn_BrowseforOFFSound.Location = New System.Drawing.Point(18, 89)
        Me.btn_BrowseforOFFSound.Name = "btn_BrowseforOFFSound"
        Me.btn_BrowseforOFFSound.Size = New System.Drawing.Size(61, 23)
        Me.btn_BrowseforOFFSound.TabIndex = 287
        Me.btn_BrowseforOFFSound.Text = "Browse..."
        Me.btn_BrowseforOFFSound.UseVisualStyleBackColor = True
        Me.btn_BrowseforONSound.Location = New System.Drawing.Point(20, 44)
        Me.btn_BrowseforONSound.Name = "btn_BrowseforONSound"
        Me.btn_BrowseforONSound.Size = New System.Drawing.Size(61, 23)
        Me.btn_BrowseforONSound.TabIndex = 286
        Me.btn_BrowseforONSound.Text = "Browse..."
        Me.btn_BrowseforONSound.UseVisualStyleBackColor = True
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(323, 165)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(173, 13)
        Me.Label128.TabIndex = 285
        Me.Label128.Text = "Need to convert an MP3 to .WAV?"
        Me.Button71.Location = New System.Drawing.Point(458, 132)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(38, 26)
        Me.Button71.TabIndex = 284
        Me.Button71.Text = "Stop"
        Me.Button71.UseVisualStyleBackColor = True
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(90, 165)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(142, 13)
        Me.Label112.TabIndex = 281
        Me.Label112.Text = "(Sounds auto save as typed)"
        Me.Button68.Location = New System.Drawing.Point(417, 132)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(38, 26)
        Me.Button68.TabIndex = 280
        Me.Button68.Text = "Play"
        Me.Button68.UseVisualStyleBackColor = True
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(85, 119)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(187, 12)
        Me.Label111.TabIndex = 279
        Me.Label111.Text = "Concurrent Program Editor Song"
        Me.txt_MusicPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Remote_Outlet.My.MySettings.Default, "Music", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txt_MusicPath.Location = New System.Drawing.Point(85, 135)
        Me.txt_MusicPath.Name = "txt_MusicPath"
        Me.txt_MusicPath.Size = New System.Drawing.Size(326, 20)
        Me.txt_MusicPath.TabIndex = 278
        Me.txt_MusicPath.Text = Global.Remote_Outlet.My.MySettings.Default.Music
        Me.Button66.Location = New System.Drawing.Point(175, 182)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(84, 20)
        Me.Button66.TabIndex = 276
        Me.Button66.Text = "Clear boxes"
        Me.Button66.UseVisualStyleBackColor = True
        Me.Button65.Location = New System.Drawing.Point(458, 87)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(38, 26)
        Me.Button65.TabIndex = 275
        Me.Button65.Text = "Play"
        Me.Button65.UseVisualStyleBackColor = True
        Me.Button64.Location = New System.Drawing.Point(458, 42)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(38, 26)
        Me.Button64.TabIndex = 274
        Me.Button64.Text = "Play"
    End Sub

End Class
