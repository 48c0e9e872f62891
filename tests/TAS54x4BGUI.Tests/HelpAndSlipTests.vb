Imports TAS54x4B_GUI.My
Imports Adapter = USBtoI2C.USBtoI2C
Imports Xunit

Public Class HelpAboutTests
    Inherits FormMainTest

    <Fact>
    Public Sub AboutDisablesTheMainWindowUntilOk()
        ' The label holds the GUI's product name because FormMainTest points My.Application.Info
        ' at the GUI assembly instead of the test host.
        Main.Tool_About.PerformClick()
        Dim Help = MyProject.Forms.Form_Help
        Assert.True(Help.Visible)
        Assert.False(Main.Enabled)
        Assert.Contains("TAS54x4B EVM GUI", Help.Help_Label.Text)

        ' OK closes the help form, and its FormClosed handler enables the main window again.
        Help.OK_Button.PerformClick()
        Assert.False(Help.Visible)
        Assert.True(Main.Enabled)
    End Sub
End Class

Public Class SlipTests
    Inherits FormMainTest

    <Fact>
    Public Sub DeviceSelectNamesTheDeviceAndReadsItsAddress()
        ' Only device address &H6E gets a value, so "42" in reg0 shows that selecting Slave2 moves
        ' reads away from Master (&H6C).
        Adapter.Memory(&H6E, 0) = &H42
        Main.Tool_Slave2.PerformClick()
        Assert.Equal("Device Status - Slave2", Main.LabelDevStatus.Text)
        Assert.Equal("42", Main.reg0.Text)
    End Sub

    <Fact>
    Public Sub Register9ShowsItsDetailAndAppliesItsValue()
        ClickBox(Main.reg9)
        Assert.Equal("Control Register  (0x09, Read/Write)", Main.Reg_Detail_Frame.Text)
        Assert.Equal("Set Channel 1 Current Limit (0 - Level 1, 1 - Level 2)", Main.Check_D4.Text)

        Main.reg9.Text = "30"
        Assert.True(Main.Apply_Ctl_Changes.Enabled)
        Main.Apply_Ctl_Changes.PerformClick()
        Assert.Equal(&H30, Adapter.Memory(Master, 9))
    End Sub
End Class
