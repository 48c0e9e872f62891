Imports USBtoI2C, System.Runtime.InteropServices, System.IO
Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

#Region "Global Variables"

#End Region
#Region "Form Control"

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Dim WM_DEVICECHANGE As Integer = &H219
        Try
            ' The base handler sees every message first, so it still does when OpenUSBtoI2C throws.
            MyBase.WndProc(m)
            ' Every device change, arrival or removal, reopens the adapter; the message's event
            ' type is not checked.
            If m.Msg = WM_DEVICECHANGE Then ' WM_DEVICECHANGE
                OpenUSBtoI2C()
            End If
        Catch ex As Exception
            MsgBox("Exception was thrown during the WndProc Sub. " & ex.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

#End Region

End Class
