' Mirrors device objects reachable through a TCP server in RAM: each table (main index) holds
' numbered slots, and each slot names one object by size and address and buffers its read and
' write data. Callers configure tables with setConnection, setMaxIndex and setObj, queue writes
' with setData, SetBitData or ClrBitData, and then call send, which transmits pending writes and
' then read requests as 25-byte "HEAD" telegrams. Replies arrive on a chain of asynchronous
' receives (OnReceiveHead, OnReceiveTail, ExtractTele) that stores values, counts errors and
' decrements SentCount. A table is set valid when nothing is outstanding and no errors were
' counted, and getData then returns the buffered values.
Option Strict On
Public Class C_NBMap
    ''' <summary>
    ''' Sent as the single byte at offset 14 of every request telegram of a table.
    ''' </summary>
    Enum E_Priority
        NBP_HIGH = 0
        NBP_MEDIUM = 1
        NBP_LOW = 2
    End Enum

    ''' <summary>
    ''' Each value indexes table, SentCount and ErrCount. MAX is the count of real tables and bounds
    ''' the loops, and the constructor gives slots only to indices below it.
    ''' </summary>
    Enum E_MainIndex
        [GLOBAL] = 0
        GLOBAL_INFO = 1
        LOCAL = 2
        LOCAL_DATA = 3
        PARAMETER = 4
        SCOPE = 5
        SCOPE_DATA = 6
        MAX = 7
    End Enum

    ''' <summary>
    ''' sendSlot maps each size to a command code, and ExtractTele compares the size a reply implies
    ''' with CInt(ObjSize), so these values must stay distinct. A slot whose size is none of these,
    ''' such as the initial 0, is never sent.
    ''' </summary>
    Enum E_ObjSize
        ND_BYTE = 1
        ND_WORD = 2
        ND_LONG = 4
        ND_XWORD = 18
        ND_FLAG = 33
        ND_RESET = 64
        ND_INFO = 84
    End Enum

    ''' <summary>
    ''' Cast to the byte at offset 12 of each request; the constructor starts every table on
    ''' ND_VIRTUAL_ND30.
    ''' </summary>
    Enum E_Bus
        ND_COM = 0
        ND_VIRTUAL_ND30 = 4
        ND_VIRTUAL_ND40 = 5
    End Enum

    ' User levels as C_Dictionary.GetCurrentUserLevel returns them
    Enum ND_USERLEVELS
        USER_KUNDE_1 = 0
        USER_KUNDE_2 = 1
        USER_EVTEZA = 2
    End Enum

    ''' <summary>
    ''' Address windows for checkValidAddr: WR_ and LOGIC_ bound writes, RD_1 and RD_2 are the two
    ''' read windows, and RD_XLW/RD_XHI and WRF_XLW bound ND_XWORD objects.
    ''' </summary>
    Enum E_MemoryLimits
        WR_LW = &HC000
        WR_HI = &HFFFF
        LOGIC_LW = &HFF00
        LOGIC_HI = &HFFFF
        RD_1LW = &H100
        RD_1HI = &H1FF
        RD_2LW = &HC000
        RD_2HI = &HFFFF
        WRF_XLW = &H0
        WRF_XHI = &H1FFF
        WRS_XLW = &H2000
        WRS_XHI = &HFFFF
        RD_XLW = &H0
        RD_XHI = &HFFFF
    End Enum

    ''' <summary>
    ''' One mirrored object. readDone means getData may return readData; readObsolete makes the next
    ''' read reply be dropped; newWriteData marks a write for the next send; SetBitData and
    ''' ClrBitData accumulate masks for ND_FLAG objects until sendSlot consumes them; Access guards
    ''' these fields between caller threads and the receive callbacks.
    ''' </summary>
    Public Structure T_Slot
        Dim ObjSize As E_ObjSize
        Dim ObjAddr As Int32
        Dim readDone As Boolean
        Dim readObsolete As Boolean
        Dim notReadable As Boolean
        Dim readData As Int32
        Dim newWriteData As Boolean
        Dim writeData As Int32
        Dim SetBitData As Int32
        Dim ClrBitData As Int32
        Dim writeDone As Boolean
        Dim Access As Threading.Mutex
        Dim ReplySize As Int32
    End Structure

    ''' <summary>
    ''' Bus, DevAddr and Priority go into every telegram sent for the table. maxSubIndex bounds the
    ''' slots that send and ExtractTele accept, with -1 meaning no slots are configured.
    ''' </summary>
    Public Structure T_Table
        Dim Bus As E_Bus
        Dim DevAddr As Int32
        Dim Priority As E_Priority
        Dim valid As Boolean
        Dim maxSubIndex As Int32
        Dim slot() As T_Slot
    End Structure

    ''' <summary>
    ''' Eight entries indexed by E_MainIndex including MAX, though only indices below MAX get slot
    ''' arrays.
    ''' </summary>
    Private table(0 To E_MainIndex.MAX) As T_Table

    Private ClientSocket As System.Net.Sockets.Socket
    ''' <summary>
    ''' Filled with the 4 version bytes the server sends during the open handshake.
    ''' </summary>
    Private VersionString(3) As Byte
    ''' <summary>
    ''' Telegrams sent for each table whose reply has not been processed yet; send adds a guard
    ''' count of 1 while it is queueing.
    ''' </summary>
    Private SentCount(E_MainIndex.MAX) As Int32

    Private DoErrorLogging As Boolean
    Private LogFileName As String

    ''' <summary>
    ''' Receives the fixed 25-byte head of each reply; partial receives continue filling it at the
    ''' offset reached so far.
    ''' </summary>
    Private HeadInBuffer(24) As Byte
    ''' <summary>
    ''' Holds the variable-length tail that follows a head whose command field is 0, sized from that
    ''' head's bytes 17 to 20.
    ''' </summary>
    Private TailData() As Byte
    ''' <summary>
    ''' Errors seen in replies for each table since the last send, setConnection or close; any
    ''' non-zero count keeps the table from turning valid.
    ''' </summary>
    Private ErrCount(E_MainIndex.MAX) As Int32


    Private Declare Function GetTickCount Lib "kernel32" () As Int32


#Region "Initialization and Termination"

    ''' <summary>
    ''' Sizes the slot arrays of each table (index 0 plus the usable sub indices), prepares logging
    ''' and optionally connects. Port -1 leaves connecting to a later open call, 0 takes the TCP
    ''' port from the registry, and any other value connects to that port on the loopback address.
    ''' </summary>
    Public Sub New(ByVal Port As Int32)

        Dim i As Int32
        Dim j As Int32

        Dim ND30Reg As Microsoft.Win32.RegistryKey
        ' Initialize data arrays with 0

        table(E_MainIndex.GLOBAL).slot = New T_Slot(0 To 32) {}
        table(E_MainIndex.GLOBAL_INFO).slot = New T_Slot(0 To 16) {}
        table(E_MainIndex.LOCAL).slot = New T_Slot(0 To 32) {}
        table(E_MainIndex.LOCAL_DATA).slot = New T_Slot(0 To 300) {}
        table(E_MainIndex.PARAMETER).slot = New T_Slot(0 To 400) {}
        table(E_MainIndex.SCOPE).slot = New T_Slot(0 To 32) {}
        table(E_MainIndex.SCOPE_DATA).slot = New T_Slot(0 To 64) {}

        ' The mutex loop starts at 1, so slot 0 has no Access object; send never visits slot 0.
        For i = 0 To E_MainIndex.MAX - 1
            SentCount(i) = 0
            ErrCount(i) = 0

            For j = 1 To table(i).slot.Length - 1
                table(i).slot(j).Access = New Threading.Mutex(False)
            Next j

            table(i).Bus = E_Bus.ND_VIRTUAL_ND30
            table(i).DevAddr = 0
            table(i).Priority = E_Priority.NBP_MEDIUM
            ' -1 marks a table with no configured slots until setMaxIndex is called.
            table(i).maxSubIndex = -1
            ' Tables start valid; setMaxIndex, setObj and send clear the flag once a table is
            ' configured and used.
            table(i).valid = True
        Next i

        ' Opening the file for Output and closing it again creates or empties the log named in the
        ' registry. If any step fails, LogFileName is set empty and logPrintf writes nothing.
        Try
            ND30Reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Evteza\ND30Cfg", False)
            LogFileName = CStr(ND30Reg.GetValue("ClientLogfileName"))
            FileOpen(1, LogFileName, OpenMode.Output)
            FileClose(1)
            DoErrorLogging = True
            ND30Reg.Close()
        Catch ex As Exception
            LogFileName = ""
        End Try


        Select Case Port
            Case -1
                ' Do Nothing:  Wait for open(ip, tcpport) from client.
            Case 0
                open("127.0.0.1")
            Case Else
                open("127.0.0.1", Port)
        End Select

    End Sub

