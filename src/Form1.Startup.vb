' Runs the main form's startup and shutdown and keeps the per-receiver display in step. On load it
' runs a fixed sequence: intro screen, single-instance check, name and checkbox setup, port list,
' optional auto-connect, host name and address display, then the program library path.
' InitController asks the controller over the serial port for its model and status, and a REMO2A
' reply leads into SetupDevice2, which disables the receiver 1 and 3 controls and sets NewNames.
' UpdateNames acts only while NewNames is set, copying the twelve name fields into saved names and
' out to the matching text boxes, checkboxes, group boxes and receiver combo. UpdateIndicators
' turns twelve TriState fields into ON, OFF or DIS text and panel colors.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Intro_Form.Show()            'Show intro
        CheckForExistingInstance()   'Check if another instance of the program is already running
        UpdateNames()
        CheckSetup()
        InitBoxes()
        UpdatePorts()
        ' Auto-connect happens only when CheckBox23 is ticked, and only after the port list has
        ' been refreshed by UpdatePorts.
        If CheckBox23.Checked = True Then SerialPortConnect()

        'Verify Network info
        Try
            Dim strHostName As String
            Dim ipHostEntry As System.Net.IPHostEntry
            Dim ip As System.Net.IPAddress
            Dim ips() As System.Net.IPAddress

            strHostName = System.Net.Dns.GetHostName

            'get list of IP addresses that belong to this machine
            ipHostEntry = System.Net.Dns.GetHostEntry(strHostName)

            Label124.Text = strHostName
            ips = ipHostEntry.AddressList
            For Each ip In ips
                ' Shows the first address whose text is at most 17 characters. Any IPv4 address
                ' fits (at most 15), and longer IPv6 forms are skipped. Each skipped address
                ' writes "Unknown IP", so that text stays only if no address is short enough.
                If ip.ToString.Length <= 17 Then
                    Label125.Text = ip.ToString
                    Exit For
                End If
                Label125.Text = "Unknown IP"
            Next
        Catch ex As Exception
            ' A lookup failure, for example no resolvable host name, is shown as an unknown
            ' address rather than stopping the load.
            Label125.Text = "Unknown IP"
        End Try

        'Set program data file path based on whether this is a 64 or 32 bit system, or a Unix one
        If IO.Directory.Exists("C:\Program Files (x86)\") = True Then
            ProgramLibaryPath = "C:\Program Files (x86)\REMO Console\Programs Library\"
        ElseIf IO.Path.DirectorySeparatorChar = "/" Then
            ProgramLibaryPath = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "/Remote_Outlet/Programs Library/"
        Else
            ProgramLibaryPath = "C:\Program Files\REMO Console\Programs Library\"
        End If

    End Sub

    Sub CheckForExistingInstance()
        Try
            ' The current process is among those returned, so a count above 1 means at least one
            ' other copy with the same process name is running.
            If Diagnostics.Process.GetProcessesByName(Diagnostics.Process.GetCurrentProcess.ProcessName).Length > 1 Then
                MessageBox.Show("Another Instance of REMO Console is already running", "Multiple Instances Forbidden",
                                MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Exit plus Close ends this second copy, but Form1_Load goes on with its remaining
                ' steps after this returns. Any exception from the process query is swallowed and
                ' startup continues.
                Application.Exit()
                Close()
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The tray icon is disposed before CloseProgram runs so that it is removed from the
        ' notification area as the form closes.
        NotifyIcon1.Dispose()
        CloseProgram()
    End Sub

    ''' <summary>
    ''' Ticks each channel's checkbox (1 to 4) when any of that channel's three receiver checkboxes
    ''' is ticked; for example, ticking CheckBox7 (channel 1 receiver 2) ticks CheckBox1. It only
    ''' ever sets boxes and never clears them.
    ''' </summary>
    Private Sub CheckSetup()

        If CheckBox6.Checked = True _
        Or CheckBox7.Checked = True _
        Or CheckBox8.Checked = True Then
            CheckBox1.Checked = True
        End If

        If CheckBox10.Checked = True _
        Or CheckBox14.Checked = True _
        Or CheckBox15.Checked = True Then
            CheckBox2.Checked = True
        End If

        If CheckBox11.Checked = True _
        Or CheckBox12.Checked = True _
        Or CheckBox13.Checked = True Then
            CheckBox3.Checked = True
        End If

        If CheckBox19.Checked = True _
        Or CheckBox20.Checked = True _
        Or CheckBox21.Checked = True Then
            CheckBox4.Checked = True
        End If

    End Sub


    ''' <summary>
    ''' Handshake with the controller: request the model with "S", then the status with "v", then
    ''' switch on auto status with "g". Demo mode skips the serial exchange but still closes the
    ''' intro and shows the form.
    ''' </summary>
    Private Sub InitController()
        If DemoMode = False Then

            ' With the port closed it returns before the intro form is closed and before the form
            ' is made visible.
            If SerialPort1.IsOpen = False Then Exit Sub

            Dim x As Integer

            'Get device model number

            PortWrite("S") 'get device type

            ' Polls the receive buffer every 100 ms. The check for x = 0 comes after each delay,
            ' so it waits up to 11 delays (about 1.1 s) before giving up.
            x = 10
            Do While RxBuff = Nothing 'wait for string
                delay(100)
                If x = 0 Then
                    timeout = -1
                    Exit Do
                End If
                x -= 1
            Loop

            ' The timeout flag is set to -1 only to leave the loop and is reset to 0 right away,
            ' so later code cannot see that the wait timed out.
            If timeout = -1 Then timeout = 0

            ' Replies are "*"-separated, and the first field is the model text; a reply without
            ' "REMO" in it is treated as a failed connection.
            Dim InitBuff() As String = Split(RxBuff, "*")

            Dim ConnectionFailed As Boolean = False
            Position = InStr(InitBuff(0), "REMO")
            If Position = False Then
                ' On failure the port is closed, the load timer stopped and FailToConnect set,
                ' with Dialog1 shown and the form re-enabled. Errors here are swallowed so that
                ' the intro is still closed below.
                Try
                    SerialPortClose()
                    Portconnected = False
                    Dialog1.Show()
                    LoadTimer.Enabled = False
                    FailToConnect = True
                    Me.Enabled = True
                    ConnectionFailed = True
                Catch ex As Exception
                End Try
            End If

            If ConnectionFailed = False Then
                'Check for device 2
                Position = InStr(InitBuff(0), "REMO2A")
                ' "REMO2A" also contains "REMO", so this test runs only after the general check
                ' has passed. Any other REMO model is treated as device 1.
                If Position <> False Then
                    DeviceID = 2
                    SetupDevice2()
                Else
                    DeviceID = 1
                End If

                'Display type
                TextBox1.Text = InitBuff(0)

                'Get Status
                RxBuff = Nothing
                ' RxBuff was cleared just before this, so the wait loop below waits for the new
                ' status reply rather than seeing the model reply again.
                PortWrite("v") 'Get current status

                x = 10
                Do While RxBuff = Nothing
                    delay(100)
                    If x = 0 Then
                        timeout = -1
                        Exit Do
                    End If
                    x -= 1
                Loop
                If timeout = -1 Then timeout = 0

                Dim InitStat(2) As String

                ' If no reply arrived, Split on a null buffer throws. InitStat then keeps its
                ' three unset elements, so element 0 is Nothing and is shown as "UNK".
                Try
                    InitStat = RxBuff.Split("*")
                Catch ex As Exception
                End Try

                If InitStat(0) = Nothing Then InitStat(0) = "UNK"
                TextBox42.Text = InitStat(0)

                ' "g" is sent without waiting for a reply. "!" is sent as well when CheckBox28 is
                ' ticked.
                PortWrite("g") 'Turn on auto status mode

                If CheckBox28.Checked = True Then
                    PortWrite("!")
                End If

                Me.Enabled = True
            End If
        End If

        ' Reached in demo mode, on success and on connection failure: it stops the progress timer,
        ' closes the intro and makes the main form fully opaque.
        InfoProgressBarTimer.Enabled = False
        Intro_Form.Close()
        Opacity = 1

    End Sub

    ''' <summary>
    ''' For the REMO2A model, unchecks and locks the receiver 1 and 3 checkboxes of all four
    ''' channels (8, 15, 13, 21 and 6, 10, 11, 19 by the UpdateNames mapping), plus CheckBox17 and
    ''' CheckBox22. Only the receiver 2 controls stay usable.
    ''' </summary>
    Private Sub SetupDevice2()
        CheckBox8.Checked = False
        CheckBox8.Enabled = False

        CheckBox15.Checked = False
        CheckBox15.Enabled = False

        CheckBox13.Checked = False
        CheckBox13.Enabled = False


        CheckBox21.Checked = False
        CheckBox21.Enabled = False

        CheckBox6.Checked = False
        CheckBox6.Enabled = False

        CheckBox10.Checked = False
        CheckBox10.Enabled = False

        CheckBox11.Checked = False
        CheckBox11.Enabled = False

        CheckBox19.Checked = False
        CheckBox19.Enabled = False

        Label123.Visible = True

        CheckBox17.Checked = False
        CheckBox17.Enabled = False

        CheckBox22.Checked = False
        CheckBox22.Enabled = False


        ' The receiver 1 and 3 name fields are set to "N/A" and disabled so they cannot be renamed
        ' back.
        Ch1R1Name.Text = "N/A"
        Ch2R1Name.Text = "N/A"
        Ch3R1Name.Text = "N/A"
        Ch4R1Name.Text = "N/A"

        Ch1R3Name.Text = "N/A"
        Ch2R3Name.Text = "N/A"
        Ch3R3Name.Text = "N/A"
        CH4R3Name.Text = "N/A"

        Ch1R1Name.Enabled = False
        Ch2R1Name.Enabled = False
        Ch3R1Name.Enabled = False
        Ch4R1Name.Enabled = False
        Ch1R3Name.Enabled = False
        Ch2R3Name.Enabled = False
        Ch3R3Name.Enabled = False
        CH4R3Name.Enabled = False


        ' Flags the "N/A" names so that the next UpdateNames call copies them into the saved names
        ' and all name displays.
        NewNames = True

    End Sub

    ''' <summary>
    ''' Each receiver's TriState maps to False = OFF/red, True = ON/green and UseDefault = DIS/gray.
    ''' The text box and panel pairs go in channel order, receivers 1 to 3.
    ''' </summary>
    Private Sub UpdateIndicators()

        'Update Status ON/OFF indicators

        Select Case C1R1Stat
            Case TriState.False
                TextBox8.Text = "OFF"
                Panel7.BackColor = Color.Red
            Case TriState.True
                TextBox8.Text = "ON"
                Panel7.BackColor = Color.Green
            Case TriState.UseDefault
                TextBox8.Text = "DIS"
                Panel7.BackColor = Color.Gray
        End Select

        Select Case C1R2Stat
            Case TriState.False
                TextBox7.Text = "OFF"
                Panel8.BackColor = Color.Red
            Case TriState.True
                TextBox7.Text = "ON"
                Panel8.BackColor = Color.Green
            Case TriState.UseDefault
                TextBox7.Text = "DIS"
                Panel8.BackColor = Color.Gray
        End Select

        Select Case C1R3Stat
            Case TriState.False
                TextBox10.Text = "OFF"
                Panel9.BackColor = Color.Red
            Case TriState.True
                TextBox10.Text = "ON"
                Panel9.BackColor = Color.Green
            Case TriState.UseDefault
                TextBox10.Text = "DIS"
                Panel9.BackColor = Color.Gray
        End Select

        Select Case C2R1Stat
            Case TriState.False
                TextBox16.Text = "OFF"
                Panel12.BackColor = Color.Red
            Case TriState.True
                TextBox16.Text = "ON"
                Panel12.BackColor = Color.Green
            Case TriState.UseDefault
                TextBox16.Text = "DIS"
                Panel12.BackColor = Color.Gray
        End Select

        Select Case C2R2Stat
            Case TriState.False
                TextBox14.Text = "OFF"
                Panel11.BackColor = Color.Red
            Case TriState.True
                TextBox14.Text = "ON"
                Panel11.BackColor = Color.Green
            Case TriState.UseDefault
                TextBox14.Text = "DIS"
                Panel11.BackColor = Color.Gray
        End Select

        Select Case C2R3Stat
            Case TriState.False
                TextBox12.Text = "OFF"
                Panel10.BackColor = Color.Red
            Case TriState.True
                TextBox12.Text = "ON"
                Panel10.BackColor = Color.Green
            Case TriState.UseDefault
                TextBox12.Text = "DIS"
                Panel10.BackColor = Color.Gray
        End Select

        Select Case C3R1Stat
            Case TriState.False
                TextBox33.Text = "OFF"
                Panel15.BackColor = Color.Red
            Case TriState.True
                TextBox33.Text = "ON"
                Panel15.BackColor = Color.Green
            Case TriState.UseDefault
                TextBox33.Text = "DIS"
                Panel15.BackColor = Color.Gray
        End Select

        Select Case C3R2Stat
            Case TriState.False
                TextBox31.Text = "OFF"
                Panel14.BackColor = Color.Red
            Case TriState.True
                TextBox31.Text = "ON"
                Panel14.BackColor = Color.Green
            Case TriState.UseDefault
                TextBox31.Text = "DIS"
                Panel14.BackColor = Color.Gray
        End Select

        Select Case C3R3Stat
            Case TriState.False
                TextBox29.Text = "OFF"
                Panel13.BackColor = Color.Red
            Case TriState.True
                TextBox29.Text = "ON"
                Panel13.BackColor = Color.Green
            Case TriState.UseDefault
                TextBox29.Text = "DIS"
                Panel13.BackColor = Color.Gray
        End Select

        Select Case C4R1Stat
            Case TriState.False
                TextBox39.Text = "OFF"
                Panel18.BackColor = Color.Red
            Case TriState.True
                TextBox39.Text = "ON"
                Panel18.BackColor = Color.Green
            Case TriState.UseDefault
                TextBox39.Text = "DIS"
                Panel18.BackColor = Color.Gray
        End Select

        Select Case C4R2Stat
            Case TriState.False
                TextBox37.Text = "OFF"
                Panel17.BackColor = Color.Red
            Case TriState.True
                TextBox37.Text = "ON"
                Panel17.BackColor = Color.Green
            Case TriState.UseDefault
                TextBox37.Text = "DIS"
                Panel17.BackColor = Color.Gray
        End Select

        Select Case C4R3Stat
            Case TriState.False
                TextBox35.Text = "OFF"
                Panel16.BackColor = Color.Red
            Case TriState.True
                TextBox35.Text = "ON"
                Panel16.BackColor = Color.Green
            Case TriState.UseDefault
                TextBox35.Text = "DIS"
                Panel16.BackColor = Color.Gray
        End Select

    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        MsgBox("Click me to get addtional informaiton or instructions on application features!")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Check the boxes that apply to the number of receivers you have and the channels you want to use." & vbCrLf & _
               "Set the channel number on the back of the receiver and note the number on the front. " & vbCrLf & _
               "You can mix and match channels but the receiver number on the front must be observed")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        MsgBox("By default the program will automatically connect to the controller Channel." & vbCrLf & _
               "Check this box if you want to manually connect each time." & vbCrLf & _
               "Demo Mode is used when a controller is not connected to the computer." & vbCrLf & _
               "This mode can be used to evaluate the software or to setup timers, write programs,etc")
    End Sub


    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        ' The COM settings group is editable only while this box is ticked.
        If CheckBox24.Checked = True Then
            COMGroupBox.Enabled = True
        Else
            COMGroupBox.Enabled = False
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        MsgBox("Only change the communication settings if you are having connection trouble with connection." & vbCrLf & _
               "Check that the port you are trying to connect to is the correct one." & vbCrLf & _
               "Changing these settings could result in a communications failure with the controller module." & vbCrLf & _
               "To change settings anyway check the box which will enable editing of the settings.")
    End Sub

    Private Sub SaveNamesBttn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveNamesBttn.Click
        ' Only raises the flag; the names are applied when UpdateNames next runs.
        NewNames = True
    End Sub


    ''' <summary>
    ''' Copies the twelve name fields into the saved-name fields and then into every control that
    ''' shows a receiver's name. The edited text is copied first, so later displays use the saved
    ''' values.
    ''' </summary>
    Private Sub UpdateNames()

        ' Does nothing unless NewNames is set. The flag is cleared before copying, so one request
        ' is applied once.
        If NewNames = False Then Exit Sub

        NewNames = False

        Ch1R1SavedName = Ch1R1Name.Text
        Ch1R2SavedName = Ch1R2Name.Text
        Ch1R3SavedName = Ch1R3Name.Text

        Ch2R1SavedName = Ch2R1Name.Text
        Ch2R2SavedName = Ch2R2Name.Text
        Ch2R3SavedName = Ch2R3Name.Text

        Ch3R1SavedName = Ch3R1Name.Text
        Ch3R2SavedName = Ch3R2Name.Text
        Ch3R3SavedName = Ch3R3Name.Text

        Ch4R1SavedName = Ch4R1Name.Text
        Ch4R2SavedName = Ch4R2Name.Text
        Ch4R3SavedName = CH4R3Name.Text


        ' Each receiver's name goes to a status text box, its enable checkbox and its group box
        ' caption; for example, Ch1R1 maps to TextBox5, CheckBox8 and GroupBox6.
        TextBox5.Text = Ch1R1SavedName
        CheckBox8.Text = Ch1R1SavedName
        GroupBox6.Text = Ch1R1SavedName
        TextBox6.Text = Ch1R2SavedName
        CheckBox7.Text = Ch1R2SavedName
        GroupBox20.Text = Ch1R2SavedName
        TextBox9.Text = Ch1R3SavedName
        CheckBox6.Text = Ch1R3SavedName
        GroupBox38.Text = Ch1R3SavedName
        TextBox15.Text = Ch2R1SavedName
        CheckBox15.Text = Ch2R1SavedName
        GroupBox30.Text = Ch2R1SavedName
        TextBox13.Text = Ch2R2SavedName
        CheckBox14.Text = Ch2R2SavedName
        GroupBox28.Text = Ch2R2SavedName
        TextBox11.Text = Ch2R3SavedName
        CheckBox10.Text = Ch2R3SavedName
        GroupBox26.Text = Ch2R3SavedName


        TextBox32.Text = Ch3R1SavedName
        CheckBox13.Text = Ch3R1SavedName
        GroupBox43.Text = Ch3R1SavedName
        TextBox30.Text = Ch3R2SavedName
        CheckBox12.Text = Ch3R2SavedName
        GroupBox41.Text = Ch3R2SavedName
        TextBox28.Text = Ch3R3SavedName
        CheckBox11.Text = Ch3R3SavedName
        GroupBox35.Text = Ch3R3SavedName

        TextBox38.Text = Ch4R1SavedName
        CheckBox21.Text = Ch4R1SavedName
        GroupBox52.Text = Ch4R1SavedName
        TextBox36.Text = Ch4R2SavedName
        CheckBox20.Text = Ch4R2SavedName
        GroupBox50.Text = Ch4R2SavedName
        TextBox34.Text = Ch4R3SavedName
        CheckBox19.Text = Ch4R3SavedName
        GroupBox48.Text = Ch4R3SavedName

        ' Combo positions follow channel-major order, index = (channel - 1) * 3 + (receiver - 1);
        ' for example, channel 3 receiver 2 gives 2 * 3 + 1 = 7. The combo must already hold at
        ' least 12 items, because replacing a missing item index throws.
        SelectRXComboBox.Items.Item(0) = Ch1R1SavedName
        SelectRXComboBox.Items.Item(1) = Ch1R2SavedName
        SelectRXComboBox.Items.Item(2) = Ch1R3SavedName
        SelectRXComboBox.Items.Item(3) = Ch2R1SavedName
        SelectRXComboBox.Items.Item(4) = Ch2R2SavedName
        SelectRXComboBox.Items.Item(5) = Ch2R3SavedName
        SelectRXComboBox.Items.Item(6) = Ch3R1SavedName
        SelectRXComboBox.Items.Item(7) = Ch3R2SavedName
        SelectRXComboBox.Items.Item(8) = Ch3R3SavedName
        SelectRXComboBox.Items.Item(9) = Ch4R1SavedName
        SelectRXComboBox.Items.Item(10) = Ch4R2SavedName
        SelectRXComboBox.Items.Item(11) = Ch4R3SavedName

    End Sub

End Class
