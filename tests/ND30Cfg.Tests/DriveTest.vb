Imports System.Net
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports Microsoft.Win32

' Base of the tests against the NBServer stand-in: the stand-in started in-process on a free port
' of 127.0.0.1, and a C_NBMap connected to it.
Public MustInherit Class DriveTest
    Implements IDisposable

    Protected ReadOnly Server As New NBServer.C_NBServer()
    Protected ReadOnly Map As C_NBMap
    Protected ReadOnly Dic As New C_Dictionary()
    Protected ReadOnly Port As Integer
    Private Window As MainWindow
    Private OldPort As Object

    Protected Sub New()
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Server.Start(Port)
        Map = New C_NBMap(Port)
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        If Window IsNot Nothing Then
            Window.Dispose()
            Dim Reg As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\NBServer")
            If OldPort Is Nothing Then Reg.DeleteValue("TCPPort", False) Else Reg.SetValue("TCPPort", OldPort)
            Reg.Close()
        End If
        Map.close()
        Server.Stop()
    End Sub

    ' MainWindow as the program starts it; its map finds the stand-in through the TCPPort that an
    ' NBServer installation leaves in the registry.
    Protected Function Start(Of W As {MainWindow, New})() As W
        Dim Reg As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\NBServer")
        OldPort = Reg.GetValue("TCPPort")
        Reg.SetValue("TCPPort", Port)
        Reg.Close()
        Start = New W()
        Window = Start
        Start.Show()
    End Function

    ' The stand-in's drive: "Mem" (bytes) or "XRam" (words), to preset and to look into.
    Protected Function Drive(Of T)(ByVal Name As String) As T()
        Return CType(GetType(NBServer.C_NBServer).GetField(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Server), T())
    End Function

    ' Sends table mi (writes first, then reads) and waits for all replies.
    Protected Sub Exchange(ByVal Table As C_NBMap.E_MainIndex)
        Map.send(Table)
        Until(Function() Map.isValid(Table))
    End Sub

    ' Runs the message loop, and Tick, until Done, at most 20 s.
    Protected Shared Sub Until(ByVal Done As Func(Of Boolean), Optional ByVal Tick As Action = Nothing)
        Dim t As Date = Now
        Do Until Done() Or (Now - t).TotalSeconds > 20
            If Tick IsNot Nothing Then Tick()
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(Done())
    End Sub
End Class