#Region "Open"
    ''' <summary>
    ''' Looks up the server's TCP port under the NBServer registry key and delegates to the
    ''' two-argument open; a missing key or value returns -6003 before any socket is created.
    ''' </summary>
    Public Function open(ByVal IPAddress As String) As Int32
        Dim NBServerReg As Microsoft.Win32.RegistryKey
        Dim TCPPort As Int32

        Try
            NBServerReg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Evteza\NBServer", False)
            TCPPort = CInt(NBServerReg.GetValue("TCPPort"))
        Catch ex As Exception
            logPrintf("C_NBMap: Cannot read TCP port from registry. Connection approach aborted. (Code " & -6003 & ")")
            Return -6003
        End Try
        NBServerReg.Close()

        Return open(IPAddress, TCPPort)
    End Function

    ''' <summary>
    ''' Connects and runs the start-up handshake: the server sends 4 bytes of socket ID, the client
    ''' answers with 4 zero bytes, then the server sends 4 version bytes and 4 COM-status bytes. On
    ''' success the first asynchronous head receive is posted and 0 returned; failures return -3005
    ''' (socket), -3012 (address text), -3008 (local server not started or reached) or -3009
    ''' (handshake).
    ''' </summary>
    Public Function open(ByVal IPAddress As String, ByVal TCPPort As Int32) As Int32
        Dim i As Int32
        Dim j As Int32
        Dim BytesReceived As Int32
        Dim rcvdBytes As Int32
        Dim ND30Reg As Microsoft.Win32.RegistryKey
        Dim SocketID(3) As Byte
        Dim StillGarbage(3) As Byte
        Dim ServerLocation As String
        Dim TailBuffer() As Byte
        Dim TargetIPAddress As System.Net.IPAddress
        Dim ePoint As System.Net.EndPoint
        Dim MyIP As System.Net.IPAddress
        Dim MyIPHost As System.Net.IPHostEntry
        Dim OptionValue As Object
        Dim MaxSystemInBufferSize As Int32 = 32768       ' Important: sizeof(MainBuffer[0][0]) * 32768  must be smaller than 16777216 and SO_MAX_MSG_SIZE

        Try
            ClientSocket = New System.Net.Sockets.Socket(System.Net.Sockets.AddressFamily.InterNetwork, System.Net.Sockets.SocketType.Stream, System.Net.Sockets.ProtocolType.Tcp)
            ' Requests 32768-byte kernel buffers and reads the sizes back; a mismatch is only
            ' logged and the connection still proceeds.
            ClientSocket.SetSocketOption(System.Net.Sockets.SocketOptionLevel.Socket, System.Net.Sockets.SocketOptionName.SendBuffer, MaxSystemInBufferSize)
            OptionValue = ClientSocket.GetSocketOption(System.Net.Sockets.SocketOptionLevel.Socket, System.Net.Sockets.SocketOptionName.SendBuffer)
            If CLng(OptionValue) <> MaxSystemInBufferSize Then logPrintf("C_NBMap: setsocketopt not possible on new client socket / SO_SNDBUF.")
            ClientSocket.SetSocketOption(System.Net.Sockets.SocketOptionLevel.Socket, System.Net.Sockets.SocketOptionName.ReceiveBuffer, MaxSystemInBufferSize)
            OptionValue = ClientSocket.GetSocketOption(System.Net.Sockets.SocketOptionLevel.Socket, System.Net.Sockets.SocketOptionName.ReceiveBuffer)
            If CLng(OptionValue) <> MaxSystemInBufferSize Then logPrintf("C_NBMap: setsocketopt not possible on new client socket / SO_SNDBUF.")
        Catch ex As Exception
            logPrintf("C_NBMap: Error on socket creation. (Code " & -3005 & ")")
            Return -3005
        End Try

        ' Connect to Server
        Try
            ' IPAddress.Parse throws on text that is not a numeric address, so host names are
            ' rejected with -3012 instead of being resolved.
            TargetIPAddress = System.Net.IPAddress.Parse(IPAddress)
        Catch ex As Exception
            Return -3012
        End Try
        TargetIPAddress = System.Net.IPAddress.Parse(IPAddress)
        ePoint = New System.Net.IPEndPoint(TargetIPAddress, TCPPort)
        Try
            ClientSocket.Connect(ePoint)
        Catch
            logPrintf("C_NBMap: Could not connect to server.")
            logPrintf("C_NBMap: Trying to start a server on the client host.")
            ' If Connect() fails, check whether client and server run on same host
            ' In this case, start the server automatically
            Try
                MyIPHost = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName)
                MyIP = MyIPHost.AddressList(0)
            Catch ex As Exception
                logPrintf("C_NBMap: Cannot resolve local host name and/or address.")
                logPrintf("C_NBMap: Using '127.0.0.1'as local address.")
                MyIP = System.Net.Dns.GetHostEntry("127.0.0.1").AddressList(0)
            End Try
            If MyIP.Equals(TargetIPAddress) Or TargetIPAddress.ToString = "127.0.0.1" Then
                Try
                    ND30Reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Evteza\NBServer", False)
                    ServerLocation = CStr(ND30Reg.GetValue("ServerLocation"))
                Catch ex As Exception
                    logPrintf("C_NBMap: Exception while extracting server location from registry. (Code " & -3008 & ")")
                    Return -3008
                End Try
                ND30Reg.Close()
                Try
                    ' Shell launches the registered server program with -STARTSERVER and returns
                    ' without waiting for it to listen.
                    Shell(ServerLocation & " -STARTSERVER", AppWinStyle.NormalFocus)
                Catch ex As Exception
                    logPrintf("C_NBMap: Cannot start server on local host. (Code " & -3008 & ")")
                    Return -3008
                End Try
                ' Up to ten connect attempts with a 500 ms pause after each failure give the new
                ' server about five seconds to start listening.
                For i = 1 To 10
                    Try
                        ClientSocket.Connect(ePoint)
                    Catch
                        ' Give the server time to start listening
                        Threading.Thread.Sleep(500)
                    End Try
                    If ClientSocket.Connected Then
                        Exit For
                    End If
                Next i
                If Not ClientSocket.Connected Then
                    logPrintf("C_NBMap: No Server for out-path after automated server start. (Code " & -3008 & ")")
                    Return -3008
                End If
            End If
        End Try

        ' Each handshake field is read with up to ten receives, accumulating partial data at the
        ' offset reached and sleeping 500 ms after each short read. Error 10035 is the Winsock
        ' would-block code and is tolerated; any other socket error ends the handshake with -3009.
        BytesReceived = 0
        For i = 0 To 9
            Try
                rcvdBytes = ClientSocket.Receive(SocketID, BytesReceived, 4 - BytesReceived, System.Net.Sockets.SocketFlags.None)
            Catch socketErr As System.Net.Sockets.SocketException
                If socketErr.ErrorCode <> 10035 Then
                    logPrintf("C_NBMap: Error while receiving SocketID[0] from Server. (Code " & -3009 & ")")
                    logPrintf("C_NBMap: Disconnecting!")
                    Return -3009
                End If
            End Try
            BytesReceived = BytesReceived + rcvdBytes
            If BytesReceived = 4 Then
                Exit For
            Else
                Threading.Thread.Sleep(500)
            End If
        Next i

        For j = 0 To 3
            StillGarbage(j) = 0
        Next j
        ' The client's 4-byte answer to the socket ID is all zeros.
        rcvdBytes = ClientSocket.Send(StillGarbage, 4, System.Net.Sockets.SocketFlags.None)

        BytesReceived = 0
        For i = 0 To 9
            Try
                rcvdBytes = ClientSocket.Receive(VersionString, BytesReceived, 4 - BytesReceived, System.Net.Sockets.SocketFlags.None)
            Catch socketErr As System.Net.Sockets.SocketException
                If socketErr.ErrorCode <> 10035 Then
                    logPrintf("C_NBMap: Error while receiving Version-String from server. (Code " & -3009 & ")")
                    logPrintf("C_NBMap: Disconnecting!")
                    Return -3009
                End If
            End Try
            BytesReceived = BytesReceived + rcvdBytes
            If BytesReceived = 4 Then
                Exit For
            Else
                Threading.Thread.Sleep(500)
            End If
        Next i
        ' Fewer than 4 version bytes after ten attempts counts as a timeout.
        If BytesReceived <> 4 Then
            logPrintf("C_NBMap: Timeout while receiving Version-String from server. (Code " & -3009 & ")")
            logPrintf("C_NBMap: Disconnecting!")
            Return -3009
        End If

        ' The COM-status bytes go into a local 5-byte buffer of which 4 bytes are filled.
        ReDim TailBuffer(4)
        BytesReceived = 0
        For i = 0 To 9
            Try
                rcvdBytes = ClientSocket.Receive(TailBuffer, BytesReceived, 4 - BytesReceived, System.Net.Sockets.SocketFlags.None)
            Catch socketErr As System.Net.Sockets.SocketException
                If socketErr.ErrorCode <> 10035 Then
                    logPrintf("C_NBMap: Error while receiving COM-status from server. (Code " & -3009 & ")")
                    logPrintf("C_NBMap: Disconnecting!")
                    Return -3009
                End If
            End Try
            BytesReceived = BytesReceived + rcvdBytes
            If BytesReceived = 4 Then
                Exit For
            Else
                Threading.Thread.Sleep(500)
            End If
        Next i
        If BytesReceived <> 4 Then
            logPrintf("C_NBMap: Timeout while receiving COM-status from server. (Code " & -3009 & ")")
            logPrintf("C_NBMap: Disconnecting!")
            Return -3009
        End If

        logPrintf("C_NBMap: Successfully connected to server!")

        ' From here on one receive is outstanding at a time and each callback posts the next; a
        ' second concurrent BeginReceive would interleave bytes into HeadInBuffer.
        ClientSocket.BeginReceive(HeadInBuffer, 0, 25, System.Net.Sockets.SocketFlags.None, AddressOf OnReceiveHead, 0)
        Return 0
    End Function
#End Region ' Open

    ''' <summary>
    ''' Closes the socket if connected and resets per-slot done flags and all counters, so nothing
    ''' counts as outstanding afterwards. Slot specifications, buffered values and valid flags are
    ''' kept, but getData reports -6002 until a reply or setData sets readDone again. Also called
    ''' from sendSlot and the receive callbacks when the connection fails.
    ''' </summary>
    Public Sub close()

        Dim i As E_MainIndex
        Dim j As Int32

        If ClientSocket.Connected Then
            ClientSocket.Close()
        End If

        For i = E_MainIndex.GLOBAL To E_MainIndex.MAX
            ' MAX has no slot array, so only its counters are reset; with maxSubIndex -1 the inner
            ' loop does not run.
            If i < E_MainIndex.MAX Then
                For j = 0 To CInt(table(i).maxSubIndex)
                    table(i).slot(j).writeDone = False
                    table(i).slot(j).readDone = False
                Next j
            End If
            SentCount(i) = 0
            ErrCount(i) = 0
        Next i

        logPrintf("C_NBMap: Connection closed.")
    End Sub


#End Region ' Initialization and Termination

#Region "Transmission into databuffer"

#Region "SendSlot"
    ''' <summary>
    ''' Builds and sends one request telegram for slot si of table mi, choosing the command from the
    ''' slot's size and the write flag. Returns 0 also when nothing is sent, and -6005 after a
    ''' failed send, which closes the connection. send holds the slot's mutex while calling it.
    ''' </summary>
    Private Function sendSlot(ByVal mi As Int32, ByVal si As Int32, ByVal WriteFlag As Boolean) As Int32
        Dim cmd As Int32
        Dim SendBuffer(24) As Byte
        Dim ID As Int32

        ' If this slot was not yet read a notReadable or when a new value is writen the valid flag is reseted
        table(mi).valid = False

        ' Only an info request is followed by a tail in its reply; 28 is the tail length recorded
        ' for it.
        table(mi).slot(si).ReplySize = 0

        Select Case table(mi).slot(si).ObjSize

            ' Read commands are 2 to 5 and the matching writes 6 to 9, in the order byte, word,
            ' xword, long; info is 0, reset 1, flag clear 10 and flag set 11. ExtractTele decodes
            ' replies with the same numbers.
            Case E_ObjSize.ND_INFO
                table(mi).slot(si).ReplySize = 28
                cmd = 0
            ' A reset object has nothing to read, so the read pass skips it without counting a
            ' telegram.
            Case E_ObjSize.ND_RESET
                If WriteFlag Then
                    ' Reset
                    cmd = 1
                Else
                    Return 0
                End If
            Case E_ObjSize.ND_BYTE
                If WriteFlag Then
                    cmd = 6
                Else
                    cmd = 2
                End If
            Case E_ObjSize.ND_WORD
                If WriteFlag Then
                    cmd = 7
                Else
                    cmd = 3
                End If
            Case E_ObjSize.ND_XWORD
                If WriteFlag Then
                    cmd = 8
                Else
                    cmd = 4
                End If
            Case E_ObjSize.ND_LONG
                If WriteFlag Then
                    cmd = 9
                Else
                    cmd = 5
                End If

            ' A flag write sends one mask per call, clear before set, and send calls again while
            ' SetBitData is non-zero. The clear mask is inverted so writeData carries the bits to
            ' keep: ClrBitData &H05 becomes writeData &HFFFFFFFA.
            Case E_ObjSize.ND_FLAG
                If WriteFlag Then
                    If table(mi).slot(si).ClrBitData <> 0 Then
                        cmd = 10
                        table(mi).slot(si).writeData = Not table(mi).slot(si).ClrBitData
                        ' Clear the required mask
                        table(mi).slot(si).ClrBitData = 0
                    ElseIf table(mi).slot(si).SetBitData <> 0 Then
                        cmd = 11
                        table(mi).slot(si).writeData = table(mi).slot(si).SetBitData
                        ' Clear the required mask
                        table(mi).slot(si).SetBitData = 0
                    End If

                Else
                    ' Flags are read with the byte-read command; ExtractTele tells the two apart
                    ' by the slot's size.
                    cmd = 2
                End If

            Case Else
                ' A slot without an object (size 0) sends nothing.
                Return 0
        End Select


        ' Request layout, little-endian: bytes 0-3 'HEAD', 4-7 ID, 8-11 command, 12 bus, 13 device
        ' address, 14 priority, 15-16 object address, 17-20 write data, 21-24 sum of bytes 0-20.
        System.Text.Encoding.ASCII.GetBytes("HEAD").CopyTo(SendBuffer, 0)
        ' The ID encodes table and slot so the reply can be routed back: mi 4 and si 10 give
        ' 262154, sent as 0A 00 04 00.
        ID = mi * 65536 + si
        Int2Stream(SendBuffer, 4, ID)
        Int2Stream(SendBuffer, 8, cmd)
        SendBuffer(12) = CByte(table(mi).Bus)
        ' CByte throws for a device address outside 0 to 255, so setConnection callers must stay
        ' within that range.
        SendBuffer(13) = CByte(table(mi).DevAddr)
        SendBuffer(14) = CByte(table(mi).Priority)
        ' Short2Stream writes three bytes, so byte 17 briefly holds the address's third byte; the
        ' data field written next must follow to overwrite it.
        Short2Stream(SendBuffer, 15, table(mi).slot(si).ObjAddr)
        Int2Stream(SendBuffer, 17, table(mi).slot(si).writeData)
        ' Computed last, after every field of bytes 0 to 20 is in place.
        Int2Stream(SendBuffer, 21, MakeChecksum(SendBuffer, 21))
        Try
            ClientSocket.Send(SendBuffer, 25, System.Net.Sockets.SocketFlags.None)
            ' Counted only after a successful send, so ExtractTele's decrement for the reply
            ' balances it.
            Threading.Interlocked.Increment(SentCount(mi))
        Catch except As Exception
            logPrintf("C_NBMap: Exception during send. (Code " & -6005 & ")")
            ' close clears SentCount of every table, so replies still pending for any table are no
            ' longer counted.
            close()
            Return -6005
        End Try

        Return 0
    End Function
