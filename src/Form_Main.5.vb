Option Explicit On
Option Strict On

Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

    'Device is a structure holding settings specific to each of the Devices
    Structure DevType
        Dim Name As String                  'TAS5412/TAS5414A/TAS5414B/TAS5414C
        Dim RegisterDetailText(,) As String
        Dim Device_URL As String
        Dim GUI_URL As String
        Dim UserGuide_URL As String
        Dim NumCh As Integer                'TAS5412=2, whereas all others = 4
    End Structure

    Private Sub RegisterDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_D7.Click, Check_D6.Click, Check_D5.Click, Check_D4.Click, Check_D3.Click, Check_D2.Click, Check_D1.Click, Check_D0.Click
        Dim tmp As String = ""
        ' Clicks on bit boxes leave registers 0 to 7 unchanged.
        If SelectedReg > 7 Then 'Only for Control Port registers
            ' Reg_Detail(7) is read first so the string runs from the top bit down; D7 and D0
            ' checked give "10000001", shown as "81".
            For lcv = 7 To 0 Step -1
                If Reg_Detail(lcv).CheckState = CheckState.Checked Then
                    tmp = tmp & "1"
                Else
                    tmp = tmp & "0"
                End If
            Next lcv
            Regs_Current(SelectedReg).Text = BinStringToHexString(tmp)
        End If
    End Sub

    'Common UpdateStatusBar function to account for required pause and clearing of message
    Private Sub UpdateStatusBar(ByVal UpdateString As String)
        'Increment Timer operates every tenth of a second, and counts to UpdateTime
        If UpdateString <> "IncrementTimer" Then
            ' Any text other than the "IncrementTimer" marker is shown, so that exact text can
            ' never appear as a message.
            StatusStripTextBox.Text = UpdateString
            UpdateCounter = 0                  'zero the counter
        Else
            ' Adds one tick in seconds; an Interval of 100 adds 0.1, so a message clears after
            ' about 30 ticks.
            UpdateCounter = CSng(UpdateCounter + Timer_Status.Interval / 1000)   'IncrementTimer
            If UpdateCounter >= 3 Then
                StatusStripTextBox.Text = ""
                UpdateCounter = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' The product name picks the variant and also becomes the window title, so the Case strings
    ''' must match it exactly.
    ''' </summary>
    Private Sub DeviceCompileOption()
        Me.Text = My.Application.Info.ProductName

        'Various Device Variants
        Select Case Me.Text
            Case "TAS5414/24A EVM GUI"
                Device.Name = "TAS5414A"
                Device.UserGuide_URL = "http://www.vendor.example/litv/pdf/slou210"
                Device.Device_URL = "http://docs.vendor.example/docs/prod/folders/print/tas5414a.html"
                Device.GUI_URL = "http://docs.vendor.example/docs/toolsw/folders/print/sprc347.html"
                Device.NumCh = 4
            Case "TAS54x2 EVM GUI"
                Device.Name = "TAS5412"
                ' Copies the array reference, so later edits to its elements show through, but
                ' assigning a new array to the field does not.
                Device.RegisterDetailText = RegisterDetailTextTAS5412
                Device.UserGuide_URL = ""
                Device.Device_URL = ""
                Device.GUI_URL = ""
                Device.NumCh = 2
                ' Two-channel part: the outer status boxes are hidden and the middle two are
                ' relabelled as channels 1 and 2.
                Label_Ch1.Visible = False
                Label_Ch4.Visible = False
                Status_Ch1.Visible = False
                Status_Ch4.Visible = False
                Label_Ch2.Text = "Channel 1"
                Label_Ch3.Text = "Channel 2"
            Case "TAS54x4B EVM GUI"
                Device.Name = "TAS54x4B"
                Device.RegisterDetailText = RegisterDetailTextTAS5414B
                Device.UserGuide_URL = "http://www.vendor.example/lit/ug/slou335/slou335.pdf"
                Device.Device_URL = "http://www.vendor.example/product/tas5414b-q1"
                Device.GUI_URL = ""
                Device.NumCh = 4
            Case "TAS54x4C EVM GUI"
                Device.Name = "TAS54x4C"
                Device.RegisterDetailText = RegisterDetailTextTAS5414C
                Device.UserGuide_URL = ""
                Device.Device_URL = ""
                Device.GUI_URL = ""
                Device.NumCh = 4
        End Select
    End Sub

    Private Sub Tool_ClipEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_ClipEnable.Click
        ' The status timer stays off until all five writes have been sent.
        Timer_Status.Enabled = False

        'Set Clip Level in the Amplifier
        I2cWriteByte(&H17, 2, "", False)   'select channel Gain Register page
        I2cWriteByte(&H17, 1, "", False)   'Set Subaddress
        I2cWriteByte(&H17, 4, "", False)   'write Gain Register
        I2cWriteByte(&H17, 15, "", False)  'write 0x0000 to limiter control register

        'Clip Level drives the limiter level to maximum to enable/disable clipping
        If Tool_ClipEnable.Checked Then
            ' Checked writes 0 to &H76 and unchecked writes 1; both follow the same four &H17
            ' writes.
            I2cWriteByte(&H76, 0, "", False)
            LogI2CText("Clipping Enabled", True)
        Else
            I2cWriteByte(&H76, 1, "", False)
            LogI2CText("Clipping Disabled", True)
        End If

        Timer_Status.Enabled = True
    End Sub
End Class
