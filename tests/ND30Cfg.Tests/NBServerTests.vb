Imports System.Linq
Imports System.Net
Imports System.Net.Sockets
Imports MI = ND30Cfg.C_NBMap.E_MainIndex
Imports SZ = ND30Cfg.C_NBMap.E_ObjSize

' C_NBMap against the NBServer stand-in (stubs/NBServer), started in-process on a free port.
Public Class NBServerTests
    Inherits DriveTest

    Private Sub Slots(ByVal Table As MI, ByVal ParamArray spec() As Object)
        Map.setMaxIndex(Table, spec.Length \ 2)
        For i As Integer = 0 To spec.Length - 1 Step 2
            Map.setObj(Table, i \ 2 + 1, CInt(spec(i)), CType(spec(i + 1), SZ))
        Next
    End Sub

    <Fact>
    Public Sub EachObjectSizeReadsBackWhatWasWritten()
        Dim Got(6) As Integer
        Slots(MI.LOCAL, &HC100, SZ.ND_BYTE, &HC102, SZ.ND_WORD, &HC110, SZ.ND_XWORD, &HC104, SZ.ND_LONG, &HC108, SZ.ND_LONG)
        Map.setData(MI.LOCAL, 1, &HA5)
        Map.setData(MI.LOCAL, 2, &H1234)
        Map.setData(MI.LOCAL, 3, &HBEEF)
        Map.setData(MI.LOCAL, 4, &H12345678)
        Map.setData(MI.LOCAL, 5, -2)
        Exchange(MI.LOCAL)
        ' Read through another table, so the values come from the drive; words and longs are
        ' big-endian there, and the XWORD lies apart in XRAM.
        Slots(MI.PARAMETER, &HC100, SZ.ND_BYTE, &HC102, SZ.ND_WORD, &HC110, SZ.ND_XWORD, &HC104, SZ.ND_LONG, _
              &HC108, SZ.ND_LONG, &HC104, SZ.ND_BYTE, &HC110, SZ.ND_WORD)
        Exchange(MI.PARAMETER)
        For i As Integer = 0 To 6
            Got(i) = Map.getData(MI.PARAMETER, i + 1)
        Next
        Assert.Equal(New Integer() {&HA5, &H1234, &HBEEF, &H12345678, -2, &H12, 0}, Got)
    End Sub

    <Fact>
    Public Sub FlagWritesSetAndClearOnlyTheirBits()
        ' The AND telegram carries NOT mask, a negative long.
        Slots(MI.LOCAL, &HFF10, SZ.ND_BYTE)
        Map.setData(MI.LOCAL, 1, &H5A)
        Exchange(MI.LOCAL)
        Slots(MI.GLOBAL, &HFF10, SZ.ND_FLAG)
        Map.SetBitData(MI.GLOBAL, 1, &H81)
        Exchange(MI.GLOBAL)
        Map.ClrBitData(MI.GLOBAL, 1, &H18)
        Exchange(MI.GLOBAL)
        Exchange(MI.GLOBAL)
        Assert.Equal(&HC3, Map.getData(MI.GLOBAL, 1))
        ' Bits to clear and to set, sent in one exchange.
        Map.ClrBitData(MI.GLOBAL, 1, &H40)
        Map.SetBitData(MI.GLOBAL, 1, &H4)
        Exchange(MI.GLOBAL)
        Exchange(MI.GLOBAL)
        Assert.Equal(&H87, Map.getData(MI.GLOBAL, 1))
    End Sub

    <Fact>
    Public Sub ReadAnsweringAWriteKeepsTheWrittenValueUntilTheNextRead()
        ' Arming the scope: the drive sets bit 7 at once, the program sees it one read later.
        Slots(MI.SCOPE, &HFF7A, SZ.ND_BYTE)
        Map.setData(MI.SCOPE, 1, &H40)
        Exchange(MI.SCOPE)
        Assert.Equal(&H40, Map.getData(MI.SCOPE, 1))
        Exchange(MI.SCOPE)
        Assert.Equal(&HC0, Map.getData(MI.SCOPE, 1))
    End Sub

    <Fact>
    Public Sub AddressesOutsideTheAreasAreNotSent()
        ' A word write below &HC000 never reaches the drive; a long read in the first read area
        ' gives all ones without asking it.
        Slots(MI.LOCAL, &H150, SZ.ND_WORD, &H150, SZ.ND_LONG)
        Map.setData(MI.LOCAL, 1, &H1234)
        Exchange(MI.LOCAL)
        Exchange(MI.LOCAL)
        Assert.Equal(0, Map.getData(MI.LOCAL, 1))
        Assert.Equal(-1, Map.getData(MI.LOCAL, 2))
    End Sub

    <Fact>
    Public Sub ReceivingSkipsAReplyForNoTableAndEndsWhenTheServerCloses()
        ' A server that answers the one telegram twice, first for main index 8, and closes when told.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        Dim Quit As New Threading.ManualResetEvent(False)
        l.Start()
        Dim t As New Threading.Thread(Sub()
                                          Dim s As Socket = l.AcceptSocket()
                                          Dim b(24) As Byte
                                          s.Send(New Byte(3) {})
                                          s.Receive(b, 4, SocketFlags.None)
                                          s.Send(New Byte(7) {})
                                          Dim n As Integer = 0
                                          Do While n < 25
                                              n += s.Receive(b, n, 25 - n, SocketFlags.None)
                                          Loop
                                          Dim Other As Byte() = CType(b.Clone(), Byte())
                                          Other(6) = 8
                                          BitConverter.GetBytes(Other.Take(21).Sum(Function(x) CInt(x))).CopyTo(Other, 21)
                                          s.Send(Other)
                                          s.Send(b)
                                          Quit.WaitOne()
                                          s.Close()
                                      End Sub)
        t.Start()
        Dim m As New C_NBMap(CType(l.LocalEndpoint, IPEndPoint).Port)
        m.setMaxIndex(MI.LOCAL, 1)
        m.setObj(MI.LOCAL, 1, &HC100, SZ.ND_BYTE)
        m.send(MI.LOCAL)
        Until(Function() m.isValid(MI.LOCAL))
        Quit.Set()
        Dim Client As Reflection.FieldInfo = GetType(C_NBMap).GetField("ClientSocket", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Until(Function() Not CType(Client.GetValue(m), Socket).Connected)
        l.Stop()
    End Sub

    <Fact>
    Public Sub OpenStartsTheInstalledServerWhenNoneListens()
        ' Nothing listens on the port that the installation names: open starts the server from
        ' ServerLocation and connects to it once it listens.
        Dim Free As Integer = FreePort()
        Dim Reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\NBServer")
        Dim Old() As Object = {Reg.GetValue("TCPPort"), Reg.GetValue("ServerLocation")}
        Reg.SetValue("TCPPort", Free)
        Reg.SetValue("ServerLocation", """" & GetType(NBServer.C_NBServer).Assembly.Location & """")
        Reg.Flush()
        Try
            Dim m As New C_NBMap(0)
            m.setMaxIndex(MI.LOCAL, 1)
            m.setObj(MI.LOCAL, 1, &HC100, SZ.ND_BYTE)
            m.send(MI.LOCAL)
            Until(Function() m.isValid(MI.LOCAL))
            m.close()
        Finally
            For Each p As Diagnostics.Process In Diagnostics.Process.GetProcesses()
                Try
                    If IO.File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains("-STARTSERVER") Then p.Kill()
                Catch
                End Try
            Next
            If Old(0) Is Nothing Then Reg.DeleteValue("TCPPort", False) Else Reg.SetValue("TCPPort", Old(0))
            If Old(1) Is Nothing Then Reg.DeleteValue("ServerLocation", False) Else Reg.SetValue("ServerLocation", Old(1))
            Reg.Close()
        End Try
    End Sub
End Class