#End Region ' SendSlot

#Region "Send"

    ''' <summary>
    ''' Transmits one round for table mi: pending writes first, then a read request per slot, so
    ''' reads return values written in the same round. With no range given it covers slots 1 to
    ''' maxSubIndex; an explicit range must satisfy 1 &lt;= start &lt;= end &lt;= maxSubIndex.
    ''' Replies arrive asynchronously, so completion is polled with receive or isValid.
    ''' </summary>
    Public Sub send(ByVal mi As E_MainIndex, Optional ByVal iStartSi As Int32 = -1, Optional ByVal iEndSi As Int32 = -1)

        Dim i As Int32
        Dim StartSubIndex As Int32
        Dim EndSubIndex As Int32

        ' Example: with maxSubIndex 20, (5, 8) sends slots 5 to 8, while (0, 8) or (5, -1) is
        ' logged and nothing is sent.
        If iStartSi = -1 And iEndSi = -1 Then
            StartSubIndex = 1
            EndSubIndex = table(mi).maxSubIndex
        ElseIf (iStartSi <= iEndSi) And ((iStartSi >= 1) And (iEndSi <= table(mi).maxSubIndex)) Then
            StartSubIndex = iStartSi
            EndSubIndex = iEndSi
        Else
            logPrintf("NBMap.Send(): Invalid value of iStartSi(" & iStartSi & ") and iEndSi(" & iEndSi & ")")
            logPrintf("NBMap.Send(): Sending process is canceled!!!")
            Exit Sub
        End If

        ' Try to send data only if socket is connected
        If Not ClientSocket.Connected Then
            ' Without a connection the table is marked invalid and its counters cleared, so
            ' receive reports nothing outstanding.
            SentCount(mi) = 0
            ErrCount(mi) = 0
            table(mi).valid = False
            Exit Sub
        Else
            ' Errors of the previous round are forgotten, so one clean round can make the table
            ' valid again.
            ErrCount(mi) = 0
        End If

        ' Reset counting of sent telegrams for this object; the 1 holds the table invalid until all are sent
        SentCount(mi) = 1

        ' first write all new write data for sub-objects structure to hardware
        For i = StartSubIndex To EndSubIndex
            ' The slot mutex is held across sendSlot; a reply for this slot arriving meanwhile
            ' waits in ExtractTele until it is released.
            table(mi).slot(i).Access.WaitOne()
            If table(mi).slot(i).newWriteData Then
                ' An address failing the write check drops the pending write without counting an
                ' error.
                If checkValidAddr(table(mi).slot(i).ObjAddr, table(mi).slot(i).ObjSize, True) Then
                    sendSlot(mi, i, True)
                    ' A flag slot with bits to clear and to set sends the clear first, then the set
                    If table(mi).slot(i).SetBitData <> 0 Then sendSlot(mi, i, True)
                    table(mi).slot(i).newWriteData = False
                Else
                    ' Do not write data to invalid addresses that are not readable
                    table(mi).slot(i).newWriteData = False
                End If
            End If
            table(mi).slot(i).Access.ReleaseMutex()
        Next i

        ' second read all data from hardware into the sub-objects structure in RAM
        For i = StartSubIndex To EndSubIndex
            table(mi).slot(i).Access.WaitOne()
            ' No telegram is sent for an address failing the read check, so SentCount is unchanged
            ' for it; ND_INFO and ND_RESET always pass, and a reset read then sends nothing in
            ' sendSlot.
            If checkValidAddr(table(mi).slot(i).ObjAddr, table(mi).slot(i).ObjSize, False) Then
                sendSlot(mi, i, False)
            Else
                ' Reading not allowed --> set readDone True in order execute getData() atleast once
                table(mi).slot(i).readDone = True

                ' Set return value of sub-objects readData to 0xFF
                Select Case table(mi).slot(i).ObjSize
                    Case E_ObjSize.ND_BYTE
                        table(mi).slot(i).readData = &HFF
                    Case E_ObjSize.ND_WORD
                        table(mi).slot(i).readData = &HFFFF
                    Case E_ObjSize.ND_LONG
                        ' &HFFFFFFFF is the Int32 value -1.
                        table(mi).slot(i).readData = &HFFFFFFFF
                    Case E_ObjSize.ND_FLAG
                        table(mi).slot(i).readData = &HFF
                    Case E_ObjSize.ND_XWORD
                        table(mi).slot(i).readData = &HFFFF
                End Select
            End If
            table(mi).slot(i).Access.ReleaseMutex()
        Next i

        ' Removes the guard count of 1: if every reply already arrived without errors the table
        ' turns valid here, otherwise the last ExtractTele does it. Example: with maxSubIndex -1
        ' nothing is sent, the count drops from 1 to 0 and the table is valid at once.
        If Threading.Interlocked.Decrement(SentCount(mi)) = 0 And ErrCount(mi) = 0 Then table(mi).valid = True
    End Sub
