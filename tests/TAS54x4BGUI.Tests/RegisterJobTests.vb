Imports System.Drawing
Imports TAS54x4B_GUI
Imports Adapter = USBtoI2C.USBtoI2C
Imports Xunit

Public Class StatusPollingTests
    Inherits FormMainTest

    ''' <summary>
    ''' Reads pixel (6, 6) of the picture's image to get the dot colour; Image must be a Bitmap or
    ''' the cast throws.
    ''' </summary>
    Private Shared Function DotColor(ByVal Pic As PictureBox) As Color
        Return CType(Pic.Image, Bitmap).GetPixel(6, 6)
    End Function

    <Fact>
    Public Sub TickReadsStatusRegistersAndTurnsTheDotsGreen()
        Assert.Equal("00", Main.reg2.Text)
        Adapter.Memory(Master, 1) = &H11
        Adapter.Memory(Master, 2) = &H22
        Adapter.Memory(Master, 7) = &H77
        Tick()
        ' Main's first use read the cleared memory; after the tick reg1 stays "00" while reg2 and
        ' reg7 take the new values, so a tick reads 2 and 7 but not 1.
        Assert.Equal({"00", "22", "77"}, {Main.reg1.Text, Main.reg2.Text, Main.reg7.Text})
        Assert.Equal(Color.Green.ToArgb, DotColor(Main.Pic_USB).ToArgb)
        Assert.Equal(Color.Green.ToArgb, DotColor(Main.Pic_I2C).ToArgb)

        Adapter.Plugged = False
        ' Unplugged, the tick's read fails, posts the cable message and turns the USB dot red.
        Tick()
        Assert.Equal("No USB connection, please check USB cable", Main.StatusStripTextBox.Text)
        Assert.Equal(Color.Red.ToArgb, DotColor(Main.Pic_USB).ToArgb)
    End Sub

    <Fact>
    Public Sub PollingDisabledStopsTheTickFromReading()
        Main.Tool_PollEnable.PerformClick()
        Adapter.Memory(Master, 5) = &H55
        Tick()
        ' With polling off, the tick leaves reg5 at the "00" read when the form opened.
        Assert.Equal("00", Main.reg5.Text)
    End Sub

    ''' <summary>Answers the Rate dialog from a timer that ticks inside its modal loop.</summary>
    Private Sub EnterPollRate(ByVal Rate As String)
        Dim Dialog = TAS54x4B_GUI.My.MyProject.Forms.Form_Dialog
        ' The Rate dialog is modal, so PerformClick below returns only once it closes; a Forms
        ' Timer still ticks on the UI thread inside the dialog's message loop, which lets this
        ' handler answer it.
        Using Answer As New Timer With {.Interval = 50, .Enabled = True}
            AddHandler Answer.Tick, Sub()
                                        ' Ticks that come before the dialog shows do nothing, and
                                        ' Stop keeps the handler from answering twice.
                                        If Not Dialog.Visible Then Return
                                        Answer.Stop()
                                        Dialog.Dialog_TextBox.Text = Rate
                                        Dialog.OK_Button.PerformClick()
                                    End Sub
            Main.Tool_PollRate.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub PollRateTakes200To5000Milliseconds()
        EnterPollRate("1000")
        Assert.Equal(1000, Main.Timer_Status.Interval)
        Assert.Equal("Rate (1000 mS)", Main.Tool_PollRate.Text)

        ' 100 is below 200 and "abc" is no number; each must leave the interval and menu text at
        ' 1000 and post the error, which is cleared first so it has to be new for each entry.
        For Each Entry As String In {"100", "abc"}
            Main.StatusStripTextBox.Text = ""
            EnterPollRate(Entry)
            Assert.Equal(1000, Main.Timer_Status.Interval)
            Assert.Equal("Rate (1000 mS)", Main.Tool_PollRate.Text)
            Assert.Equal("Invalid Polling Rate, must be a number in mS between 200-5000", Main.StatusStripTextBox.Text)
        Next
    End Sub
End Class

Public Class RegisterDetailTests
    Inherits FormMainTest

    <Fact>
    Public Sub StatusRegisterShowsItsBitsReadOnly()
        Adapter.Memory(Master, 5) = &H1
        ClickBox(Main.reg5)
        Assert.Equal("Status Register  (0x05, Read-Only)", Main.Reg_Detail_Frame.Text)
        Assert.Equal("Channel 1 is in Hi-Z Mode (0 - False, 1-True)", Main.Check_D0.Text)
        ' &H01 in register 5 sets bit 0, so D0 is checked; AutoCheck False keeps a click from
        ' changing a read-only bit.
        Assert.True(Main.Check_D0.Checked)
        Assert.False(Main.Check_D0.AutoCheck)
    End Sub

    <Fact>
    Public Sub ControlRegisterShowsItsBitsReadWrite()
        ClickBox(Main.lbl_reg12)
        Assert.Equal("Control Register  (0x0C, Read/Write)", Main.Reg_Detail_Frame.Text)
        Assert.Equal("RESET DEVICE", Main.Check_D7.Text)
        Assert.True(Main.Check_D7.AutoCheck And Main.Check_D7.Enabled)
        ' Reserved D6 stays disabled, while D7 can be ticked.
        Assert.False(Main.Check_D6.Enabled)     'Reserved

        ClickBox(Main.reg14)
        Assert.True(Main.Check_D0.Visible)
        ' Register 14 shows D0 but hides D1, whose bit has no description text.
        Assert.False(Main.Check_D1.Visible)     'no text
    End Sub

    <Fact>
    Public Sub TickingABitChangesTheControlRegister()
        ClickBox(Main.reg8)
        ' CheckBox has no PerformClick, so the click goes through OnClick; starting from 00,
        ' ticking D0 and D7 sets bits 0 and 7, giving "81".
        Raise(Main.Check_D0, "OnClick", EventArgs.Empty)
        Raise(Main.Check_D7, "OnClick", EventArgs.Empty)
        Assert.Equal("81", Main.reg8.Text)
    End Sub
End Class

Public Class ControlRegisterTests
    Inherits FormMainTest

    <Fact>
    Public Sub ApplyWritesOnlyTheChangedRegistersWithTheirTooltips()
        Main.Text_I2C.Text = ""
        Main.reg10.Text = "05"
        Main.reg13.Text = "0F"
        Assert.True(Main.Apply_Ctl_Changes.Enabled And Main.Cancel_Ctl_Changes.Enabled)
        ' Only the boxes edited since the last read are written, in subaddress order, and each log
        ' line carries the register's tooltip after the value.
        Main.Apply_Ctl_Changes.PerformClick()

        Assert.Equal({10, 13}, Logged("W"))
        Assert.Contains("W 0x0A - 0x05    ' Switching Frequency & Clip Select", Main.Text_I2C.Lines)
        Assert.Equal({5, &HF}, {Adapter.Memory(Master, 10), Adapter.Memory(Master, 13)})
        Assert.False(Main.Apply_Ctl_Changes.Enabled Or Main.Cancel_Ctl_Changes.Enabled)
    End Sub

    <Fact>
    Public Sub InvalidEntriesPutTheErrorOnTheStatusBarAndWriteNothing()
        Main.reg10.Text = "05"
        ' G1 is not hex, and one invalid box stops the whole apply, so the valid 05 in reg10 is
        ' not written either.
        Main.reg8.Text = "G1"
        Main.Apply_Ctl_Changes.PerformClick()
        Assert.Equal("Verify all control registers are valid hex values (0x00-0xFF) before applying", Main.StatusStripTextBox.Text)
        Assert.Equal(0, Adapter.Memory(Master, 10))

        ' "A" in the box keeps Apply disabled, and leaving the box posts a second error without
        ' writing register 8.
        Main.reg8.Text = "A"
        Assert.False(Main.Apply_Ctl_Changes.Enabled)
        Raise(Main.reg8, "OnLeave", EventArgs.Empty)
        Assert.Equal("Error - Control Registers must have valid hex value (0x00 - 0xFF)", Main.StatusStripTextBox.Text)
        Assert.Equal(0, Adapter.Memory(Master, 8))
    End Sub
End Class

Public Class ReadMenuTests
    Inherits FormMainTest

    <Fact>
    Public Sub EachReadItemReadsItsRegistersUnderItsTitle()
        Dim Items = {
            (Main.Tool_ReadFaultRegisters, "READ FAULT REGISTERS", {0, 1, 19}),
            (Main.Tool_ReadDiagnosticRegisters, "READ DIAGNOSTIC REGISTERS", {2, 3}),
            (Main.Tool_ReadStatusRegisters, "READ STATUS REGISTERS", {4, 5, 6, 7}),
            (Main.Tool_ReadControlRegisters, "READ CONTROL REGISTERS", {8, 9, 10, 11, 12, 13, 14, 15}),
            (Main.Tool_ReadAllRegisters, "READ ALL REGISTERS", {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 16, 19})}
        ' The log is cleared before each item so Logged sees only that item's reads; Read All
        ' skips 14 and 15 but reads 16 and 19.
        For Each Item In Items
            Main.Text_I2C.Text = ""
            Item.Item1.PerformClick()
            Assert.Equal("** " & Item.Item2 & " **", Main.Text_I2C.Lines(0))
            Assert.Equal(Item.Item3, Logged("R"))
        Next
    End Sub

    <Fact>
    Public Sub RevisionRegisterNamesTheRevision()
        Adapter.Memory(Master, 21) = &H51
        Main.Tool_ReadRevisionRegister.PerformClick()
        Adapter.Memory(Master, 21) = &H7
        Main.Tool_ReadRevisionRegister.PerformClick()
        ' Lines ends with an empty entry after the last line break, so Skip and Take pick the two
        ' lines before it: &H51 names a revision, &H07 does not.
        Assert.Equal({"** Revision C1 - October 2012 **", "** Revision couldn't be determined **"},
                     Main.Text_I2C.Lines.Skip(Main.Text_I2C.Lines.Length - 3).Take(2))
    End Sub
End Class

Public Class UtilityFunctionTests

    <Fact>
    Public Sub HexAndBinaryStringsConvertBothWays()
        ' A is 1010 and 5 is 0101, so A5 gives 10100101; 10000001 splits into 1000 and 0001,
        ' giving 81.
        Assert.Equal("10100101", Utility_Functions.HexStringToBinString("A5"))
        Assert.Equal("81", Utility_Functions.BinStringToHexString("10000001"))
    End Sub

    <Fact>
    Public Sub StringIsHexTakesUppercaseHexDigitsOnly()
        Assert.True(Utility_Functions.StringIsHex("0F"))
        Assert.False(Utility_Functions.StringIsHex(""))
        Assert.False(Utility_Functions.StringIsHex("0f"))
        Assert.False(Utility_Functions.StringIsHex("G"))
    End Sub

    <Fact>
    Public Sub TextEntriesLockToTheirLimits()
        Dim Entry = "300"
        ' An out-of-range entry returns False and is rewritten to the nearest limit, 300 to 255
        ' and 1FF to FF; with the fourth argument False, -1 stays as typed.
        Assert.False(Utility_Functions.ValidIntegerTextEntry(Entry, 0, 255))
        Assert.Equal("255", Entry)
        Entry = "-1"
        Assert.False(Utility_Functions.ValidIntegerTextEntry(Entry, 0, 255, False))
        Assert.Equal("-1", Entry)
        Entry = "200"
        Assert.True(Utility_Functions.ValidIntegerTextEntry(Entry, 200, 5000))
        Assert.False(Utility_Functions.ValidIntegerTextEntry("abc", 0, 255))
        Entry = "1FF"
        Assert.False(Utility_Functions.ValidHexTextEntry(Entry, 0, 255))
        Assert.Equal("FF", Entry)
    End Sub
End Class
