Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Panel5.Location = New System.Drawing.Point(581, 133)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(50, 2)
        Panel5.TabIndex = 274
        Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button1.Location = New System.Drawing.Point(581, 107)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(23, 20)
        Button1.TabIndex = 273
        Button1.Text = "?"
        Button1.UseVisualStyleBackColor = True
        CheckBox22.AutoSize = True
        CheckBox22.Location = New System.Drawing.Point(581, 83)
        CheckBox22.Name = "CheckBox22"
        CheckBox22.Size = New System.Drawing.Size(53, 17)
        CheckBox22.TabIndex = 57
        CheckBox22.Text = "All/All"
        CheckBox22.UseVisualStyleBackColor = True
        Label19.AutoSize = True
        Label19.Enabled = False
        Label19.Location = New System.Drawing.Point(427, 85)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(19, 13)
        Label19.TabIndex = 56
        Label19.Text = "----"
        CheckBox16.AutoSize = True
        CheckBox16.Enabled = False
        CheckBox16.Location = New System.Drawing.Point(449, 83)
        CheckBox16.Name = "CheckBox16"
        CheckBox16.Size = New System.Drawing.Size(37, 17)
        CheckBox16.TabIndex = 55
        CheckBox16.Text = "All"
        CheckBox16.UseVisualStyleBackColor = True
        Label21.AutoSize = True
        Label21.Enabled = False
        Label21.Location = New System.Drawing.Point(427, 151)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(19, 13)
        Label21.TabIndex = 54
        Label21.Text = "----"
        Label22.AutoSize = True
        Label22.Enabled = False
        Label22.Location = New System.Drawing.Point(427, 129)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(19, 13)
        Label22.TabIndex = 53
        Label22.Text = "----"
        Label23.AutoSize = True
        Label23.Enabled = False
        Label23.Location = New System.Drawing.Point(427, 107)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(19, 13)
        Label23.TabIndex = 49
        Label23.Text = "----"
        CheckBox19.AutoSize = True
        CheckBox19.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch4R3Stat
        CheckBox19.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch4R3Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox19.Enabled = False
        CheckBox19.Location = New System.Drawing.Point(449, 149)
        CheckBox19.Name = "CheckBox19"
        CheckBox19.Size = New System.Drawing.Size(40, 17)
        CheckBox19.TabIndex = 52
        CheckBox19.Text = "R3"
        CheckBox19.UseVisualStyleBackColor = True
        CheckBox20.AutoSize = True
        CheckBox20.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch4R2Stat
        CheckBox20.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch4R2Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox20.Enabled = False
        CheckBox20.Location = New System.Drawing.Point(449, 127)
        CheckBox20.Name = "CheckBox20"
        CheckBox20.Size = New System.Drawing.Size(40, 17)
        CheckBox20.TabIndex = 51
        CheckBox20.Text = "R2"
        CheckBox20.UseVisualStyleBackColor = True
        CheckBox21.AutoSize = True
        CheckBox21.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch4R1Stat
        CheckBox21.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch4R1Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox21.Enabled = False
        CheckBox21.Location = New System.Drawing.Point(449, 105)
        CheckBox21.Name = "CheckBox21"
        CheckBox21.Size = New System.Drawing.Size(40, 17)
        CheckBox21.TabIndex = 50
        CheckBox21.Text = "R1"
        CheckBox21.UseVisualStyleBackColor = True
        Label12.AutoSize = True
        Label12.Enabled = False
        Label12.Location = New System.Drawing.Point(291, 87)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(19, 13)
        Label12.TabIndex = 48
        Label12.Text = "----"
        CheckBox9.AutoSize = True
        CheckBox9.Enabled = False
        CheckBox9.Location = New System.Drawing.Point(177, 85)
        CheckBox9.Name = "CheckBox9"
        CheckBox9.Size = New System.Drawing.Size(37, 17)
        CheckBox9.TabIndex = 47
        CheckBox9.Text = "All"
        CheckBox9.UseVisualStyleBackColor = True
        Label13.AutoSize = True
        Label13.Enabled = False
        Label13.Location = New System.Drawing.Point(155, 153)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(19, 13)
        Label13.TabIndex = 46
        Label13.Text = "----"
        Label17.AutoSize = True
        Label17.Enabled = False
        Label17.Location = New System.Drawing.Point(155, 131)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(19, 13)
        Label17.TabIndex = 45
        Label17.Text = "----"
        Label18.AutoSize = True
        Label18.Enabled = False
        Label18.Location = New System.Drawing.Point(155, 109)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(19, 13)
        Label18.TabIndex = 41
        Label18.Text = "----"
        CheckBox10.AutoSize = True
        CheckBox10.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch2R3Stat
        CheckBox10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch2R3Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox10.Enabled = False
        CheckBox10.Location = New System.Drawing.Point(177, 151)
        CheckBox10.Name = "CheckBox10"
        CheckBox10.Size = New System.Drawing.Size(40, 17)
        CheckBox10.TabIndex = 44
        CheckBox10.Text = "R3"
        CheckBox10.UseVisualStyleBackColor = True
        CheckBox14.AutoSize = True
        CheckBox14.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch2R2Stat
        CheckBox14.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch2R2Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox14.Enabled = False
        CheckBox14.Location = New System.Drawing.Point(177, 129)
        CheckBox14.Name = "CheckBox14"
        CheckBox14.Size = New System.Drawing.Size(40, 17)
        CheckBox14.TabIndex = 43
        CheckBox14.Text = "R2"
        CheckBox14.UseVisualStyleBackColor = True
        CheckBox15.AutoSize = True
        CheckBox15.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch2R1Stat
        CheckBox15.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch2R1Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox15.Enabled = False
        CheckBox15.Location = New System.Drawing.Point(177, 107)
        CheckBox15.Name = "CheckBox15"
        CheckBox15.Size = New System.Drawing.Size(40, 17)
        CheckBox15.TabIndex = 42
        CheckBox15.Text = "R1"
        CheckBox15.UseVisualStyleBackColor = True
        Label8.AutoSize = True
        Label8.Enabled = False
        Label8.Location = New System.Drawing.Point(19, 89)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(19, 13)
        Label8.TabIndex = 40
        Label8.Text = "----"
        CheckBox5.AutoSize = True
        CheckBox5.Enabled = False
        CheckBox5.Location = New System.Drawing.Point(41, 87)
        CheckBox5.Name = "CheckBox5"
        CheckBox5.Size = New System.Drawing.Size(37, 17)
        CheckBox5.TabIndex = 39
        CheckBox5.Text = "All"
        CheckBox5.UseVisualStyleBackColor = True
        Label9.AutoSize = True
        Label9.Enabled = False
        Label9.Location = New System.Drawing.Point(19, 155)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(19, 13)
        Label9.TabIndex = 38
        Label9.Text = "----"
        Label10.AutoSize = True
        Label10.Enabled = False
        Label10.Location = New System.Drawing.Point(19, 133)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(19, 13)
        Label10.TabIndex = 37
        Label10.Text = "----"
        Label11.AutoSize = True
        Label11.Enabled = False
        Label11.Location = New System.Drawing.Point(19, 111)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(19, 13)
        Label11.TabIndex = 33
        Label11.Text = "----"
        CheckBox6.AutoSize = True
        CheckBox6.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch1R3Stat
        CheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch1R3Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox6.Enabled = False
        CheckBox6.Location = New System.Drawing.Point(41, 153)
        CheckBox6.Name = "CheckBox6"
        CheckBox6.Size = New System.Drawing.Size(40, 17)
        CheckBox6.TabIndex = 36
        CheckBox6.Text = "R3"
        CheckBox6.UseVisualStyleBackColor = True
        CheckBox7.AutoSize = True
        CheckBox7.CheckState = Global.Remote_Outlet.My.MySettings.Default.Ch1R2
        CheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Global.Remote_Outlet.My.MySettings.Default, "Ch1R2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox7.Enabled = False
        CheckBox7.Location = New System.Drawing.Point(41, 131)
        CheckBox7.Name = "CheckBox7"
        CheckBox7.Size = New System.Drawing.Size(40, 17)
        CheckBox7.TabIndex = 35
        CheckBox7.Text = "R2"
        CheckBox7.UseVisualStyleBackColor = True
        CheckBox8.AutoSize = True
        CheckBox8.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch1R1Stat
        CheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch1R1Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox8.Enabled = False
        CheckBox8.Location = New System.Drawing.Point(41, 109)
        CheckBox8.Name = "CheckBox8"
        CheckBox8.Size = New System.Drawing.Size(40, 17)
        CheckBox8.TabIndex = 34
        CheckBox8.Text = "R1"
        CheckBox8.UseVisualStyleBackColor = True
        Label20.AutoSize = True
        Label20.Enabled = False
        Label20.Location = New System.Drawing.Point(195, 87)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(19, 13)
        Label20.TabIndex = 32
        Label20.Text = "----"
        CheckBox18.AutoSize = True
        CheckBox18.Enabled = False
        CheckBox18.Location = New System.Drawing.Point(313, 85)
        CheckBox18.Name = "CheckBox18"
        CheckBox18.Size = New System.Drawing.Size(37, 17)
        CheckBox18.TabIndex = 31
        CheckBox18.Text = "All"
        CheckBox18.UseVisualStyleBackColor = True
        CheckBox17.AutoSize = True
        CheckBox17.Location = New System.Drawing.Point(581, 55)
        CheckBox17.Name = "CheckBox17"
        CheckBox17.Size = New System.Drawing.Size(53, 17)
        CheckBox17.TabIndex = 30
        CheckBox17.Text = "All Ch"
        CheckBox17.UseVisualStyleBackColor = True
        Label14.AutoSize = True
        Label14.Enabled = False
        Label14.Location = New System.Drawing.Point(291, 153)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(19, 13)
        Label14.TabIndex = 23
        Label14.Text = "----"
        Label15.AutoSize = True
        Label15.Enabled = False
        Label15.Location = New System.Drawing.Point(291, 131)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(19, 13)
        Label15.TabIndex = 22
        Label15.Text = "----"
        Label16.AutoSize = True
        Label16.Enabled = False
        Label16.Location = New System.Drawing.Point(291, 109)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(19, 13)
        Label16.TabIndex = 18
        Label16.Text = "----"
        CheckBox11.AutoSize = True
        CheckBox11.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch3R3Stat
        CheckBox11.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch3R3Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox11.Enabled = False
        CheckBox11.Location = New System.Drawing.Point(313, 151)
        CheckBox11.Name = "CheckBox11"
        CheckBox11.Size = New System.Drawing.Size(40, 17)
        CheckBox11.TabIndex = 21
        CheckBox11.Text = "R3"
        CheckBox11.UseVisualStyleBackColor = True
        CheckBox12.AutoSize = True
        CheckBox12.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch3R2Stat
        CheckBox12.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch3R2Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox12.Enabled = False
        CheckBox12.Location = New System.Drawing.Point(313, 129)
        CheckBox12.Name = "CheckBox12"
        CheckBox12.Size = New System.Drawing.Size(40, 17)
        CheckBox12.TabIndex = 20
        CheckBox12.Text = "R2"
        CheckBox12.UseVisualStyleBackColor = True
        CheckBox13.AutoSize = True
        CheckBox13.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch3R1Stat
        CheckBox13.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch3R1Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox13.Enabled = False
        CheckBox13.Location = New System.Drawing.Point(313, 107)
        CheckBox13.Name = "CheckBox13"
        CheckBox13.Size = New System.Drawing.Size(40, 17)
        CheckBox13.TabIndex = 19
        CheckBox13.Text = "R1"
        CheckBox13.UseVisualStyleBackColor = True
        CheckBox4.AutoSize = True
        CheckBox4.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch4Stat
        CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch4Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox4.Location = New System.Drawing.Point(427, 55)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New System.Drawing.Size(74, 17)
        CheckBox4.TabIndex = 6
        CheckBox4.Text = "Channel 4"
        CheckBox4.UseVisualStyleBackColor = True
        CheckBox3.AutoSize = True
        CheckBox3.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch3Stat
        CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch3Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox3.Location = New System.Drawing.Point(291, 55)
        CheckBox3.Name = "CheckBox3"
        CheckBox3.Size = New System.Drawing.Size(74, 17)
        CheckBox3.TabIndex = 5
        CheckBox3.Text = "Channel 3"
        CheckBox3.UseVisualStyleBackColor = True
        CheckBox2.AutoSize = True
        CheckBox2.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch2stat
        CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch2stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox2.Location = New System.Drawing.Point(155, 55)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New System.Drawing.Size(74, 17)
        CheckBox2.TabIndex = 4
        CheckBox2.Text = "Channel 2"
        CheckBox2.UseVisualStyleBackColor = True
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(16, 27)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(303, 13)
        Label3.TabIndex = 3
        Label3.Text = "Select the Channel(s) and Receiver Modules to use:"
        CheckBox1.AutoSize = True
        CheckBox1.Checked = Global.Remote_Outlet.My.MySettings.Default.Ch1Stat
        CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Remote_Outlet.My.MySettings.Default, "Ch1Stat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        CheckBox1.Location = New System.Drawing.Point(19, 55)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(74, 17)
        CheckBox1.TabIndex = 0
        CheckBox1.Text = "Channel 1"
        CheckBox1.UseVisualStyleBackColor = True
        TabControl1.Controls.Add(Me.TabPage1)
        TabControl1.Controls.Add(Me.TabPage2)
        TabControl1.Controls.Add(Me.TabPage3)
        TabControl1.Controls.Add(Me.TabPage4)
        TabControl1.Controls.Add(Me.TabPage5)
        TabControl1.Controls.Add(Me.TabPage6)
        TabControl1.Location = New System.Drawing.Point(190, 34)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New System.Drawing.Size(690, 657)
        TabControl1.TabIndex = 0
        OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(892, 716)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.TimeLabel)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(908, 754)
        Me.MinimumSize = New System.Drawing.Size(908, 754)
        Me.Name = "Form1"
        Me.Opacity = 0.01
        Me.Text = "REMO Console"
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        GroupBox11.ResumeLayout(False)
        GroupBox11.PerformLayout()
        GroupBox9.ResumeLayout(False)
        GroupBox9.PerformLayout()
        GroupBox8.ResumeLayout(False)
        GroupBox8.PerformLayout()
        GroupBox7.ResumeLayout(False)
        GroupBox7.PerformLayout()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        GroupBox23.ResumeLayout(False)
        GroupBox39.ResumeLayout(False)
        GroupBox39.PerformLayout()
        GroupBox33.ResumeLayout(False)
        GroupBox33.PerformLayout()
        GroupBox40.ResumeLayout(False)
        GroupBox40.PerformLayout()
        GroupBox31.ResumeLayout(False)
        GroupBox31.PerformLayout()
        GroupBox42.ResumeLayout(False)
        GroupBox42.PerformLayout()
        GroupBox34.ResumeLayout(False)
        GroupBox34.PerformLayout()
        GroupBox44.ResumeLayout(False)
        GroupBox44.PerformLayout()
        GroupBox29.ResumeLayout(False)
        GroupBox29.PerformLayout()
        GroupBox36.ResumeLayout(False)
        GroupBox36.PerformLayout()
        GroupBox22.ResumeLayout(False)
        GroupBox22.PerformLayout()
        GroupBox37.ResumeLayout(False)
        GroupBox37.PerformLayout()
        GroupBox21.ResumeLayout(False)
        GroupBox21.PerformLayout()
        ContextMenuStrip1.ResumeLayout(False)
        TabPage6.ResumeLayout(False)
        GroupBox59.ResumeLayout(False)
        GroupBox59.PerformLayout()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox63.ResumeLayout(False)
        GroupBox63.PerformLayout()
        TabPage5.ResumeLayout(False)
        GroupBox57.ResumeLayout(False)
        GroupBox57.PerformLayout()
        GroupBox56.ResumeLayout(False)
        GroupBox56.PerformLayout()
        GroupBox61.ResumeLayout(False)
        GroupBox61.PerformLayout()
        GroupBox60.ResumeLayout(False)
        GroupBox60.PerformLayout()
        GroupBox10.ResumeLayout(False)
        GroupBox10.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        TabPage4.ResumeLayout(False)
        GroupBox49.ResumeLayout(False)
        GroupBox54.ResumeLayout(False)
        GroupBox54.PerformLayout()
        GroupBox53.ResumeLayout(False)
        GroupBox53.PerformLayout()
        GroupBox51.ResumeLayout(False)
        GroupBox51.PerformLayout()
        GroupBox47.ResumeLayout(False)
        GroupBox47.PerformLayout()
        GroupBox55.ResumeLayout(False)
        TabPage3.ResumeLayout(False)
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        GroupBox24.ResumeLayout(False)
        GroupBox24.PerformLayout()
        GroupBox46.ResumeLayout(False)
        GroupBox46.PerformLayout()
        GroupBox32.ResumeLayout(False)
        GroupBox32.PerformLayout()
        GroupBox45.ResumeLayout(False)
        GroupBox45.PerformLayout()
        GroupBox19.ResumeLayout(False)
        GroupBox19.PerformLayout()
        TabPage2.ResumeLayout(False)
        TabPage2.PerformLayout()
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        GroupBox18.ResumeLayout(False)
        GroupBox18.PerformLayout()
        GroupBox58.ResumeLayout(False)
        GroupBox25.ResumeLayout(False)
        GroupBox27.ResumeLayout(False)
        Ch4ManGroup.ResumeLayout(False)
        GroupBox48.ResumeLayout(False)
        GroupBox50.ResumeLayout(False)
        GroupBox52.ResumeLayout(False)
        Ch3ManGroup.ResumeLayout(False)
        GroupBox35.ResumeLayout(False)
        GroupBox41.ResumeLayout(False)
        GroupBox43.ResumeLayout(False)
        Ch2ManGroup.ResumeLayout(False)
        GroupBox26.ResumeLayout(False)
        GroupBox28.ResumeLayout(False)
        GroupBox30.ResumeLayout(False)
        Ch1ManGroup.ResumeLayout(False)
        GroupBox38.ResumeLayout(False)
        GroupBox20.ResumeLayout(False)
        GroupBox6.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        GroupBox17.ResumeLayout(False)
        GroupBox17.PerformLayout()
        GroupBox12.ResumeLayout(False)
        GroupBox12.PerformLayout()
        GroupBox15.ResumeLayout(False)
        GroupBox15.PerformLayout()
        GroupBox14.ResumeLayout(False)
        GroupBox14.PerformLayout()
        GroupBox16.ResumeLayout(False)
        GroupBox16.PerformLayout()
        GroupBox13.ResumeLayout(False)
        GroupBox13.PerformLayout()
        COMGroupBox.ResumeLayout(False)
        COMGroupBox.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        CType(PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