#End Region ' Send

    ''' <summary>
    ''' True when every telegram of the last send for table mi has been answered or none is
    ''' outstanding; it says nothing about errors, which isValid and getErrorCount report.
    ''' </summary>
    Public Function receive(ByVal mi As E_MainIndex) As Boolean

        If SentCount(mi) <> 0 Then
            Return False
        Else
            Return True
        End If

    End Function


#Region "CallBacks"
    ''' <summary>
    ''' Completes receives of the 25-byte reply head, posting again for the remainder until all 25
    ''' bytes are in. A head with command 0 is followed by a tail whose length is in bytes 17-20,
    ''' read by OnReceiveTail; any other head goes straight to ExtractTele. A closed connection,
    ''' wrong marker or implausible tail length closes the socket, and an EndReceive exception ends
    ''' the receive chain.
    ''' </summary>
    Private Sub OnReceiveHead(ByVal ar As IAsyncResult)
        ' Must be declared as Static, otherwise not persistent
        ' between callbacks and process will stuck
        Static BytesReceived As Int32 = 0
        Dim objsize As Int32
        Dim TailSize As Int32
        Dim Count As Int32


        ' BytesReceived persists per instance and must return to 0 after each complete head, or
        ' the next head would be placed at a wrong offset.
        Try
            Count = ClientSocket.EndReceive(ar)
        Catch ex As Exception
            Exit Sub
        End Try
        ' Zero bytes: the server has closed the connection
        If Count = 0 Then
            close()
            Exit Sub
        End If
        BytesReceived += Count

        If BytesReceived <> 25 Then
            Try
                ClientSocket.BeginReceive(HeadInBuffer, BytesReceived, 25 - BytesReceived, System.Net.Sockets.SocketFlags.None, AddressOf OnReceiveHead, 0)
            Catch
            End Try

            Exit Sub
        Else
            BytesReceived = 0

            If New String(System.Text.Encoding.ASCII.GetChars(HeadInBuffer, 0, 4)) <> "HEAD" Then
                logPrintf("C_NBMap: Error Code: " & -5001 & ": Received(invalid) 'Head'-Telegramme)")

                close()
                Exit Sub
            Else

                ' Bytes 8-11 hold the reply's command; 0 is an info reply, the only kind followed
                ' by a tail.
                objsize = Stream2Int(HeadInBuffer, 8, 4)
                If objsize = 0 Then

                    ' Get size of the info array
                    TailSize = Stream2Int(HeadInBuffer, 17, 4)
                    ' The tail length is bounded by the socket's receive buffer size: a length of
                    ' 28 passes, while a negative value closes the connection.
                    If TailSize < 0 Or TailSize > ClientSocket.ReceiveBufferSize Then
                        logPrintf("C_NBMap: Error Code: " & -5001 & ": Received 'Head'-Telegramme with invalid tail size " & TailSize)

                        close()
                        Exit Sub
                    End If
                    ReDim TailData(TailSize - 1)

                    Try
                        ClientSocket.BeginReceive(TailData, 0, TailSize, System.Net.Sockets.SocketFlags.None, AddressOf OnReceiveTail, 0)
                    Catch
                    End Try
                Else
                    ExtractTele()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Gathers exactly TailData.Length bytes with the same partial-receive scheme as OnReceiveHead,
    ''' then hands the complete head and tail to ExtractTele, which posts the next head receive.
    ''' </summary>
    Private Sub OnReceiveTail(ByVal ar As IAsyncResult)
        ' Must be declared as Static, otherwise not persistent
        ' between callbacks and process will stuck
        Static BytesReceived As Int32 = 0
        Dim Count As Int32


        Try
            Count = ClientSocket.EndReceive(ar)
        Catch ex As Exception
            Exit Sub
        End Try
        ' Zero bytes: the server has closed the connection
        If Count = 0 Then
            close()
            Exit Sub
        End If
        BytesReceived += Count

        If BytesReceived <> TailData.Length Then
            Try
                ClientSocket.BeginReceive(TailData, BytesReceived, TailData.Length - BytesReceived, System.Net.Sockets.SocketFlags.None, AddressOf OnReceiveTail, 0)
            Catch
            End Try

            Exit Sub
        Else
            BytesReceived = 0
            ExtractTele()
        End If


    End Sub


#End Region ' CallBacks

    ''' <summary>
    ''' Applies one complete reply in HeadInBuffer, plus TailData for info replies, to the slot
    ''' named by its ID, then posts the next head receive. Read replies store the value and set
    ''' readDone when address and size match the slot; write replies set writeDone. Each reply for a
    ''' known table decrements SentCount, and the table turns valid when nothing is outstanding, no
    ''' errors were counted and the socket is connected.
    ''' </summary>
    Private Sub ExtractTele()

        Dim size As Int32
        Dim cmd As Int32
        Dim mi As Int32
        Dim si As Int32
        Dim itmp As Int32
        Dim flag As Boolean = False

        itmp = Stream2Int(HeadInBuffer, 4, 4)
        ' Example: ID 262154 splits into si = 262154 And 65535 = 10 and mi = 262144 / 65536 = 4.
        si = itmp And 65535
        mi = CType((itmp And &HFFFF0000) / 65536, Int32)

        ' Plausibility check of mi: mi >= 0 and mi < E_MainIndex.MAX
        If mi < 0 Or mi >= E_MainIndex.MAX Then
            logPrintf("C_NBMap: Error Code: receive telegram for invalid main index " & mi)
            ' No table to count it in: wait for the next telegram
            Try
                ClientSocket.BeginReceive(HeadInBuffer, 0, 25, System.Net.Sockets.SocketFlags.None, AddressOf OnReceiveHead, 0)
            Catch
            End Try
            Exit Sub

            ' Plausibility check of si: si >=0 and si <= maxSubIndex
        ElseIf si < 0 Or si > table(mi).maxSubIndex Then
            logPrintf("C_NBMap: Error Code: get answer for invalid sub index " & si)
            ' A bad slot index still decrements SentCount below so the round can finish, but the
            ' counted error keeps the table from turning valid.
            ErrCount(mi) += 1

        Else
            ' The slot lock is held until after the SentCount update; flag records that it must be
            ' released.
            table(mi).slot(si).Access.WaitOne()
            flag = True
            ' Both flags are cleared first, so a reply failing any check below leaves readDone
            ' false and getData returns -6002 for the slot.
            table(mi).slot(si).readDone = False
            table(mi).slot(si).writeDone = False
            cmd = Stream2Int(HeadInBuffer, 8, 4)
            Dim ObjAddr As Int32 = Stream2Int(HeadInBuffer, 15, 2)
            Dim value As Int32 = Stream2Int(HeadInBuffer, 17, 4)

            ' The sum is recomputed over bytes 0-20 of the received head, the same way sendSlot
            ' builds requests.
            If Stream2Int(HeadInBuffer, 21, 4) <> MakeChecksum(HeadInBuffer, 21) Then
                logPrintf("C_NBMap: Error Code: " & -5001 & ": Received response with wrong checksum for table(" & mi & ").slot(" & si & ")")
                ErrCount(mi) += 1
            ElseIf cmd < 0 Then
                logPrintf("C_NBMap: Error Code: " & cmd & ": Received response with server-side error for table(" & mi & ").slot(" & si & ")")
                ErrCount(mi) += 1
            Else

                ' Read and info replies set size to the size their command implies, for the check
                ' below; write replies (1 and 6-11) set writeDone instead, and an unknown command
                ' leaves size 0.
                Select Case cmd
                    Case 2
                        ' Only the first read reply after setData, SetBitData or ClrBitData is
                        ' dropped; the flag is cleared, so the next read overwrites readData
                        ' again.
                        If table(mi).slot(si).readObsolete = False Then
                            ' Read-data is found up to date in RAM buffer
                            table(mi).slot(si).readData = value
                        Else
                            ' Read-data is obsolete and most not override more up-to-date data set
                            ' by program. (Important for bit setting in protection sequence)
                            table(mi).slot(si).readObsolete = False
                        End If
                        If table(mi).slot(si).ObjSize = E_ObjSize.ND_FLAG Then
                            size = CInt(E_ObjSize.ND_FLAG)
                        Else
                            size = CInt(E_ObjSize.ND_BYTE)
                        End If
                    Case 6
                        table(mi).slot(si).writeDone = True
                    Case 10
                        table(mi).slot(si).writeDone = True
                    Case 11
                        table(mi).slot(si).writeDone = True
                    Case 3
                        If table(mi).slot(si).readObsolete = False Then
                            ' Read-data is found up to date in RAM buffer
                            table(mi).slot(si).readData = value
                        Else
                            ' Read-data is obsolete and most not override more up-to-date data set
                            ' by program. (Important for bit setting in protection sequence)
                            table(mi).slot(si).readObsolete = False
                        End If
                        size = CInt(E_ObjSize.ND_WORD)
                    Case 4
                        If table(mi).slot(si).readObsolete = False Then
                            ' Read-data is found up to date in RAM buffer
                            table(mi).slot(si).readData = value
                        Else
                            ' Read-data is obsolete and most not override more up-to-date data set
                            ' by program. (Important for bit setting in protection sequence)
                            table(mi).slot(si).readObsolete = False
                        End If
                        size = CInt(E_ObjSize.ND_XWORD)
                    Case 7
                        table(mi).slot(si).writeDone = True
                    Case 8
                        table(mi).slot(si).writeDone = True
                    Case 5
                        If table(mi).slot(si).readObsolete = False Then
                            ' Read-data is found up to date in RAM buffer
                            table(mi).slot(si).readData = value
                        Else
                            ' Read-data is obsolete and most not override more up-to-date data set
                            ' by program. (Important for bit setting in protection sequence)
                            table(mi).slot(si).readObsolete = False
                        End If
                        size = CInt(E_ObjSize.ND_LONG)
                    Case 9
                        table(mi).slot(si).writeDone = True
                    Case 1
                        table(mi).slot(si).writeDone = True
                    Case 0
                        size = CInt(E_ObjSize.ND_INFO)
                        ' The slot's address selects which 4-byte field of the tail becomes
                        ' readData, at offsets 4, 8, 12, 16 and 20 for addresses 0 to 4; other
                        ' addresses leave readData unchanged.
                        Select Case table(mi).slot(si).ObjAddr
                            Case 0
                                ' Class
                                table(mi).slot(si).readData = Stream2Int(TailData, 4, 4)
                            Case 1
                                ' Version
                                table(mi).slot(si).readData = Stream2Int(TailData, 8, 4)
                            Case 2
                                ' Variant
                                table(mi).slot(si).readData = Stream2Int(TailData, 12, 4)
                            Case 3
                                ' VariantSysVersion
                                table(mi).slot(si).readData = Stream2Int(TailData, 16, 4)
                            Case 4
                                'HwSysVersion
                                table(mi).slot(si).readData = Stream2Int(TailData, 20, 4)
                        End Select
                End Select

                ' Only verify object size and address when the datat were already read before
                ' and therefore the flag writeDone is false
                If table(mi).slot(si).writeDone = False Then
                    ' Example: an ND_WORD slot at &HC010 matches a reply with command 3 and
                    ' address &HC010, since size 2 equals CInt(ND_WORD). If setObj changed the
                    ' slot while the request was in flight, or the command was unknown and left
                    ' size 0, an error is counted instead.
                    If table(mi).slot(si).ObjAddr <> ObjAddr Or CInt(table(mi).slot(si).ObjSize) <> size Then
                        ErrCount(mi) += 1
                    Else
                        ' Set telegramm as done
                        table(mi).slot(si).readDone = True
                    End If
                End If
            End If
        End If

        ' Decremented for every reply that reached a known table, including faulty ones.
        Threading.Interlocked.Decrement(SentCount(mi))

        ' If no outstanding replies and no errors, then set object valid
        If SentCount(mi) = 0 And ErrCount(mi) = 0 And ClientSocket.Connected Then
            ' The Connected test keeps replies processed after the connection dropped from marking
            ' the table valid.
            table(mi).valid = True
        End If

        If flag Then
            table(mi).slot(si).Access.ReleaseMutex()
            flag = False
        End If

        Try
            ' Posting the head receive last keeps one receive outstanding; if posting fails, the
            ' chain stops until open posts a new one.
            ClientSocket.BeginReceive(HeadInBuffer, 0, 25, System.Net.Sockets.SocketFlags.None, AddressOf OnReceiveHead, 0)
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub

