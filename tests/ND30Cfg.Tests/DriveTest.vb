Imports System.Linq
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
        Port = FreePort()
        Server.Start(Port)
        Map = New C_NBMap(Port)
    End Sub

    ' A port of 127.0.0.1 that nothing listens on.
    Protected Shared Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
    End Function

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

    ' One main timer tick for page p: update from the last complete exchange, then the next one.
    Protected Function Cycle(ByVal p As C_ParamPage) As Action
        Return Sub()
                   If Not Map.receive(C_NBMap.E_MainIndex.LOCAL) Then Exit Sub
                   p.ParamUpdate()
                   Map.send(C_NBMap.E_MainIndex.LOCAL, -1, -1)
               End Sub
    End Function

    Protected Shared Sub PressEnter(ByVal c As Control)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ' Answers the next file dialog with OK, on the FileName the test has set or on FileName typed
    ' in. Mono's dialog opens in the desktop folder and refuses any name while that is missing.
    Protected Shared Sub AcceptDialog(Optional ByVal FileName As String = Nothing)
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Dim t As New Timer() With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType().DeclaringType Is GetType(CommonDialog) Then
                                       t.Stop()
                                       If FileName IsNot Nothing Then f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
                                       f.AcceptButton.PerformClick()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ' A user's click on a CheckBox or RadioButton: it toggles, then raises Click.
    Protected Shared Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Until stopped, dismisses each form that shows and Fits, and lists it in Shown.
    Protected Shared Function Dismissing(ByVal Fits As Func(Of Form, Boolean), ByVal Dismiss As Action(Of Form), ByVal Shown As List(Of Form)) As Timer
        Dim t As New Timer() With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Visible AndAlso Fits(f) Then
                                       Shown.Add(f)
                                       Dismiss(f)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ' Answers the modal register picker once it shows: runs Choose on it, then accepts or aborts.
    Protected Sub Pick(ByVal Choose As Action(Of DialogRegister), ByVal Open As Action, Optional ByVal Accept As Boolean = True)
        Dim t As New Timer() With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If Not Dic.DiaReg.Visible Then Exit Sub
                               t.Stop()
                               Choose(Dic.DiaReg)
                               If Accept Then Dic.DiaReg.BN_Accept.PerformClick() Else Dic.DiaReg.BN_Abort.PerformClick()
                           End Sub
        t.Start()
        Open()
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
