Imports TAS54x4B_GUI.My
Imports Adapter = USBtoI2C.USBtoI2C
Imports Xunit

Public Class StartTests
    Inherits FormMainTest

    <Fact>
    Public Sub StartReadsTheDeviceAndShowsRegisterZeroDetail()
        ' These presets come before Main first opens the form, so the form's load reads them.
        Adapter.Memory(Master, 0) = &H81
        Adapter.Memory(Master, 12) = &H1F

        Assert.Equal("TAS54x4B EVM GUI", Main.Text)
        Assert.Equal("81", Main.reg0.Text)
        Assert.Equal("1F", Main.reg12.Text)
        Assert.Equal("Fault Register  (0x00, Read-Only)", Main.Reg_Detail_Frame.Text)
        ' &H81 sets bits 0 and 7 of register 0, so the detail shown at load checks only D0 and D7.
        Assert.Equal({True, False, False, False, False, False, False, True},
                     {Main.Check_D0.Checked, Main.Check_D1.Checked, Main.Check_D2.Checked, Main.Check_D3.Checked,
                      Main.Check_D4.Checked, Main.Check_D5.Checked, Main.Check_D6.Checked, Main.Check_D7.Checked})
    End Sub
End Class

Public Class DeviceStatusTests
    Inherits FormMainTest

    Private Function Channels() As String()
        Return {Main.Status_Ch1.Text, Main.Status_Ch2.Text, Main.Status_Ch3.Text, Main.Status_Ch4.Text}
    End Function

    <Fact>
    Public Sub PanelShowsChannelTemperatureAndFswFromTheRegisters()
        ' These values are all set before the form opens, so the panel below comes from the read
        ' at load.
        Adapter.Memory(Master, 7) = &H1     'Ch1 diagnostics
        Adapter.Memory(Master, 5) = &H43    'Ch1 and Ch2 Hi-Z, Ch3 Low-Low
        Adapter.Memory(Master, 6) = &H88    'Ch4 mute and play
        Adapter.Memory(Master, 4) = &H80
        Adapter.Memory(Master, 10) = &H1

        Assert.Equal({"Diag", "Hi-Z", "Low-Low", "Mute"}, Channels())
        Assert.Equal("No faults", Main.Status_Global.Text)
        Assert.Equal("Over Temp Warning", Main.Status_Temp.Text)
        ' Register 10 holds &H01 here, which the panel shows as 417kHz.
        Assert.Equal("417kHz", Main.Status_Fsw.Text)

        ' A poll reads status registers 2-7 and refreshes the panel from them alone.
        Adapter.Memory(Master, 7) = 0
        Adapter.Memory(Master, 5) = 0
        Adapter.Memory(Master, 6) = &H1
        Adapter.Memory(Master, 4) = &H10
        Tick()
        ' Register 6 = &H01 puts channel 1 in Play, and with 5 and 7 now zero the other channels
        ' are blank; &H10 in register 4 shows as shutdown where &H80 gave the warning.
        Assert.Equal({"Play", "", "", ""}, Channels())
        Assert.Equal("Over Temperature Shutdown", Main.Status_Temp.Text)
    End Sub

    <Fact>
    Public Sub ReadFaultsNamesTheFaultsOfRegisterZero()
        Assert.Equal("No faults", Main.Status_Global.Text)
        Adapter.Memory(Master, 0) = &H5
        Adapter.Memory(Master, 19) = &H13
        ' Register 0 = &H05 has bits 0 and 2 set, and the two fault names are joined with a comma;
        ' the button also reads register 19.
        Main.Button_ReadFaults.PerformClick()
        Assert.Equal("Over Temperature Warning, Over Current Shutdown", Main.Status_Global.Text)
        Assert.Equal("13", Main.reg19.Text)
    End Sub

    <Fact>
    Public Sub UnpluggedAdapterBlanksThePanelAndShowsThePopUp()
        Assert.False(MyProject.Forms.Form_PopUpMsg.Visible)
        Adapter.Plugged = False
        ' A failed tick shows the pop-up and blanks every panel field; once plugged back in, the
        ' next tick hides it and restores the fault text.
        Tick()
        Assert.True(MyProject.Forms.Form_PopUpMsg.Visible)
        Assert.Equal({"", "", ""}, {Main.Status_Global.Text, Main.Status_Temp.Text, Main.Status_Fsw.Text})
        Assert.Equal({"", "", "", ""}, Channels())

        Adapter.Plugged = True
        Tick()
        Assert.False(MyProject.Forms.Form_PopUpMsg.Visible)
        Assert.Equal("No faults", Main.Status_Global.Text)
    End Sub

    <Fact>
    Public Sub CancelAfterApplyKeepsTheAppliedValue()
        Main.reg8.Text = "0C"
        Main.Apply_Ctl_Changes.PerformClick()
        Assert.Equal(&HC, Adapter.Memory(Master, 8))

        Main.reg10.Text = "02"
        ' Apply made 0C the new baseline for reg8, so Cancel only restores reg10 to the 00 last
        ' read.
        Main.Cancel_Ctl_Changes.PerformClick()
        Assert.Equal("00", Main.reg10.Text)
        Assert.Equal("0C", Main.reg8.Text)
    End Sub
End Class
