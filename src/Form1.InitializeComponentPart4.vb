Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Button64
        '
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.Location = New System.Drawing.Point(266, 182)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(23, 20)
        Me.Button63.TabIndex = 273
        Me.Button63.Text = "?"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(85, 182)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(84, 20)
        Me.Button62.TabIndex = 7
        Me.Button62.Text = "Load Defaults"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(85, 74)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(66, 12)
        Me.Label103.TabIndex = 5
        Me.Label103.Text = "OFF Sound"
        '
        'txt_OFFSoundPath
        '
        Me.txt_OFFSoundPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "OFFSound", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txt_OFFSoundPath.Location = New System.Drawing.Point(85, 90)
        Me.txt_OFFSoundPath.Name = "txt_OFFSoundPath"
        Me.txt_OFFSoundPath.Size = New System.Drawing.Size(367, 20)
        Me.txt_OFFSoundPath.TabIndex = 4
        Me.txt_OFFSoundPath.Text = My.MySettings.Default.OFFSound
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(85, 29)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(60, 12)
        Me.Label102.TabIndex = 2
        Me.Label102.Text = "ON Sound"
        '
        'txt_ONSoundPath
        '
        Me.txt_ONSoundPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ONSound", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txt_ONSoundPath.Location = New System.Drawing.Point(85, 45)
        Me.txt_ONSoundPath.Name = "txt_ONSoundPath"
        Me.txt_ONSoundPath.Size = New System.Drawing.Size(367, 20)
        Me.txt_ONSoundPath.TabIndex = 0
        Me.txt_ONSoundPath.Text = My.MySettings.Default.ONSound
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox28)
        Me.GroupBox10.Controls.Add(Me.Label100)
        Me.GroupBox10.Location = New System.Drawing.Point(301, 25)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(359, 100)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Turn OFF all receivers at startup"
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Checked = My.MySettings.Default.DisAtStart
        Me.CheckBox28.CheckState = My.MySettings.Default.OFFAtStart
        Me.CheckBox28.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", My.MySettings.Default, "OFFAtStart", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox28.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DisAtStart", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox28.Location = New System.Drawing.Point(21, 24)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(109, 17)
        Me.CheckBox28.TabIndex = 0
        Me.CheckBox28.Text = "All OFF at Startup"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(36, 19)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(306, 78)
        Me.Label100.TabIndex = 275
        Me.Label100.Text = resources.GetString("Label100.Text")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Button54)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(20, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(275, 83)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Message Boxes"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(247, 13)
        Me.Label7.TabIndex = 274
        Me.Label7.Text = "it to see a message box with additional instructions."
        '
        'Button54
        '
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.Location = New System.Drawing.Point(185, 37)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(23, 20)
        Me.Button54.TabIndex = 272
        Me.Button54.Text = "?"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Information about program features can be found " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(241, 13)
        Me.Label6.TabIndex = 273
        Me.Label6.Text = "throught the program. Look for the          and click" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage4.Controls.Add(Me.GroupBox49)
        Me.TabPage4.Controls.Add(Me.GroupBox47)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(682, 631)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Text = "Program Editor"
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.GroupBox54)
        Me.GroupBox49.Controls.Add(Me.GroupBox53)
        Me.GroupBox49.Controls.Add(Me.GroupBox51)
        Me.GroupBox49.Location = New System.Drawing.Point(354, 14)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(312, 607)
        Me.GroupBox49.TabIndex = 261
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Settings/Controls"
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.Label95)
        Me.GroupBox54.Controls.Add(Me.Label96)
        Me.GroupBox54.Controls.Add(Me.Label94)
        Me.GroupBox54.Controls.Add(Me.Label93)
        Me.GroupBox54.Location = New System.Drawing.Point(16, 437)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(281, 154)
        Me.GroupBox54.TabIndex = 263
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Commands"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(15, 132)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(173, 14)
        Me.Label95.TabIndex = 289
        Me.Label95.Text = "(See Other tab for examples)"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(170, 114)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(96, 13)
        Me.Label96.TabIndex = 284
        Me.Label96.Text = "(not case senstive)"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(10, 72)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(256, 39)
        Me.Label94.TabIndex = 288
        Me.Label94.Text = "Delay options: Bitty, Seconds, Minutes, Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " = B,S,M,H. (Bitty is about 1/4 second or 2" & _
            "50ms)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ex: 1 Second = S,1, 2 Minutes = M,2, 4 Hours = 4,H "
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(10, 21)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(260, 39)
        Me.Label93.TabIndex = 287
        Me.Label93.Text = "Receiver Modules:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Structure: R,(Channel),(Receiver #),(ON=1 OFF=0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ex: Turn ON Channel" & _
            " 1 Receiver 3.  Solution: R,1,3,1"
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.chk_DisableONOFFSounds)
        Me.GroupBox53.Controls.Add(Me.Button70)
        Me.GroupBox53.Controls.Add(Me.Button69)
        Me.GroupBox53.Controls.Add(Me.Label116)
        Me.GroupBox53.Controls.Add(Me.CheckBox29)
        Me.GroupBox53.Controls.Add(Me.CheckBox27)
        Me.GroupBox53.Controls.Add(Me.ProgressBar1)
        Me.GroupBox53.Controls.Add(Me.btn_Run)
        Me.GroupBox53.Controls.Add(Me.Panel39)
        Me.GroupBox53.Controls.Add(Me.Button59)
        Me.GroupBox53.Controls.Add(Me.Button41)
        Me.GroupBox53.Location = New System.Drawing.Point(16, 27)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(281, 194)
        Me.GroupBox53.TabIndex = 262
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Program Controls"
        '
        'chk_DisableONOFFSounds
        '
        Me.chk_DisableONOFFSounds.AutoSize = True
        Me.chk_DisableONOFFSounds.Checked = My.MySettings.Default.DisableONOFFSoundsSave
        Me.chk_DisableONOFFSounds.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DisableONOFFSoundsSave", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chk_DisableONOFFSounds.Location = New System.Drawing.Point(23, 114)
        Me.chk_DisableONOFFSounds.Name = "chk_DisableONOFFSounds"
        Me.chk_DisableONOFFSounds.Size = New System.Drawing.Size(218, 17)
        Me.chk_DisableONOFFSounds.TabIndex = 302
        Me.chk_DisableONOFFSounds.Text = "Disable ON/OFF Sounds ( while running)"
        Me.chk_DisableONOFFSounds.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.Location = New System.Drawing.Point(231, 66)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(23, 20)
        Me.Button70.TabIndex = 301
        Me.Button70.Text = "?"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.Location = New System.Drawing.Point(231, 133)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(23, 20)
        Me.Button69.TabIndex = 300
        Me.Button69.Text = "?"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(25, 138)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(135, 12)
        Me.Label116.TabIndex = 290
        Me.Label116.Text = "(See next tab for setup)"
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(23, 91)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(244, 17)
        Me.CheckBox29.TabIndex = 265
        Me.CheckBox29.Text = "Start music with program (pausing not allowed)"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(23, 68)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox27.TabIndex = 264
        Me.CheckBox27.Text = "Continously Loop program"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(18, 159)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(236, 23)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 263
        '
        'btn_Run
        '
        Me.btn_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Run.ForeColor = System.Drawing.Color.Green
        Me.btn_Run.Location = New System.Drawing.Point(23, 26)
        Me.btn_Run.Name = "btn_Run"
        Me.btn_Run.Size = New System.Drawing.Size(74, 32)
        Me.btn_Run.TabIndex = 256
        Me.btn_Run.Text = "RUN"
        Me.btn_Run.UseVisualStyleBackColor = True
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Red
        Me.Panel39.Location = New System.Drawing.Point(18, 182)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(236, 5)
        Me.Panel39.TabIndex = 258
        '
        'Button59
        '
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.Blue
        Me.Button59.Location = New System.Drawing.Point(104, 26)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(74, 32)
        Me.Button59.TabIndex = 260
        Me.Button59.Text = "Pause"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.Red
        Me.Button41.Location = New System.Drawing.Point(185, 26)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(74, 32)
        Me.Button41.TabIndex = 257
        Me.Button41.Text = "STOP"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.Label121)
        Me.GroupBox51.Controls.Add(Me.Button61)
        Me.GroupBox51.Controls.Add(Me.Button60)
        Me.GroupBox51.Controls.Add(Me.Button44)
        Me.GroupBox51.Controls.Add(Me.Label90)
        Me.GroupBox51.Controls.Add(Me.Label91)
        Me.GroupBox51.Controls.Add(Me.ListBox4)
        Me.GroupBox51.Controls.Add(Me.Label92)
        Me.GroupBox51.Controls.Add(Me.TextBox26)
        Me.GroupBox51.Controls.Add(Me.Button38)
        Me.GroupBox51.Location = New System.Drawing.Point(16, 227)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(281, 204)
        Me.GroupBox51.TabIndex = 261
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "Save/Load Program"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Green
        Me.Label121.Location = New System.Drawing.Point(160, 21)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(105, 12)
        Me.Label121.TabIndex = 300
        Me.Label121.Text = "Saved Sucessfully"
        Me.Label121.Visible = False
        '
        'Button61
        '
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.Black
        Me.Button61.Location = New System.Drawing.Point(156, 62)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(42, 21)
        Me.Button61.TabIndex = 299
        Me.Button61.Text = "Clear"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.Black
        Me.Button60.Location = New System.Drawing.Point(204, 62)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(61, 21)
        Me.Button60.TabIndex = 298
        Me.Button60.Text = "Delete"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.Location = New System.Drawing.Point(242, 38)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(23, 20)
        Me.Button44.TabIndex = 283
        Me.Button44.Text = "?"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(22, 183)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(238, 13)
        Me.Label90.TabIndex = 277
        Me.Label90.Text = "Click the file name to load it in the program editor."
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(23, 70)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(83, 13)
        Me.Label91.TabIndex = 275
        Me.Label91.Text = "Programs List"
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.HorizontalScrollbar = True
        Me.ListBox4.Location = New System.Drawing.Point(23, 86)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(237, 95)
        Me.ListBox4.TabIndex = 274
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(15, 21)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(58, 13)
        Me.Label92.TabIndex = 94
        Me.Label92.Text = "Save As:"
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(18, 38)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(172, 20)
        Me.TextBox26.TabIndex = 86
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.Green
        Me.Button38.Location = New System.Drawing.Point(194, 37)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(44, 21)
        Me.Button38.TabIndex = 95
        Me.Button38.Text = "Save"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'GroupBox47
        '
        Me.GroupBox47.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox47.Controls.Add(Me.Panel40)
        Me.GroupBox47.Controls.Add(Me.Button45)
        Me.GroupBox47.Controls.Add(Me.Label99)
        Me.GroupBox47.Controls.Add(Me.LinesToGoLabel)
        Me.GroupBox47.Controls.Add(Me.Label98)
        Me.GroupBox47.Controls.Add(Me.linesLabel)
        Me.GroupBox47.Controls.Add(Me.GroupBox55)
        Me.GroupBox47.Controls.Add(Me.Label36)
        Me.GroupBox47.Controls.Add(Me.ProgramEditorRTB)
        Me.GroupBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox47.Location = New System.Drawing.Point(16, 14)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(332, 607)
        Me.GroupBox47.TabIndex = 214
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Program Editor"
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Black
        Me.Panel40.Location = New System.Drawing.Point(24, 495)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(200, 1)
        Me.Panel40.TabIndex = 300
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.Black
        Me.Button45.Location = New System.Drawing.Point(242, 478)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(61, 21)
        Me.Button45.TabIndex = 284
        Me.Button45.Text = "Clear"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(115, 478)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(62, 13)
        Me.Label99.TabIndex = 296
        Me.Label99.Text = "Lines to go:"
        '
        'LinesToGoLabel
        '
        Me.LinesToGoLabel.AutoSize = True
        Me.LinesToGoLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinesToGoLabel.Location = New System.Drawing.Point(176, 478)
        Me.LinesToGoLabel.Name = "LinesToGoLabel"
        Me.LinesToGoLabel.Size = New System.Drawing.Size(14, 13)
        Me.LinesToGoLabel.TabIndex = 297
        Me.LinesToGoLabel.Text = "0"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(24, 479)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(35, 13)
        Me.Label98.TabIndex = 294
        Me.Label98.Text = "Lines:"
        '
        'linesLabel
        '
        Me.linesLabel.AutoSize = True
        Me.linesLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.linesLabel.Location = New System.Drawing.Point(58, 479)
        Me.linesLabel.Name = "linesLabel"
        Me.linesLabel.Size = New System.Drawing.Size(14, 13)
        Me.linesLabel.TabIndex = 295
        Me.linesLabel.Text = "0"
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.ErrorRTB)
        Me.GroupBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox55.Location = New System.Drawing.Point(19, 501)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(295, 97)
        Me.GroupBox55.TabIndex = 273
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Errors"
        '
        'ErrorRTB
        '
        Me.ErrorRTB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ErrorRTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorRTB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ErrorRTB.Location = New System.Drawing.Point(8, 20)
        Me.ErrorRTB.Name = "ErrorRTB"
        Me.ErrorRTB.ReadOnly = True
        Me.ErrorRTB.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.ErrorRTB.Size = New System.Drawing.Size(278, 62)
        Me.ErrorRTB.TabIndex = 272
        Me.ErrorRTB.Text = ""
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(151, 17)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(0, 13)
        Me.Label36.TabIndex = 271
        '
        'ProgramEditorRTB
        '
        Me.ProgramEditorRTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgramEditorRTB.Location = New System.Drawing.Point(27, 27)
        Me.ProgramEditorRTB.Name = "ProgramEditorRTB"
        Me.ProgramEditorRTB.Size = New System.Drawing.Size(276, 442)
        Me.ProgramEditorRTB.TabIndex = 210
        Me.ProgramEditorRTB.Text = ""
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(682, 631)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Timers"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.GroupBox24)
        Me.GroupBox5.Controls.Add(Me.GroupBox23)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 10)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(657, 615)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Timers"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(430, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(211, 52)
        Me.Label37.TabIndex = 295
        Me.Label37.Text = "Times are in 24hr scale. This is very simple" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " and much less ambiguous than 12hr scale." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The tim" & _
            "e scale is 0:00 - 23:00 which is " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "midnight to 11pm in 12hr scale."
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(12, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(386, 13)
        Me.Label41.TabIndex = 294
        Me.Label41.Text = "There at a total of 12 timers. More than one timer can be set to any one receiver." & _
            ""
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(12, 42)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(393, 39)
        Me.Label29.TabIndex = 263
        Me.Label29.Text = resources.GetString("Label29.Text")
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.GroupBox46)
        Me.GroupBox24.Controls.Add(Me.GroupBox32)
        Me.GroupBox24.Controls.Add(Me.GroupBox45)
        Me.GroupBox24.Controls.Add(Me.GroupBox19)
        Me.GroupBox24.Controls.Add(Me.Panel1)
        Me.GroupBox24.Controls.Add(Me.Button7)
        Me.GroupBox24.Controls.Add(Me.Button2)
        Me.GroupBox24.Controls.Add(Me.SelectRXComboBox)
        Me.GroupBox24.Controls.Add(Me.Label39)
        Me.GroupBox24.Controls.Add(Me.SelectTimerComboBox)
        Me.GroupBox24.Controls.Add(Me.Label38)
        Me.GroupBox24.Location = New System.Drawing.Point(14, 87)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(628, 139)
        Me.GroupBox24.TabIndex = 262
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Timer Setup"
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.OFFTime)
        Me.GroupBox46.Controls.Add(Me.Button17)
        Me.GroupBox46.Location = New System.Drawing.Point(187, 74)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(141, 57)
        Me.GroupBox46.TabIndex = 296
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Set Time OFF"
        '
        'OFFTime
        '
        Me.OFFTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OFFTime.Location = New System.Drawing.Point(8, 20)
        Me.OFFTime.Mask = "00:00"
        Me.OFFTime.Name = "OFFTime"
        Me.OFFTime.Size = New System.Drawing.Size(69, 29)
        Me.OFFTime.TabIndex = 159
        Me.OFFTime.Text = "1200"
        Me.OFFTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OFFTime.ValidatingType = GetType(Date)
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(83, 19)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(52, 30)
        Me.Button17.TabIndex = 161
        Me.Button17.Text = "NOW"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Button25)
        Me.GroupBox32.Controls.Add(Me.Panel38)
        Me.GroupBox32.Controls.Add(Me.Label30)
        Me.GroupBox32.Controls.Add(Me.Button33)
        Me.GroupBox32.Controls.Add(Me.EnableSounds)
        Me.GroupBox32.Location = New System.Drawing.Point(493, 16)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(128, 115)
        Me.GroupBox32.TabIndex = 0
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Other Settings"
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(96, 87)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(23, 20)
        Me.Button25.TabIndex = 283
        Me.Button25.Text = "?"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel38.Location = New System.Drawing.Point(14, 63)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(100, 1)
        Me.Panel38.TabIndex = 86
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(7, 73)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(106, 26)
        Me.Label30.TabIndex = 283
        Me.Label30.Text = "* Receiver states are" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "toggles on event"
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(96, 32)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(23, 20)
        Me.Button33.TabIndex = 283
        Me.Button33.Text = "?"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'EnableSounds
        '
        Me.EnableSounds.AutoSize = True
        Me.EnableSounds.Checked = True
        Me.EnableSounds.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableSounds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableSounds.Location = New System.Drawing.Point(15, 27)
        Me.EnableSounds.Name = "EnableSounds"
        Me.EnableSounds.Size = New System.Drawing.Size(78, 30)
        Me.EnableSounds.TabIndex = 163
        Me.EnableSounds.Text = "Play sound" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on timer"
        Me.EnableSounds.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.OnTime)
        Me.GroupBox45.Controls.Add(Me.Button18)
        Me.GroupBox45.Location = New System.Drawing.Point(187, 16)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(141, 57)
        Me.GroupBox45.TabIndex = 295
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Set Time ON"
        '
        'OnTime
        '
        Me.OnTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnTime.Location = New System.Drawing.Point(8, 20)
        Me.OnTime.Mask = "00:00"
        Me.OnTime.Name = "OnTime"
        Me.OnTime.Size = New System.Drawing.Size(69, 29)
        Me.OnTime.TabIndex = 158
        Me.OnTime.Text = "0000"
        Me.OnTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OnTime.ValidatingType = GetType(Date)
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(83, 19)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(52, 30)
        Me.Button18.TabIndex = 160
        Me.Button18.Text = "NOW"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Button16)
        Me.GroupBox19.Controls.Add(Me.Button15)
        Me.GroupBox19.Controls.Add(Me.CheckBox26)
        Me.GroupBox19.Controls.Add(Me.Label35)
        Me.GroupBox19.Location = New System.Drawing.Point(341, 16)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(139, 115)
        Me.GroupBox19.TabIndex = 281
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Save Settings"
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(93, 23)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(23, 20)
        Me.Button16.TabIndex = 282
        Me.Button16.Text = "?"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Green
        Me.Button15.Location = New System.Drawing.Point(26, 80)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(87, 29)
        Me.Button15.TabIndex = 164
        Me.Button15.Text = "Save"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Checked = True
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox26.Location = New System.Drawing.Point(16, 23)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(71, 21)
        Me.CheckBox26.TabIndex = 162
        Me.CheckBox26.Text = "Enable"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(13, 45)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(115, 26)
        Me.Label35.TabIndex = 263
        Me.Label35.Text = "The timer will not work " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "unless it is Enabled"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(177, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 120)
        Me.Panel1.TabIndex = 280
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(16, 95)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(23, 20)
        Me.Button7.TabIndex = 275
        Me.Button7.Text = "?"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(16, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(23, 20)
        Me.Button2.TabIndex = 274
        Me.Button2.Text = "?"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SelectRXComboBox
        '
        Me.SelectRXComboBox.FormattingEnabled = True
        Me.SelectRXComboBox.Items.AddRange(New Object() {"Ch.1 R.1", "Ch.1 R.2", "Ch.1 R.3", "Ch.2 R.1", "Ch.2 R.2", "Ch.2 R.3", "Ch.3 R.1", "Ch.3 R.2", "Ch.3 R.3", "Ch.4 R.1", "Ch.4 R.2", "Ch.4 R.3"})
        Me.SelectRXComboBox.Location = New System.Drawing.Point(43, 95)
        Me.SelectRXComboBox.Name = "SelectRXComboBox"
        Me.SelectRXComboBox.Size = New System.Drawing.Size(119, 21)
        Me.SelectRXComboBox.TabIndex = 157
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(43, 80)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(83, 13)
        Me.Label39.TabIndex = 260
        Me.Label39.Text = "Select Receiver"
        '
        'SelectTimerComboBox
        '
        Me.SelectTimerComboBox.FormattingEnabled = True
        Me.SelectTimerComboBox.Items.AddRange(New Object() {"Timer 1", "Timer 2", "Timer 3", "Timer 4", "Timer 5", "Timer 6", "Timer 7", "Timer 8", "Timer 9", "Timer 10", "Timer 11", "Timer 12"})
        Me.SelectTimerComboBox.Location = New System.Drawing.Point(43, 36)
        Me.SelectTimerComboBox.Name = "SelectTimerComboBox"
        Me.SelectTimerComboBox.Size = New System.Drawing.Size(119, 21)
        Me.SelectTimerComboBox.TabIndex = 156
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(43, 21)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(66, 13)
        Me.Label38.TabIndex = 157
        Me.Label38.Text = "Select Timer"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage2.Controls.Add(Me.Label119)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(682, 631)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Manual"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(412, 508)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(0, 13)
        Me.Label119.TabIndex = 295
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox18)
        Me.GroupBox4.Controls.Add(Me.Ch4ManGroup)
        Me.GroupBox4.Controls.Add(Me.Ch3ManGroup)
        Me.GroupBox4.Controls.Add(Me.Ch2ManGroup)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Ch1ManGroup)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(657, 607)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Manual Control"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.GroupBox58)
        Me.GroupBox18.Controls.Add(Me.Label120)
        Me.GroupBox18.Controls.Add(Me.Button72)
        Me.GroupBox18.Controls.Add(Me.GroupBox25)
        Me.GroupBox18.Controls.Add(Me.GroupBox27)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.Location = New System.Drawing.Point(53, 474)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(551, 102)
        Me.GroupBox18.TabIndex = 77
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Other"
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.Button74)
        Me.GroupBox58.Controls.Add(Me.Button73)
        Me.GroupBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox58.Location = New System.Drawing.Point(386, 25)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox58.TabIndex = 71
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Module LED "
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(66, 21)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(46, 23)
        Me.Button74.TabIndex = 3
        Me.Button74.Text = "OFF"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(12, 21)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(40, 23)
        Me.Button73.TabIndex = 2
        Me.Button73.Text = "ON"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Arial Rounded MT Bold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Red
        Me.Label120.Location = New System.Drawing.Point(160, 84)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(71, 16)
        Me.Label120.TabIndex = 297
        Me.Label120.Text = "Warning"
        '
        'Button72
        '
        Me.Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.ForeColor = System.Drawing.Color.Black
        Me.Button72.Location = New System.Drawing.Point(181, 46)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(23, 20)
        Me.Button72.TabIndex = 296
        Me.Button72.Text = "?"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Button26)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(215, 22)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox25.TabIndex = 70
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "All ON"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(36, 21)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(49, 23)
        Me.Button26.TabIndex = 2
        Me.Button26.Text = "GO"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Button34)
        Me.GroupBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox27.Location = New System.Drawing.Point(44, 22)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox27.TabIndex = 70
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "All OFF"
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(36, 21)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(49, 23)
        Me.Button34.TabIndex = 2
        Me.Button34.Text = "GO"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Ch4ManGroup
        '
        Me.Ch4ManGroup.Controls.Add(Me.GroupBox48)
        Me.Ch4ManGroup.Controls.Add(Me.GroupBox50)
        Me.Ch4ManGroup.Controls.Add(Me.GroupBox52)
        Me.Ch4ManGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ch4ManGroup.Location = New System.Drawing.Point(53, 361)
        Me.Ch4ManGroup.Name = "Ch4ManGroup"
        Me.Ch4ManGroup.Size = New System.Drawing.Size(551, 102)
        Me.Ch4ManGroup.TabIndex = 76
        Me.Ch4ManGroup.TabStop = False
        Me.Ch4ManGroup.Text = "Channel 4"
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.Button35)
        Me.GroupBox48.Controls.Add(Me.Button36)
        Me.GroupBox48.Enabled = False
        Me.GroupBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox48.Location = New System.Drawing.Point(386, 22)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(121, 59)
        Me.GroupBox48.TabIndex = 70
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = " R1"
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(63, 21)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(49, 23)
        Me.Button35.TabIndex = 59
        Me.Button35.Text = "OFF"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(8, 21)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(49, 23)
        Me.Button36.TabIndex = 2
        Me.Button36.Text = "ON"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.Button37)
        Me.GroupBox50.Controls.Add(Me.Button40)
        Me.GroupBox50.Enabled = False
    End Sub

End Class
