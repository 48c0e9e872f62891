' Declares the main form's shared state: a USB-to-I2C adapter object with a target device address,
' connection flags, arrays of per-register controls, register detail text tables for three device
' variants, and I2C address constants.
Imports System.Threading
Imports System.Threading.Thread
Imports System.Runtime.InteropServices
Imports System.IO.File
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Tool_TFBK As ToolStripMenuItem
    Friend WithEvents reg9 As TextBox
    Friend WithEvents lbl_reg9 As Label

    Dim myUSBtoI2C As USBtoI2C.USBtoI2C
    Private DevAddr As Byte

    Private UpdateCounter As Single
    ''' <summary>
    ''' Each connection flag is paired with a Last_ field of the same type that holds its earlier
    ''' value.
    ''' </summary>
    Private USB_Connected As Boolean
    Private Last_USB_Connected As Boolean
    Private I2C_Functional As Boolean
    Private Last_I2C_Functional As Boolean

    Private Regs_Current() As System.Windows.Forms.TextBox
    Private Reg_Detail() As System.Windows.Forms.CheckBox
    Private Status_Ch() As System.Windows.Forms.TextBox
    Private lcv As Integer
    Private AllRegsValid As Boolean
    Private RegTextOnEnter As String
    Private RegisterDetailTextTAS5412(,) As String
    Private RegisterDetailTextTAS5414B(,) As String
    Private RegisterDetailTextTAS5414C(,) As String

#Region "Constants"

    ''' <summary>
    ''' The four device addresses run consecutively from &amp;H6C to &amp;H6F, one master followed
    ''' by three slaves.
    ''' </summary>
    Private Const I2C_DevAddr_Master As Int32 = &H6C
    Private Const I2C_DevAddr_Slave1 As Int32 = &H6D
    Private Const I2C_DevAddr_Slave2 As Int32 = &H6E
    Private Const I2C_DevAddr_Slave3 As Int32 = &H6F
    Private Const NumRegisters As Integer = 20
    Private Const OneByte As Integer = 1

    Private Device As DevType

#End Region

End Class