#End Region ' Transmission into databuffer

#Region "Setting of object specification"

    ''' <summary>
    ''' Sets the bus, device address and priority used for all of the table's telegrams and forgets
    ''' its error count. A table with configured slots is marked invalid so that only data from a
    ''' new send round counts; a table with maxSubIndex -1 keeps its flag.
    ''' </summary>
    Public Sub setConnection(ByVal mi As E_MainIndex, ByVal bus As E_Bus, ByVal devaddr As Int32, ByVal pri As E_Priority)
        table(mi).Bus = bus
        table(mi).DevAddr = devaddr
        table(mi).Priority = pri
        ErrCount(mi) = 0

        ' Invalidate complet data in case of new connection
        If table(mi).maxSubIndex > 0 Then
            ' requires newly init() to set valid flag
            table(mi).valid = False
        End If
    End Sub

    Public Sub setMaxIndex(ByVal mi As E_MainIndex, ByVal max_si As Int32)
        ' Accepts 1 up to the last slot index: PARAMETER has slots 0 to 400, so 400 is kept while
        ' 0 or 401 sets -1.
        If max_si > 0 And max_si < CInt(table(mi).slot.Length) Then
            table(mi).maxSubIndex = max_si
        Else
            table(mi).maxSubIndex = -1
        End If
        ' requires newly init() to set valid flag
        table(mi).valid = False
    End Sub

    Function getMaxIndex(ByVal mi As E_MainIndex) As Int32
        Return table(mi).maxSubIndex
    End Function

#Region "SetData / GetData"
    ''' <summary>
    ''' Points slot si at an object. Only an actual change of address or size resets the slot's
    ''' buffered value, flags and pending write and invalidates the table, so repeating the same
    ''' specification each cycle keeps the data. The address is stored masked to 16 bits but
    ''' compared unmasked, so an address above &amp;HFFFF counts as a change on every call.
    ''' </summary>
    Public Sub setObj(ByVal mi As E_MainIndex, ByVal si As Int32, ByVal addr As Int32, ByVal objsize As E_ObjSize)
        table(mi).slot(si).Access.WaitOne()
        If table(mi).slot(si).ObjAddr <> addr Or table(mi).slot(si).ObjSize <> objsize Then
            ' Only invalidate tele when spec actually changes
            table(mi).slot(si).ObjSize = objsize
            table(mi).slot(si).ObjAddr = addr And 65535
            table(mi).slot(si).readData = 0
            table(mi).slot(si).readDone = False
            table(mi).slot(si).readObsolete = False
            table(mi).slot(si).newWriteData = False

            table(mi).valid = False
        End If
        table(mi).slot(si).Access.ReleaseMutex()
    End Sub

    ''' <summary>
    ''' Masks writeData to the object size, while readData gets the unmasked value; ND_FLAG and
    ''' ND_INFO slots keep their previous writeData. Example: a byte slot given &amp;H1234 sends
    ''' &amp;H34, and readData holds &amp;H1234, which getData masks to &amp;H34.
    ''' </summary>
    Public Sub setData(ByVal mi As E_MainIndex, ByVal si As Int32, ByVal data As Int32)
        table(mi).slot(si).Access.WaitOne()
        table(mi).slot(si).writeDone = False
        table(mi).slot(si).newWriteData = True
        Select Case table(mi).slot(si).ObjSize
            Case E_ObjSize.ND_BYTE, E_ObjSize.ND_RESET
                table(mi).slot(si).writeData = data And &HFF
            Case E_ObjSize.ND_WORD, E_ObjSize.ND_XWORD
                table(mi).slot(si).writeData = data And &HFFFF
            Case E_ObjSize.ND_LONG
                ' And &HFFFFFFFF is And -1 in Int32, so a long is sent unchanged.
                table(mi).slot(si).writeData = CInt(data And &HFFFFFFFF)
        End Select
        ' Update the locally stored data in the NBMap, so that the reads will
        ' not leave the data as not avaible, while hardware is not responding.
        ' This avoids delay by WriteEEprom().
        table(mi).slot(si).readObsolete = True
        table(mi).slot(si).readData = data
        table(mi).slot(si).readDone = True
        table(mi).slot(si).Access.ReleaseMutex()
    End Sub

    ''' <summary>
    ''' ORs bits into the set mask and into readData at once: readData &amp;H05 with data &amp;H02
    ''' becomes &amp;H07. Calls before the next send accumulate, and neither setter removes a bit
    ''' from the other mask; sendSlot sends the clear before the set.
    ''' </summary>
    Public Sub SetBitData(ByVal mi As E_MainIndex, ByVal si As Int32, ByVal data As Int32)
        table(mi).slot(si).Access.WaitOne()
        table(mi).slot(si).writeDone = False
        table(mi).slot(si).newWriteData = True
        table(mi).slot(si).SetBitData = table(mi).slot(si).SetBitData Or data
        ' Update the locally stored data in the NBMap, so that the reads will
        ' not leave the data as not avaible, while hardware is not responding.
        ' This avoids delay by WriteEEprom().
        table(mi).slot(si).readObsolete = True
        table(mi).slot(si).readData = table(mi).slot(si).readData Or data
        table(mi).slot(si).readDone = True
        table(mi).slot(si).Access.ReleaseMutex()
    End Sub

    ''' <summary>
    ''' ORs bits into the clear mask and removes them from readData at once: readData &amp;H07 with
    ''' data &amp;H01 becomes &amp;H06. sendSlot sends this mask inverted, as the bits to keep.
    ''' </summary>
    Public Sub ClrBitData(ByVal mi As E_MainIndex, ByVal si As Int32, ByVal data As Int32)
        table(mi).slot(si).Access.WaitOne()
        table(mi).slot(si).writeDone = False
        table(mi).slot(si).newWriteData = True
        table(mi).slot(si).ClrBitData = table(mi).slot(si).ClrBitData Or data
        ' Update the locally stored data in the NBMap, so that the reads will
        ' not leave the data as not avaible, while hardware is not responding.
        ' This avoids delay by WriteEEprom().
        table(mi).slot(si).readObsolete = True
        table(mi).slot(si).readData = table(mi).slot(si).readData And Not (data)
        table(mi).slot(si).readDone = True
        table(mi).slot(si).Access.ReleaseMutex()
    End Sub

    ''' <summary>
    ''' Read under the slot lock so the result is consistent with a concurrent setObj.
    ''' </summary>
    Public Function getObjSize(ByVal mi As E_MainIndex, ByVal si As Int32) As E_ObjSize
        table(mi).slot(si).Access.WaitOne()
        getObjSize = table(mi).slot(si).ObjSize
        table(mi).slot(si).Access.ReleaseMutex()
    End Function

    Public Function getAddr(ByVal mi As E_MainIndex, ByVal si As Int32) As Int32
        table(mi).slot(si).Access.WaitOne()
        getAddr = table(mi).slot(si).ObjAddr
        table(mi).slot(si).Access.ReleaseMutex()
    End Function

    ''' <summary>
    ''' Returns the buffered value masked to the object size, or 0 when the slot has no usable value
    ''' yet, since the overload's status is discarded; callers that must tell 0 from "not read" use
    ''' the three-argument overload. A slot without a size also yields 0.
    ''' </summary>
    Public Function getData(ByVal mi As E_MainIndex, ByVal si As Int32) As Int32
        Dim data As Int32
        Dim sz As E_ObjSize

        getData(mi, si, data)

        sz = getObjSize(mi, si)
        If sz = E_ObjSize.ND_BYTE Or sz = E_ObjSize.ND_FLAG Then
            Return data And &HFF
        ElseIf sz = E_ObjSize.ND_WORD Or sz = E_ObjSize.ND_XWORD Then
            Return data And &HFFFF
        ElseIf sz = E_ObjSize.ND_LONG Then
            Return data And &HFFFFFFFF
        ElseIf sz = E_ObjSize.ND_INFO Or sz = E_ObjSize.ND_RESET Then
            Return data
        End If

    End Function

    ''' <summary>
    ''' Returns 0 with readData when readDone is set, otherwise data 0 and -6002. readDone comes
    ''' from a matching reply, from send for unreadable addresses, or from setData and the bit
    ''' setters.
    ''' </summary>
    Public Function getData(ByVal mi As E_MainIndex, ByVal si As Int32, ByRef data As Int32) As Int32
        table(mi).slot(si).Access.WaitOne()
        If table(mi).slot(si).readDone = True Then
            data = table(mi).slot(si).readData
            table(mi).slot(si).Access.ReleaseMutex()
            getData = 0
            Exit Function
        End If
        data = 0
        table(mi).slot(si).Access.ReleaseMutex()
        getData = -6002
    End Function
