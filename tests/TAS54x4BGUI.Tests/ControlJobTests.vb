Imports Adapter = USBtoI2C.USBtoI2C
Imports Xunit

Public Class OutputControlTests
    Inherits FormMainTest

    <Fact>
    Public Sub PlayAllKeepsChannelsWithLoadFaultsOut()
        ' Register 2 gets bit 4 and register 3 bit 0; register 12 is preset before Main first
        ' opens the form, so it starts at &H20.
        Adapter.Memory(Master, 2) = &H10    'Ch2 load fault
        Adapter.Memory(Master, 3) = &H1     'Ch3 load fault
        Adapter.Memory(Master, 12) = &H20
        Main.Button_Play.PerformClick()
        ' &H26 differs from &H20 only in bits 1 and 2, the bits Play leaves set for the two
        ' channels with faults.
        Assert.Equal(&H26, Adapter.Memory(Master, 12))
        Assert.Contains("Channel 2 has a Load Fault, Not Started", Main.Text_I2C.Lines)
        Assert.Contains("Channel 3 has a Load Fault, Not Started", Main.Text_I2C.Lines)
        Assert.DoesNotContain("Channel 1 has a Load Fault, Not Started", Main.Text_I2C.Lines)
    End Sub

    <Fact>
    Public Sub MuteHiZAndResetWriteRegister12()
        Adapter.Memory(Master, 12) = &H20
        ' Each click starts from the value the previous one left: mute sets bit 4 (&H20 to &H30),
        ' Hi-Z adds bits 0-3 (&H3F), and reset sets bit 7 and clears bit 5 (&H9F), so the order of
        ' clicks matters.
        Main.Toolbar_MuteAll.PerformClick()
        Assert.Equal(&H30, Adapter.Memory(Master, 12))
        Main.Toolbar_HiZAll.PerformClick()
        Assert.Equal(&H3F, Adapter.Memory(Master, 12))
        Main.Button_Reset.PerformClick()
        Assert.Equal(&H9F, Adapter.Memory(Master, 12))
    End Sub

    <Fact>
    Public Sub LoadDiagReadsRegister7UntilItReadsZeroOrFails()
        Adapter.Memory(Master, 7) = &HF
        Main.Text_I2C.Text = ""
        ' PerformClick does not return until the diagnostics loop ends, and the loop ends only
        ' once register 7 reads zero, so this task clears it from another thread after 300 ms.
        Using Finish = Threading.Tasks.Task.Delay(300).ContinueWith(Sub() Adapter.Memory(Master, 7) = 0)
            Main.Button_LoadDiag.PerformClick()
        End Using
        Assert.Equal(&H5F, Adapter.Memory(Master, 11))
        Assert.Equal({11}, Logged("W"))
        Assert.Contains("Diagnostics Finished", Main.Text_I2C.Text)
        ' Only the text after "in a loop" is searched, so a dot has to follow that message, not
        ' just appear anywhere in the log.
        Assert.Contains(".", Main.Text_I2C.Text.Substring(Main.Text_I2C.Text.IndexOf("in a loop")))
        Assert.Equal("00", Main.reg7.Text)

        ' A device that stops answering ends the loop at once; plugging it back in after 3 s only
        ' frees a loop that would wait on.
        Adapter.Plugged = False
        Using Replug As New Threading.CancellationTokenSource
            ' OnlyOnRanToCompletion stops the cancelled delay from plugging the adapter back in,
            ' so Plugged still False shows the click returned on the failed read before 3 s
            ' passed.
            Threading.Tasks.Task.Delay(3000, Replug.Token).ContinueWith(Sub() Adapter.Plugged = True,
                                                                        Threading.Tasks.TaskContinuationOptions.OnlyOnRanToCompletion)
            Main.Button_LoadDiag.PerformClick()
            Replug.Cancel()
        End Using
        Assert.False(Adapter.Plugged)
    End Sub
End Class

Public Class I2CLogTests
    Inherits FormMainTest

    <Fact>
    Public Sub LogEnabledWidensAndNarrowsTheWindow()
        Main.Tool_LogEnabled.PerformClick()
        Assert.Equal(675, Main.Width)
        Main.Tool_LogEnabled.PerformClick()
        Assert.Equal(950, Main.Width)
    End Sub

    <Fact>
    Public Sub ShowItemsFilterTheLogAndClearEmptiesIt()
        ' After these two clicks, neither the reads made by ReadControlRegisters nor comment lines
        ' reach the log, only the crosstalk write; Lines ends with an empty entry after the final
        ' line break.
        Main.Tool_ShowI2CReads.PerformClick()
        Main.Tool_ShowComments.PerformClick()
        Main.Text_I2C.Text = ""
        Main.Tool_ReadControlRegisters.PerformClick()
        Main.Tool_XtalkEnhance.PerformClick()
        Assert.Equal({"W 0x10 - 0x05", ""}, Main.Text_I2C.Lines)

        ' With writes hidden too, the second crosstalk click adds nothing and the log stays as it
        ' was.
        Main.Tool_ShowI2CWrites.PerformClick()
        Main.Tool_XtalkEnhance.PerformClick()
        Assert.Equal({"W 0x10 - 0x05", ""}, Main.Text_I2C.Lines)

        Main.Tool_ClearI2CLog.PerformClick()
        Assert.Equal("", Main.Text_I2C.Text)
    End Sub
End Class

Public Class OptionTests
    Inherits FormMainTest

    <Fact>
    Public Sub CrosstalkClipAndFoldbackWriteTheirRegisters()
        Main.Tool_XtalkEnhance.PerformClick()
        Assert.Equal(&H5, Adapter.Memory(Master, 16))
        ' Each click toggles register 16 (0x10) between &H5 and &H1.
        Main.Tool_XtalkEnhance.PerformClick()
        Assert.Equal(&H1, Adapter.Memory(Master, 16))

        Main.Tool_ClipEnable.PerformClick()
        Assert.Equal({15, 1}, {Adapter.Memory(Master, &H17), Adapter.Memory(Master, &H76)})
        Main.Tool_ClipEnable.PerformClick()
        Assert.Equal(0, Adapter.Memory(Master, &H76))

        Main.Tool_TFBK.PerformClick()
        Assert.Equal({&HF, &H18}, {Adapter.Memory(Master, 23), Adapter.Memory(Master, 99)})
        ' The second click clears bit 3 of register 99, turning &H18 into &H10.
        Main.Tool_TFBK.PerformClick()
        Assert.Equal(&H10, Adapter.Memory(Master, 99))

        Assert.Equal({"Clipping Disabled", "Clipping Enabled", "Thermal Foldback Disabled", "Thermal Foldback Enabled"},
                     Main.Text_I2C.Lines.Where(Function(Line) Line.StartsWith("Clipping") Or Line.StartsWith("Thermal")))
        Assert.True(Main.Timer_Status.Enabled)
    End Sub
End Class
