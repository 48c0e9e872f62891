' Builds the main window of a register editor that talks to a device over a USB-to-I2C adapter.
' The constructor first fills three bit-description tables, one per device variant, before any
' designer control exists. Each table has NumRegisters rows of eight labels, indexed by register
' number and bit position. It then creates the controls and groups them into the Regs_Current,
' Reg_Detail and Status_Ch arrays, opens the adapter through OpenUSBtoI2C and, if a connection is
' reported, reads registers 0 through 19 from the device at I2C_DevAddr_Master. Finally it copies
' the shown register text into Regs_Old for cancelling, resets the apply and cancel buttons,
' refreshes status and simulates a click on reg0.
Imports USBtoI2C

Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One-element byte buffer: VB's upper-bound syntax makes (0) a single slot at index 0, not an
    ''' empty array. Nothing in this file reads or writes it.
    ''' </summary>
    Dim I2C_Data(0) As Byte
    ''' <summary>
    ''' Snapshot of each register's displayed text, one slot per register (0 to NumRegisters - 1).
    ''' The constructor fills indices 0 through 19 from Regs_Current, so it relies on NumRegisters
    ''' being at least 20. The snapshot is the state a cancel returns to.
    ''' </summary>
    Dim Regs_Old(NumRegisters - 1) As String
    ''' <summary>
    ''' A single shared EventArgs instance, reused when the status tick handler is called directly
    ''' from code instead of by a timer. This avoids allocating a new argument object for each
    ''' manual call.
    ''' </summary>
    Dim TmrEvntArgs As System.EventArgs = New System.EventArgs
    ''' <summary>
    ''' Stays False until InitializeComponent has returned in the constructor, so while the
    ''' designer-generated controls are being created and their initial events may fire, this flag
    ''' still reads False.
    ''' </summary>
    Dim Initialized As Boolean = False
    ''' <summary>
    ''' Index of the register picked in the overview. It starts at 0, matching the simulated click
    ''' on reg0 at the end of the constructor.
    ''' </summary>
    Dim SelectedReg As Integer = 0

    '***************************************************************************
    'Primary Initialization
    Public Sub New()

        ' Allocates the table as a rectangular (register, bit) array with NumRegisters rows and 8
        ' columns, because VB array bounds are upper indices. Rows 0 through 19 are assigned
        ' below, so NumRegisters below 20 would throw IndexOutOfRangeException during
        ' construction. Any row above 19 keeps Nothing in every cell. Each cell is plain display
        ' text for one bit; nothing here encodes or checks register values.
        RegisterDetailTextTAS5412 = New String(NumRegisters - 1, 7) {}
        ' Row 0 lists a device-wide summary, one label per bit. This row's labels are the same in
        ' all three tables; later rows differ by variant.
        RegisterDetailTextTAS5412(0, 0) = "Over Temperature Warning"
        RegisterDetailTextTAS5412(0, 1) = "DC Offset On Any Channel"
        RegisterDetailTextTAS5412(0, 2) = "Over Current Shutdown"
        RegisterDetailTextTAS5412(0, 3) = "Over Temperature Shutdown"
        RegisterDetailTextTAS5412(0, 4) = "Charge Pump Under Voltage"
        RegisterDetailTextTAS5412(0, 5) = "AVDD Under Voltage"
        RegisterDetailTextTAS5412(0, 6) = "PVDD Under Voltage"
        RegisterDetailTextTAS5412(0, 7) = "PVDD Over Voltage"
        ' This table describes a two-channel layout. Channel-specific flags occupy only bits 1, 2,
        ' 5 and 6 of registers 1 and 5 through 7, and the other positions are labelled Reserved.
        ' The four-channel tables use bits 0 to 3 and 4 to 7 of the same rows instead.
        RegisterDetailTextTAS5412(1, 0) = "Reserved"
        RegisterDetailTextTAS5412(1, 1) = "Channel 1 Over Current Shutdown"
        RegisterDetailTextTAS5412(1, 2) = "Channel 2 Over Current Shutdown"
        RegisterDetailTextTAS5412(1, 3) = "Reserved"
        RegisterDetailTextTAS5412(1, 4) = "Reserved"
        RegisterDetailTextTAS5412(1, 5) = "Channel 1 DC Offset"
        RegisterDetailTextTAS5412(1, 6) = "Channel 2 DC Offset"
        RegisterDetailTextTAS5412(1, 7) = "Reserved"
        ' Register 2 carries only channel 1's four load-fault flags, in bits 4 to 7, while
        ' register 3 carries channel 2's in bits 0 to 3. The four-channel tables instead pack
        ' channels 1 and 2 into register 2 and channels 3 and 4 into register 3.
        RegisterDetailTextTAS5412(2, 0) = "Reserved"
        RegisterDetailTextTAS5412(2, 1) = "Reserved"
        RegisterDetailTextTAS5412(2, 2) = "Reserved"
        RegisterDetailTextTAS5412(2, 3) = "Reserved"
        RegisterDetailTextTAS5412(2, 4) = "Output Short to Ground Channel 1"
        RegisterDetailTextTAS5412(2, 5) = "Output Short to PVDD Channel 1"
        RegisterDetailTextTAS5412(2, 6) = "Shorted Load Channel 1"
        RegisterDetailTextTAS5412(2, 7) = "Open Load Channel 1"
        RegisterDetailTextTAS5412(3, 0) = "Output Short to Ground Channel 2"
        RegisterDetailTextTAS5412(3, 1) = "Output Short to PVDD Channel 2"
        RegisterDetailTextTAS5412(3, 2) = "Shorted Load Channel 2"
        RegisterDetailTextTAS5412(3, 3) = "Open Load Channel 2"
        RegisterDetailTextTAS5412(3, 4) = "Reserved"
        RegisterDetailTextTAS5412(3, 5) = "Reserved"
        RegisterDetailTextTAS5412(3, 6) = "Reserved"
        RegisterDetailTextTAS5412(3, 7) = "Reserved"
        RegisterDetailTextTAS5412(4, 0) = "PVDD Over Voltage Fault"
        RegisterDetailTextTAS5412(4, 1) = "PVDD Under Voltage Fault"
        RegisterDetailTextTAS5412(4, 2) = "AVDD Analog Voltage Fault"
        RegisterDetailTextTAS5412(4, 3) = "Charge Pump Voltage Fault"
        RegisterDetailTextTAS5412(4, 4) = "Over Temperature Shutdown"
        RegisterDetailTextTAS5412(4, 5) = "Over Temp Warning"
        ' Bits 6 and 7 of register 4 are labelled as one two-bit field. The label itself lists
        ' which combination means each level, so the detail view shows the encoding next to each
        ' bit.
        RegisterDetailTextTAS5412(4, 6) = "OTW Bit 0: (01) - Level 1, (10) - Level 2, (11) - Level 3"
        RegisterDetailTextTAS5412(4, 7) = "OTW Bit 1: (01) - Level 1, (10) - Level 2, (11) - Level 3"
        RegisterDetailTextTAS5412(5, 0) = "Reserved"
        RegisterDetailTextTAS5412(5, 1) = "Channel 1 is in Hi-Z Mode (0 - False, 1-True)"
        RegisterDetailTextTAS5412(5, 2) = "Channel 2 is in Hi-Z Mode (0 - False, 1-True)"
        RegisterDetailTextTAS5412(5, 3) = "Reserved"
        RegisterDetailTextTAS5412(5, 4) = "Reserved"
        RegisterDetailTextTAS5412(5, 5) = "Channel 1 is in Low-Low Mode"
        RegisterDetailTextTAS5412(5, 6) = "Channel 2 is in Low-Low Mode"
        RegisterDetailTextTAS5412(5, 7) = "Reserved"
        RegisterDetailTextTAS5412(6, 0) = "Reserved"
        RegisterDetailTextTAS5412(6, 1) = "Channel 1 is in Play Mode"
        RegisterDetailTextTAS5412(6, 2) = "Channel 2 is in Play Mode"
        RegisterDetailTextTAS5412(6, 3) = "Reserved"
        RegisterDetailTextTAS5412(6, 4) = "Reserved"
        RegisterDetailTextTAS5412(6, 5) = "Channel 1 is in Mute Mode"
        RegisterDetailTextTAS5412(6, 6) = "Channel 2 is in Mute Mode"
        RegisterDetailTextTAS5412(6, 7) = "Reserved"
        RegisterDetailTextTAS5412(7, 0) = "Reserved"
        RegisterDetailTextTAS5412(7, 1) = "Channel 1 is in Diagnostics Mode"
        RegisterDetailTextTAS5412(7, 2) = "Channel 2 is in Diagnostics Mode"
        RegisterDetailTextTAS5412(7, 3) = "Reserved"
        RegisterDetailTextTAS5412(7, 4) = "Reserved"
        RegisterDetailTextTAS5412(7, 5) = "Channel 1 is in Over Temperature Foldback"
        RegisterDetailTextTAS5412(7, 6) = "Channel 2 is in Over Temperature Foldback"
        RegisterDetailTextTAS5412(7, 7) = "Reserved"
        RegisterDetailTextTAS5412(8, 0) = "Reserved"
        RegisterDetailTextTAS5412(8, 1) = "Reserved"
        ' Each channel's gain is a two-bit field split over two adjacent labels. Here channel 1
        ' uses bits 2 and 3 of register 8 and channel 2 bits 4 and 5, and the level for each
        ' pattern is written inside the label text.
        RegisterDetailTextTAS5412(8, 2) = "Set Channel 1 Gain Bit 0: (00) - 12dB, (01) - 20dB"
        RegisterDetailTextTAS5412(8, 3) = "Set Channel 1 Gain Bit 1: (10) - 26dB, (11) - 32dB"
        RegisterDetailTextTAS5412(8, 4) = "Set Channel 2 Gain Bit 0: (00) - 12dB, (01) - 20dB"
        RegisterDetailTextTAS5412(8, 5) = "Set Channel 2 Gain Bit 1: (10) - 26dB, (11) - 32dB"
        RegisterDetailTextTAS5412(8, 6) = "Reserved"
        RegisterDetailTextTAS5412(8, 7) = "Reserved"
        RegisterDetailTextTAS5412(9, 0) = "Reserved"
        RegisterDetailTextTAS5412(9, 1) = "Reserved"
        RegisterDetailTextTAS5412(9, 2) = "Reserved"
        RegisterDetailTextTAS5412(9, 3) = "Reserved"
        RegisterDetailTextTAS5412(9, 4) = "Reserved"
        RegisterDetailTextTAS5412(9, 5) = "Set Channel 1 Current Limit (0 - Level 1, 1 - Level 2)"
        RegisterDetailTextTAS5412(9, 6) = "Set Channel 2 Current Limit (0 - Level 1, 1 - Level 2)"
        RegisterDetailTextTAS5412(9, 7) = "Reserved"
        ' Register 10 mixes several fields: bits 0 and 1 form the Fsw pair, bits 2 and 3 form the
        ' Clip_OTW pair, and bits 4 to 6 are single flags. The pair labels describe their combined
        ' patterns only in text; no code here decodes them.
        RegisterDetailTextTAS5412(10, 0) = "Fsw Bit 0"
        RegisterDetailTextTAS5412(10, 1) = "Fsw Bit 1: (01) - 417kHz, (00) - 500kHz, (10) 357kHz"
        RegisterDetailTextTAS5412(10, 2) = "Clip_OTW pin bit 0: Reports (01) - Clip Detect only, (10) - OTW only"
        RegisterDetailTextTAS5412(10, 3) = "Clip_OTW pin bit 1: Reports (00) - Tweeter Detection only"
        RegisterDetailTextTAS5412(10, 4) = "Hardstop All Channels (Hi-Z, no ramp)"
        RegisterDetailTextTAS5412(10, 5) = "180 degree phase between adjacent channels set"
        RegisterDetailTextTAS5412(10, 6) = "Send/Receive Sync Pulse"
        RegisterDetailTextTAS5412(10, 7) = "Reserved"
        RegisterDetailTextTAS5412(11, 0) = "Reserved"
        RegisterDetailTextTAS5412(11, 1) = "Enable Channel 1 Load Open or Short Diagnostics"
        RegisterDetailTextTAS5412(11, 2) = "Enable Channel 2 Load Open or Short Diagnostics"
        RegisterDetailTextTAS5412(11, 3) = "Reserved"
        RegisterDetailTextTAS5412(11, 4) = "Enable DC Detect Shutdown on all channels"
        RegisterDetailTextTAS5412(11, 5) = "Enable Tweeter Detection Mode (Hi-Z Only)"
        RegisterDetailTextTAS5412(11, 6) = "Set Oscillator Mode (Hi-Z Only: 0 - Slave, 1 - Master)"
        RegisterDetailTextTAS5412(11, 7) = "Enable clock output on OSC_SYNC pin (Master Mode Hi-Z Only)"
        RegisterDetailTextTAS5412(12, 0) = "Reserved"
        RegisterDetailTextTAS5412(12, 1) = "Set Channel 1 Mode (0 - Switching, 1 - HiZ)"
        RegisterDetailTextTAS5412(12, 2) = "Set Channel 2 Mode (0 - Switching, 1 - HiZ)"
        RegisterDetailTextTAS5412(12, 3) = "Reserved"
        RegisterDetailTextTAS5412(12, 4) = "Set All Channels to: Play Mode (0), Mute Mode(1)"
        RegisterDetailTextTAS5412(12, 5) = "Reserved"
        RegisterDetailTextTAS5412(12, 6) = "Reserved"
        ' Bit 7 of register 12 is labelled RESET DEVICE in capitals, which sets it apart from the
        ' other labels in the detail view.
        RegisterDetailTextTAS5412(12, 7) = "RESET DEVICE"
        RegisterDetailTextTAS5412(13, 0) = "Reserved"
        RegisterDetailTextTAS5412(13, 1) = "Enable Channel 1 Low-Low (valid if Ch is switching)"
        RegisterDetailTextTAS5412(13, 2) = "Enable Channel 2 Low-Low (valid if Ch is switching)"
        RegisterDetailTextTAS5412(13, 3) = "Reserved"
        RegisterDetailTextTAS5412(13, 4) = "Reserved"
        RegisterDetailTextTAS5412(13, 5) = "Reserved"
        RegisterDetailTextTAS5412(13, 6) = "Reserved"
        RegisterDetailTextTAS5412(13, 7) = "Reserved"
        ' Registers 0x0E and 0x0F get only a name in column 0, and their other seven bits are
        ' assigned empty strings. That way every cell of these rows holds a String instead of
        ' being left as Nothing.
        RegisterDetailTextTAS5412(14, 0) = "Reg0x0E"
        RegisterDetailTextTAS5412(14, 1) = ""
        RegisterDetailTextTAS5412(14, 2) = ""
        RegisterDetailTextTAS5412(14, 3) = ""
        RegisterDetailTextTAS5412(14, 4) = ""
        RegisterDetailTextTAS5412(14, 5) = ""
        RegisterDetailTextTAS5412(14, 6) = ""
        RegisterDetailTextTAS5412(14, 7) = ""
        RegisterDetailTextTAS5412(15, 0) = "Reg0x0F"
        RegisterDetailTextTAS5412(15, 1) = ""
        RegisterDetailTextTAS5412(15, 2) = ""
        RegisterDetailTextTAS5412(15, 3) = ""
        RegisterDetailTextTAS5412(15, 4) = ""
        RegisterDetailTextTAS5412(15, 5) = ""
        RegisterDetailTextTAS5412(15, 6) = ""
        RegisterDetailTextTAS5412(15, 7) = ""
        ' Register 16's two lowest bits are labelled as the low and high halves of one DC-detect
        ' setting. Both labels repeat the full list of threshold patterns so either bit shows it.
        RegisterDetailTextTAS5412(16, 0) = "DC Detect LSB: (00 - 0.8V, 01 - 1.6V, 10 - 2.4V)"
        RegisterDetailTextTAS5412(16, 1) = "DC Detect MSB: (00 - 0.8V, 01 - 1.6V, 10 - 2.4V)"
        RegisterDetailTextTAS5412(16, 2) = "Enable Crosstalk Enhancement"
        RegisterDetailTextTAS5412(16, 3) = "Add 20mS delay between Load Diagnostic phases"
        RegisterDetailTextTAS5412(16, 4) = "Short to Power and Ground Load Diagnostic takes 4x longer"
        RegisterDetailTextTAS5412(16, 5) = "Reserved"
        RegisterDetailTextTAS5412(16, 6) = "Reserved"
        RegisterDetailTextTAS5412(16, 7) = "Slower Common Mode ramp down from Mute"
        ' Registers 0x11 and 0x12 follow the same placeholder pattern as 0x0E and 0x0F: a name in
        ' bit 0 and empty strings elsewhere.
        RegisterDetailTextTAS5412(17, 0) = "Reg0x11"
        RegisterDetailTextTAS5412(17, 1) = ""
        RegisterDetailTextTAS5412(17, 2) = ""
        RegisterDetailTextTAS5412(17, 3) = ""
        RegisterDetailTextTAS5412(17, 4) = ""
        RegisterDetailTextTAS5412(17, 5) = ""
        RegisterDetailTextTAS5412(17, 6) = ""
        RegisterDetailTextTAS5412(17, 7) = ""
        RegisterDetailTextTAS5412(18, 0) = "Reg0x12"
        RegisterDetailTextTAS5412(18, 1) = ""
        RegisterDetailTextTAS5412(18, 2) = ""
        RegisterDetailTextTAS5412(18, 3) = ""
        RegisterDetailTextTAS5412(18, 4) = ""
        RegisterDetailTextTAS5412(18, 5) = ""
        RegisterDetailTextTAS5412(18, 6) = ""
        RegisterDetailTextTAS5412(18, 7) = ""
        ' Register 19 holds per-channel over-temperature flags. This table uses bits 1, 2, 5 and 6
        ' for its two channels, matching the layout of registers 1 and 5 through 7.
        RegisterDetailTextTAS5412(19, 0) = "Reserved"
        RegisterDetailTextTAS5412(19, 1) = "Over-Temp Foldback Ch1"
        RegisterDetailTextTAS5412(19, 2) = "Over-Temp Foldback Ch2"
        RegisterDetailTextTAS5412(19, 3) = "Reserved"
        RegisterDetailTextTAS5412(19, 4) = "Reserved"
        RegisterDetailTextTAS5412(19, 5) = "Over-Temp Shutdown Ch1"
        RegisterDetailTextTAS5412(19, 6) = "Over-Temp Shutdown Ch2"
        RegisterDetailTextTAS5412(19, 7) = "Reserved"


        ' Second table, with the same shape and row count as the first, for the four-channel
        ' layout. Here every channel-indexed register packs channels 1 to 4 into bits 0 to 3 or
        ' bits 4 to 7, so far fewer cells are Reserved.
        RegisterDetailTextTAS5414B = New String(NumRegisters - 1, 7) {}
        RegisterDetailTextTAS5414B(0, 0) = "Over Temperature Warning"
        RegisterDetailTextTAS5414B(0, 1) = "DC Offset On Any Channel"
        RegisterDetailTextTAS5414B(0, 2) = "Over Current Shutdown"
        RegisterDetailTextTAS5414B(0, 3) = "Over Temperature Shutdown"
        RegisterDetailTextTAS5414B(0, 4) = "Charge Pump Under Voltage"
        RegisterDetailTextTAS5414B(0, 5) = "AVDD Under Voltage"
        RegisterDetailTextTAS5414B(0, 6) = "PVDD Under Voltage"
        RegisterDetailTextTAS5414B(0, 7) = "PVDD Over Voltage"
        ' Register 1 splits into two four-bit groups: over-current flags for channels 1 to 4 in
        ' bits 0 to 3, then DC-offset flags for the same channels in bits 4 to 7. For example, the
        ' DC-offset label for channel 3 sits in bit 6.
        RegisterDetailTextTAS5414B(1, 0) = "Channel 1 Over Current Shutdown"
        RegisterDetailTextTAS5414B(1, 1) = "Channel 2 Over Current Shutdown"
        RegisterDetailTextTAS5414B(1, 2) = "Channel 3 Over Current Shutdown"
        RegisterDetailTextTAS5414B(1, 3) = "Channel 4 Over Current Shutdown"
        RegisterDetailTextTAS5414B(1, 4) = "Channel 1 DC Offset"
        RegisterDetailTextTAS5414B(1, 5) = "Channel 2 DC Offset"
        RegisterDetailTextTAS5414B(1, 6) = "Channel 3 DC Offset"
        RegisterDetailTextTAS5414B(1, 7) = "Channel 4 DC Offset"
        ' Each channel has four load-fault flags, so two channels fit in one register. Channel 1
        ' takes bits 0 to 3 of register 2, and channel 4 ends up in bits 4 to 7 of register 3.
        RegisterDetailTextTAS5414B(2, 0) = "Output Short to Ground Channel 1"
        RegisterDetailTextTAS5414B(2, 1) = "Output Short to PVDD Channel 1"
        RegisterDetailTextTAS5414B(2, 2) = "Shorted Load Channel 1"
        RegisterDetailTextTAS5414B(2, 3) = "Open Load Channel 1"
        RegisterDetailTextTAS5414B(2, 4) = "Output Short to Ground Channel 2"
        RegisterDetailTextTAS5414B(2, 5) = "Output Short to PVDD Channel 2"
        RegisterDetailTextTAS5414B(2, 6) = "Shorted Load Channel 2"
        RegisterDetailTextTAS5414B(2, 7) = "Open Load Channel 2"
        RegisterDetailTextTAS5414B(3, 0) = "Output Short to Ground Channel 3"
        RegisterDetailTextTAS5414B(3, 1) = "Output Short to PVDD Channel 3"
        RegisterDetailTextTAS5414B(3, 2) = "Shorted Load Channel 3"
        RegisterDetailTextTAS5414B(3, 3) = "Open Load Channel 3"
        RegisterDetailTextTAS5414B(3, 4) = "Output Short to Ground Channel 4"
        RegisterDetailTextTAS5414B(3, 5) = "Output Short to PVDD Channel 4"
        RegisterDetailTextTAS5414B(3, 6) = "Shorted Load Channel 4"
        RegisterDetailTextTAS5414B(3, 7) = "Open Load Channel 4"
        RegisterDetailTextTAS5414B(4, 0) = "PVDD Over Voltage Fault"
        RegisterDetailTextTAS5414B(4, 1) = "PVDD Under Voltage Fault"
        RegisterDetailTextTAS5414B(4, 2) = "AVDD Analog Voltage Fault"
        RegisterDetailTextTAS5414B(4, 3) = "Charge Pump Voltage Fault"
        RegisterDetailTextTAS5414B(4, 4) = "Over Temperature Shutdown"
        RegisterDetailTextTAS5414B(4, 5) = "Over Temp Warning"
        ' Unlike the first table, these two bits carry no encoding text, so the detail view shows
        ' only their names for this variant.
        RegisterDetailTextTAS5414B(4, 6) = "OTW Bit 0"
        RegisterDetailTextTAS5414B(4, 7) = "OTW Bit 1"
        RegisterDetailTextTAS5414B(5, 0) = "Channel 1 is in Hi-Z Mode (0 - False, 1-True)"
        RegisterDetailTextTAS5414B(5, 1) = "Channel 2 is in Hi-Z Mode (0 - False, 1-True)"
        RegisterDetailTextTAS5414B(5, 2) = "Channel 3 is in Hi-Z Mode (0 - False, 1-True)"
        RegisterDetailTextTAS5414B(5, 3) = "Channel 4 is in Hi-Z Mode (0 - False, 1-True)"
        RegisterDetailTextTAS5414B(5, 4) = "Channel 1 is in Low-Low Mode"
        RegisterDetailTextTAS5414B(5, 5) = "Channel 2 is in Low-Low Mode"
        RegisterDetailTextTAS5414B(5, 6) = "Channel 3 is in Low-Low Mode"
        RegisterDetailTextTAS5414B(5, 7) = "Channel 4 is in Low-Low Mode"
        RegisterDetailTextTAS5414B(6, 0) = "Channel 1 is in Play Mode"
        RegisterDetailTextTAS5414B(6, 1) = "Channel 2 is in Play Mode"
        RegisterDetailTextTAS5414B(6, 2) = "Channel 3 is in Play Mode"
        RegisterDetailTextTAS5414B(6, 3) = "Channel 4 is in Play Mode"
        RegisterDetailTextTAS5414B(6, 4) = "Channel 1 is in Mute Mode"
        RegisterDetailTextTAS5414B(6, 5) = "Channel 2 is in Mute Mode"
        RegisterDetailTextTAS5414B(6, 6) = "Channel 3 is in Mute Mode"
        RegisterDetailTextTAS5414B(6, 7) = "Channel 4 is in Mute Mode"
        RegisterDetailTextTAS5414B(7, 0) = "Channel 1 is in Diagnostics Mode"
        RegisterDetailTextTAS5414B(7, 1) = "Channel 2 is in Diagnostics Mode"
        RegisterDetailTextTAS5414B(7, 2) = "Channel 3 is in Diagnostics Mode"
        RegisterDetailTextTAS5414B(7, 3) = "Channel 4 is in Diagnostics Mode"
        ' In this table the upper half of register 7 is Reserved, while the first and third tables
        ' use it for per-channel foldback status.
        RegisterDetailTextTAS5414B(7, 4) = "Reserved"
        RegisterDetailTextTAS5414B(7, 5) = "Reserved"
        RegisterDetailTextTAS5414B(7, 6) = "Reserved"
        RegisterDetailTextTAS5414B(7, 7) = "Reserved"
        ' The gain pairs for four channels fill all eight bits of register 8: channel n uses bits
        ' 2(n-1) and 2(n-1)+1. For example, channel 3 uses bits 4 and 5, and channel 4 uses bits 6
        ' and 7.
        RegisterDetailTextTAS5414B(8, 0) = "Set Channel 1 Gain Bit 0: (00) - 12dB, (01) - 20dB"
        RegisterDetailTextTAS5414B(8, 1) = "Set Channel 1 Gain Bit 1: (10) - 26dB, (11) - 32dB"
        RegisterDetailTextTAS5414B(8, 2) = "Set Channel 2 Gain Bit 0: (00) - 12dB, (01) - 20dB"
        RegisterDetailTextTAS5414B(8, 3) = "Set Channel 2 Gain Bit 1: (10) - 26dB, (11) - 32dB"
        RegisterDetailTextTAS5414B(8, 4) = "Set Channel 3 Gain Bit 0: (00) - 12dB, (01) - 20dB"
        RegisterDetailTextTAS5414B(8, 5) = "Set Channel 3 Gain Bit 1: (10) - 26dB, (11) - 32dB"
        RegisterDetailTextTAS5414B(8, 6) = "Set Channel 4 Gain Bit 0: (00) - 12dB, (01) - 20dB"
        RegisterDetailTextTAS5414B(8, 7) = "Set Channel 4 Gain Bit 1: (10) - 26dB, (11) - 32dB"
        RegisterDetailTextTAS5414B(9, 0) = "Reserved"
        RegisterDetailTextTAS5414B(9, 1) = "Reserved"
        RegisterDetailTextTAS5414B(9, 2) = "Reserved"
        RegisterDetailTextTAS5414B(9, 3) = "Reserved"
        ' Current-limit selection is one bit per channel, in bits 4 to 7, so bit 4 is channel 1
        ' and bit 7 is channel 4.
        RegisterDetailTextTAS5414B(9, 4) = "Set Channel 1 Current Limit (0 - Level 1, 1 - Level 2)"
        RegisterDetailTextTAS5414B(9, 5) = "Set Channel 2 Current Limit (0 - Level 1, 1 - Level 2)"
        RegisterDetailTextTAS5414B(9, 6) = "Set Channel 3 Current Limit (0 - Level 1, 1 - Level 2)"
        RegisterDetailTextTAS5414B(9, 7) = "Set Channel 4 Current Limit (0 - Level 1, 1 - Level 2)"
        RegisterDetailTextTAS5414B(10, 0) = "Fsw Bit 0"
        RegisterDetailTextTAS5414B(10, 1) = "Fsw Bit 1: (01) - 417kHz, (00) - 500kHz, (10) 357kHz"
        RegisterDetailTextTAS5414B(10, 2) = "Clip_OTW pin bit 0: (01) - reports Clip Detect only, (10) - reports OTW only"
        RegisterDetailTextTAS5414B(10, 3) = "Clip_OTW pin bit 1: (00) - reports Tweeter Detection only"
        RegisterDetailTextTAS5414B(10, 4) = "Hardstop All Channels (Hi-Z, no ramp)"
        RegisterDetailTextTAS5414B(10, 5) = "180 degree phase between adjacent channels set"
        RegisterDetailTextTAS5414B(10, 6) = "Send/Receive Sync Pulse"
        ' Bit 7 of register 10 is labelled here but Reserved in the first table. This is one of
        ' the cells where the variants really differ, and the table chosen decides which text the
        ' user sees.
        RegisterDetailTextTAS5414B(10, 7) = "Report Channel Over-Temperature to /CLIP_OTW Pin"
        RegisterDetailTextTAS5414B(11, 0) = "Enable Channel 1 Load Open or Short Diagnostics"
        RegisterDetailTextTAS5414B(11, 1) = "Enable Channel 2 Load Open or Short Diagnostics"
        RegisterDetailTextTAS5414B(11, 2) = "Enable Channel 3 Load Open or Short Diagnostics"
        RegisterDetailTextTAS5414B(11, 3) = "Enable Channel 4 Load Open or Short Diagnostics"
        RegisterDetailTextTAS5414B(11, 4) = "Enable DC Detect Shutdown on all channels"
        RegisterDetailTextTAS5414B(11, 5) = "Enable Tweeter Detection Mode (Hi-Z Only)"
        RegisterDetailTextTAS5414B(11, 6) = "Set Oscillator Mode (Hi-Z Only: 0 - Slave, 1 - Master)"
        RegisterDetailTextTAS5414B(11, 7) = "Enable clock output on OSC_SYNC pin (Master Mode Hi-Z Only)"
        RegisterDetailTextTAS5414B(12, 0) = "Set Channel 1 Mode (0 - Switching, 1 - HiZ)"
        RegisterDetailTextTAS5414B(12, 1) = "Set Channel 2 Mode (0 - Switching, 1 - HiZ)"
        RegisterDetailTextTAS5414B(12, 2) = "Set Channel 3 Mode (0 - Switching, 1 - HiZ)"
        RegisterDetailTextTAS5414B(12, 3) = "Set Channel 4 Mode (0 - Switching, 1 - HiZ)"
        RegisterDetailTextTAS5414B(12, 4) = "Set All Channels to: Play Mode (0), Mute Mode(1)"
        RegisterDetailTextTAS5414B(12, 5) = "Reserved"
        RegisterDetailTextTAS5414B(12, 6) = "Reserved"
        RegisterDetailTextTAS5414B(12, 7) = "RESET DEVICE"
        RegisterDetailTextTAS5414B(13, 0) = "Enable Channel 1 Low-Low (valid if Ch is switching)"
        RegisterDetailTextTAS5414B(13, 1) = "Enable Channel 2 Low-Low (valid if Ch is switching)"
        RegisterDetailTextTAS5414B(13, 2) = "Enable Channel 3 Low-Low (valid if Ch is switching)"
        RegisterDetailTextTAS5414B(13, 3) = "Enable Channel 4 Low-Low (valid if Ch is switching)"
        RegisterDetailTextTAS5414B(13, 4) = "Reserved"
        RegisterDetailTextTAS5414B(13, 5) = "Reserved"
        RegisterDetailTextTAS5414B(13, 6) = "Reserved"
        RegisterDetailTextTAS5414B(13, 7) = "Reserved"
        ' Placeholder rows again: a register name in bit 0 and empty strings in bits 1 to 7, the
        ' same as in the first table.
        RegisterDetailTextTAS5414B(14, 0) = "Reg0x0E"
        RegisterDetailTextTAS5414B(14, 1) = ""
        RegisterDetailTextTAS5414B(14, 2) = ""
        RegisterDetailTextTAS5414B(14, 3) = ""
        RegisterDetailTextTAS5414B(14, 4) = ""
        RegisterDetailTextTAS5414B(14, 5) = ""
        RegisterDetailTextTAS5414B(14, 6) = ""
        RegisterDetailTextTAS5414B(14, 7) = ""
        RegisterDetailTextTAS5414B(15, 0) = "Reg0x0F"
        RegisterDetailTextTAS5414B(15, 1) = ""
        RegisterDetailTextTAS5414B(15, 2) = ""
        RegisterDetailTextTAS5414B(15, 3) = ""
        RegisterDetailTextTAS5414B(15, 4) = ""
        RegisterDetailTextTAS5414B(15, 5) = ""
        RegisterDetailTextTAS5414B(15, 6) = ""
        RegisterDetailTextTAS5414B(15, 7) = ""
        ' Same bit positions as row 16 of the first table, but the threshold values in the label
        ' text differ. A value read from the same bits is described differently depending on which
        ' table is active.
        RegisterDetailTextTAS5414B(16, 0) = "DC Detect LSB: (00 - 1V, 01 - 2V, 10 - 3V)"
        RegisterDetailTextTAS5414B(16, 1) = "DC Detect MSB: (00 - 1V, 01 - 2V, 10 - 3V)"
        RegisterDetailTextTAS5414B(16, 2) = "Crosstalk Enhace Enabled"
        RegisterDetailTextTAS5414B(16, 3) = "Add 20mS Delay between load diag phases"
        RegisterDetailTextTAS5414B(16, 4) = "S2P & S2G 4x Longer Enable"
        ' Here the slower-ramp option sits at bit 5 with bit 7 Reserved, while the first table
        ' labels bit 7 for a slower ramp down from mute. So the same description moves between bit
        ' positions across variants.
        RegisterDetailTextTAS5414B(16, 5) = "Slower CM Ramp Enable"
        RegisterDetailTextTAS5414B(16, 6) = "Reserved"
        RegisterDetailTextTAS5414B(16, 7) = "Reserved"
        RegisterDetailTextTAS5414B(17, 0) = "Reg0x11"
        RegisterDetailTextTAS5414B(17, 1) = ""
        RegisterDetailTextTAS5414B(17, 2) = ""
        RegisterDetailTextTAS5414B(17, 3) = ""
        RegisterDetailTextTAS5414B(17, 4) = ""
        RegisterDetailTextTAS5414B(17, 5) = ""
        RegisterDetailTextTAS5414B(17, 6) = ""
        RegisterDetailTextTAS5414B(17, 7) = ""
        RegisterDetailTextTAS5414B(18, 0) = "Reg0x12"
        RegisterDetailTextTAS5414B(18, 1) = ""
        RegisterDetailTextTAS5414B(18, 2) = ""
        RegisterDetailTextTAS5414B(18, 3) = ""
        RegisterDetailTextTAS5414B(18, 4) = ""
        RegisterDetailTextTAS5414B(18, 5) = ""
        RegisterDetailTextTAS5414B(18, 6) = ""
        RegisterDetailTextTAS5414B(18, 7) = ""
        ' Register 19 for four channels: bits 0 to 3 hold foldback flags and bits 4 to 7 hold
        ' shutdown flags, one per channel in channel order.
        RegisterDetailTextTAS5414B(19, 0) = "Over-Temp Foldback Ch1"
        RegisterDetailTextTAS5414B(19, 1) = "Over-Temp Foldback Ch2"
        RegisterDetailTextTAS5414B(19, 2) = "Over-Temp Foldback Ch3"
        RegisterDetailTextTAS5414B(19, 3) = "Over-Temp Foldback Ch4"
        RegisterDetailTextTAS5414B(19, 4) = "Over-Temp Shutdown Ch1"
        RegisterDetailTextTAS5414B(19, 5) = "Over-Temp Shutdown Ch2"
        RegisterDetailTextTAS5414B(19, 6) = "Over-Temp Shutdown Ch3"
        RegisterDetailTextTAS5414B(19, 7) = "Over-Temp Shutdown Ch4"

        ' Third table, same shape again. It follows the four-channel bit packing of the second
        ' table but gives text to several cells the others leave Reserved, such as bit 0 of
        ' register 9, bit 5 of register 12 and bits 4 and 5 of register 13.
        RegisterDetailTextTAS5414C = New String(NumRegisters - 1, 7) {}
        RegisterDetailTextTAS5414C(0, 0) = "Over Temperature Warning"
        RegisterDetailTextTAS5414C(0, 1) = "DC Offset On Any Channel"
        RegisterDetailTextTAS5414C(0, 2) = "Over Current Shutdown"
        RegisterDetailTextTAS5414C(0, 3) = "Over Temperature Shutdown"
        RegisterDetailTextTAS5414C(0, 4) = "Charge Pump Under Voltage"
        RegisterDetailTextTAS5414C(0, 5) = "AVDD Under Voltage"
        RegisterDetailTextTAS5414C(0, 6) = "PVDD Under Voltage"
        RegisterDetailTextTAS5414C(0, 7) = "PVDD Over Voltage"
        RegisterDetailTextTAS5414C(1, 0) = "Channel 1 Over Current Shutdown"
        RegisterDetailTextTAS5414C(1, 1) = "Channel 2 Over Current Shutdown"
        RegisterDetailTextTAS5414C(1, 2) = "Channel 3 Over Current Shutdown"
        RegisterDetailTextTAS5414C(1, 3) = "Channel 4 Over Current Shutdown"
        RegisterDetailTextTAS5414C(1, 4) = "Channel 1 DC Offset"
        RegisterDetailTextTAS5414C(1, 5) = "Channel 2 DC Offset"
        RegisterDetailTextTAS5414C(1, 6) = "Channel 3 DC Offset"
        RegisterDetailTextTAS5414C(1, 7) = "Channel 4 DC Offset"
        RegisterDetailTextTAS5414C(2, 0) = "Output Short to Ground Channel 1"
        RegisterDetailTextTAS5414C(2, 1) = "Output Short to PVDD Channel 1"
        RegisterDetailTextTAS5414C(2, 2) = "Shorted Load Channel 1"
        RegisterDetailTextTAS5414C(2, 3) = "Open Load Channel 1"
        RegisterDetailTextTAS5414C(2, 4) = "Output Short to Ground Channel 2"
        RegisterDetailTextTAS5414C(2, 5) = "Output Short to PVDD Channel 2"
        RegisterDetailTextTAS5414C(2, 6) = "Shorted Load Channel 2"
        RegisterDetailTextTAS5414C(2, 7) = "Open Load Channel 2"
        RegisterDetailTextTAS5414C(3, 0) = "Output Short to Ground Channel 3"
        RegisterDetailTextTAS5414C(3, 1) = "Output Short to PVDD Channel 3"
        RegisterDetailTextTAS5414C(3, 2) = "Shorted Load Channel 3"
        RegisterDetailTextTAS5414C(3, 3) = "Open Load Channel 3"
        RegisterDetailTextTAS5414C(3, 4) = "Output Short to Ground Channel 4"
        RegisterDetailTextTAS5414C(3, 5) = "Output Short to PVDD Channel 4"
        RegisterDetailTextTAS5414C(3, 6) = "Shorted Load Channel 4"
        RegisterDetailTextTAS5414C(3, 7) = "Open Load Channel 4"
        RegisterDetailTextTAS5414C(4, 0) = "PVDD Over Voltage Fault"
        RegisterDetailTextTAS5414C(4, 1) = "PVDD Under Voltage Fault"
        RegisterDetailTextTAS5414C(4, 2) = "AVDD Analog Voltage Fault"
        RegisterDetailTextTAS5414C(4, 3) = "Charge Pump Voltage Fault"
        RegisterDetailTextTAS5414C(4, 4) = "Over Temperature Shutdown"
        ' The over-temperature warning bits carry a level number in parentheses on each label
        ' instead of a combined encoding string, so each of bits 5 to 7 reads as its own level.
        RegisterDetailTextTAS5414C(4, 5) = "Over Temp Warning (Level 1)"
        RegisterDetailTextTAS5414C(4, 6) = "OTW Bit 0 (Level 2)"
        RegisterDetailTextTAS5414C(4, 7) = "OTW Bit 1 (Level 3)"
        RegisterDetailTextTAS5414C(5, 0) = "Channel 1 is in Hi-Z Mode (0 - False, 1-True)"
        RegisterDetailTextTAS5414C(5, 1) = "Channel 2 is in Hi-Z Mode (0 - False, 1-True)"
        RegisterDetailTextTAS5414C(5, 2) = "Channel 3 is in Hi-Z Mode (0 - False, 1-True)"
        RegisterDetailTextTAS5414C(5, 3) = "Channel 4 is in Hi-Z Mode (0 - False, 1-True)"
        RegisterDetailTextTAS5414C(5, 4) = "Channel 1 is in Low-Low Mode"
        RegisterDetailTextTAS5414C(5, 5) = "Channel 2 is in Low-Low Mode"
        RegisterDetailTextTAS5414C(5, 6) = "Channel 3 is in Low-Low Mode"
        RegisterDetailTextTAS5414C(5, 7) = "Channel 4 is in Low-Low Mode"
        RegisterDetailTextTAS5414C(6, 0) = "Channel 1 is in Play Mode"
        RegisterDetailTextTAS5414C(6, 1) = "Channel 2 is in Play Mode"
        RegisterDetailTextTAS5414C(6, 2) = "Channel 3 is in Play Mode"
        RegisterDetailTextTAS5414C(6, 3) = "Channel 4 is in Play Mode"
        RegisterDetailTextTAS5414C(6, 4) = "Channel 1 is in Mute Mode"
        RegisterDetailTextTAS5414C(6, 5) = "Channel 2 is in Mute Mode"
        RegisterDetailTextTAS5414C(6, 6) = "Channel 3 is in Mute Mode"
        RegisterDetailTextTAS5414C(6, 7) = "Channel 4 is in Mute Mode"
        RegisterDetailTextTAS5414C(7, 0) = "Channel 1 is in Diagnostics Mode"
        RegisterDetailTextTAS5414C(7, 1) = "Channel 2 is in Diagnostics Mode"
        RegisterDetailTextTAS5414C(7, 2) = "Channel 3 is in Diagnostics Mode"
        RegisterDetailTextTAS5414C(7, 3) = "Channel 4 is in Diagnostics Mode"
        ' Bits 4 to 7 of register 7 show per-channel foldback status, one bit per channel, where
        ' the second table has Reserved.
        RegisterDetailTextTAS5414C(7, 4) = "Channel 1 is in Over Temperature Foldback"
        RegisterDetailTextTAS5414C(7, 5) = "Channel 2 is in Over Temperature Foldback"
        RegisterDetailTextTAS5414C(7, 6) = "Channel 3 is in Over Temperature Foldback"
        RegisterDetailTextTAS5414C(7, 7) = "Channel 4 is in Over Temperature Foldback"
        RegisterDetailTextTAS5414C(8, 0) = "Set Channel 1 Gain Bit 0: (00) - 12dB, (01) - 20dB"
        RegisterDetailTextTAS5414C(8, 1) = "Set Channel 1 Gain Bit 1: (10) - 26dB, (11) - 32dB"
        RegisterDetailTextTAS5414C(8, 2) = "Set Channel 2 Gain Bit 0: (00) - 12dB, (01) - 20dB"
        RegisterDetailTextTAS5414C(8, 3) = "Set Channel 2 Gain Bit 1: (10) - 26dB, (11) - 32dB"
        RegisterDetailTextTAS5414C(8, 4) = "Set Channel 3 Gain Bit 0: (00) - 12dB, (01) - 20dB"
        RegisterDetailTextTAS5414C(8, 5) = "Set Channel 3 Gain Bit 1: (10) - 26dB, (11) - 32dB"
        RegisterDetailTextTAS5414C(8, 6) = "Set Channel 4 Gain Bit 0: (00) - 12dB, (01) - 20dB"
        RegisterDetailTextTAS5414C(8, 7) = "Set Channel 4 Gain Bit 1: (10) - 26dB, (11) - 32dB"
        ' Bit 0 of register 9 is a global option in this variant, while bits 1 to 3 stay Reserved
        ' and bits 4 to 7 keep the per-channel current-limit layout.
        RegisterDetailTextTAS5414C(9, 0) = "Disable Thermal Foldback"
        RegisterDetailTextTAS5414C(9, 1) = "Reserved"
        RegisterDetailTextTAS5414C(9, 2) = "Reserved"
        RegisterDetailTextTAS5414C(9, 3) = "Reserved"
        RegisterDetailTextTAS5414C(9, 4) = "Set Channel 1 Current Limit (0 - Level 1, 1 - Level 2)"
        RegisterDetailTextTAS5414C(9, 5) = "Set Channel 2 Current Limit (0 - Level 1, 1 - Level 2)"
        RegisterDetailTextTAS5414C(9, 6) = "Set Channel 3 Current Limit (0 - Level 1, 1 - Level 2)"
        RegisterDetailTextTAS5414C(9, 7) = "Set Channel 4 Current Limit (0 - Level 1, 1 - Level 2)"
        RegisterDetailTextTAS5414C(10, 0) = "Fsw Bit 0"
        RegisterDetailTextTAS5414C(10, 1) = "Fsw Bit 1: (01) - 417kHz, (00) - 500kHz, (10) 357kHz"
        ' This Clip_OTW label lists a third pattern that the other two tables do not mention.
        RegisterDetailTextTAS5414C(10, 2) = "Clip_OTW pin bit 0: (01) - reports Clip Detect only, (10) - reports OTW only, (11) Clip and OTW"
        RegisterDetailTextTAS5414C(10, 3) = "Clip_OTW pin bit 1: (00) - reports Tweeter Detection only"
        RegisterDetailTextTAS5414C(10, 4) = "Hardstop All Channels (Hi-Z, no ramp)"
        RegisterDetailTextTAS5414C(10, 5) = "180 degree phase between adjacent channels set"
        RegisterDetailTextTAS5414C(10, 6) = "Send/Receive Sync Pulse"
        RegisterDetailTextTAS5414C(10, 7) = "Thermal Foldback Report to CLIP_OTW"
        RegisterDetailTextTAS5414C(11, 0) = "Enable Channel 1 Load Open or Short Diagnostics"
        RegisterDetailTextTAS5414C(11, 1) = "Enable Channel 2 Load Open or Short Diagnostics"
        RegisterDetailTextTAS5414C(11, 2) = "Enable Channel 3 Load Open or Short Diagnostics"
        RegisterDetailTextTAS5414C(11, 3) = "Enable Channel 4 Load Open or Short Diagnostics"
        RegisterDetailTextTAS5414C(11, 4) = "Enable DC Detect Shutdown on all channels"
        RegisterDetailTextTAS5414C(11, 5) = "Enable Tweeter Detection Mode (Hi-Z Only)"
        RegisterDetailTextTAS5414C(11, 6) = "Set Oscillator Mode (Hi-Z Only: 0 - Slave, 1 - Master)"
        RegisterDetailTextTAS5414C(11, 7) = "Enable clock output on OSC_SYNC pin (Master Mode Hi-Z Only)"
        RegisterDetailTextTAS5414C(12, 0) = "Set Channel 1 Mode (0 - Switching, 1 - HiZ)"
        RegisterDetailTextTAS5414C(12, 1) = "Set Channel 2 Mode (0 - Switching, 1 - HiZ)"
        RegisterDetailTextTAS5414C(12, 2) = "Set Channel 3 Mode (0 - Switching, 1 - HiZ)"
        RegisterDetailTextTAS5414C(12, 3) = "Set Channel 4 Mode (0 - Switching, 1 - HiZ)"
        RegisterDetailTextTAS5414C(12, 4) = "Set All Channels to: Play Mode (0), Mute Mode(1)"
        ' Bit 5 of register 12 is labelled only in this table, and its label text sits next to the
        ' DC-detect shutdown enable in register 11, bit 4.
        RegisterDetailTextTAS5414C(12, 5) = "DC Detect Shutdown Disabled, Report Fault"
        RegisterDetailTextTAS5414C(12, 6) = "Reserved"
        RegisterDetailTextTAS5414C(12, 7) = "RESET DEVICE"
        RegisterDetailTextTAS5414C(13, 0) = "Enable Channel 1 Low-Low (valid if Ch is switching)"
        RegisterDetailTextTAS5414C(13, 1) = "Enable Channel 2 Low-Low (valid if Ch is switching)"
        RegisterDetailTextTAS5414C(13, 2) = "Enable Channel 3 Low-Low (valid if Ch is switching)"
        RegisterDetailTextTAS5414C(13, 3) = "Enable Channel 4 Low-Low (valid if Ch is switching)"
        ' Bits 4 and 5 of register 13 pair channels for parallel operation in this variant. Bits 0
        ' to 3 keep the per-channel Low-Low enables shared with the second table.
        RegisterDetailTextTAS5414C(13, 4) = "Channel 1 and 2 in Parallel BTL"
        RegisterDetailTextTAS5414C(13, 5) = "Channel 3 and 4 in Parallel BTL"
        RegisterDetailTextTAS5414C(13, 6) = "Reserved"
        RegisterDetailTextTAS5414C(13, 7) = "Reserved"
        RegisterDetailTextTAS5414C(14, 0) = "Reg0x0E"
        RegisterDetailTextTAS5414C(14, 1) = ""
        RegisterDetailTextTAS5414C(14, 2) = ""
        RegisterDetailTextTAS5414C(14, 3) = ""
        RegisterDetailTextTAS5414C(14, 4) = ""
        RegisterDetailTextTAS5414C(14, 5) = ""
        RegisterDetailTextTAS5414C(14, 6) = ""
        RegisterDetailTextTAS5414C(14, 7) = ""
        RegisterDetailTextTAS5414C(15, 0) = "Reg0x0F"
        RegisterDetailTextTAS5414C(15, 1) = ""
        RegisterDetailTextTAS5414C(15, 2) = ""
        RegisterDetailTextTAS5414C(15, 3) = ""
        RegisterDetailTextTAS5414C(15, 4) = ""
        RegisterDetailTextTAS5414C(15, 5) = ""
        RegisterDetailTextTAS5414C(15, 6) = ""
        RegisterDetailTextTAS5414C(15, 7) = ""
        ' Register 16's threshold field is described by its two bits together: bit 0 has only a
        ' name, and bit 1 carries the minimum and maximum patterns.
        RegisterDetailTextTAS5414C(16, 0) = "DC Detect: Bit 0"
        RegisterDetailTextTAS5414C(16, 1) = "DC Detect: Bit 1 (00- Min Value: 0.8V, 10- Max Value: 2.4V)"
        RegisterDetailTextTAS5414C(16, 2) = "Enable Crosstalk Enhancement"
        RegisterDetailTextTAS5414C(16, 3) = "Add 20mS delay between Load Diagnostic phases"
        RegisterDetailTextTAS5414C(16, 4) = "Short to Power and Ground Load Diagnostic takes 4x longer"
        ' This table labels both bit 5 and bit 7 of register 16 with ramp options, so it combines
        ' the bit positions used separately by the other two tables.
        RegisterDetailTextTAS5414C(16, 5) = "4 times Slower Common Mode Ramp"
        RegisterDetailTextTAS5414C(16, 6) = "Reserved"
        RegisterDetailTextTAS5414C(16, 7) = "Slower Common Mode ramp down from Mute"
        RegisterDetailTextTAS5414C(17, 0) = "Reg0x11"
        RegisterDetailTextTAS5414C(17, 1) = ""
        RegisterDetailTextTAS5414C(17, 2) = ""
        RegisterDetailTextTAS5414C(17, 3) = ""
        RegisterDetailTextTAS5414C(17, 4) = ""
        RegisterDetailTextTAS5414C(17, 5) = ""
        RegisterDetailTextTAS5414C(17, 6) = ""
        RegisterDetailTextTAS5414C(17, 7) = ""
        RegisterDetailTextTAS5414C(18, 0) = "Reg0x12"
        RegisterDetailTextTAS5414C(18, 1) = ""
        RegisterDetailTextTAS5414C(18, 2) = ""
        RegisterDetailTextTAS5414C(18, 3) = ""
        RegisterDetailTextTAS5414C(18, 4) = ""
        RegisterDetailTextTAS5414C(18, 5) = ""
        RegisterDetailTextTAS5414C(18, 6) = ""
        RegisterDetailTextTAS5414C(18, 7) = ""
        ' Register 19 uses the same bit layout as the second table, with foldback in bits 0 to 3
        ' and shutdown in bits 4 to 7. Only the wording of the foldback labels differs.
        RegisterDetailTextTAS5414C(19, 0) = "Thermal Foldback Ch1"
        RegisterDetailTextTAS5414C(19, 1) = "Thermal Foldback Ch2"
        RegisterDetailTextTAS5414C(19, 2) = "Thermal Foldback Ch3"
        RegisterDetailTextTAS5414C(19, 3) = "Thermal Foldback Ch4"
        RegisterDetailTextTAS5414C(19, 4) = "Over-Temp Shutdown Ch1"
        RegisterDetailTextTAS5414C(19, 5) = "Over-Temp Shutdown Ch2"
        RegisterDetailTextTAS5414C(19, 6) = "Over-Temp Shutdown Ch3"
        RegisterDetailTextTAS5414C(19, 7) = "Over-Temp Shutdown Ch4"

        InitializeComponent()
        ' Set only after the controls are built, so it reads False for anything triggered while
        ' InitializeComponent was running.
        Initialized = True

        ' Called after the controls exist and before they are grouped into arrays below.
        DeviceCompileOption()
        ' Groups panel controls into indexable arrays: the register overview by "reg" with
        ' NumRegisters entries, the detail check boxes by "Check_D" with eight entries (one per
        ' bit, matching the table width), and the status controls by "Status_Ch" with four
        ' entries. The last argument is 0 for the first two and 1 for the status group. The
        ' snapshot loop below indexes Regs_Current from 0 to 19, so that array must reach index
        ' 19.
        Regs_Current = ControlArray(Panel_RegOverview, "reg", NumRegisters, 0)
        Reg_Detail = ControlArray(Panel_RegDetail, "Check_D", 8, 0)
        Status_Ch = ControlArray(Panel_Status, "Status_Ch", 4, 1)

        ' The adapter object must exist before the status tick and the register read below try to
        ' use the bus.
        OpenUSBtoI2C()

        'Start Timer to automatically update device status
        DevAddr = I2C_DevAddr_Master
        ' Runs the tick handler once right away, with a numeric sender and the shared TmrEvntArgs,
        ' so status is refreshed during construction instead of after the first timer interval.
        StatusTimer_Tick(0, TmrEvntArgs)
        ' Registers 0 through 19 are read only when the adapter reports a connection. Without one,
        ' the overview keeps whatever text the controls already hold, and that text is what gets
        ' snapshotted next.
        If USB_Connected Then ReadI2CRegisters(0, 19, False)

        'Store current register contents (for use when canceling changes)
        For lcv = 0 To 19
            ' Copying each overview's text into Regs_Old sets the baseline that a cancel restores.
            ' It runs after the read so that, when connected, the baseline is the device contents
            ' and not the designer defaults.
            Regs_Old(lcv) = Regs_Current(lcv).Text
        Next
        ' ToArgb returns a signed 32-bit value, so colors with full alpha come out negative, as
        ' these constants do. Three known toolbar colors each pick a matching gradient resource.
        ' Any other color matches no Case, and the form's background image is left as it was.
        Select Case Toolbar.BackColor.ToArgb
            Case -6440469
                BackgroundImage = My.Resources.BlueGradient
            Case -2828614
                BackgroundImage = My.Resources.GreenGradient
            Case -1118217
                BackgroundImage = My.Resources.GrayGradient
        End Select

        ' Both buttons start disabled because Regs_Old has just been made equal to the displayed
        ' values, so there is nothing to apply or cancel yet.
        Apply_Ctl_Changes.Enabled = False
        Cancel_Ctl_Changes.Enabled = False
        ' Refreshes the status display with the True flag, after the register read, so it can
        ' reflect what was just loaded.
        UpdateDeviceStatus(True)
        ' Calls the overview click handler directly with reg0 as the sender and a synthetic
        ' left-click event: one click, position (1, 1) and wheel delta 1. This makes register 0
        ' the starting selection, so its eight bits appear in the detail panel without user input.
        RegisterOverview_MouseClick(reg0, New MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, 1, 1, 1))

     End Sub

    '***************************************************************************
    'Open USBtoI2C object
    Public Sub OpenUSBtoI2C()

        ' Each call creates a new adapter object and replaces the reference held in myUSBtoI2C. A
        ' second call therefore leaves the earlier object unreferenced by this field.
        myUSBtoI2C = New USBtoI2C.USBtoI2C
        ' register() is called right after construction, so the object is registered before any
        ' caller can use it for bus traffic.
        myUSBtoI2C.register()

    End Sub

End Class
