Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Start-up and heartbeat"

    ''' <summary>
    ''' Runs once, half a second after the load. With the port open the controller is identified;
    ''' with no controller the splash closes and Dialog1 offers Demo Mode or Continue.
    ''' </summary>
    Private Sub LoadTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadTimer.Tick
        LoadTimer.Enabled = False
        If SerialPort1.IsOpen = True Then
            InitController()
        Else
            InfoProgressBarTimer.Enabled = False
            Intro_Form.Close()
            Dialog1.Show()
        End If
    End Sub

    ''' <summary>
    ''' The heartbeat: clock, connection status, demo mode, names and indicators. Mono never raises
    ''' DataReceived, so what the controller sends is read here into RxBuff.
    ''' </summary>
    Private Sub MainTick_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTick.Tick
        TimeLabel.Text = Format(Now, "HH:mm:ss")
        If SerialPort1.IsOpen = True Then
            StatusLabel.Text = "Connected"
            If SerialPort1.BytesToRead > 0 Then RxBuff = RxBuff & SerialPort1.ReadExisting()
        Else
            StatusLabel.Text = "Disconnected"
        End If
        Label101.Visible = DemoMode
        UpdateNames()
        UpdateIndicators()
        If PrgmEditorStat = TriState.True Then RunProgram()
    End Sub

    ''' <summary>
    ''' Waits ms milliseconds while the window, its timers and the port reading go on.
    ''' </summary>
    Private Sub delay(ByVal ms As Integer)
        Elapsedtime.Restart()
        Do While Elapsedtime.ElapsedMilliseconds < ms
            Application.DoEvents()
            System.Threading.Thread.Sleep(5)
        Loop
    End Sub

#End Region

#Region "Serial port"

    Private Sub UpdatePorts()
        ListBox1.Items.Clear()
        ListBox1.Items.AddRange(SerialPort.GetPortNames())
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedIndex <> -1 Then CurrentPortTextbox.Text = ListBox1.SelectedItem
    End Sub

    ''' <summary>
    ''' Opens the port named in CurrentPortTextbox with the designer's settings; RxBuff starts empty,
    ''' so InitController waits for this controller's reply. A port that cannot be opened is reported.
    ''' </summary>
    Private Sub SerialPortConnect()
        Try
            SerialPort1.PortName = CurrentPortTextbox.Text
            SerialPort1.Open()
            RxBuff = ""
        Catch ex As Exception
            MsgBox("Could not open port " & CurrentPortTextbox.Text & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub SerialPortClose()
        If SerialPort1.IsOpen = True Then SerialPort1.Close()
    End Sub

    ''' <summary>
    ''' Sends one command to the controller. With no port open (demo mode) nothing is sent.
    ''' </summary>
    Private Sub PortWrite(ByVal Command As String)
        If SerialPort1.IsOpen = True Then SerialPort1.Write(Command)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        SerialPortConnect()
        InitController()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        SerialPortClose()
    End Sub

#End Region

