Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'GroupBox50
        '
        Me.GroupBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox50.Location = New System.Drawing.Point(215, 22)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox50.TabIndex = 70
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = " R1"
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(63, 21)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(49, 23)
        Me.Button37.TabIndex = 59
        Me.Button37.Text = "OFF"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(8, 21)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(49, 23)
        Me.Button40.TabIndex = 2
        Me.Button40.Text = "ON"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.Button42)
        Me.GroupBox52.Controls.Add(Me.Button43)
        Me.GroupBox52.Enabled = False
        Me.GroupBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox52.Location = New System.Drawing.Point(44, 22)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox52.TabIndex = 70
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = " R1"
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(63, 21)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(49, 23)
        Me.Button42.TabIndex = 59
        Me.Button42.Text = "OFF"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(8, 21)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(49, 23)
        Me.Button43.TabIndex = 2
        Me.Button43.Text = "ON"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Ch3ManGroup
        '
        Me.Ch3ManGroup.Controls.Add(Me.GroupBox35)
        Me.Ch3ManGroup.Controls.Add(Me.GroupBox41)
        Me.Ch3ManGroup.Controls.Add(Me.GroupBox43)
        Me.Ch3ManGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ch3ManGroup.Location = New System.Drawing.Point(53, 252)
        Me.Ch3ManGroup.Name = "Ch3ManGroup"
        Me.Ch3ManGroup.Size = New System.Drawing.Size(551, 102)
        Me.Ch3ManGroup.TabIndex = 76
        Me.Ch3ManGroup.TabStop = False
        Me.Ch3ManGroup.Text = "Channel 3"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Button27)
        Me.GroupBox35.Controls.Add(Me.Button28)
        Me.GroupBox35.Enabled = False
        Me.GroupBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox35.Location = New System.Drawing.Point(386, 22)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox35.TabIndex = 70
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = " R1"
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(63, 21)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(49, 23)
        Me.Button27.TabIndex = 59
        Me.Button27.Text = "OFF"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(8, 21)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(49, 23)
        Me.Button28.TabIndex = 2
        Me.Button28.Text = "ON"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.Button29)
        Me.GroupBox41.Controls.Add(Me.Button30)
        Me.GroupBox41.Enabled = False
        Me.GroupBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox41.Location = New System.Drawing.Point(215, 22)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox41.TabIndex = 70
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = " R1"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(63, 21)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(49, 23)
        Me.Button29.TabIndex = 59
        Me.Button29.Text = "OFF"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(8, 21)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(49, 23)
        Me.Button30.TabIndex = 2
        Me.Button30.Text = "ON"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Button31)
        Me.GroupBox43.Controls.Add(Me.Button32)
        Me.GroupBox43.Enabled = False
        Me.GroupBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox43.Location = New System.Drawing.Point(44, 22)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox43.TabIndex = 70
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = " R1"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(63, 21)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(49, 23)
        Me.Button31.TabIndex = 59
        Me.Button31.Text = "OFF"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(8, 21)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(49, 23)
        Me.Button32.TabIndex = 2
        Me.Button32.Text = "ON"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Ch2ManGroup
        '
        Me.Ch2ManGroup.Controls.Add(Me.GroupBox26)
        Me.Ch2ManGroup.Controls.Add(Me.GroupBox28)
        Me.Ch2ManGroup.Controls.Add(Me.GroupBox30)
        Me.Ch2ManGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ch2ManGroup.Location = New System.Drawing.Point(53, 143)
        Me.Ch2ManGroup.Name = "Ch2ManGroup"
        Me.Ch2ManGroup.Size = New System.Drawing.Size(551, 102)
        Me.Ch2ManGroup.TabIndex = 76
        Me.Ch2ManGroup.TabStop = False
        Me.Ch2ManGroup.Text = "Channel 2"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Button19)
        Me.GroupBox26.Controls.Add(Me.Button20)
        Me.GroupBox26.Enabled = False
        Me.GroupBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox26.Location = New System.Drawing.Point(386, 22)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox26.TabIndex = 70
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = " R1"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(63, 21)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(49, 23)
        Me.Button19.TabIndex = 59
        Me.Button19.Text = "OFF"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(8, 21)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(49, 23)
        Me.Button20.TabIndex = 2
        Me.Button20.Text = "ON"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Button21)
        Me.GroupBox28.Controls.Add(Me.Button22)
        Me.GroupBox28.Enabled = False
        Me.GroupBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox28.Location = New System.Drawing.Point(215, 22)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox28.TabIndex = 70
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = " R1"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(63, 21)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(49, 23)
        Me.Button21.TabIndex = 59
        Me.Button21.Text = "OFF"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(8, 21)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(49, 23)
        Me.Button22.TabIndex = 2
        Me.Button22.Text = "ON"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Button23)
        Me.GroupBox30.Controls.Add(Me.Button24)
        Me.GroupBox30.Enabled = False
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox30.Location = New System.Drawing.Point(44, 22)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox30.TabIndex = 70
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = " R1"
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(63, 21)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(49, 23)
        Me.Button23.TabIndex = 59
        Me.Button23.Text = "OFF"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(8, 21)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(49, 23)
        Me.Button24.TabIndex = 2
        Me.Button24.Text = "ON"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(50, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(534, 13)
        Me.Label28.TabIndex = 294
        Me.Label28.Text = "Use these buttons to take manual control over the receivers or Click on the statu" & _
            "s icon in the summary to the left"
        '
        'Ch1ManGroup
        '
        Me.Ch1ManGroup.Controls.Add(Me.GroupBox38)
        Me.Ch1ManGroup.Controls.Add(Me.GroupBox20)
        Me.Ch1ManGroup.Controls.Add(Me.GroupBox6)
        Me.Ch1ManGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ch1ManGroup.Location = New System.Drawing.Point(53, 34)
        Me.Ch1ManGroup.Name = "Ch1ManGroup"
        Me.Ch1ManGroup.Size = New System.Drawing.Size(551, 102)
        Me.Ch1ManGroup.TabIndex = 72
        Me.Ch1ManGroup.TabStop = False
        Me.Ch1ManGroup.Text = "Channel 1"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Button13)
        Me.GroupBox38.Controls.Add(Me.Button14)
        Me.GroupBox38.Enabled = False
        Me.GroupBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox38.Location = New System.Drawing.Point(386, 22)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox38.TabIndex = 70
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = " R1"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(63, 21)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(49, 23)
        Me.Button13.TabIndex = 59
        Me.Button13.Text = "OFF"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(8, 21)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(49, 23)
        Me.Button14.TabIndex = 2
        Me.Button14.Text = "ON"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Button11)
        Me.GroupBox20.Controls.Add(Me.Button12)
        Me.GroupBox20.Enabled = False
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(215, 22)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox20.TabIndex = 70
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = " R1"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(63, 21)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(49, 23)
        Me.Button11.TabIndex = 59
        Me.Button11.Text = "OFF"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(8, 21)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(49, 23)
        Me.Button12.TabIndex = 2
        Me.Button12.Text = "ON"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button6)
        Me.GroupBox6.Controls.Add(Me.Button8)
        Me.GroupBox6.Enabled = False
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(44, 22)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox6.TabIndex = 70
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " R1"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(63, 21)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(49, 23)
        Me.Button6.TabIndex = 59
        Me.Button6.Text = "OFF"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(8, 21)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(49, 23)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "ON"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage1.Controls.Add(Me.GroupBox17)
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.COMGroupBox)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(682, 631)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Setup"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.CheckBox24)
        Me.GroupBox17.Controls.Add(Me.Button10)
        Me.GroupBox17.Controls.Add(Me.Label34)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.Red
        Me.GroupBox17.Location = New System.Drawing.Point(20, 217)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(255, 72)
        Me.GroupBox17.TabIndex = 222
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "WARNING"
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(13, 52)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(153, 17)
        Me.CheckBox24.TabIndex = 278
        Me.CheckBox24.Text = "Allow Change Settings"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(223, 46)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(23, 20)
        Me.Button10.TabIndex = 277
        Me.Button10.Text = "?"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(14, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(203, 26)
        Me.Label34.TabIndex = 276
        Me.Label34.Text = "Under normal circumstances you should" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "not change the COM Port Settings below."
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.SaveNamesBttn)
        Me.GroupBox12.Controls.Add(Me.Label33)
        Me.GroupBox12.Controls.Add(Me.GroupBox15)
        Me.GroupBox12.Controls.Add(Me.GroupBox14)
        Me.GroupBox12.Controls.Add(Me.GroupBox16)
        Me.GroupBox12.Controls.Add(Me.GroupBox13)
        Me.GroupBox12.Controls.Add(Me.Label2)
        Me.GroupBox12.Location = New System.Drawing.Point(298, 217)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(369, 404)
        Me.GroupBox12.TabIndex = 221
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Receiver Naming"
        '
        'SaveNamesBttn
        '
        Me.SaveNamesBttn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveNamesBttn.ForeColor = System.Drawing.Color.Green
        Me.SaveNamesBttn.Location = New System.Drawing.Point(261, 369)
        Me.SaveNamesBttn.Name = "SaveNamesBttn"
        Me.SaveNamesBttn.Size = New System.Drawing.Size(85, 22)
        Me.SaveNamesBttn.TabIndex = 275
        Me.SaveNamesBttn.Text = "SAVE"
        Me.SaveNamesBttn.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label33.Location = New System.Drawing.Point(128, 374)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(127, 13)
        Me.Label33.TabIndex = 275
        Me.Label33.Text = "Click ""SAVE"" when done"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.CH4R3Name)
        Me.GroupBox15.Controls.Add(Me.Ch4R2Name)
        Me.GroupBox15.Controls.Add(Me.Label54)
        Me.GroupBox15.Controls.Add(Me.Label55)
        Me.GroupBox15.Controls.Add(Me.Label56)
        Me.GroupBox15.Controls.Add(Me.Ch4R1Name)
        Me.GroupBox15.Location = New System.Drawing.Point(193, 223)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(153, 133)
        Me.GroupBox15.TabIndex = 296
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Channel 4"
        '
        'CH4R3Name
        '
        Me.CH4R3Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ch4R3Data", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CH4R3Name.Location = New System.Drawing.Point(35, 97)
        Me.CH4R3Name.Name = "CH4R3Name"
        Me.CH4R3Name.Size = New System.Drawing.Size(100, 20)
        Me.CH4R3Name.TabIndex = 293
        Me.CH4R3Name.Text = My.MySettings.Default.Ch4R3Data
        '
        'Ch4R2Name
        '
        Me.Ch4R2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ch4R2Data", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ch4R2Name.Location = New System.Drawing.Point(35, 62)
        Me.Ch4R2Name.Name = "Ch4R2Name"
        Me.Ch4R2Name.Size = New System.Drawing.Size(100, 20)
        Me.Ch4R2Name.TabIndex = 292
        Me.Ch4R2Name.Text = My.MySettings.Default.Ch4R2Data
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(6, 101)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(27, 13)
        Me.Label54.TabIndex = 291
        Me.Label54.Text = "R3:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(6, 66)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(27, 13)
        Me.Label55.TabIndex = 290
        Me.Label55.Text = "R2:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(6, 31)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(27, 13)
        Me.Label56.TabIndex = 289
        Me.Label56.Text = "R1:"
        '
        'Ch4R1Name
        '
        Me.Ch4R1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ch4R1Data", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ch4R1Name.Location = New System.Drawing.Point(35, 27)
        Me.Ch4R1Name.Name = "Ch4R1Name"
        Me.Ch4R1Name.Size = New System.Drawing.Size(100, 20)
        Me.Ch4R1Name.TabIndex = 276
        Me.Ch4R1Name.Text = My.MySettings.Default.Ch4R1Data
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Ch2R3Name)
        Me.GroupBox14.Controls.Add(Me.Ch2R2Name)
        Me.GroupBox14.Controls.Add(Me.Label51)
        Me.GroupBox14.Controls.Add(Me.Label52)
        Me.GroupBox14.Controls.Add(Me.Label53)
        Me.GroupBox14.Controls.Add(Me.Ch2R1Name)
        Me.GroupBox14.Location = New System.Drawing.Point(193, 79)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(153, 133)
        Me.GroupBox14.TabIndex = 294
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Channel 2"
        '
        'Ch2R3Name
        '
        Me.Ch2R3Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ch2R3Data", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ch2R3Name.Location = New System.Drawing.Point(35, 97)
        Me.Ch2R3Name.Name = "Ch2R3Name"
        Me.Ch2R3Name.Size = New System.Drawing.Size(100, 20)
        Me.Ch2R3Name.TabIndex = 293
        Me.Ch2R3Name.Text = My.MySettings.Default.Ch2R3Data
        '
        'Ch2R2Name
        '
        Me.Ch2R2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ch2R2Data", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ch2R2Name.Location = New System.Drawing.Point(35, 62)
        Me.Ch2R2Name.Name = "Ch2R2Name"
        Me.Ch2R2Name.Size = New System.Drawing.Size(100, 20)
        Me.Ch2R2Name.TabIndex = 292
        Me.Ch2R2Name.Text = My.MySettings.Default.Ch2R2Data
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(6, 101)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(27, 13)
        Me.Label51.TabIndex = 291
        Me.Label51.Text = "R3:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(6, 66)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(27, 13)
        Me.Label52.TabIndex = 290
        Me.Label52.Text = "R2:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(6, 31)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(27, 13)
        Me.Label53.TabIndex = 289
        Me.Label53.Text = "R1:"
        '
        'Ch2R1Name
        '
        Me.Ch2R1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ch2R1Data", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ch2R1Name.Location = New System.Drawing.Point(35, 27)
        Me.Ch2R1Name.Name = "Ch2R1Name"
        Me.Ch2R1Name.Size = New System.Drawing.Size(100, 20)
        Me.Ch2R1Name.TabIndex = 276
        Me.Ch2R1Name.Text = My.MySettings.Default.Ch2R1Data
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Ch3R3Name)
        Me.GroupBox16.Controls.Add(Me.Ch3R2Name)
        Me.GroupBox16.Controls.Add(Me.Label57)
        Me.GroupBox16.Controls.Add(Me.Label58)
        Me.GroupBox16.Controls.Add(Me.Label59)
        Me.GroupBox16.Controls.Add(Me.Ch3R1Name)
        Me.GroupBox16.Location = New System.Drawing.Point(18, 223)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(153, 133)
        Me.GroupBox16.TabIndex = 295
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Channel 3"
        '
        'Ch3R3Name
        '
        Me.Ch3R3Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ch3R3Data", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ch3R3Name.Location = New System.Drawing.Point(35, 97)
        Me.Ch3R3Name.Name = "Ch3R3Name"
        Me.Ch3R3Name.Size = New System.Drawing.Size(100, 20)
        Me.Ch3R3Name.TabIndex = 293
        Me.Ch3R3Name.Text = My.MySettings.Default.Ch3R3Data
        '
        'Ch3R2Name
        '
        Me.Ch3R2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ch3R2Data", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ch3R2Name.Location = New System.Drawing.Point(35, 62)
        Me.Ch3R2Name.Name = "Ch3R2Name"
        Me.Ch3R2Name.Size = New System.Drawing.Size(100, 20)
        Me.Ch3R2Name.TabIndex = 292
        Me.Ch3R2Name.Text = My.MySettings.Default.Ch3R2Data
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(6, 101)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(27, 13)
        Me.Label57.TabIndex = 291
        Me.Label57.Text = "R3:"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(6, 66)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(27, 13)
        Me.Label58.TabIndex = 290
        Me.Label58.Text = "R2:"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(6, 31)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(27, 13)
        Me.Label59.TabIndex = 289
        Me.Label59.Text = "R1:"
        '
        'Ch3R1Name
        '
        Me.Ch3R1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ch3R1Data", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ch3R1Name.Location = New System.Drawing.Point(35, 27)
        Me.Ch3R1Name.Name = "Ch3R1Name"
        Me.Ch3R1Name.Size = New System.Drawing.Size(100, 20)
        Me.Ch3R1Name.TabIndex = 276
        Me.Ch3R1Name.Text = My.MySettings.Default.Ch3R1Data
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Ch1R3Name)
        Me.GroupBox13.Controls.Add(Me.Ch1R2Name)
        Me.GroupBox13.Controls.Add(Me.Label48)
        Me.GroupBox13.Controls.Add(Me.Label49)
        Me.GroupBox13.Controls.Add(Me.Label50)
        Me.GroupBox13.Controls.Add(Me.Ch1R1Name)
        Me.GroupBox13.Location = New System.Drawing.Point(18, 79)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(153, 133)
        Me.GroupBox13.TabIndex = 277
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Channel 1"
        '
        'Ch1R3Name
        '
        Me.Ch1R3Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ch1R3Data", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ch1R3Name.Location = New System.Drawing.Point(35, 97)
        Me.Ch1R3Name.Name = "Ch1R3Name"
        Me.Ch1R3Name.Size = New System.Drawing.Size(100, 20)
        Me.Ch1R3Name.TabIndex = 293
        Me.Ch1R3Name.Text = My.MySettings.Default.Ch1R3Data
        '
        'Ch1R2Name
        '
        Me.Ch1R2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ch1R2Data", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ch1R2Name.Location = New System.Drawing.Point(35, 62)
        Me.Ch1R2Name.Name = "Ch1R2Name"
        Me.Ch1R2Name.Size = New System.Drawing.Size(100, 20)
        Me.Ch1R2Name.TabIndex = 292
        Me.Ch1R2Name.Text = My.MySettings.Default.Ch1R2Data
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(6, 101)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(27, 13)
        Me.Label48.TabIndex = 291
        Me.Label48.Text = "R3:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(6, 66)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(27, 13)
        Me.Label49.TabIndex = 290
        Me.Label49.Text = "R2:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(6, 31)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(27, 13)
        Me.Label50.TabIndex = 289
        Me.Label50.Text = "R1:"
        '
        'Ch1R1Name
        '
        Me.Ch1R1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ch1R1Data", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ch1R1Name.Location = New System.Drawing.Point(35, 27)
        Me.Ch1R1Name.Name = "Ch1R1Name"
        Me.Ch1R1Name.Size = New System.Drawing.Size(100, 20)
        Me.Ch1R1Name.TabIndex = 276
        Me.Ch1R1Name.Text = My.MySettings.Default.Ch1R1Data
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(304, 39)
        Me.Label2.TabIndex = 275
        Me.Label2.Text = "By default the receivers are named 1,2,3 under each channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To make the each receiver modu" & _
            "le eaiser to remember the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "program allows you to name each receiv" & _
            "er with a unique name."
        '
        'COMGroupBox
        '
        Me.COMGroupBox.BackColor = System.Drawing.Color.Gainsboro
        Me.COMGroupBox.Controls.Add(Me.Button5)
        Me.COMGroupBox.Controls.Add(Me.Button9)
        Me.COMGroupBox.Controls.Add(Me.Panel2)
        Me.COMGroupBox.Controls.Add(Me.CheckBox23)
        Me.COMGroupBox.Controls.Add(Me.Label24)
        Me.COMGroupBox.Controls.Add(Me.Panel58)
        Me.COMGroupBox.Controls.Add(Me.Label25)
        Me.COMGroupBox.Controls.Add(Me.Button3)
        Me.COMGroupBox.Controls.Add(Me.Button4)
        Me.COMGroupBox.Controls.Add(Me.Label26)
        Me.COMGroupBox.Controls.Add(Me.ListBox1)
        Me.COMGroupBox.Controls.Add(Me.CurrentPortTextbox)
        Me.COMGroupBox.Controls.Add(Me.Label27)
        Me.COMGroupBox.Enabled = False
        Me.COMGroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.COMGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMGroupBox.Location = New System.Drawing.Point(20, 297)
        Me.COMGroupBox.Name = "COMGroupBox"
        Me.COMGroupBox.Size = New System.Drawing.Size(255, 324)
        Me.COMGroupBox.TabIndex = 220
        Me.COMGroupBox.TabStop = False
        Me.COMGroupBox.Text = "COM Port Settings"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(17, 244)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(99, 32)
        Me.Button5.TabIndex = 35
        Me.Button5.Text = "Disconnect"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(121, 164)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(23, 20)
        Me.Button9.TabIndex = 275
        Me.Button9.Text = "?"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(27, 208)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 2)
        Me.Panel2.TabIndex = 83
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Checked = My.MySettings.Default.AutoConnectStat
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AutoConnectStat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox23.Location = New System.Drawing.Point(22, 159)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(94, 30)
        Me.CheckBox23.TabIndex = 82
        Me.CheckBox23.Text = "Auto Connect " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "at startup"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(145, 66)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(83, 39)
        Me.Label24.TabIndex = 81
        Me.Label24.Text = "This port will be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "saved as the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "default port"
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.Gray
        Me.Panel58.Location = New System.Drawing.Point(17, 292)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(221, 13)
        Me.Panel58.TabIndex = 57
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(7, 223)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(222, 13)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "Select port settings before clicking ""Connect"""
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(144, 121)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 22)
        Me.Button3.TabIndex = 51
        Me.Button3.Text = "Update Ports"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(139, 244)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(99, 32)
        Me.Button4.TabIndex = 34
        Me.Button4.Text = "Connect"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(22, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 13)
        Me.Label26.TabIndex = 41
        Me.Label26.Text = "Availible Ports"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(22, 40)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.Size = New System.Drawing.Size(108, 108)
        Me.ListBox1.TabIndex = 42
        '
        'CurrentPortTextbox
        '
        Me.CurrentPortTextbox.BackColor = System.Drawing.Color.White
        Me.CurrentPortTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "PortName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CurrentPortTextbox.Location = New System.Drawing.Point(143, 40)
        Me.CurrentPortTextbox.Name = "CurrentPortTextbox"
        Me.CurrentPortTextbox.Size = New System.Drawing.Size(87, 20)
        Me.CurrentPortTextbox.TabIndex = 30
        Me.CurrentPortTextbox.Text = My.MySettings.Default.PortName
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(144, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(75, 13)
        Me.Label27.TabIndex = 44
        Me.Label27.Text = "Current Port"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label123)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.Panel27)
        Me.GroupBox2.Controls.Add(Me.Panel26)
        Me.GroupBox2.Controls.Add(Me.Panel25)
        Me.GroupBox2.Controls.Add(Me.Panel24)
        Me.GroupBox2.Controls.Add(Me.Panel22)
        Me.GroupBox2.Controls.Add(Me.Panel23)
        Me.GroupBox2.Controls.Add(Me.Panel21)
        Me.GroupBox2.Controls.Add(Me.Panel20)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Panel6)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.CheckBox22)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.CheckBox16)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.CheckBox19)
        Me.GroupBox2.Controls.Add(Me.CheckBox20)
        Me.GroupBox2.Controls.Add(Me.CheckBox21)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.CheckBox9)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Controls.Add(Me.CheckBox14)
        Me.GroupBox2.Controls.Add(Me.CheckBox15)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        Me.GroupBox2.Controls.Add(Me.CheckBox7)
        Me.GroupBox2.Controls.Add(Me.CheckBox8)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.CheckBox18)
        Me.GroupBox2.Controls.Add(Me.CheckBox17)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.CheckBox11)
        Me.GroupBox2.Controls.Add(Me.CheckBox12)
        Me.GroupBox2.Controls.Add(Me.CheckBox13)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(647, 181)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select Channels"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Red
        Me.Label123.Location = New System.Drawing.Point(326, 23)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(305, 17)
        Me.Label123.TabIndex = 281
        Me.Label123.Text = "NOTE: Only R2 is enabled on this device"
        Me.Label123.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Information_iconsmaller
        Me.PictureBox2.Location = New System.Drawing.Point(582, 142)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 280
        Me.PictureBox2.TabStop = False
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel27.Location = New System.Drawing.Point(419, 87)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(12, 1)
        Me.Panel27.TabIndex = 278
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel26.Location = New System.Drawing.Point(280, 87)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(12, 1)
        Me.Panel26.TabIndex = 277
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel25.Location = New System.Drawing.Point(147, 87)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(12, 1)
        Me.Panel25.TabIndex = 277
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel24.Location = New System.Drawing.Point(7, 87)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(12, 1)
        Me.Panel24.TabIndex = 276
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel22.Location = New System.Drawing.Point(427, 87)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(1, 80)
        Me.Panel22.TabIndex = 279
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel23.Location = New System.Drawing.Point(288, 87)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(1, 80)
        Me.Panel23.TabIndex = 278
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel21.Location = New System.Drawing.Point(155, 87)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(1, 80)
        Me.Panel21.TabIndex = 277
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel20.Location = New System.Drawing.Point(16, 87)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1, 80)
        Me.Panel20.TabIndex = 276
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Enabled = False
        Me.Label31.Location = New System.Drawing.Point(155, 87)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 276
        Me.Label31.Text = "----"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(18, 76)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(610, 1)
        Me.Panel6.TabIndex = 275
    End Sub

End Class