#End Region ' SetData / GetData

    Public Function getErrorCount(ByVal mi As E_MainIndex) As Int32
        Return ErrCount(mi)
    End Function

    ' checkValidAddr()      verifies a valid combination of Address and ObjSize (including R/W-access)
    ' In: m_iAddresse       address to be checked
    ' In: m_eObjSize        size in [byte] of object to be checked
    ' In: m_bWr             TRUE: write object, FALSE: read object
    ' Out:                  TRUE=valid combination found, FALSE=invalid combination
    Public Function checkValidAddr(ByVal m_iAddresse As Int32, ByVal m_eObjSize As E_ObjSize, ByVal m_bWr As Boolean) As Boolean
        Dim myReturn As Boolean = False

        ' Writes: byte, word and long objects in &HC000-&HFFFF, bytes also at 0-19, flags in
        ' &HFF00-&HFFFF, xwords anywhere in 0-&HFFFF; any other size, such as info or reset,
        ' passes.
        If m_bWr = True Then
            Select Case m_eObjSize
                Case E_ObjSize.ND_BYTE, E_ObjSize.ND_WORD, E_ObjSize.ND_LONG
                    If (m_iAddresse >= E_MemoryLimits.WR_LW) And (m_iAddresse <= E_MemoryLimits.WR_HI) Then
                        myReturn = True
                    ElseIf (m_eObjSize = E_ObjSize.ND_BYTE) And (0 <= m_iAddresse) And (m_iAddresse < 20) Then
                        myReturn = True
                    Else
                        myReturn = False
                    End If

                Case E_ObjSize.ND_FLAG
                    If (m_iAddresse >= E_MemoryLimits.LOGIC_LW) And (m_iAddresse <= E_MemoryLimits.LOGIC_HI) Then
                        myReturn = True
                    Else
                        myReturn = False
                    End If
                Case E_ObjSize.ND_XWORD
                    If (m_iAddresse >= E_MemoryLimits.WRF_XLW) And (m_iAddresse <= E_MemoryLimits.WR_HI) Then
                        myReturn = True
                    Else
                        myReturn = False
                    End If

                Case Else
                    myReturn = True
            End Select

        Else
            ' Reads: byte, word, long and flag objects in &H100-&H1FF or &HC000-&HFFFF, with longs
            ' only in the second window and bytes also at 0-19; xwords in 0-&HFFFF; other sizes
            ' pass. Example: a word at &H150 is readable, a long at &H150 is not.
            Select Case m_eObjSize
                Case E_ObjSize.ND_BYTE, E_ObjSize.ND_WORD, E_ObjSize.ND_LONG, E_ObjSize.ND_FLAG
                    If (((m_iAddresse >= E_MemoryLimits.RD_1LW) And (m_iAddresse <= E_MemoryLimits.RD_1HI)) Or ((m_iAddresse >= E_MemoryLimits.RD_2LW) And (m_iAddresse <= E_MemoryLimits.RD_2HI))) And (Not (m_iAddresse = 66)) Then
                        ' Special handling for hw_get_ni_current_ramp, which is a local media in
                        ' 1st area but a NI Value in 2nd area and may only read in 2nd area
                        If (m_eObjSize = E_ObjSize.ND_LONG) And (m_iAddresse < E_MemoryLimits.RD_2LW) Then
                            myReturn = False
                        Else
                            myReturn = True
                        End If
                    ElseIf (m_eObjSize = E_ObjSize.ND_BYTE) And (0 <= m_iAddresse) And (m_iAddresse < 20) Then
                        myReturn = True
                    Else
                        myReturn = False
                    End If
                Case E_ObjSize.ND_XWORD
                    If (m_iAddresse >= E_MemoryLimits.RD_XLW) And (m_iAddresse <= E_MemoryLimits.RD_XHI) Then
                        myReturn = True
                    Else
                        myReturn = False
                    End If
                Case Else
                    myReturn = True
            End Select
        End If

        checkValidAddr = myReturn
    End Function

    ' isValid()         Function returns true after receiving valid data of each slot
    ' In: mi            main index
    ' Out: True or false
    Public Function isValid(ByVal mi As E_MainIndex) As Boolean
        Return table(mi).valid
    End Function

