Imports System
Imports System.IO.Ports
Imports System.Threading
Imports System.Threading.Thread
Imports System.ComponentModel
Imports System.Media

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as IContainer, this field holds Nothing until something assigns it, as every reference
    ''' field in this class does. Any disposal that walks it has to test for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declare Handles clauses on these controls. Assigning a different
    ''' object to one of these fields detaches the handlers from the old object and attaches them to
    ''' the new one, so swapping a control at run time keeps its event wiring.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so its
    ''' handler may touch controls directly. A long-running handler stalls the whole window and
    ''' delays the other form timers declared here.
    ''' </summary>
    Friend WithEvents MainTick As System.Windows.Forms.Timer
    ''' <summary>
    ''' SerialPort raises DataReceived on a thread-pool thread, not the UI thread, so a handler for
    ''' it has to go through Invoke or BeginInvoke before reading or writing controls. The port must
    ''' also be opened before use: writing to a closed port throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    ''' <summary>
    ''' LoadTimer, TimerTimer and PrgmEditorTimer are the same Windows Forms timer type as MainTick.
    ''' All four share the UI thread, so their Tick handlers never run at the same time as one
    ''' another.
    ''' </summary>
    Friend WithEvents LoadTimer As System.Windows.Forms.Timer
    Friend WithEvents TimerTimer As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A NotifyIcon keeps its tray icon shown until it is hidden or disposed, so closing the form
    ''' without doing either can leave a stale icon in the tray.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrgmEditorTimer As System.Windows.Forms.Timer
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox33 opens the first of six blocks with the same shape; the others open at GroupBox40,
    ''' GroupBox31, GroupBox42, GroupBox34 and GroupBox44. Each block declares one button, two radio
    ''' buttons, two masked text boxes, a panel, a text box and three labels. The control numerals
    ''' do not rise in step with the blocks, so find a block's members by their position after its
    ''' group box rather than by number.
    ''' </summary>
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents Button50 As System.Windows.Forms.Button
    ''' <summary>
    ''' Radio buttons that share a parent container uncheck each other automatically, so if
    ''' RadioButton11 and RadioButton12 sit in the same box, at most one is checked at a time.
    ''' CheckedChanged fires on both the button turning on and the one turning off.
    ''' </summary>
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' MaskedTextBox.Text follows the TextMaskFormat setting, so it may or may not include literals
    ''' and prompt characters. MaskCompleted tells whether every required position is filled, which
    ''' is worth checking before parsing the text.
    ''' </summary>
    Friend WithEvents MaskedTextBox11 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox12 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents MaskedTextBox21 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox22 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents MaskedTextBox9 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents MaskedTextBox23 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox24 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents MaskedTextBox13 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox14 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents MaskedTextBox25 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox26 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox29, GroupBox50 and GroupBox52 each declare a pair of buttons. The same pattern
    ''' follows each of Ch3ManGroup, Ch2ManGroup and Ch1ManGroup below: three two-button boxes, the
    ''' same count as the three name text boxes per channel in the naming group boxes further down.
    ''' </summary>
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents GroupBox50 As System.Windows.Forms.GroupBox
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents GroupBox52 As System.Windows.Forms.GroupBox
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    ''' <summary>
    ''' The Ch*ManGroup fields are declared in descending channel order, 3, 2, 1, and each is
    ''' followed in declaration by three two-button boxes. The numerals on those inner boxes and
    ''' buttons do not follow channel order; for example, the boxes after Ch1ManGroup are
    ''' GroupBox38, GroupBox20 and GroupBox6.
    ''' </summary>
    Friend WithEvents Ch3ManGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Ch2ManGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Ch1ManGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveNamesBttn As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' VB identifiers are case-insensitive, so code written as Ch4R3Name binds to this CH4R3Name
    ''' field. The name boxes come in four groups of three: GroupBox13, GroupBox14, GroupBox16 and
    ''' GroupBox15 hold the Ch1, Ch2, Ch3 and Ch4 names. Each group declares its R3 and R2 boxes
    ''' before R1.
    ''' </summary>
    Friend WithEvents CH4R3Name As System.Windows.Forms.TextBox
    Friend WithEvents Ch4R2Name As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Ch4R1Name As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Ch2R3Name As System.Windows.Forms.TextBox
    Friend WithEvents Ch2R2Name As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Ch2R1Name As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Ch3R3Name As System.Windows.Forms.TextBox
    Friend WithEvents Ch3R2Name As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Ch3R1Name As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Ch1R3Name As System.Windows.Forms.TextBox
    Friend WithEvents Ch1R2Name As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Ch1R1Name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents COMGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' ListBox.SelectedItem is Nothing and SelectedIndex is -1 while no entry is selected, so
    ''' reading the chosen entry must handle that case.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents CurrentPortTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' CheckBox1 through CheckBox22 are all declared between here and TabControl1, in scattered
    ''' order; CheckBox23 and CheckBox24 are declared higher up. Setting Checked from code raises
    ''' CheckedChanged just as a click does, so handlers also run whenever states are set
    ''' programmatically.
    ''' </summary>
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents btn_BrowseforMusic As System.Windows.Forms.Button
    Friend WithEvents btn_BrowseforOFFSound As System.Windows.Forms.Button
    Friend WithEvents btn_BrowseforONSound As System.Windows.Forms.Button
    ''' <summary>
    ''' A single OpenFileDialog1 is declared beside the three browse buttons, so its Filter,
    ''' InitialDirectory and FileName carry over from one showing to the next unless code resets
    ''' them. ShowDialog returns DialogResult.OK only when the user picks a file, and FileName
    ''' reflects a fresh choice only in that case.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' These check boxes hold their own Checked state. The DisableONOFFSounds Boolean further down
    ''' is a separate field, so ticking chk_DisableONOFFSounds does not change that field unless a
    ''' handler copies the value across.
    ''' </summary>
    Friend WithEvents chk_PlayOFFSound As System.Windows.Forms.CheckBox
    Friend WithEvents chk_PlayONSound As System.Windows.Forms.CheckBox
    Friend WithEvents chk_DisableONOFFSounds As System.Windows.Forms.CheckBox

    Private selected As String
    ''' <summary>
    ''' Dim at class level declares a Private field, so now1 and now2 have the same access as the
    ''' Private fields around them and also start as Nothing.
    ''' </summary>
    Dim now1 As String
    Dim now2 As String
    ''' <summary>
    ''' DoorStat and the light, fan and door status strings that follow all start as Nothing.
    ''' Calling a String member such as Trim or Length on one before it is first assigned throws
    ''' NullReferenceException, while VB's Len function and = operator accept Nothing.
    ''' </summary>
    Private DoorStat As String

    Private MainLightStat As String
    Private BlackLightStat As String
    Private BenchLightStat As String
    Private OutsideLightStat As String
    Private AuxLightStat As String
    Private PathlightStat As String
    Private LEDlightStat As String
    Private ExhaustFanStat As String
    Private AtticLightStat As String
    Private AtticDoorStat As String
    Private PorchLightStat As String

    Private LastCommand As String

    ''' <summary>
    ''' One saved name per outlet, twelve in all: four channels with relays 1 to 3 each, matching
    ''' the Ch1R1Name to CH4R3Name text boxes above.
    ''' </summary>
    Private Ch1R1SavedName As String
    Private Ch1R2SavedName As String
    Private Ch1R3SavedName As String
    Private Ch2R1SavedName As String
    Private Ch2R2SavedName As String
    Private Ch2R3SavedName As String
    Private Ch3R1SavedName As String
    Private Ch3R2SavedName As String
    Private Ch3R3SavedName As String
    Private Ch4R1SavedName As String
    Private Ch4R2SavedName As String
    Private Ch4R3SavedName As String


    Private currentSelection1 As String

    ''' <summary>
    ''' Starts as Nothing, and System.IO.Path.Combine and the File and Directory methods throw
    ''' ArgumentNullException on a Nothing path, so any use before it is assigned fails.
    ''' </summary>
    Private ProgramLibaryPath As String

    ''' <summary>
    ''' Boolean fields start False, so NewData and the port, command and timeout flags below all
    ''' read False when the form is created.
    ''' </summary>
    Private NewData As Boolean

    ''' <summary>
    ''' This flag is separate from SerialPort1.IsOpen, so the two can disagree unless code updates
    ''' this field whenever the port opens or closes.
    ''' </summary>
    Private Portconnected As Boolean
    Private CmdFlag As Boolean
    Private TimeoutEnable As Boolean
    Private WaitngForUpdate As Boolean
    Private CancelFlag As Boolean
    Private CmdTimeOut As Boolean
    Private ComTimeOut As Boolean
    Private SelAction As Boolean
    ''' <summary>
    ''' There are twelve enabled flags, numbered 1 to 12 like the T*SetON and T*SetOFF pairs and the
    ''' Timer*RX integers below, and all start False. Code that handles one schedule by its number
    ''' has to touch the matching field of each set, since no array ties them together.
    ''' </summary>
    Private Timer1Enabled As Boolean
    Private Timer2Enabled As Boolean
    Private Timer3Enabled As Boolean
    Private Timer4Enabled As Boolean
    Private Timer5Enabled As Boolean
    Private Timer6Enabled As Boolean
    Private Timer7Enabled As Boolean
    Private Timer8Enabled As Boolean
    Private Timer9Enabled As Boolean
    Private Timer10Enabled As Boolean
    Private Timer11Enabled As Boolean
    Private Timer12Enabled As Boolean
    ''' <summary>
    ''' Per-schedule ON and OFF flags, one pair for each of schedules 1 to 12.
    ''' </summary>
    Private T1SetON As Boolean
    Private T1SetOFF As Boolean
    Private T2SetON As Boolean
    Private T2SetOFF As Boolean
    Private T3SetON As Boolean
    Private T3SetOFF As Boolean
    Private T4SetON As Boolean
    Private T4SetOFF As Boolean
    Private T5SetON As Boolean
    Private T5SetOFF As Boolean
    Private T6SetON As Boolean
    Private T6SetOFF As Boolean
    Private T7SetON As Boolean
    Private T7SetOFF As Boolean
    Private T8SetON As Boolean
    Private T8SetOFF As Boolean
    Private T9SetON As Boolean
    Private T9SetOFF As Boolean
    Private T10SetON As Boolean
    Private T10SetOFF As Boolean
    Private T11SetON As Boolean
    Private T11SetOFF As Boolean
    Private T12SetON As Boolean
    Private T12SetOFF As Boolean
    Private Musicwastopped As Boolean
    Private TimeUP As Boolean
    Private WaitingforTimeUP As Boolean
    Private FailToConnect As Boolean
    Private MusicPlaying As Boolean
    Private DisableONOFFSounds As Boolean
    Private ProgrammedStoppedSuccessfully As Boolean


    ''' <summary>
    ''' Microsoft.VisualBasic.TriState has True = -1, False = 0 and UseDefault = -2. This field
    ''' therefore starts as TriState.False (value 0), not UseDefault, and code that needs a "not yet
    ''' decided" state has to set UseDefault explicitly.
    ''' </summary>
    Private PrgmEditorStat As TriState

    ''' <summary>
    ''' Integer fields start at 0, so DataCnt, Highest and the counters and timeouts below hold 0
    ''' until first assigned. A check such as timeout &gt; 0 is false on a fresh form.
    ''' </summary>
    Private DataCnt As Integer
    Private Highest As Integer
    Private TempVol As Integer
    Private VoiceSelect As Integer
    Private Position As Integer
    Private VoiceSpeed As Integer
    Private timeout As Integer
    Private DataTimeout As Integer

    ''' <summary>
    ''' SelChannel and SelModNum start at 0, a value that matches none of the Ch1 to Ch4 numbers
    ''' used in the control names. A reading of 0 can therefore be told apart from any real channel
    ''' number.
    ''' </summary>
    Private SelChannel As Integer
    Private SelModNum As Integer
    ''' <summary>
    ''' Per-schedule integers for schedules 1 to 12.
    ''' </summary>
    Private Timer1RX As Integer
    Private Timer2RX As Integer
    Private Timer3RX As Integer
    Private Timer4RX As Integer
    Private Timer5RX As Integer
    Private Timer6RX As Integer
    Private Timer7RX As Integer
    Private Timer8RX As Integer
    Private Timer9RX As Integer
    Private Timer10RX As Integer
    Private Timer11RX As Integer
    Private Timer12RX As Integer
    Private CurrentLine As Integer
    ''' <summary>
    ''' TimerIterations, Counter1 and CharCnt are Integers, and VB checks integer overflow by
    ''' default. Adding 1 to 2,147,483,647 raises OverflowException unless the project turns those
    ''' checks off.
    ''' </summary>
    Private TimerIterations As Integer
    Private Counter1 As Integer
    Private DeviceID As Integer
    Private CharCnt As Integer

    ''' <summary>
    ''' TimeSpan is a value type, so AlarmTime starts as TimeSpan.Zero (00:00:00) rather than
    ''' Nothing. An unset alarm cannot be told apart from one set to zero, and a comparison with
    ''' DateTime.Now.TimeOfDay treats it as midnight.
    ''' </summary>
    Private AlarmTime As TimeSpan

End Class
