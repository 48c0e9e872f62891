Option Strict Off
Option Explicit On

Imports System.Threading

Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

    'I2C Read/Write Interrupts
    '-------------------------
    Private Sub StatusTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer_Status.Tick


        ' While polling is off, the connection state, indicators and the Last_ values all stay
        ' frozen.
        If Tool_PollEnable.Checked Then

            'Check for USB connection periodically
            '-------------------------------------
            If (myUSBtoI2C.targetAttached()) Then

                'USB Good
                USB_Connected = True
                Pic_USB.Image = My.Resources.greendot

                'Read the status registers on every timer tick
                '---------------------------------------------
                ReadI2CRegisters(2, 7)

                'Update Device Status
                '--------------------
                UpdateDeviceStatus(False)

            Else

                'USB Cable Disconnected
                '----------------------
                USB_Connected = False
                Pic_USB.Image = My.Resources.reddot
                ' The I2C indicator goes gray because no read can be tried without USB.
                ' I2C_Functional keeps its last value.
                Pic_I2C.Image = My.Resources.graydot
                UpdateStatusBar("No USB connection, please check USB cable")
            End If

            'UpdateDeviceStatus anytime USB or I2C device state changes
            '-----------------------------------------------------------
            If (Last_I2C_Functional <> I2C_Functional) Or (Last_USB_Connected <> USB_Connected) Then
                ' The full status refresh runs only on a change of USB or I2C state, not on every
                ' tick.
                UpdateDeviceStatus(True)
            End If

            ' These must follow the comparison above. Updating them first would hide every USB or
            ' I2C state change.
            Last_USB_Connected = USB_Connected
            Last_I2C_Functional = I2C_Functional

            'Show Connection is still active- update timer tick count
            '--------------------------------------------------------
            UpdateStatusBar("IncrementTimer")

        End If

    End Sub

    ''' <summary>
    ''' Refreshes the Device Status panel from the register boxes. With ReadRegisters, registers
    ''' 0-19 are first read again without logging, so the boxes and Regs_Old match the device.
    ''' </summary>
    Private Sub UpdateDeviceStatus(ByVal ReadRegisters As Boolean)
        Dim Faults As New List(Of String)

        If ReadRegisters And USB_Connected Then ReadI2CRegisters(0, 19)

        Form_PopUpMsg.Visible = Not USB_Connected

        If USB_Connected And I2C_Functional Then
            'Channel bit i and i+4 of status registers 5-7
            For Ch As Integer = 0 To 3
                If RegBit(7, Ch) Then
                    Status_Ch(Ch).Text = "Diag"
                ElseIf RegBit(5, Ch) Then
                    Status_Ch(Ch).Text = "Hi-Z"
                ElseIf RegBit(5, Ch + 4) Then
                    Status_Ch(Ch).Text = "Low-Low"
                ElseIf RegBit(6, Ch + 4) Then
                    Status_Ch(Ch).Text = "Mute"
                ElseIf RegBit(6, Ch) Then
                    Status_Ch(Ch).Text = "Play"
                Else
                    Status_Ch(Ch).Text = ""
                End If
            Next

            For Bit As Integer = 0 To 7
                If RegBit(0, Bit) Then Faults.Add(Device.RegisterDetailText(0, Bit))
            Next
            If Faults.Count = 0 Then
                Status_Global.Text = "No faults"
            Else
                Status_Global.Text = String.Join(", ", Faults)
            End If

            If RegBit(4, 4) Then
                Status_Temp.Text = Device.RegisterDetailText(4, 4)
            ElseIf RegBit(4, 5) Or RegBit(4, 6) Or RegBit(4, 7) Then
                Status_Temp.Text = Device.RegisterDetailText(4, 5)
            Else
                Status_Temp.Text = "OK"
            End If

            'Fsw bits 1-0: (00) 500kHz, (01) 417kHz, (10) 357kHz; (11) is listed nowhere
            Status_Fsw.Text = {"500kHz", "417kHz", "357kHz", ""}(RegValue(10) And 3)
        Else
            Status_Global.Text = ""
            Status_Temp.Text = ""
            Status_Fsw.Text = ""
            For Ch As Integer = 0 To 3
                Status_Ch(Ch).Text = ""
            Next
        End If
    End Sub

    Private Function RegValue(ByVal Reg As Integer) As Integer
        Return CInt(Val("&H" & Regs_Current(Reg).Text))
    End Function

    Private Function RegBit(ByVal Reg As Integer, ByVal Bit As Integer) As Boolean
        Return ((RegValue(Reg) >> Bit) And 1) = 1
    End Function

    ''' <summary>
    ''' Both bounds are inclusive, and each register is a separate one-byte read. A start above the
    ''' end reads nothing. A failed read leaves that register's box unchanged.
    ''' </summary>
    Private Sub ReadI2CRegisters(ByVal StartSubAddress As Integer, ByVal EndSubAddress As Integer, Optional ByVal Report As Boolean = False)

        '********************************************************************************
        ' Reads register contents of active USB-to-I2C - from the desired 
        ' TAS5424 address.
        '
        ' Input -- Start and End SubAddress - the range of registers to be read
        ' Output -- Updates GUI with current register contents, if update flag is set
        '
        ' Daisy chained readback only works for the first 9 registers.
        ' Any registers >9 must directly address the EVM at Addr = 0x6C
        '********************************************************************************

        Dim SavedReg As Integer

        ' Setting a control register box's text fires its TextChanged handler, which calls
        ' RegisterOverview_MouseClick and overwrites SelectedReg, so the selection is saved here
        ' and restored after the loop.
        SavedReg = SelectedReg

        ' For example, (2, 7) performs six reads, of registers 2 through 7.
        For lcv = StartSubAddress To EndSubAddress

            ' Read registers one byte at a time

            If (I2cReadByte(lcv, Report)) Then
                UpdateRegister(lcv)
            End If

        Next lcv

        SelectedReg = SavedReg

    End Sub

    ''' <summary>
    ''' The byte read lands in the shared I2C_Data(0), so callers must use it before the next read
    ''' or write. Note the optional parameters come in the opposite order from I2cWriteByte. When
    ''' USB is down it returns False without touching I2C_Data or I2C_Functional.
    ''' </summary>
    Private Function I2cReadByte(ByVal SubAddr As Integer, Optional ByVal UpdateI2CLog As Boolean = True, Optional ByVal I2C_Comment As String = "") As Boolean
        '********************************************************************************
        ' Reads desired subaddress on active USB-to-I2C device at specified I2C device
        ' address.
        ' Calls LogI2CEvent to optionally display action in I2C Log 
        '
        ' Input -- SubAddr = register address to be read
        ' Output -- I2C_Data( ) updated by behind-the-scenes read function with
        '           register contents
        '********************************************************************************
        Dim Comment As String
        Dim I2C_Read As Boolean


        'Check for USB connectivity before trying to access I2C resources on USB device.
        '--------------------------------------------------------------------------------
        If USB_Connected = False Then
            Return False
        End If

        ' Only the exact status string "success" counts as a good read.
        Comment = myUSBtoI2C.ReadIICData(DevAddr, SubAddr, OneByte, I2C_Data)

        If Comment = "success" Then
            I2C_Read = True
            Pic_I2C.Image = My.Resources.greendot

            ' A read is logged only when logging, read display and the caller's flag are all on.
            If Tool_LogEnabled.Checked And Tool_ShowI2CReads.Checked And UpdateI2CLog Then
                LogI2CEvent("R", SubAddr, I2C_Comment)
            End If
            ' I2C_Functional feeds the timer's change detection and decides whether UpdateRegister
            ' shows a value.
            I2C_Functional = True
        Else
            I2C_Read = False
            UpdateStatusBar("Error - I2C Read Failed.  Check USB-to-I2C cable, TAS54x4 EVM power, and /Standby state.")
            Pic_I2C.Image = My.Resources.reddot
            I2C_Functional = False
        End If

        Return I2C_Read

    End Function

    ''' <summary>
    ''' Value is placed in the shared I2C_Data(0) before writing, so the log shows the written byte
    ''' and any byte read earlier is lost.
    ''' </summary>
    Private Function I2cWriteByte(ByVal SubAddr As Integer, ByVal Value As Byte, Optional ByVal I2C_Comment As String = "", Optional ByVal UpdateI2CLog As Boolean = True) As Boolean
        '********************************************************************************
        ' Writes the desired value to a subaddress on the active USB-to-I2C device at 
        ' the specified I2C device address. 
        ' Calls LogI2CEvent to optionally display action in I2C Log 
        '
        ' Input -- SubAddr = Address to be written on the active USB-to-I2C device
        '          Value = Value to be written at desired sub-address 
        ' Output -- Writes desired value to the desired register, 
        '           Returns True if successful.
        '********************************************************************************
        Dim Comment As String
        Dim Status As Boolean

        'Check for USB connectivity before trying to access I2C resources on USB device.
        '--------------------------------------------------------------------------------
        If USB_Connected = False Then
            Return False
        End If

        I2C_Data(0) = Value
        Comment = myUSBtoI2C.WriteIICData(DevAddr, SubAddr, OneByte, I2C_Data)

        ' A write whose comment is exactly "' Device Reset" counts as successful whatever the
        ' adapter returns. Changing that text in Button_Reset_Click changes how a reset is
        ' reported.
        If Comment = "success" Or I2C_Comment = "' Device Reset" Then
            Status = True
            Pic_I2C.Image = My.Resources.greendot

            If Tool_LogEnabled.Checked And Tool_ShowI2CWrites.Checked And UpdateI2CLog Then
                LogI2CEvent("W", SubAddr, I2C_Comment)
            End If
            I2C_Functional = True
        Else
            Status = False
            UpdateStatusBar("Error - I2C Write Failed.  Check USB-to-I2C cable, TAS54x4 EVM power, and /Standby state.")
            Pic_I2C.Image = My.Resources.reddot
            I2C_Functional = False
        End If

        Return Status
    End Function

    ''' <summary>
    ''' The logged value is taken from I2C_Data(0), so this must run right after the transfer it
    ''' describes. Data is padded to two hex digits, e.g. 10 logs as 0x0A and 200 as 0xC8.
    ''' </summary>
    Private Sub LogI2CEvent(ByVal I2CR_W As String, ByVal SubAddr As Integer, Optional ByVal I2C_Comment As String = "")
        ' Displays I2C Actions and Descriptive Comments in the I2C Log Window
        ' Input - I2C Action Taken (R/W), Subaddress involved, formal text for I2C_Comment 
        '         field describing action being logged

        If I2C_Data(0) < 16 Then
            Text_I2C.Text = Text_I2C.Text & I2CR_W & " 0x" & Hex(SubAddr).PadLeft(2, "0"c) & " - 0x0" & Hex(I2C_Data(0))
        Else
            Text_I2C.Text = Text_I2C.Text & I2CR_W & " 0x" & Hex(SubAddr).PadLeft(2, "0"c) & " - 0x" & Hex(I2C_Data(0))
        End If

        If Tool_ShowComments.Checked And I2C_Comment <> "" Then
            Text_I2C.Text = Text_I2C.Text & "    " & I2C_Comment & vbCrLf
        Else
            Text_I2C.Text = Text_I2C.Text & vbCrLf
        End If

        Text_I2C.Select(Text_I2C.TextLength, 0)
        Text_I2C.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Text is dropped when comments are hidden, but a requested line end is still written. Refresh
    ''' is needed because this is called inside the blocking diagnostics loop, where the window
    ''' would not otherwise repaint.
    ''' </summary>
    Private Sub LogI2CText(ByVal I2C_Text As String, Optional ByVal EOL As Boolean = False)
        ' Displays formated text (on same line as current cursor position)for I2C Comment Window"

        If Tool_ShowComments.Checked Then
            If (I2C_Text <> "") Then
                Text_I2C.Text = Text_I2C.Text & I2C_Text
            End If
        End If

        If EOL Then ' End of Line Specified
            Text_I2C.Text = Text_I2C.Text & vbCrLf
        End If

        Text_I2C.Select(Text_I2C.TextLength, 0)
        Text_I2C.ScrollToCaret()
        Text_I2C.Refresh()
    End Sub

    ''' <summary>
    ''' An empty title writes a blank line, used to close a logged block. Nothing is written while
    ''' comments are hidden.
    ''' </summary>
    Private Sub LogI2CTitle(ByVal I2C_Comment As String)
        ' Displays a stand-alone title separator for I2C Comment Window"
        If Tool_ShowComments.Checked Then
            If I2C_Comment <> "" Then
                Text_I2C.Text = Text_I2C.Text & "** " & I2C_Comment & " **" & vbCrLf
            Else
                Text_I2C.Text = Text_I2C.Text & vbCrLf
            End If
        End If

        Text_I2C.Select(Text_I2C.TextLength, 0)
        Text_I2C.ScrollToCaret()
    End Sub

    'Button EVENTS
    '-------------------------------------------------------------------------------

    Private Sub Button_Play_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Play.Click, Toolbar_PlayAll.Click
        Dim writeByte As Byte
        Dim ChMuted As String

        Select Case Device.NumCh

            ' Bits 0-3 of register 12 map to channels 1-4 here, and a set bit keeps that channel
            ' from starting. Fault flags come from the reg2/reg3 boxes as last polled, not from a
            ' fresh read, and both boxes must hold two characters for Substring to work.
            Case 4
                ' Operating in 4 Channel mode-
                ' 25B/27B/45B/47B/75B/77B

                ' Get Bits 0 and one being written to PWM Mute Bits for PWM Side
                ' Check for any load faults- these aren't expected during normal operation of a demo,
                ' but will prevent the channel from unmuting properly, so prevent these channels from being unmuted.
                If reg3.Text.Substring(0, 1) <> "0" Then
                    writeByte = writeByte + 8
                    LogI2CText("Channel 4 has a Load Fault, Not Started", True)
                End If
                If reg3.Text.Substring(1, 1) <> "0" Then
                    writeByte = writeByte + 4
                    LogI2CText("Channel 3 has a Load Fault, Not Started", True)
                End If
                If reg2.Text.Substring(0, 1) <> "0" Then
                    writeByte = writeByte + 2
                    LogI2CText("Channel 2 has a Load Fault, Not Started", True)
                End If
                If reg2.Text.Substring(1, 1) <> "0" Then
                    writeByte = writeByte + 1
                    LogI2CText("Channel 1 has a Load Fault, Not Started", True)
                End If

                ' Get Bit 2 (Bit 5 in the written hex byte) for digital mute state (0 = mute, 1 = playing)
                ChMuted = Utility_Functions.HexStringToBinString(Regs_Current(12).Text).Substring(2, 1)
                ' Bit 5 is index 2 of the MSB-first binary string. It is copied from the current
                ' register 12 so Play leaves it as it was. Example: channel 2 faulted with bit 5
                ' set gives 2 + 32 = 0x22.
                If ChMuted = "1" Then writeByte = writeByte + 32

            ' Bits 0 and 3 (value 9) are always set in 2-channel mode, and only bits 1 and 2
            ' follow faults. With no faults and bit 5 set the write is 9 + 32 = 0x29.
            Case 2
                ' Operating in 2 Channel mode-
                ' 35B/55B

                writeByte = 9 'Bit0 and Bit3 Setting for 2 Channel EVM Bitfields

                If reg3.Text.Substring(1, 1) <> "0" Then
                    writeByte = writeByte + 4
                    LogI2CText("Channel 2 has a Load Fault, Not Started", True)
                End If
                If reg2.Text.Substring(0, 1) <> "0" Then
                    writeByte = writeByte + 2
                    LogI2CText("Channel 1 has a Load Fault, Not Started", True)
                End If

                ' Get Bit 2 (Bit 5 in the written hex byte) for digital mute state (0 = mute, 1 = playing)
                ChMuted = Utility_Functions.HexStringToBinString(Regs_Current(12).Text).Substring(2, 1)
                If ChMuted = "1" Then writeByte = writeByte + 32

        End Select

        I2cWriteByte(12, writeByte, "' Un-Mute", True)

        UpdateDeviceStatus(True)

    End Sub

    Private Sub Button_Mute_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Mute.Click, Toolbar_MuteAll.Click
        Dim ChMuted As String

        'This button is used to force state to Mute

        ' Get Bit 2 (Bit 5 in the written hex byte) to preserve state of digital mute setting
        ChMuted = Utility_Functions.HexStringToBinString(Regs_Current(12).Text).Substring(2, 1)
        Select Case Device.NumCh
            Case 4
                If ChMuted = "1" Then
                    ' Bit 4 is set and bits 0-3 cleared, and bit 5 is kept from the current
                    ' register: 0x30 with bit 5, 0x10 without.
                    I2cWriteByte(12, &H30, "' Mute All Chs", True)
                Else
                    I2cWriteByte(12, &H10, "' Mute All Chs", True)
                End If
            Case 2
                ' Bits 0 and 3 stay set as in 2-channel Play, plus bit 4: 0x19, or 0x39 with bit
                ' 5.
                If ChMuted = "1" Then
                    I2cWriteByte(12, &H39, "' Mute All Chs", True)
                Else
                    I2cWriteByte(12, &H19, "' Mute All Chs", True)
                End If
        End Select

        UpdateDeviceStatus(True)

    End Sub

    Private Sub Button_Reset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Reset.Click
        'Write 0x9F to reset entire chip (also posts an update to the I2C Communication Log, and refreshes the GUI)
        I2cWriteByte(12, &H9F, "' Device Reset", True)
        ' Only fault register 0 is read back after the reset.
        ReadI2CRegisters(0, 0, True)
        UpdateDeviceStatus(True)
    End Sub

    Private Sub Button_HiZ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_HiZ.Click, Toolbar_HiZAll.Click
        Dim ChMuted As String

        'This button is used to force state to Mute and Hi-Z
        ' Get Bit 2 (Bit 5 in the written hex byte) to preserve state of digital mute setting
        ChMuted = Utility_Functions.HexStringToBinString(Regs_Current(12).Text).Substring(2, 1)
        ' Bits 0-4 are set for both channel counts, and bit 5 is kept as read.
        If ChMuted = "1" Then
            I2cWriteByte(12, &H3F, "' Enable Hi-Z", True)
        Else
            I2cWriteByte(12, &H1F, "' Enable Hi-Z", True)
        End If

        UpdateDeviceStatus(True)
    End Sub

    Private Sub Button_LoadDiag_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_LoadDiag.Click
        ' use write value of 0b01011111 (0x5F) for full-bridge devices (25B, 27B, 45B, 47B, 35B, 55B)
        ' to load full bridge diagnostics on all channels
        LogI2CTitle("LOAD DIAGNOSTICS")

        ' use write value of 0b01010110 (0x56) for Doherty devices (35B, 55B) 
        ' to load PTL diagnostics on just channels 1 and 2
        If Device.NumCh = 2 Then 'Doherty style EVM
            ' 0x56 clears bits 0 and 3 relative to 0x5F, matching the two channels used in
            ' 2-channel mode.
            I2cWriteByte(11, &H56, "' Start Diagnostics", True)
        Else
            I2cWriteByte(11, &H5F, "' Start Diagnostics", True)
        End If

        ' allow time for diagnostic to complete
        System.Threading.Thread.Sleep(20)

        ' Read 0x07 and loop until it reads 0
        I2cReadByte(7, True, "' Wait for Diagnostics to Finish")
        LogI2CText("     Read 0x07 in a loop")
        ' The loop ends when a read of register 7 returns 0 or fails, so the read of 7 must stay the
        ' last transfer before this check. The read of 5 also lands in I2C_Data(0) and is
        ' overwritten by it. A failed read leaves the previous byte in place.
        While I2C_Data(0) <> 0
            I2cReadByte(5, False)
            UpdateRegister(5)

            If Not I2cReadByte(7, False) Then Exit While
            LogI2CText(".")
            Thread.Sleep(100)

            ' I2C_Data(0) still holds the register 7 byte here, because logging and Sleep do not
            ' touch it.
            UpdateRegister(7)

            ' The loop runs on the UI thread, so the status timer does not tick until it ends.
            ' Refresh keeps the boxes repainting.
            Group_StatusRegs.Refresh()
        End While

        ' Print diagnostics complete message in the I2C Log
        LogI2CText("Diagnostics Finished", True)

        ' Update Device Status
        UpdateDeviceStatus(True)

        LogI2CTitle("")

    End Sub

    Private Sub Button_ReadFaults_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_ReadFaults.Click

        'Read Faults Button
        '------------------
        LogI2CTitle("READ FAULTS")
        ' The fault registers are 0, 1 and 19, which is not one range, so two reads are needed.
        ReadI2CRegisters(0, 1, True)
        ReadI2CRegisters(19, 19, True)
        UpdateDeviceStatus(False)
        LogI2CTitle("")

    End Sub

    'Toolbar EVENTS
    '--------------
    Private Sub Toolbar_Device_Select_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_Master.Click, Tool_Slave1.Click, Tool_Slave2.Click, Tool_Slave3.Click
        'Master/Slave Set-up
        '--------------------
        Select Case DevAddr
            ' The menu item for the current address is unchecked before DevAddr changes.
            Case I2C_DevAddr_Master
                Tool_Master.Checked = False
            Case I2C_DevAddr_Slave1
                Tool_Slave1.Checked = False
            Case I2C_DevAddr_Slave2
                Tool_Slave2.Checked = False
            Case I2C_DevAddr_Slave3
                Tool_Slave3.Checked = False
        End Select

        Select Case sender.name
            Case "Tool_Master"
                DevAddr = I2C_DevAddr_Master
            Case "Tool_Slave1"
                DevAddr = I2C_DevAddr_Slave1
            Case "Tool_Slave2"
                DevAddr = I2C_DevAddr_Slave2
            Case "Tool_Slave3"
                DevAddr = I2C_DevAddr_Slave3
        End Select

        LabelDevStatus.Text = "Device Status - " & sender.name.Substring(5)
        ' All registers of the newly selected device are read without logging.
        ReadI2CRegisters(0, 19)

    End Sub

    Private Sub Toolbar_About_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_About.Click
        'Help | About
        '-------------
        Form_Help.Visible = True
        Me.Enabled = False
    End Sub

    Private Sub ToolbarUserGuide_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_EVMUsersGuide.Click
        'EVM Users Guide
        '---------------
        If Device.UserGuide_URL <> "" Then
            System.Diagnostics.Process.Start(Device.UserGuide_URL)
        End If
    End Sub

    Private Sub ToolbarWebpage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_DeviceWebpage.Click
        'Device Webpage
        '--------------
        If Device.Device_URL <> "" Then
            System.Diagnostics.Process.Start(Device.Device_URL)
        End If
    End Sub

    Private Sub Toolbar_CheckForGUIUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_GUIUpdate.Click
        'Check for GUI Update
        '--------------------
        If Device.GUI_URL <> "" Then
            System.Diagnostics.Process.Start(Device.GUI_URL)
        End If
    End Sub

    Private Sub ToolbarExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_Exit.Click
        'Exit GUI
        '---------
        End
    End Sub

    Private Sub ToolbarClearI2CLog_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_ClearI2CLog.Click
        'Clear I2C Log Contents
        '-----------------------
        Text_I2C.Text = ""
    End Sub

    Private Sub ToolbarI2CEnabled_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_LogEnabled.Click
        'Enable I2C Log Window- adds width to form
        '------------------------------------------
        If Tool_LogEnabled.Checked Then
            Text_I2C.Text = ""
            ' The width grows in 20-pixel steps, and the check below snaps it to exactly 950 when
            ' the step overshoots or the loop is skipped.
            For lcv = Me.Width To 950 Step 20
                Me.Width = lcv
                Me.Update()
            Next

            If (Me.Width <> 950) Then
                Me.Width = 950
                Me.Update()
            End If
        Else

            ' The width shrinks in 20-pixel steps. If it is already at or below 675 the loop is
            ' skipped and the check below sets it.
            For lcv = Me.Width To 675 Step -20
                Me.Width = lcv
                Me.Update()
            Next

            If Me.Width <> 675 Then
                Me.Width = 675
                Me.Update()
            End If
        End If

    End Sub

    Private Sub Tool_XtalkEnhance_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_XtalkEnhance.Click
        'Enable/Disable Crosstalk Enhancement Bit (bit 3 in Global Control register)
        '----------------------------------------------------------------------------
        If Tool_XtalkEnhance.Checked Then
            ' The two values differ only in the 0x04 bit. The rest of register 16 is overwritten
            ' with these fixed values rather than preserved.
            I2cWriteByte(16, &H5, "X-Talk Enhance Enabled", True)
        Else
            I2cWriteByte(16, &H1, "X-Talk Enhance Disabled", True)
        End If

        ReadI2CRegisters(16, 16, False)

    End Sub

    Private Sub Tool_TFBK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_TFBK.Click
        'Set Thermal Foldback
        '---------------------
        Timer_Status.Enabled = False

        'Must update both slave and master- changes write if more than necessary to gt their attention
        I2cWriteByte(23, &H2, "", False)
        ' These register 23 writes run in this order before the register 99 write, with logging
        ' off, so only the summary line below reaches the log.
        I2cWriteByte(23, &H1, "", False)

        I2cWriteByte(23, &H4, "", False)
        I2cWriteByte(23, &HF, "", False)

        If Tool_TFBK.Checked Then
            I2cWriteByte(99, &H10, "", False)
            LogI2CText("Thermal Foldback Enabled", True)
        Else
            I2cWriteByte(99, &H18, "", False)
            LogI2CText("Thermal Foldback Disabled", True)
        End If

        ' Polling is turned on here whatever the timer's state was before the click.
        Timer_Status.Enabled = True
    End Sub

    Private Sub Toolbar_ReadControlRegisters_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_ReadControlRegisters.Click
        'Read Control Registers
        '----------------------
        LogI2CTitle("READ CONTROL REGISTERS")
        ReadI2CRegisters(8, 15, True)
        LogI2CTitle("")
    End Sub

    Private Sub Toolbar_ReadFaultRegisters_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_ReadFaultRegisters.Click
        'Read Fault Registers
        '---------------------
        LogI2CTitle("READ FAULT REGISTERS")
        ReadI2CRegisters(0, 1, True)
        ReadI2CRegisters(19, 19, True)
        LogI2CTitle("")
    End Sub

    Private Sub Toolbar_ReadDiagnosticRegisters_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_ReadDiagnosticRegisters.Click
        'Read Diagnostic Registers
        '--------------------------
        LogI2CTitle("READ DIAGNOSTIC REGISTERS")
        ReadI2CRegisters(2, 3, True)
        LogI2CTitle("")
    End Sub

    Private Sub Toolbar_ReadStatusRegisters_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_ReadStatusRegisters.Click
        'Read Status Registers
        '----------------------
        LogI2CTitle("READ STATUS REGISTERS")
        ReadI2CRegisters(4, 7, True)
        LogI2CTitle("")
    End Sub

    Private Sub Tool_ReadAllRegisters_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_ReadAllRegisters.Click
        'Read All Registers
        '------------------
        LogI2CTitle("READ ALL REGISTERS")
        ReadI2CRegisters(0, 13, True)
        ReadI2CRegisters(16, 16, True)
        ReadI2CRegisters(19, 19, True)
        LogI2CTitle("")
    End Sub

    Private Sub Tool_ReadRevisionRegister_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_ReadRevisionRegister.Click
        'Read Revision Register, display in comment window
        '-------------------------------------------------
        ' Any byte not listed here, or a failed read, is reported as undetermined.
        Select Case If(I2cReadByte(21, False), I2C_Data(0), -1)
            Case &H41
                LogI2CTitle("Revision B1- May 2010")
            Case &H42
                LogI2CTitle("Revision B2- October 2010")
            Case &H50
                LogI2CTitle("Revision C0 - September 2012")
            Case &H51
                LogI2CTitle("Revision C1 - October 2012")
            Case Else
                LogI2CTitle("Revision couldn't be determined")
        End Select

    End Sub

    Private Sub Toolbar_ReadSingleRegister_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Read Only One Addressable register- not currently enabled from menu
        '--------------------------------------------------------------------
        Dim Response As String

        Response = MsgBox("Which register?", MsgBoxStyle.Question)
        ReadI2CRegisters(Response, Response, True)

    End Sub

    Private Sub Toolbar_PollRate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tool_PollRate.Click
        'Prompt user for polling rate, validate the input
        '-------------------------------------------------
        Form_Dialog.Dialog_Label.Text = "Enter Poll Rate (mS)"
        Form_Dialog.Dialog_TextBox.Text = Timer_Status.Interval
        Form_Dialog.Dialog_TextBox.Select()
        If Form_Dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Non-numeric or out-of-range entries leave the interval unchanged.
            If Utility_Functions.ValidIntegerTextEntry(Form_Dialog.Dialog_TextBox.Text, 200, 5000, True) Then
                Timer_Status.Interval = CInt(Form_Dialog.Dialog_TextBox.Text)
                Tool_PollRate.Text = "Rate (" & Timer_Status.Interval & " mS)"
            Else
                UpdateStatusBar("Invalid Polling Rate, must be a number in mS between 200-5000")
            End If
        End If
    End Sub

    'Control Register Events
    '---------------------------

    Private Sub ControlRegisterOverview_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles reg10.Click, reg10.Enter, reg8.Click, reg8.Enter, reg9.Click, reg9.Enter, reg15.Click, reg15.Enter, _
    reg14.Click, reg14.Enter, reg13.Click, reg13.Enter, reg12.Click, reg12.Enter, reg11.Click, reg11.Enter, reg16.Click, reg16.Enter
        sender.select(0, sender.text.length)
        ' The text on entry is kept so Leave can tell whether the value really changed.
        RegTextOnEnter = sender.text
    End Sub

    Private Sub ControlRegisterOverview_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles reg8.Leave, reg9.Leave, reg10.Leave, reg11.Leave, reg12.Leave, reg13.Leave, reg14.Leave, reg15.Leave, reg16.Leave
        ' Apply and Cancel are enabled only for a valid, changed value. They are never disabled
        ' here.
        If ValidateControlRegister(sender, e) And (sender.text <> RegTextOnEnter) Then
            Apply_Ctl_Changes.Enabled = True
            Cancel_Ctl_Changes.Enabled = True
        End If
    End Sub

    Private Function ValidateControlRegister(ByVal sender As Object, ByVal e As EventArgs) As Boolean

        ' A value needs exactly two hex characters, so "A" is rejected. Before Initialized every
        ' value fails.
        If Initialized And sender.text.Length = 2 AndAlso Utility_Functions.StringIsHex(sender.text) Then
            ValidateControlRegister = True
        Else
            Me.ActiveControl = sender
            UpdateStatusBar("Error - Control Registers must have valid hex value (0x00 - 0xFF)")
            ValidateControlRegister = False
        End If

    End Function

    Private Sub ControlRegisterOverview_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles reg8.TextChanged, reg9.TextChanged, reg10.TextChanged, reg11.TextChanged, reg12.TextChanged, reg13.TextChanged, reg14.TextChanged, reg15.TextChanged
        ' Processes change in contents of control registers

        ' Continue if the form has completed initialization and the data written into the Register is hex
        '------------------------------------------------------------------------------------------------
        If Initialized And Utility_Functions.StringIsHex(sender.text) Then

            ' Create a mouseclick event in the designated control register as determined by the register window
            ' that has changed
            '----------------------------------------------------------------------------------------------------
            ' A synthetic left click refreshes the bit-detail panel for the edited register.
            RegisterOverview_MouseClick(sender, New System.Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, 1, 1, 1))
            ' Two-character text goes straight through the Leave check. Any other length disables
            ' Apply and Cancel until corrected.
            If sender.text.Length = 2 Then
                ControlRegisterOverview_Leave(sender, e)
            Else
                Apply_Ctl_Changes.Enabled = False
                Cancel_Ctl_Changes.Enabled = False
            End If
        End If
    End Sub

    Private Sub RegisterOverview_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles reg0.MouseClick, reg1.MouseClick, reg2.MouseClick, _
    reg3.MouseClick, reg4.MouseClick, reg5.MouseClick, reg6.MouseClick, reg7.MouseClick, reg8.MouseClick, reg9.MouseClick, reg10.MouseClick, reg11.MouseClick, _
    reg12.MouseClick, reg13.MouseClick, reg14.MouseClick, reg15.MouseClick, reg16.MouseClick, reg17.MouseClick, reg18.MouseClick, reg19.MouseClick, _
    lbl_reg0.MouseClick, lbl_reg1.MouseClick, lbl_reg2.MouseClick, _
    lbl_reg3.MouseClick, lbl_reg4.MouseClick, lbl_reg5.MouseClick, lbl_reg6.MouseClick, lbl_reg7.MouseClick, lbl_reg8.MouseClick, lbl_reg9.MouseClick, _
    lbl_reg10.MouseClick, lbl_reg11.MouseClick, _
    lbl_reg12.MouseClick, lbl_reg13.MouseClick, lbl_reg14.MouseClick, lbl_reg15.MouseClick, lbl_reg16.MouseClick, lbl_reg17.MouseClick, _
    lbl_reg18.MouseClick, lbl_reg19.MouseClick

        ' Displays details and individual bit information when control registers are selected

        Dim DetailString As String = ""
        Dim bString As String = ""
        Dim Access As String = ""

        ' First, determine which register was selected.  Register boxes are named regN and their labels
        ' lbl_regN, so the register number starts after the prefix.  Handle both possibilities
        If sender.name.Length < 6 Then  'regN
            ' Box names are "regN" (under 6 characters) and labels "lbl_regN" (7-character
            ' prefix). For example, "reg5" gives 5 and "lbl_reg12" gives 12. A box name of 6 or
            ' more characters would be parsed as a label.
            SelectedReg = CInt(Val(sender.name.Substring(3)))
        Else
            SelectedReg = CInt(Val(sender.name.Substring(7)))
        End If
        ' describe the register type
        Select Case SelectedReg
            Case 0, 1, 19 'Fault Registers
                DetailString = "Fault Register "
                Access = "Read-Only"
            Case 2, 3 'Diagnostic Registers
                DetailString = "Diagnostic Register "
                Access = "Read-Only"
            Case 4, 5, 6, 7 'Status Registers
                DetailString = "Status Register "
                Access = "Read-Only"
            Case 8, 9, 10, 11, 12, 13, 14, 15, 16 'Control Registers
                DetailString = "Control Register "
                Access = "Read/Write"
        End Select

        ' Addresses below 16 get a leading zero, so 10 shows as 0x0A.
        If SelectedReg < 16 Then 'need a 0 in front of a single digit address
            DetailString = DetailString & " (0x0"
        Else
            DetailString = DetailString & " (0x"
        End If

        Reg_Detail_Frame.Text = DetailString & Hex(SelectedReg) & ", " & Access & ")"

        ' Update bit-field details text
        '-------------------------------
        bString = Utility_Functions.HexStringToBinString(Regs_Current(SelectedReg).Text)
        If bString.Length = 4 Then bString = bString & "0000"
        ' Bit lcv is taken from position 7 - lcv, so bString is MSB first and needs 8 characters.
        ' For example, "A5" = 10100101 checks bits 0, 2, 5 and 7.
        For lcv = 0 To bString.Length - 1
            ' Display the register description text for Read/Write registers, and make them Read-Write,
            ' Display Read-Only and make non-updateable for all register types
            Reg_Detail(lcv).Text = Device.RegisterDetailText(SelectedReg, lcv)
            ' Registers below 8 or above 16 show their bits, but clicking cannot toggle them.
            If SelectedReg < 8 Or SelectedReg > 16 Then 'Read-Only
                Reg_Detail(lcv).AutoCheck = False
            Else
                Reg_Detail(lcv).AutoCheck = True
            End If

            ' Turn off or on according to the bit value
            If (bString.Substring(7 - lcv, 1) = "0") Then
                Reg_Detail(lcv).Checked = False
            Else
                Reg_Detail(lcv).Checked = True
            End If

            ' Disable Non-used bits
            '-----------------------
            Select Case Reg_Detail(lcv).Text
                ' Reserved bits stay visible but greyed out. Bits with no description text are
                ' hidden.
                Case "Reserved"
                    Reg_Detail(lcv).Visible = True
                    Reg_Detail(lcv).Enabled = False
                Case ""
                    Reg_Detail(lcv).Visible = False
                Case Else
                    Reg_Detail(lcv).Visible = True
                    Reg_Detail(lcv).Enabled = True
            End Select
        Next lcv

    End Sub

    Private Sub Cancel_Ctl_Changes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Ctl_Changes.Click
        ' Regs_Old holds the last value read from the device for each register, so Cancel reverts
        ' to that.
        For lcv = 8 To 16  'scan writeable History buffer and switch all registers to their original contents
            Regs_Current(lcv).Text = Regs_Old(lcv)
        Next

        Apply_Ctl_Changes.Enabled = False
        Cancel_Ctl_Changes.Enabled = False
    End Sub

    Private Sub Apply_Ctl_Changes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Apply_Ctl_Changes.Click
        'Validate all register entries before applying
        '----------------------------------------------
        AllRegsValid = True
        For lcv = 8 To 16
            ' After the first invalid register, later ones are not validated, so focus and the
            ' error stay on the first bad box.
            If AllRegsValid = True Then
                AllRegsValid = ValidateControlRegister(Regs_Current(lcv), e)
            End If
        Next


        ' Nothing is written unless every register from 8 to 16 is valid and USB is connected.
        If AllRegsValid And USB_Connected Then

            'Apply All Control Register Changes
            '-----------------------------------
            For lcv = 8 To 16
                ' Only registers that differ from the last read are written, in address order. The
                ' tooltip text becomes the log comment.
                If Regs_Old(lcv) <> Regs_Current(lcv).Text Then
                    ' A Change has been detected in the register
                    'Apply Changes and Log Changes to the I2C Comm. Window
                    I2cWriteByte(lcv, CByte(Val("&h" & Regs_Current(lcv).Text)), "' " & ToolTip1.GetToolTip(Regs_Current(lcv)), True)
                End If
            Next

            LogI2CTitle("")
            Apply_Ctl_Changes.Enabled = False
            Cancel_Ctl_Changes.Enabled = False
        Else
            UpdateStatusBar("Verify all control registers are valid hex values (0x00-0xFF) before applying")
        End If
        'Update Device Status
        '--------------------
        UpdateDeviceStatus(True)
    End Sub

    ''' <summary>
    ''' The value comes from I2C_Data(0), so this must run right after the read of register Reg.
    ''' </summary>
    Private Sub UpdateRegister(ByVal Reg As Integer)
        Dim ToHex As String
        If I2C_Data(0) < 16 Then
            ToHex = "0" & Hex(I2C_Data(0))
        Else
            ToHex = Hex(I2C_Data(0))
        End If

        If I2C_Functional Then
            Regs_Current(Reg).Text = ToHex
        Else
            ' A blank box marks a register whose value is unknown because I2C is not working.
            Regs_Current(Reg).Text = ""
        End If

        ' Copy everything back to the Old history register buffer, since this is a read that overwrites reference with most recent state of device
        Regs_Old(Reg) = Regs_Current(Reg).Text
    End Sub

End Class