#End Region ' Setting of object specifications

    ''' <summary>
    ''' True when the table is marked valid or has no slots configured (maxSubIndex -1), so an
    ''' unused table does not report a bad connection.
    ''' </summary>
    Public Function ConnectionQuality(ByVal mi As E_MainIndex) As Boolean
        Return table(mi).valid Or table(mi).maxSubIndex = -1
    End Function

#Region "Debugging and Error Logging"

    ''' <summary>
    ''' Turning logging on has no effect unless the constructor obtained a log file name from the
    ''' registry.
    ''' </summary>
    Public Sub errorLogging(ByVal OnOff As Boolean)
        DoErrorLogging = OnOff
    End Sub

    ''' <summary>
    ''' Appends a line stamped with the time of day, opening file number 1 anew for each message. It
    ''' writes only when logging is enabled and a log file name is set, and any file error drops the
    ''' message.
    ''' </summary>
    Public Sub logPrintf(ByVal LogMessage As String)
        Dim err As Exception

        If DoErrorLogging Then
            If LogFileName = "" Then
                Exit Sub
            End If

            Try

                FileOpen(1, LogFileName, OpenMode.Append)
                WriteLine(1, (TimeString & "> " & LogMessage).ToCharArray)                 ' needed cause write doesn't want your string as arg!
                FileClose(1)
            Catch err
                Exit Sub
            End Try

        End If
    End Sub

    ' extracts an integer from a 4-bytes buffer
    Public Function Stream2Int(ByRef Buffer As Byte(), ByVal pos As Int32, ByVal length As Int32) As Int32
        Dim ByteCount As Int32                    ' no of processed bytes
        Dim RetVal As Double = 0                ' return value

        ' Reads length bytes little-endian into a Double; a 4-byte value above Int32.MaxValue is
        ' mapped to its negative two's-complement value. Example: FF FF FF FF gives 4294967295 and
        ' then -1, and bytes 10 C0 with length 2 give &HC010.
        For ByteCount = pos To pos + length - 1
            RetVal += Buffer(ByteCount) * (256.0 ^ (ByteCount - pos))   ' next byte
        Next
        If RetVal > 2147483647 Then
            RetVal -= 4294967296.0
        End If
        Stream2Int = CType(RetVal, Int32)
    End Function

    ' Takes an integer and writes it over 4 bytes to the stream
    Public Sub Int2Stream(ByRef Stream As Byte(), ByVal pos As Int32, ByVal Value As Double)
        Dim i As Int32

        ' Fix drops any fraction, then floor division emits little-endian bytes, with negative
        ' values in two's complement: -1 gives FF FF FF FF and 262154 gives 0A 00 04 00.
        Value = Fix(Value)
        For i = 0 To 3 '3=4-bytes
            Stream(pos + i) = CByte(CInt(Value) And &HFF) '255 = 8-bits
            Value = Math.Floor(Value / 256.0) '256 = 8-bits
        Next i
    End Sub

    Public Sub Short2Stream(ByRef Stream As Byte(), ByVal pos As Int32, ByVal Value As Double)
        Dim i As Int32

        ' Writes three little-endian bytes, truncating toward zero with Fix: &HC010 gives 10 C0
        ' 00, and sendSlot relies on the next field overwriting the third byte.
        Value = Fix(Value)
        For i = 0 To 2 '3=3-bytes
            Stream(pos + i) = CByte(CInt(Value) And &HFF) '255 = 8-bits
            Value = Fix(Value / 256.0) '256 = 8-bits
        Next i
    End Sub

    ''' <summary>
    ''' Plain sum of the first Length bytes; for the 21 bytes used here the largest result is 21 *
    ''' 255 = 5355, so it stays far inside Int32.
    ''' </summary>
    Public Function MakeChecksum(ByVal BufferToCheck() As Byte, ByVal Length As Int32) As Int32
        Dim Checksum As Int32 = 0
        Dim pos As Int32

        For pos = 0 To Length - 1
            Checksum += BufferToCheck(pos)
        Next pos

        Return Checksum

    End Function

#End Region ' Debugging and Error Logging
End Class