#Region "Receiver set-up"

    ''' <summary>
    ''' A ticked receiver of a ticked channel becomes OFF (an ON one stays ON) with its Manual group
    ''' enabled; every other receiver is DIS with its group disabled.
    ''' </summary>
    Private Sub InitBoxes()
        InitBox(C1R1Stat, CheckBox1.Checked And CheckBox8.Checked, GroupBox6)
        InitBox(C1R2Stat, CheckBox1.Checked And CheckBox7.Checked, GroupBox20)
        InitBox(C1R3Stat, CheckBox1.Checked And CheckBox6.Checked, GroupBox38)
        InitBox(C2R1Stat, CheckBox2.Checked And CheckBox15.Checked, GroupBox30)
        InitBox(C2R2Stat, CheckBox2.Checked And CheckBox14.Checked, GroupBox28)
        InitBox(C2R3Stat, CheckBox2.Checked And CheckBox10.Checked, GroupBox26)
        InitBox(C3R1Stat, CheckBox3.Checked And CheckBox13.Checked, GroupBox43)
        InitBox(C3R2Stat, CheckBox3.Checked And CheckBox12.Checked, GroupBox41)
        InitBox(C3R3Stat, CheckBox3.Checked And CheckBox11.Checked, GroupBox35)
        InitBox(C4R1Stat, CheckBox4.Checked And CheckBox21.Checked, GroupBox52)
        InitBox(C4R2Stat, CheckBox4.Checked And CheckBox20.Checked, GroupBox50)
        InitBox(C4R3Stat, CheckBox4.Checked And CheckBox19.Checked, GroupBox48)
    End Sub

    Private Sub InitBox(ByRef Stat As TriState, ByVal Used As Boolean, ByVal ManGroup As GroupBox)
        If Used = False Then
            Stat = TriState.UseDefault
        ElseIf Stat = TriState.UseDefault Then
            Stat = TriState.False
        End If
        ManGroup.Enabled = Used
    End Sub

    ''' <summary>
    ''' Each channel box enables or disables its All box, its receiver boxes and their "----" labels.
    ''' On a REMO2A receivers 1 and 3 stay locked.
    ''' </summary>
    Private Sub ChannelBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged
        EnableChannel(CheckBox1.Checked, CheckBox5, Label8, CheckBox8, Label11, CheckBox7, Label10, CheckBox6, Label9)
        EnableChannel(CheckBox2.Checked, CheckBox9, Label20, CheckBox15, Label18, CheckBox14, Label17, CheckBox10, Label13)
        EnableChannel(CheckBox3.Checked, CheckBox18, Label12, CheckBox13, Label16, CheckBox12, Label15, CheckBox11, Label14)
        EnableChannel(CheckBox4.Checked, CheckBox16, Label19, CheckBox21, Label23, CheckBox20, Label22, CheckBox19, Label21)
        InitBoxes()
    End Sub

    ''' <summary>
    ''' Boxes are the All box, the R1, R2 and R3 boxes, each followed by its label.
    ''' </summary>
    Private Sub EnableChannel(ByVal Used As Boolean, ByVal ParamArray Boxes() As Control)
        For Each Box As Control In Boxes
            Box.Enabled = Used
        Next
        If DeviceID = 2 Then
            Boxes(2).Enabled = False
            Boxes(6).Enabled = False
        End If
    End Sub

    Private Sub ReceiverBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged, CheckBox7.CheckedChanged, CheckBox8.CheckedChanged, CheckBox10.CheckedChanged, CheckBox11.CheckedChanged, CheckBox12.CheckedChanged, CheckBox13.CheckedChanged, CheckBox14.CheckedChanged, CheckBox15.CheckedChanged, CheckBox19.CheckedChanged, CheckBox20.CheckedChanged, CheckBox21.CheckedChanged
        InitBoxes()
    End Sub

    ''' <summary>
    ''' The All box of each channel ticks or unticks its three receivers.
    ''' </summary>
    Private Sub AllBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged, CheckBox9.CheckedChanged, CheckBox18.CheckedChanged, CheckBox16.CheckedChanged
        If sender Is CheckBox5 Then TickReceivers(CheckBox5.Checked, CheckBox8, CheckBox7, CheckBox6)
        If sender Is CheckBox9 Then TickReceivers(CheckBox9.Checked, CheckBox15, CheckBox14, CheckBox10)
        If sender Is CheckBox18 Then TickReceivers(CheckBox18.Checked, CheckBox13, CheckBox12, CheckBox11)
        If sender Is CheckBox16 Then TickReceivers(CheckBox16.Checked, CheckBox21, CheckBox20, CheckBox19)
    End Sub

    Private Sub TickReceivers(ByVal Tick As Boolean, ByVal R1 As CheckBox, ByVal R2 As CheckBox, ByVal R3 As CheckBox)
        R2.Checked = Tick
        If DeviceID <> 2 Then
            R1.Checked = Tick
            R3.Checked = Tick
        End If
    End Sub

    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        CheckBox1.Checked = CheckBox17.Checked
        CheckBox2.Checked = CheckBox17.Checked
        CheckBox3.Checked = CheckBox17.Checked
        CheckBox4.Checked = CheckBox17.Checked
    End Sub

    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        CheckBox17.Checked = CheckBox22.Checked
        CheckBox5.Checked = CheckBox22.Checked
        CheckBox9.Checked = CheckBox22.Checked
        CheckBox18.Checked = CheckBox22.Checked
        CheckBox16.Checked = CheckBox22.Checked
    End Sub

#End Region

#Region "Closing"

    ''' <summary>
    ''' Sends All OFF when "All OFF at Exit" is ticked, then closes the port.
    ''' </summary>
    Private Sub CloseProgram()
        If CheckBox25.Checked = True Then PortWrite("!")
        SerialPortClose()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, ToolStripMenuItem3.Click
        exitTimer.Enabled = True
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Me.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Hide()
    End Sub

#End Region

End Class
