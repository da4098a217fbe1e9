' NBServer stand-in, for development and tests only. It is not NBServer, the server that
' commands the ND30 drives: it speaks the TCP protocol of ND30Cfg's C_NBMap on 127.0.0.1 and
' answers every telegram from one virtual drive kept in memory, whatever bus and drive address
' the telegram names.
'
' Start: mono NBServer.exe [-STARTSERVER] [port]
' The port is taken from the command line, else from the registry, else DEFAULT_PORT. TCPPort
' and ServerLocation are stored under HKCU\Software\Evteza\NBServer, as an installation would,
' so that C_NBMap.open finds the port and can start the server itself by Shell.
Option Strict On

Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Module M_Main
    Public Const DEFAULT_PORT As Int32 = 5030

    Public Function Main(ByVal args As String()) As Int32
        Dim Server As New C_NBServer()
        Dim reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\NBServer")
        Dim Port As Int32 = CInt(reg.GetValue("TCPPort", DEFAULT_PORT))

        For Each a As String In args
            If IsNumeric(a) Then Port = CInt(a)
        Next
        reg.SetValue("TCPPort", Port)
        ' Quoted, so that Shell also finds a path holding blanks
        reg.SetValue("ServerLocation", """" & Reflection.Assembly.GetExecutingAssembly().Location & """")
        reg.Close()

        Try
            Server.Start(Port)
        Catch ex As SocketException
            Console.WriteLine("NBServer stand-in: cannot listen on 127.0.0.1:" & Port & " (" & ex.Message & ")")
            Return 1
        End Try
        Console.WriteLine("NBServer stand-in listening on 127.0.0.1:" & Port)
        Thread.Sleep(Timeout.Infinite)
        Return 0
    End Function
End Module

Public Class C_NBServer
    ' Virtual drive: byte memory (words and longs big-endian) and word-addressed XRAM
    Private Const ADR_CONTROL As Int32 = &HFF52       ' control byte: bit 0 disabled, bit 7 stopped
    Private Const CONTROL_RESET As Byte = &H81        ' stopped and disabled, after power-up and reset
    Private Const ADR_SCOPE_STATUS As Int32 = &HFF7A  ' bit 7 clear arms a capture, set when done
    Private Const ADR_SCOPE_CH1 As Int32 = &HFE04     ' address sampled for channel 1
    Private Const ADR_SCOPE_CH2 As Int32 = &HFE06     ' address sampled for channel 2
    Private Const ADR_SCOPE_FIFO As Int32 = &HFF83    ' long reads here return the capture
    Private Const ADR_SPEED_SET As Int32 = &HFE60     ' speed set-point
    Private Const ADR_SPEED_CMD As Int32 = &HFE62     ' speed command, follows the set-point
    Private Const ADR_SPEED_ACT As Int32 = &HFE68     ' speed actual, follows the set-point
    ' Object size in bytes of commands 0 to 11 (read 2 to 5, write 6 to 9, AND 10, OR 11)
    Private Shared ReadOnly CmdSize() As Int32 = {0, 0, 1, 2, 2, 4, 1, 2, 2, 4, 1, 1}
    ' Info tail: class, version, variant, variant system version, hardware system version
    Private Shared ReadOnly Info() As Int32 = {30, 1, 0, 0, 0}

    Private Mem(&HFFFF) As Byte
    Private XRam(&HFFFF) As Int32
    Private ScopeData(63) As Int32
    Private ScopeIndex As Int32

    Private Listener As TcpListener
    Private Clients As New List(Of Socket)
    Private SocketCount As Int32

    Public Sub New()
        Mem(ADR_CONTROL) = CONTROL_RESET
    End Sub

    Public Sub Start(ByVal Port As Int32)
        Listener = New TcpListener(IPAddress.Loopback, Port)
        Listener.Start()
        Dim t As New Thread(AddressOf AcceptLoop)
        t.IsBackground = True
        t.Start()
    End Sub

    Public Sub [Stop]()
        Listener.Stop()
        SyncLock Clients
            For Each s As Socket In Clients
                s.Close()
            Next
        End SyncLock
    End Sub

    Private Sub AcceptLoop()
        Dim s As Socket
        Do
            Try
                s = Listener.AcceptSocket()
            Catch ex As Exception
                Exit Sub
            End Try
            SyncLock Clients
                Clients.Add(s)
            End SyncLock
            Dim t As New Thread(AddressOf Serve)
            t.IsBackground = True
            t.Start(s)
        Loop
    End Sub

    ' Handshake: socket id out, 4 bytes in, version and COM status out; then 25-byte telegrams,
    ' each answered once in place (info: followed by its tail).
    Private Sub Serve(ByVal o As Object)
        Dim s As Socket = CType(o, Socket)
        Dim Tele(24) As Byte
        Dim Tail() As Byte
        Try
            s.Send(BitConverter.GetBytes(Interlocked.Increment(SocketCount)))
            If ReceiveAll(s, Tele, 4) Then
                s.Send(BitConverter.GetBytes(Info(1)))
                s.Send(BitConverter.GetBytes(0))
                Do While ReceiveAll(s, Tele, 25)
                    If Text.Encoding.ASCII.GetString(Tele, 0, 4) <> "HEAD" Then Exit Do
                    Tail = Execute(Tele)
                    Dim Sum As Int32 = 0
                    For i As Int32 = 0 To 20
                        Sum += Tele(i)
                    Next
                    BitConverter.GetBytes(Sum).CopyTo(Tele, 21)
                    s.Send(Tele)
                    If Tail IsNot Nothing Then s.Send(Tail)
                Loop
            End If
        Catch ex As Exception
        End Try
        s.Close()
        SyncLock Clients
            Clients.Remove(s)
        End SyncLock
    End Sub

    Private Function ReceiveAll(ByVal s As Socket, ByVal Buffer As Byte(), ByVal Length As Int32) As Boolean
        Dim n As Int32 = 0
        Dim r As Int32
        Do While n < Length
            r = s.Receive(Buffer, n, Length - n, SocketFlags.None)
            If r = 0 Then Return False
            n += r
        Loop
        Return True
    End Function

    ' Carries out one telegram on the drive and puts the reply data into it (bytes 17 to 20).
    ' Returns the tail of an info reply, else Nothing.
    Private Function Execute(ByVal Tele As Byte()) As Byte()
        Dim Cmd As Int32 = BitConverter.ToInt32(Tele, 8)
        Dim Addr As Int32 = BitConverter.ToUInt16(Tele, 15)
        Dim Data As Int32 = BitConverter.ToInt32(Tele, 17)
        Dim Tail() As Byte = Nothing

        SyncLock Mem
            Select Case Cmd
                Case 0
                    Tail = New Byte(27) {}
                    For i As Int32 = 0 To 4
                        BitConverter.GetBytes(Info(i)).CopyTo(Tail, 4 + 4 * i)
                    Next
                    Data = Tail.Length
                Case 1
                    Mem(ADR_CONTROL) = CONTROL_RESET
                Case 2, 3
                    Data = ReadMem(Addr, CmdSize(Cmd))
                Case 5
                    If Addr = ADR_SCOPE_FIFO Then
                        Data = ScopeData(ScopeIndex)
                        ScopeIndex = (ScopeIndex + 1) Mod ScopeData.Length
                    Else
                        Data = ReadMem(Addr, 4)
                    End If
                Case 4
                    Data = XRam(Addr)
                Case 8
                    XRam(Addr) = Data And &HFFFF
                Case 6, 7, 9, 10, 11
                    If Cmd = 10 Then Data = Data And Mem(Addr)
                    If Cmd = 11 Then Data = Data Or Mem(Addr)
                    WriteMem(Addr, Data, CmdSize(Cmd))
                    AfterWrite(Addr, CmdSize(Cmd))
            End Select
        End SyncLock
        BitConverter.GetBytes(Data).CopyTo(Tele, 17)
        Return Tail
    End Function

    Private Function ReadMem(ByVal Addr As Int32, ByVal Size As Int32) As Int32
        Dim v As Int32 = 0
        For i As Int32 = 0 To Size - 1
            v = (v << 8) Or Mem((Addr + i) And &HFFFF)
        Next
        Return v
    End Function

    Private Sub WriteMem(ByVal Addr As Int32, ByVal Value As Int32, ByVal Size As Int32)
        For i As Int32 = Size - 1 To 0 Step -1
            Mem((Addr + i) And &HFFFF) = CByte(Value And &HFF)
            Value >>= 8
        Next
    End Sub

    Private Function Touches(ByVal Addr As Int32, ByVal Size As Int32, ByVal Target As Int32) As Boolean
        Return ((Target - Addr) And &HFFFF) < Size
    End Function

    ' What the drive does on its own after a write: the scope records, speed follows
    Private Sub AfterWrite(ByVal Addr As Int32, ByVal Size As Int32)
        If Touches(Addr, Size, ADR_SCOPE_STATUS) AndAlso (Mem(ADR_SCOPE_STATUS) And &H80) = 0 Then
            Dim a1 As Int32 = ReadMem(ADR_SCOPE_CH1, 2)
            Dim a2 As Int32 = ReadMem(ADR_SCOPE_CH2, 2)
            ' 128 samples of the bytes at a1 (channel 1, high byte) and a2, two to a long
            For i As Int32 = 0 To ScopeData.Length - 1
                ScopeData(i) = (Sample(a1, a2) << 16) Or Sample(a1, a2)
            Next
            ScopeIndex = 0
            Mem(ADR_SCOPE_STATUS) = Mem(ADR_SCOPE_STATUS) Or CByte(&H80)
        End If
        If Touches(Addr, Size, ADR_SPEED_SET) Or Touches(Addr, Size, ADR_SPEED_SET + 1) Then
            WriteMem(ADR_SPEED_CMD, ReadMem(ADR_SPEED_SET, 2), 2)
            WriteMem(ADR_SPEED_ACT, ReadMem(ADR_SPEED_SET, 2), 2)
        End If
    End Sub

    Private Function Sample(ByVal a1 As Int32, ByVal a2 As Int32) As Int32
        Return (CInt(Mem(a1)) << 8) Or Mem(a2)
    End Function
End Class
