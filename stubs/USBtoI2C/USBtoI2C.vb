''' <summary>
''' Stand-in for the USB-to-I2C adapter, which can't be had here. It holds one 256-byte register
''' memory per I2C device address, zero at start and Shared, so an adapter reopened by the form still
''' sees the same device. Plugged says whether the adapter is attached; unplugged, transfers fail.
''' </summary>
Public Class USBtoI2C

    Public Shared Plugged As Boolean = True
    Public Shared ReadOnly Memory(255, 255) As Byte

    ''' <summary>The real adapter registers for device notifications here; the stand-in has none.</summary>
    Public Sub register()
    End Sub

    Public Function targetAttached() As Boolean
        Return Plugged
    End Function

    Public Function ReadIICData(ByVal devAddr As Integer, ByVal subAddr As Integer, ByVal count As Integer, ByVal data As Byte()) As String
        If Not Plugged Then Return "error - adapter not attached"
        For i As Integer = 0 To count - 1
            data(i) = Memory(devAddr, subAddr + i)
        Next
        Return "success"
    End Function

    Public Function WriteIICData(ByVal devAddr As Integer, ByVal subAddr As Integer, ByVal count As Integer, ByVal data As Byte()) As String
        If Not Plugged Then Return "error - adapter not attached"
        For i As Integer = 0 To count - 1
            Memory(devAddr, subAddr + i) = data(i)
        Next
        Return "success"
    End Function

End Class
