Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DemoModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormalModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstructionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainTick = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TimerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button67 = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox19 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox20 = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox11 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox12 = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox21 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox22 = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox9 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox10 = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox23 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox24 = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox13 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox14 = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox25 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox26 = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox7 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox8 = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox15 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox16 = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox17 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox18 = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox5 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox6 = New System.Windows.Forms.MaskedTextBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.chk_PlayOFFSound = New System.Windows.Forms.CheckBox()
        Me.chk_PlayONSound = New System.Windows.Forms.CheckBox()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrgmEditorTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label97 = New System.Windows.Forms.Label()
        Me.updatelisttimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label101 = New System.Windows.Forms.Label()
        Me.exitTimer = New System.Windows.Forms.Timer(Me.components)
        Me.InfoProgressBarTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox59 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox63 = New System.Windows.Forms.GroupBox()
        Me.lbl_Thankyou = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.txt_OtherSubjectText = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.btn_SendFeedback = New System.Windows.Forms.Button()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.rtxt_FeedbackMsg = New System.Windows.Forms.RichTextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox57 = New System.Windows.Forms.GroupBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.GroupBox56 = New System.Windows.Forms.GroupBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.GroupBox61 = New System.Windows.Forms.GroupBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.GroupBox60 = New System.Windows.Forms.GroupBox()
        Me.btn_BrowseforMusic = New System.Windows.Forms.Button()
        Me.btn_BrowseforOFFSound = New System.Windows.Forms.Button()
        Me.btn_BrowseforONSound = New System.Windows.Forms.Button()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.txt_MusicPath = New System.Windows.Forms.TextBox()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.txt_OFFSoundPath = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.txt_ONSoundPath = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox49 = New System.Windows.Forms.GroupBox()
        Me.GroupBox54 = New System.Windows.Forms.GroupBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.GroupBox53 = New System.Windows.Forms.GroupBox()
        Me.chk_DisableONOFFSounds = New System.Windows.Forms.CheckBox()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.btn_Run = New System.Windows.Forms.Button()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.GroupBox51 = New System.Windows.Forms.GroupBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.GroupBox47 = New System.Windows.Forms.GroupBox()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.LinesToGoLabel = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.linesLabel = New System.Windows.Forms.Label()
        Me.GroupBox55 = New System.Windows.Forms.GroupBox()
        Me.ErrorRTB = New System.Windows.Forms.RichTextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ProgramEditorRTB = New System.Windows.Forms.RichTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.GroupBox46 = New System.Windows.Forms.GroupBox()
        Me.OFFTime = New System.Windows.Forms.MaskedTextBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.EnableSounds = New System.Windows.Forms.CheckBox()
        Me.GroupBox45 = New System.Windows.Forms.GroupBox()
        Me.OnTime = New System.Windows.Forms.MaskedTextBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SelectRXComboBox = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.SelectTimerComboBox = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.GroupBox58 = New System.Windows.Forms.GroupBox()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Ch4ManGroup = New System.Windows.Forms.GroupBox()
        Me.GroupBox48 = New System.Windows.Forms.GroupBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.GroupBox50 = New System.Windows.Forms.GroupBox()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.GroupBox52 = New System.Windows.Forms.GroupBox()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Ch3ManGroup = New System.Windows.Forms.GroupBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Ch2ManGroup = New System.Windows.Forms.GroupBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Ch1ManGroup = New System.Windows.Forms.GroupBox()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.SaveNamesBttn = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.CH4R3Name = New System.Windows.Forms.TextBox()
        Me.Ch4R2Name = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Ch4R1Name = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Ch2R3Name = New System.Windows.Forms.TextBox()
        Me.Ch2R2Name = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Ch2R1Name = New System.Windows.Forms.TextBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Ch3R3Name = New System.Windows.Forms.TextBox()
        Me.Ch3R2Name = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Ch3R1Name = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Ch1R3Name = New System.Windows.Forms.TextBox()
        Me.Ch1R2Name = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Ch1R1Name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.COMGroupBox = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.CurrentPortTextbox = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox63.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.Ch4ManGroup.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.Ch3ManGroup.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.Ch2ManGroup.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.Ch1ManGroup.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.COMGroupBox.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.TextBox42)
        Me.GroupBox1.Controls.Add(Me.GroupBox11)
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.Panel19)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label122)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(172, 653)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Summary"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.White
        Me.TextBox42.Location = New System.Drawing.Point(103, 19)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(50, 20)
        Me.TextBox42.TabIndex = 294
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox34)
        Me.GroupBox11.Controls.Add(Me.Panel16)
        Me.GroupBox11.Controls.Add(Me.Label40)
        Me.GroupBox11.Controls.Add(Me.TextBox35)
        Me.GroupBox11.Controls.Add(Me.TextBox36)
        Me.GroupBox11.Controls.Add(Me.Panel17)
        Me.GroupBox11.Controls.Add(Me.TextBox37)
        Me.GroupBox11.Controls.Add(Me.TextBox38)
        Me.GroupBox11.Controls.Add(Me.Panel18)
        Me.GroupBox11.Controls.Add(Me.TextBox39)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 509)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(156, 134)
        Me.GroupBox11.TabIndex = 292
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Channel 4 Status"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox34.Location = New System.Drawing.Point(10, 91)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(100, 20)
        Me.TextBox34.TabIndex = 291
        Me.TextBox34.Text = "R1"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Gray
        Me.Panel16.Location = New System.Drawing.Point(9, 111)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(138, 6)
        Me.Panel16.TabIndex = 290
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(10, 120)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(103, 13)
        Me.Label40.TabIndex = 291
        Me.Label40.Text = "DIS = Disconnected"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox35.Cursor = System.Windows.Forms.Cursors.PanNorth
        Me.TextBox35.Location = New System.Drawing.Point(110, 91)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(37, 20)
        Me.TextBox35.TabIndex = 289
        Me.TextBox35.Text = "DIS"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox36.Location = New System.Drawing.Point(10, 59)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(100, 20)
        Me.TextBox36.TabIndex = 288
        Me.TextBox36.Text = "R1"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Gray
        Me.Panel17.Location = New System.Drawing.Point(9, 79)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(138, 6)
        Me.Panel17.TabIndex = 287
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox37.Cursor = System.Windows.Forms.Cursors.PanNorth
        Me.TextBox37.Location = New System.Drawing.Point(110, 59)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(37, 20)
        Me.TextBox37.TabIndex = 286
        Me.TextBox37.Text = "DIS"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox38.Location = New System.Drawing.Point(10, 27)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(100, 20)
        Me.TextBox38.TabIndex = 285
        Me.TextBox38.Text = "R1"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Gray
        Me.Panel18.Location = New System.Drawing.Point(9, 47)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(138, 6)
        Me.Panel18.TabIndex = 284
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox39.Cursor = System.Windows.Forms.Cursors.PanNorth
        Me.TextBox39.Location = New System.Drawing.Point(110, 27)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(37, 20)
        Me.TextBox39.TabIndex = 280
        Me.TextBox39.Text = "DIS"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox28)
        Me.GroupBox9.Controls.Add(Me.Panel13)
        Me.GroupBox9.Controls.Add(Me.TextBox29)
        Me.GroupBox9.Controls.Add(Me.TextBox30)
        Me.GroupBox9.Controls.Add(Me.Panel14)
        Me.GroupBox9.Controls.Add(Me.TextBox31)
        Me.GroupBox9.Controls.Add(Me.TextBox32)
        Me.GroupBox9.Controls.Add(Me.Panel15)
        Me.GroupBox9.Controls.Add(Me.TextBox33)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 370)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(156, 134)
        Me.GroupBox9.TabIndex = 293
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Channel 3 Status"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox28.Location = New System.Drawing.Point(10, 91)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(100, 20)
        Me.TextBox28.TabIndex = 291
        Me.TextBox28.Text = "R1"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Gray
        Me.Panel13.Location = New System.Drawing.Point(9, 111)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(138, 6)
        Me.Panel13.TabIndex = 290
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox29.Cursor = System.Windows.Forms.Cursors.PanNorth
        Me.TextBox29.Location = New System.Drawing.Point(110, 91)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(37, 20)
        Me.TextBox29.TabIndex = 289
        Me.TextBox29.Text = "DIS"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox30.Location = New System.Drawing.Point(10, 59)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(100, 20)
        Me.TextBox30.TabIndex = 288
        Me.TextBox30.Text = "R1"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Gray
        Me.Panel14.Location = New System.Drawing.Point(9, 79)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(138, 6)
        Me.Panel14.TabIndex = 287
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox31.Cursor = System.Windows.Forms.Cursors.PanNorth
        Me.TextBox31.Location = New System.Drawing.Point(110, 59)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(37, 20)
        Me.TextBox31.TabIndex = 286
        Me.TextBox31.Text = "DIS"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox32.Location = New System.Drawing.Point(10, 27)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(100, 20)
        Me.TextBox32.TabIndex = 285
        Me.TextBox32.Text = "R1"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Gray
        Me.Panel15.Location = New System.Drawing.Point(9, 47)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(138, 6)
        Me.Panel15.TabIndex = 284
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox33.Cursor = System.Windows.Forms.Cursors.PanNorth
        Me.TextBox33.Location = New System.Drawing.Point(110, 27)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(37, 20)
        Me.TextBox33.TabIndex = 280
        Me.TextBox33.Text = "DIS"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBox11)
        Me.GroupBox8.Controls.Add(Me.Panel10)
        Me.GroupBox8.Controls.Add(Me.TextBox12)
        Me.GroupBox8.Controls.Add(Me.TextBox13)
        Me.GroupBox8.Controls.Add(Me.Panel11)
        Me.GroupBox8.Controls.Add(Me.TextBox14)
        Me.GroupBox8.Controls.Add(Me.TextBox15)
        Me.GroupBox8.Controls.Add(Me.Panel12)
        Me.GroupBox8.Controls.Add(Me.TextBox16)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 231)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(156, 134)
        Me.GroupBox8.TabIndex = 292
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Channel 2 Status"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox11.Location = New System.Drawing.Point(10, 91)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 291
        Me.TextBox11.Text = "R1"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Gray
        Me.Panel10.Location = New System.Drawing.Point(9, 111)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(138, 6)
        Me.Panel10.TabIndex = 290
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox12.Cursor = System.Windows.Forms.Cursors.PanNorth
        Me.TextBox12.Location = New System.Drawing.Point(110, 91)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(37, 20)
        Me.TextBox12.TabIndex = 289
        Me.TextBox12.Text = "DIS"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox13.Location = New System.Drawing.Point(10, 59)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 288
        Me.TextBox13.Text = "R1"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Gray
        Me.Panel11.Location = New System.Drawing.Point(9, 79)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(138, 6)
        Me.Panel11.TabIndex = 287
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.PanNorth
        Me.TextBox14.Location = New System.Drawing.Point(110, 59)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(37, 20)
        Me.TextBox14.TabIndex = 286
        Me.TextBox14.Text = "DIS"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox15.Location = New System.Drawing.Point(10, 27)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 285
        Me.TextBox15.Text = "R1"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Gray
        Me.Panel12.Location = New System.Drawing.Point(9, 47)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(138, 6)
        Me.Panel12.TabIndex = 284
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox16.Cursor = System.Windows.Forms.Cursors.PanNorth
        Me.TextBox16.Location = New System.Drawing.Point(110, 27)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(37, 20)
        Me.TextBox16.TabIndex = 280
        Me.TextBox16.Text = "DIS"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel19.Location = New System.Drawing.Point(10, 84)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(145, 2)
        Me.Panel19.TabIndex = 85
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox9)
        Me.GroupBox7.Controls.Add(Me.Panel9)
        Me.GroupBox7.Controls.Add(Me.TextBox10)
        Me.GroupBox7.Controls.Add(Me.TextBox6)
        Me.GroupBox7.Controls.Add(Me.Panel8)
        Me.GroupBox7.Controls.Add(Me.TextBox7)
        Me.GroupBox7.Controls.Add(Me.TextBox5)
        Me.GroupBox7.Controls.Add(Me.Panel7)
        Me.GroupBox7.Controls.Add(Me.TextBox8)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 92)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(156, 134)
        Me.GroupBox7.TabIndex = 221
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Channel 1 Status"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox9.Location = New System.Drawing.Point(10, 91)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 291
        Me.TextBox9.Text = "R1"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Gray
        Me.Panel9.Location = New System.Drawing.Point(9, 111)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(138, 6)
        Me.Panel9.TabIndex = 290
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox10.Cursor = System.Windows.Forms.Cursors.PanNorth
        Me.TextBox10.Location = New System.Drawing.Point(110, 91)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(37, 20)
        Me.TextBox10.TabIndex = 289
        Me.TextBox10.Text = "DIS"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox6.Location = New System.Drawing.Point(10, 59)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 288
        Me.TextBox6.Text = "R1"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Gray
        Me.Panel8.Location = New System.Drawing.Point(9, 79)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(138, 6)
        Me.Panel8.TabIndex = 287
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.PanNorth
        Me.TextBox7.Location = New System.Drawing.Point(110, 59)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(37, 20)
        Me.TextBox7.TabIndex = 286
        Me.TextBox7.Text = "DIS"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox5.Location = New System.Drawing.Point(10, 27)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 285
        Me.TextBox5.Text = "R1"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Gray
        Me.Panel7.Location = New System.Drawing.Point(9, 47)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(138, 6)
        Me.Panel7.TabIndex = 284
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.PanNorth
        Me.TextBox8.HideSelection = False
        Me.TextBox8.Location = New System.Drawing.Point(110, 27)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(37, 20)
        Me.TextBox8.TabIndex = 280
        Me.TextBox8.Text = "DIS"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Serial Number"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(10, 58)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(145, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(10, 22)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(90, 13)
        Me.Label122.TabIndex = 295
        Me.Label122.Text = "Firmware Version:"
        '
        'TimeLabel
        '
        Me.TimeLabel.AutoSize = True
        Me.TimeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLabel.Location = New System.Drawing.Point(57, 689)
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Size = New System.Drawing.Size(88, 24)
        Me.TimeLabel.TabIndex = 67
        Me.TimeLabel.Text = "00:00:00"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(22, 695)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 13)
        Me.Label32.TabIndex = 65
        Me.Label32.Text = "Time:"
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel.Location = New System.Drawing.Point(792, 694)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(85, 13)
        Me.StatusLabel.TabIndex = 64
        Me.StatusLabel.Text = "Disconnected"
        Me.ToolTip1.SetToolTip(Me.StatusLabel, "I flash gold,blue when comm with controller")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightGray
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.UpdateToolStripMenuItem, Me.ModesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(892, 24)
        Me.MenuStrip1.TabIndex = 68
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckForUpdateToolStripMenuItem})
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'CheckForUpdateToolStripMenuItem
        '
        Me.CheckForUpdateToolStripMenuItem.Name = "CheckForUpdateToolStripMenuItem"
        Me.CheckForUpdateToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.CheckForUpdateToolStripMenuItem.Text = "Check for update"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

    End Sub
End Class
