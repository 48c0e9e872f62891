Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports TAS54x4B_GUI
Imports Adapter = USBtoI2C.USBtoI2C
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens Form_Main as the program does, as its default instance, over the stand-in adapter with
''' a cleared register memory. A test presets the memory before its first use of Main.
''' </summary>
Public MustInherit Class FormMainTest
    Implements IDisposable

    Protected Const Master As Integer = &H6C
    Private FormMain As Form_Main

    Shared Sub New()
        ' My.Application.Info reads the entry assembly, which is the test host here.
        GetType(ApplicationBase).GetField("m_AssemblyInfo", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .SetValue(TAS54x4B_GUI.My.MyProject.Application, New AssemblyInfo(GetType(Form_Main).Assembly))
    End Sub

    Protected Sub New()
        Array.Clear(Adapter.Memory, 0, Adapter.Memory.Length)
        Adapter.Plugged = True
    End Sub

    Protected ReadOnly Property Main As Form_Main
        Get
            If FormMain Is Nothing Then
                FormMain = TAS54x4B_GUI.My.MyProject.Forms.Form_Main
                FormMain.Show()
            End If
            Return FormMain
        End Get
    End Property

    ''' <summary>Raises an event the way the control itself does, through its protected On... method.</summary>
    Protected Shared Sub Raise(ByVal Target As Object, ByVal Method As String, ByVal Args As EventArgs)
        Target.GetType().GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {Args})
    End Sub

    Protected Sub Tick()
        Raise(Main.Timer_Status, "OnTick", EventArgs.Empty)
    End Sub

    Protected Shared Sub ClickBox(ByVal Box As Control)
        Raise(Box, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    ''' <summary>The subaddresses of the reads ("R") or writes ("W") in the I2C log, in order.</summary>
    Protected Function Logged(ByVal ReadOrWrite As String) As Integer()
        Return (From Line In Main.Text_I2C.Lines Where Line.StartsWith(ReadOrWrite & " 0x")
                Select Convert.ToInt32(Line.Substring(4, Line.IndexOf(" -") - 4), 16)).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        TAS54x4B_GUI.My.MyProject.Forms.Form_Dialog = Nothing
        TAS54x4B_GUI.My.MyProject.Forms.Form_Help = Nothing
        TAS54x4B_GUI.My.MyProject.Forms.Form_PopUpMsg = Nothing
        TAS54x4B_GUI.My.MyProject.Forms.Form_Main = Nothing
    End Sub
End Class
