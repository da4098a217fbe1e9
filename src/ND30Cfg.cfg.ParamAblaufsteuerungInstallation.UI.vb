' Runs a settings page that moves a block of address/value pairs between a file and device RAM
' through the Map tables. Each button handler fills DownLoadBuffer, sets m_Action and sends the
' first request. The buffer comes from a HEX file, from a .SAT or .NA3 file, or as empty slots to
' be read back. After that, ParamUpdate is called once per main-timer interval. It runs AfterValid
' when the LOCAL_DATA table is valid and DuringNotValid when it is not. Transfers go in blocks of
' up to 256 pairs through WriteToRAM or ReadTheRAM, and a HEX install is wrapped by
' BackupPointers, which saves, neutralises and restores six pointer words.
Option Strict Off
Option Explicit On 

Imports System
Imports System.IO
Imports System.Text
Imports Microsoft.Win32
Imports System.Resources

Partial Public Class ParamSoftwareFlowControlInstallation
    Inherits C_ParamPage

    ''' <summary>
    ''' Loaded in ParamInit; every status text shown in LB_InstalMsg comes from it, and ParamUpdate
    ''' compares the label text against four of these strings, so the constructor must call
    ''' ParamInit before any tick.
    ''' </summary>
    Dim MyMessageResource As ResourceManager
    ''' <summary>
    ''' The shared timer passed to the constructor; only its Interval is read, to turn each
    ''' ParamUpdate call into elapsed milliseconds for the counters.
    ''' </summary>
    Dim m_MainTimer As Timer

    ''' <summary>
    ''' The six Fr* words hold the pointer values read in state ReadPointer and written back in
    ''' state RestorePointer, in the same order as the six addresses set up by BackupPointers.
    ''' </summary>
    Dim m_iFrInit, m_iFrSPS, m_iFr102us, m_iFr512us, m_iFr512usA, m_iFr512usB, m_iGearFactLw, m_iGearFactHw, m_iBank As Integer
    Dim m_dGearFactor As Double

    ''' <summary>
    ''' Milliseconds spent waiting while LOCAL_DATA is not valid. It is cleared only by the button
    ''' handlers, Cancel and ParamDeactive, so BLOCK_TRANSF_TIME limits the sum of all waiting ticks
    ''' of one operation, not of one block.
    ''' </summary>
    Dim TimeCounter As Integer = 0
    ''' <summary>
    ''' Milliseconds used for fixed pauses: the one-second wait after switching the pointers off,
    ''' and the DisplayTime for which a result message stays visible before the page resets.
    ''' </summary>
    Dim TimeCounter2 As Integer = 0
    Dim m_bWaiting As Boolean = False
    Private m_Action As E_Action

    Dim m_sLoc As String
    Dim m_iBlock, m_iSubBlock As Integer
    ''' <summary>
    ''' Milliseconds a success or error text stays in LB_InstalMsg before the page returns to idle.
    ''' </summary>
    Dim DisplayTime As Integer = 3500
    'For Data downloading on Ram
    Public Structure T_AddrData
        ''' <summary>
        ''' One buffer entry: the device address and the value for it. CheckHexFile uses an entry
        ''' with both fields equal to &amp;H10000 as its end marker.
        ''' </summary>
        Public Address, Data As Integer
        Public Sub New(ByVal iAddr As Integer, ByVal iVal As Integer)
            Address = iAddr
            Data = iVal
        End Sub
    End Structure

    ''' <summary>
    ''' Steps of a HEX install as AfterValid walks them. NotFalidFile is set only by the click
    ''' handlers when the file check fails, and it makes ParamUpdate just show the error for
    ''' DisplayTime.
    ''' </summary>
    Public Enum E_DownLoadState
        ReadPointer
        SwitchOffPnt
        WriteRAM
        RestorePointer
        NotFalidFile
    End Enum

    ''' <summary>
    ''' Reset to ReadPointer by Cancel, ParamDeactive and the end of the error display, so the next
    ''' install always starts by reading the pointers.
    ''' </summary>
    Dim DwnLdState As E_DownLoadState

    ''' <summary>
    ''' Slot 0 is never sent; transfers use slots 1 and up, so block n, entry i is slot n*256+i+1.
    ''' The click handlers shrink it back to one slot before refilling.
    ''' </summary>
    Dim DownLoadBuffer() As T_AddrData = New T_AddrData(0) {}
    ''' <summary>
    ''' Number of pairs to transfer. For a HEX file this is Length-2, leaving out slot 0 and the end
    ''' marker; for the fixed 4226-slot layout it is Length-1.
    ''' </summary>
    Dim m_TotalDownLoad As Integer = 0
    ''' <summary>
    ''' Index of the last block, not a count: ceil(m_TotalDownLoad/256)-1. For example, 600 pairs
    ''' give (600+255)\256-1 = 2, so blocks 0 and 1 are full and block 2 carries 600-2*256 = 88
    ''' pairs.
    ''' </summary>
    Dim m_MaxSubBlock As Integer

    Const MAX_VALUE_DOWN_LD As Integer = 256
    Const MAX_BLOCK_TRANSF As Integer = 288
    ' (max value + its address) * (max Block Transfer (256 + 32))
    Dim m_iFileSize As Long
    ''' <summary>
    ''' Timeout in milliseconds for DuringNotValid. CheckHexFile picks it from the file size, and
    ''' Load and Save fix it at 120000.
    ''' </summary>
    Dim BLOCK_TRANSF_TIME As Integer
    ' Default Values and for Verify
    Dim m_CompareBuffer() As Integer
    ''' <summary>
    ''' AND of every block comparison during a verify. BN_Verify_Click resets it to True, and one
    ''' differing block makes the whole verify fail.
    ''' </summary>
    Dim m_bVerifyState As Boolean = True

    ''' <summary>
    ''' The timer is kept only for its Interval. BN_Save is wired here by AddHandler because its
    ''' handler has no Handles clause.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByRef t As Timer)
        MyBase.New(d, m)

        InitializeComponent()

        m_MainTimer = t

        ParamInit()

        AddHandler BN_Save.Click, AddressOf BN_Save_Click

    End Sub

#Region "Public Functions"

    ''' <summary>
    ''' Builds the six-entry LOCAL table that ParamUpdate reads. Entries 1 and 2 are the words at 39
    ''' and 40 (the same addresses as slots 4225/4226), entry 3 is the bank byte, and entry 4 is the
    ''' word at 65186. Entries 5 and 6 feed GetH8Version.
    ''' </summary>
    Public Overrides Sub ParamActive()

        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 6)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 39, C_NBMap.E_ObjSize.ND_XWORD)
        ' getriebe fact H LW
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 40, C_NBMap.E_ObjSize.ND_XWORD)
        ' getriebe fact H HW
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65287, C_NBMap.E_ObjSize.ND_BYTE)
        ' Bank
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65186, C_NBMap.E_ObjSize.ND_WORD)
        ' FrREAD
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 272, C_NBMap.E_ObjSize.ND_BYTE)
        ' Firmware
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 274, C_NBMap.E_ObjSize.ND_WORD)
        ' Firmware
        MyBase.ParamActive()

    End Sub

    ''' <summary>
    ''' Drops any running operation exactly as BN_Cancel_Click does, so leaving the page never
    ''' leaves buttons disabled or a transfer half-tracked.
    ''' </summary>
    Public Overrides Sub ParamDeactive()

        m_bWaiting = False
        DwnLdState = E_DownLoadState.ReadPointer
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)

        TimeCounter = 0
        TimeCounter2 = 0
        PB_Install.Value = PB_Install.Minimum
        AllButtonEnable(True)
        AllHide()

        MyBase.ParamDeactive()

    End Sub

    ''' <summary>
    ''' Called once per timer interval. It first mirrors the LOCAL words into CB_Activate. While an
    ''' operation is waiting, it then advances the operation by one step. Otherwise it keeps Load
    ''' and Verify enabled. It always returns True.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            m_iGearFactHw = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iGearFactLw = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iBank = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)

            ' value 490 (0x1EA) in the FrREAD is No Operation
            Dim iFrREAD As Integer = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            ' Three-way state: bank 64 with 53248 gives Checked; any other value at entry 4 (for
            ' example 490) gives Unchecked; 53248 with a bank other than 64 gives Indeterminate.
            ' CB_Activate_Click writes the pair that produces Checked.
            If (m_iBank = 64) And (iFrREAD = 53248) Then
                CB_Activate.CheckState = Windows.Forms.CheckState.Checked
            ElseIf (iFrREAD <> 53248) Then
                CB_Activate.CheckState = Windows.Forms.CheckState.Unchecked
            Else : CB_Activate.CheckState = Windows.Forms.CheckState.Indeterminate
            End If

        End If

        If (m_bWaiting = True) Then

            ' A failed file check keeps the buttons disabled and the red message visible for
            ' DisplayTime. It then resets to idle without touching the device.
            If (DwnLdState = E_DownLoadState.NotFalidFile) Then

                TimeCounter2 += m_MainTimer.Interval
                AllButtonEnable(False)

                If (TimeCounter2 > DisplayTime) Then

                    AllHide()
                    m_bWaiting = False
                    PB_Install.Value = PB_Install.Minimum
                    DwnLdState = E_DownLoadState.ReadPointer
                    AllButtonEnable(True)

                End If

                Return True

            End If

            ' Once one of these error texts is shown, every later tick goes to DuringNotValid even
            ' if the table turns valid. This lets the error display finish its DisplayTime instead
            ' of the state machine resuming.
            If Map.isValid(C_NBMap.E_MainIndex.LOCAL_DATA) _
                And LB_InstalMsg.Text <> MyMessageResource.GetString("AblaufSv_Failed") _
                And LB_InstalMsg.Text <> MyMessageResource.GetString("LD_Error") _
                And LB_InstalMsg.Text <> MyMessageResource.GetString("AblaufLD_Failed") _
                And LB_InstalMsg.Text <> MyMessageResource.GetString("VER_Error") _
                Then

                AfterValid(m_Action)

            Else

                DuringNotValid(m_Action)

            End If

        Else

            BN_Load.Enabled = True
            BN_Verify.Enabled = True

        End If

        Return (True)

    End Function

#End Region

#Region "Private Functions"

    ''' <summary>
    ''' Reads the HEX file location from the current user's registry key; CreateSubKey makes the key
    ''' if it is absent. A missing value leaves m_sLoc empty, and CheckHexFile then fails on it.
    ''' m_iBlock is 4 on both paths.
    ''' </summary>
    Private Sub ParamInit()

        MyMessageResource = New ResourceManager("ND30Cfg.ParamAblaufsteuerungMsg", _
           GetType(ParamSoftwareFlowControlInstallation).Assembly)

        Try
            Dim keySys As Microsoft.Win32.RegistryKey
            keySys = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\Ablaufsteuerung")
            m_sLoc = keySys.GetValue("Location", String.Empty).ToString()
            m_iBlock = 4
            keySys.Close()


        Catch ex As Exception
            m_sLoc = "C:\Programme\EVTEZA\ND30Cfg\SoftwareExtension\SPSPOS.HEX"
            m_iBlock = 4

            Map.logPrintf("ParamAblaufsteuerungInstallation: Fail to read Registry!")

        End Try

    End Sub

    ' Hides the used Labels
    Private Sub AllHide()
        ' Clears the result text. Clearing matters beyond looks, because ParamUpdate treats the
        ' four error texts as a stop signal.
        LB_InstalMsg.ForeColor = System.Windows.Forms.Control.DefaultForeColor
        LB_InstalMsg.Text = String.Empty
    End Sub

    ''' <summary>
    ''' True only for the idle pattern: the four action buttons enabled and Cancel disabled.
    ''' DuringNotValid uses it to re-enable the buttons just once.
    ''' </summary>
    Private Function AllButtonState() As Boolean

        Return (BN_Verify.Enabled And BN_Load.Enabled And BN_Install.Enabled And BN_Save.Enabled And (BN_Cancel.Enabled = False))

    End Function

    ''' <summary>
    ''' Idle and busy are mirror images: Cancel is enabled exactly when the four action buttons are
    ''' disabled.
    ''' </summary>
    Private Sub AllButtonEnable(ByVal state As Boolean)

        BN_Load.Enabled = state
        BN_Verify.Enabled = state
        BN_Install.Enabled = state
        BN_Save.Enabled = state
        BN_Cancel.Enabled = Not (state)

    End Sub
    ' Verify downloading
    Private Function IsBufferAndMapIdentic(ByRef iNumberOfDiff As Integer) As Boolean

        ' The expected buffer has one more element than the table's highest index because slot 0
        ' is unused. A size mismatch reports -1 differences and fails without comparing.
        If (m_CompareBuffer.Length - 1 <> Map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA)) Then

            iNumberOfDiff = -1
            Return (False)

        End If

        iNumberOfDiff = 0

        ' Counts every differing entry, marker bytes included, since ReadTheRAM stored the marker
        ' value 82 in the expected buffer as well.
        For i As Integer = 1 To m_CompareBuffer.Length - 1
            If (m_CompareBuffer(i) <> Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, i)) Then

                iNumberOfDiff += 1

            End If

        Next

        If iNumberOfDiff = 0 Then Return (True) Else Return (False)

    End Function

    ''' <summary>
    ''' Shorthand that passes a literal for the ByRef count, so the number of differences is
    ''' discarded and only the match result is kept.
    ''' </summary>
    Private Function IsBufferAndMapIdentic() As Boolean

        Return (IsBufferAndMapIdentic(0))

    End Function

    ''' <summary>
    ''' Builds the LOCAL_DATA table for one block and sends it. Before every eighth pair it inserts
    ''' a byte entry at 65367 with value 82, so a full block of 256 pairs needs 256 + 32 = 288
    ''' entries (MAX_BLOCK_TRANSF). With iUsedSize set, only that many pairs from the block start
    ''' are sent.
    ''' </summary>
    Private Sub WriteToRAM(ByVal SubBlockNum As Integer, Optional ByVal iUsedSize As Integer = 0)

        Dim Index As Integer = 1
        Dim Addr, Data As Integer

        Dim i As Integer

        If (iUsedSize = 0) Then

            If (SubBlockNum < 0 Or SubBlockNum > m_MaxSubBlock) Then
                ' Error
            End If

            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, MAX_BLOCK_TRANSF)

            For i = 0 To MAX_VALUE_DOWN_LD - 1

                If (i Mod 8 = 0) Then
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, Index, 65367, C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, Index, 82)
                    Index += 1
                End If

                ' Slot index skips the unused slot 0: block 2, i = 5 reads
                ' DownLoadBuffer(2*256+5+1) = slot 518.
                Addr = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Address
                Data = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Data

                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, Index, Addr, C_NBMap.E_ObjSize.ND_XWORD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, Index, Data)
                Index = Index + 1

            Next

            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

        Else

            If (SubBlockNum < 0 Or SubBlockNum > m_MaxSubBlock) Then
                ' Error
            End If

            ' Pairs plus one marker per started group of eight. For example, iUsedSize 130 gives
            ' 130 + (137\8 = 17) = 147 entries.
            Dim Size As Integer = iUsedSize + ((iUsedSize + 7) \ 8)
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, Size)

            For i = 0 To iUsedSize - 1

                If (i Mod 8 = 0) Then
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, Index, 65367, C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, Index, 82)
                    Index += 1
                End If

                Addr = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Address
                Data = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Data

                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, Index, Addr, C_NBMap.E_ObjSize.ND_XWORD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, Index, Data)
                Index = Index + 1

            Next

            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

        End If
    End Sub

    ''' <summary>
    ''' Same table layout as WriteToRAM, but the value entries get only an address and no data. The
    ''' expected values go into m_CompareBuffer at the same indices, so IsBufferAndMapIdentic can
    ''' compare them once the table is valid. AblaufRead reuses it with the zero-filled layout and
    ''' takes the returned data instead.
    ''' </summary>
    Private Sub ReadTheRAM(ByVal SubBlockNum As Integer, Optional ByVal iUsedSize As Integer = 0)

        Dim Index As Integer = 1
        Dim Addr, Data As Integer
        Dim i As Integer

        If (iUsedSize = 0) Then

            If (SubBlockNum < 0 Or SubBlockNum > m_MaxSubBlock) Then
                ' Error
            End If

            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, MAX_BLOCK_TRANSF)
            ' Sized to the table's highest index plus one, so indices 1..288 line up with
            ' LOCAL_DATA and the length test in IsBufferAndMapIdentic passes.
            ReDim m_CompareBuffer(MAX_BLOCK_TRANSF)

            For i = 0 To MAX_VALUE_DOWN_LD - 1

                If (i Mod 8 = 0) Then
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, Index, 65367, C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, Index, 82)
                    m_CompareBuffer(Index) = 82
                    Index += 1
                End If

                Addr = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Address
                Data = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Data

                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, Index, Addr, C_NBMap.E_ObjSize.ND_XWORD)
                m_CompareBuffer(Index) = Data
                Index = Index + 1

            Next

            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

        Else

            If (SubBlockNum < 0 Or SubBlockNum > m_MaxSubBlock) Then
                ' Error
            End If

            Dim Size As Integer = iUsedSize + ((iUsedSize + 7) \ 8)
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, Size)
            ' Partial last block: the expected buffer gets the same size as the table, for example
            ' 148 elements for 130 pairs.
            ReDim m_CompareBuffer(Size)

            For i = 0 To iUsedSize - 1

                If (i Mod 8 = 0) Then
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, Index, 65367, C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, Index, 82)
                    m_CompareBuffer(Index) = 82
                    Index += 1
                End If

                Addr = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Address
                Data = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Data

                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, Index, Addr, C_NBMap.E_ObjSize.ND_XWORD)
                m_CompareBuffer(Index) = Data
                Index = Index + 1
            Next
            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

        End If
    End Sub

    ''' <summary>
    ''' Combines the byte of LOCAL entry 5, moved up 24 bits, with the word of entry 6. The result
    ''' goes to Dic.GetH8SwVersion. Callers compare the result with 515 to choose the program base
    ''' address.
    ''' </summary>
    Private Function GetH8Version() As Integer

        Dim Version As Integer = CInt(Map.getData(C_NBMap.E_MainIndex.LOCAL, 5) * 2 ^ 24) Or _
        Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)

        Return Dic.GetH8SwVersion(Version) 'x.xx version

    End Function

#Region "File Operation"

    ''' <summary>
    ''' Validates the HEX file and fills DownLoadBuffer line by line through HexLineToBuffer. It
    ''' also sets the timeout from the file size. It fails when the file cannot be opened, when any
    ''' line is rejected, or when the last entry is not the &amp;H10000/&amp;H10000 end marker.
    ''' </summary>
    Private Function CheckHexFile(ByVal sFileName As String) As Boolean

        Dim sr As StreamReader
        Dim FInfo As System.IO.FileInfo

        Try

            FInfo = New FileInfo(sFileName)
            ' An empty or missing path throws here and is reported as a failed check with size 0.
            m_iFileSize = FInfo.Length

            sr = New StreamReader(sFileName, Encoding.ASCII, False, 512)
            sr.BaseStream.Seek(0, SeekOrigin.Begin)

        Catch ex As Exception

            Map.logPrintf("ParamDownLoadPgr: Zuggrif wuerde verweigert!!--Load Hex-Datei")
            m_iFileSize = 0

            Return (False)

        End Try

        ' Size tiers in bytes: up to 20000 gives 60 s, 20001 to 60000 gives 120 s, and anything
        ' larger gives 180 s. For example, a 45000-byte file allows 120000 ms of not-valid ticks.
        Select Case m_iFileSize

            Case 0 To 20000

                BLOCK_TRANSF_TIME = 60000
                ' 1 min

            Case 20001 To 60000

                BLOCK_TRANSF_TIME = 120000
                ' 2 min

            Case Else : BLOCK_TRANSF_TIME = 180000
                ' 3 min

        End Select

        Dim sLine As String
        Dim Index As Integer = 1

        Do While sr.Peek <> -1

            sLine = sr.ReadLine

            ' A rejected line stops the read at once; the buffer keeps whatever earlier lines
            ' added, but the caller discards it on failure.
            If Not CheckLineValidity(sLine, Index, DownLoadBuffer) Then

                sr.Close()
                Return (False)

            End If

            Index += 1

        Loop

        sr.Close()
        Dim MaxIndex As Integer = DownLoadBuffer.Length - 1

        ' The end marker must be the final entry, so a file with data after its end line, or none
        ' at all, is rejected.
        If (DownLoadBuffer(MaxIndex).Address <> &H10000 Or DownLoadBuffer(MaxIndex).Data <> &H10000) Then

            Map.logPrintf("ParamDownLoadPgr: Invalid Hex-File, no end line")

            Return False

        End If

        Return True

    End Function

    ' One line of the HEX file into the buffer, at block m_iBlock (see C_ParamPage.HexLineToBuffer).
    Private Function CheckLineValidity(ByVal sLine As String, ByVal iLine As Integer, ByRef buf() As T_AddrData) As Boolean
        ' iLine counts from 1 in file order, and the buffer is passed ByRef so the base routine
        ' can grow it.
        Return HexLineToBuffer(sLine, iLine, m_iBlock, buf)
    End Function

#End Region

    ''' <summary>
    ''' Puts six pointer words into LOCAL_DATA and sends them. With ReadPointer only the addresses
    ''' are set and AfterValid takes the values with getData; SwitchOffPnt writes 490 to all six;
    ''' RestorePointer writes back the saved values. The second address, 65186, is the same word
    ''' that CB_Activate_Click switches.
    ''' </summary>
    Private Sub BackupPointers(ByVal State As E_DownLoadState)

        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, 6)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 1, 65188, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 2, 65186, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 3, 65230, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 4, 65198, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 5, 65224, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 6, 65226, C_NBMap.E_ObjSize.ND_WORD)

        Select Case State

            Case E_DownLoadState.ReadPointer

            Case E_DownLoadState.SwitchOffPnt
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 1, &H1EA)
                ' 490 No Operation
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 2, &H1EA)
                ' 490 No Operation
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 3, &H1EA)
                ' 490 No Operation
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 4, &H1EA)
                ' 490 No Operation
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 5, &H1EA)
                ' 490 No Operation
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 6, &H1EA)
                ' 490 No Operation

            Case E_DownLoadState.RestorePointer
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 1, m_iFrInit)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 2, m_iFrSPS)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 3, m_iFr102us)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 4, m_iFr512us)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 5, m_iFr512usA)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 6, m_iFr512usB)

        End Select

        Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

    End Sub

#Region "Action and Situation"

    ''' <summary>
    ''' Advances the current operation by one step; it is called only on ticks where LOCAL_DATA is
    ''' valid. Each step either sends the next table, so the next valid tick continues, or shows the
    ''' result and counts DisplayTime before the page resets.
    ''' </summary>
    Private Sub AfterValid(ByVal MyAction As E_Action)

        Dim ActionChanged As Boolean

        Select Case MyAction

            Case E_Action.PgrDownLoad

                Select Case DwnLdState

                    Case E_DownLoadState.ReadPointer
                        ' Keep the original pointers before they are overwritten, because
                        ' RestorePointer writes exactly these values back.
                        m_iFrInit = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 1)
                        m_iFrSPS = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 2)
                        m_iFr102us = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 3)
                        m_iFr512us = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 4)
                        m_iFr512usA = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 5)
                        m_iFr512usB = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 6)

                        DwnLdState = E_DownLoadState.SwitchOffPnt

                        BackupPointers(DwnLdState)

                    Case E_DownLoadState.SwitchOffPnt

                        ' Waits until more than 1000 ms of valid ticks have passed after the
                        ' pointers were switched off, then sends block 0. With an interval of 250
                        ' ms the fifth valid tick passes the 1000 ms wait.
                        TimeCounter2 += m_MainTimer.Interval

                        If (TimeCounter2 > 1000) Then
                            TimeCounter2 = 0

                            m_iSubBlock = 0
                            ' With a single block (m_MaxSubBlock 0) the first send already carries
                            ' all pairs. The WriteRAM test 0 < 0 is then false, so the next valid
                            ' tick goes straight to restoring the pointers.
                            If m_MaxSubBlock > 0 Then
                                WriteToRAM(m_iSubBlock)

                            Else
                                WriteToRAM(m_iSubBlock, m_TotalDownLoad)

                            End If

                            DwnLdState = E_DownLoadState.WriteRAM
                        End If

                    Case E_DownLoadState.WriteRAM

                        ' Each valid tick confirms the previous block; the last block carries only
                        ' the remainder, e.g. 600 pairs send 88 in block 2.
                        If (m_iSubBlock < m_MaxSubBlock) Then

                            PB_Install.Value = m_iSubBlock
                            m_iSubBlock = m_iSubBlock + 1

                            If m_iSubBlock = m_MaxSubBlock Then
                                WriteToRAM(m_iSubBlock, _
                                m_TotalDownLoad - m_iSubBlock * MAX_VALUE_DOWN_LD)

                            Else : WriteToRAM(m_iSubBlock)
                            End If

                            DwnLdState = E_DownLoadState.WriteRAM

                        Else

                            ' Restoring the pointers is itself a send, so the success message only
                            ' appears on the tick after that table comes back valid.
                            DwnLdState = E_DownLoadState.RestorePointer

                            BackupPointers(DwnLdState)

                            PB_Install.Value = PB_Install.Maximum
                        End If

                    Case E_DownLoadState.RestorePointer

                        LB_InstalMsg.ForeColor = System.Drawing.Color.Blue
                        LB_InstalMsg.Text = MyMessageResource.GetString("LD_Success")
                        PB_Install.Value = PB_Install.Maximum

                        TimeCounter2 += m_MainTimer.Interval
                        If (TimeCounter2 > DisplayTime) Then
                            AllHide()
                            m_bWaiting = False
                            AllButtonEnable(True)
                            PB_Install.Value = PB_Install.Minimum
                            ' Emptying LOCAL_DATA keeps the finished transfer from being read as
                            ' valid by a later operation.
                            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
                        End If

                End Select

            Case E_Action.PgrVerify

                ' The table now holds the block requested on the previous tick, so it is compared
                ' before the next block is requested. One mismatch keeps m_bVerifyState False for
                ' the rest of the run.
                ActionChanged = m_bVerifyState And IsBufferAndMapIdentic
                m_bVerifyState = ActionChanged

                If (m_iSubBlock < m_MaxSubBlock) Then

                    PB_Install.Value = m_iSubBlock
                    m_iSubBlock = m_iSubBlock + 1

                    If m_iSubBlock = m_MaxSubBlock Then

                        ReadTheRAM(m_iSubBlock, _
                        m_TotalDownLoad - m_iSubBlock * MAX_VALUE_DOWN_LD)

                    Else : ReadTheRAM(m_iSubBlock)

                    End If

                Else

                    If (m_bVerifyState = True) Then

                        LB_InstalMsg.ForeColor = System.Drawing.Color.Blue
                        LB_InstalMsg.Text = MyMessageResource.GetString("VER_Success")

                    Else

                        LB_InstalMsg.ForeColor = System.Drawing.Color.Red
                        LB_InstalMsg.Text = MyMessageResource.GetString("VER_Failed")

                    End If

                    PB_Install.Value = PB_Install.Maximum
                    TimeCounter2 += m_MainTimer.Interval

                    If (TimeCounter2 > DisplayTime) Then
                        AllHide()
                        m_bWaiting = False
                        AllButtonEnable(True)
                        PB_Install.Value = PB_Install.Minimum
                        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
                    End If

                End If

            ' Loading a .SAT/.NA3 program sends its blocks like the WriteRAM step of an install.
            ' The pointers are not switched around it.
            Case E_Action.AblaufLoad

                If (m_iSubBlock < m_MaxSubBlock) Then

                    PB_Install.Value = m_iSubBlock
                    m_iSubBlock = m_iSubBlock + 1

                    If m_iSubBlock = m_MaxSubBlock Then

                        WriteToRAM(m_iSubBlock, _
                        m_TotalDownLoad - m_iSubBlock * MAX_VALUE_DOWN_LD)

                    Else : WriteToRAM(m_iSubBlock)
                    End If

                Else

                    LB_InstalMsg.ForeColor = System.Drawing.Color.Blue
                    LB_InstalMsg.Text = MyMessageResource.GetString("AblaufLD_Success")
                    PB_Install.Value = PB_Install.Maximum

                    TimeCounter2 += m_MainTimer.Interval

                    If (TimeCounter2 > DisplayTime) Then
                        AllHide()
                        m_bWaiting = False
                        AllButtonEnable(True)
                        PB_Install.Value = PB_Install.Minimum
                        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
                    End If

                End If

            ' The returned table holds the requested addresses in order, so each value is placed
            ' by its address into the slot layout of SetAblaufAddresses. Marker entries at 65367
            ' are skipped.
            Case E_Action.AblaufRead

                ' Fill the DownLoadBuffer() with this form of address

                If Map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA) <> -1 Then

                    Dim Addr, Data, i, Index As Integer

                    For i = 1 To Map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA)

                        Addr = Map.getAddr(C_NBMap.E_MainIndex.LOCAL_DATA, i)
                        Data = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, i)

                        Select Case Addr

                            ' Program words: with base 16384, address 16400 goes to slot 17, which
                            ' is the slot SetAblaufAddresses gave that address. An index outside
                            ' the buffer is either below 0 and skipped, or raises and is caught by
                            ' the empty Catch.
                            Case 14336 To 20479
                                If GetH8Version() < 515 Then
                                    Index = Addr - 14336 + 1
                                Else
                                    Index = Addr - 16384 + 1
                                End If

                            ' GPIN words 8248..8375 go to slots 4097..4224; the words at 39 and 40
                            ' go to 4225 and 4226.
                            Case 8248 To 8375

                                Index = 4097 + Addr - 8248

                            Case 39

                                Index = 4225

                            Case 40

                                Index = 4226

                            Case 65367

                                Index = -1

                        End Select
                        Try
                            If (Index > -1) Then

                                DownLoadBuffer(Index).Data = Data
                            End If


                        Catch ex As Exception

                        End Try

                    Next

                End If

                If (m_iSubBlock < m_MaxSubBlock) Then

                    PB_Install.Value = m_iSubBlock
                    m_iSubBlock = m_iSubBlock + 1

                    If m_iSubBlock = m_MaxSubBlock Then

                        ReadTheRAM(m_iSubBlock, _
                        m_TotalDownLoad - m_iSubBlock * MAX_VALUE_DOWN_LD)

                    Else : ReadTheRAM(m_iSubBlock)
                    End If

                Else

                    ' The file is written only after the last block has been read back into
                    ' DownLoadBuffer, and only on the first tick; later ticks count the display time.
                    TimeCounter2 += m_MainTimer.Interval
                    If (TimeCounter2 = m_MainTimer.Interval) Then
                        If (SaveAblaufsteuerungToFile(SaveFileDialog.FileName) = True) Then

                            LB_InstalMsg.ForeColor = System.Drawing.Color.Blue
                            LB_InstalMsg.Text = MyMessageResource.GetString("AblaufSv_Success")

                        Else

                            LB_InstalMsg.ForeColor = System.Drawing.Color.Red
                            LB_InstalMsg.Text = MyMessageResource.GetString("AblaufSv_Fail")

                        End If
                    End If

                    PB_Install.Value = PB_Install.Maximum

                    If (TimeCounter2 > DisplayTime) Then
                        AllHide()
                        m_bWaiting = False
                        AllButtonEnable(True)
                        PB_Install.Value = PB_Install.Minimum
                        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
                    End If

                End If

        End Select

    End Sub

    ''' <summary>
    ''' Called on each waiting tick with no valid table. Once BLOCK_TRANSF_TIME is exceeded, it
    ''' clears the table and shows the error text for the current action. It re-enables the buttons,
    ''' and after another DisplayTime it ends the operation.
    ''' </summary>
    Private Sub DuringNotValid(ByVal MyAction As E_Action)

        TimeCounter += m_MainTimer.Interval

        If (TimeCounter > BLOCK_TRANSF_TIME) Then

            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)

            LB_InstalMsg.ForeColor = System.Drawing.Color.Red

            Select Case MyAction

                Case E_Action.PgrDownLoad
                    LB_InstalMsg.Text = MyMessageResource.GetString("LD_Error")

                Case E_Action.PgrVerify

                    LB_InstalMsg.Text = MyMessageResource.GetString("VER_Error")

                Case E_Action.AblaufLoad
                    LB_InstalMsg.Text = MyMessageResource.GetString("AblaufLD_Failed")

                Case E_Action.AblaufRead
                    LB_InstalMsg.Text = MyMessageResource.GetString("AblaufSv_Failed")

            End Select

            ' AllButtonState avoids re-enabling on every tick of the error display; the buttons
            ' are set once and stay enabled.
            If Not (AllButtonState()) Then
                AllButtonEnable(True)
            End If
            If (TimeCounter > BLOCK_TRANSF_TIME + DisplayTime) Then
                m_bWaiting = False
                PB_Install.Value = PB_Install.Minimum
                AllHide()
            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Writes DownLoadBuffer as text in the layout ReadTextNA3File expects. The program part has
    ''' 256 rows [1001]..[1256], and the GPIN part has 8 rows [2001]..[2008], each with 16 values.
    ''' The gear-factor row [3001] has 2 values. Each row shows its first and last address, then the
    ''' values in hex. It returns False only if the file cannot be created.
    ''' </summary>
    Private Function SaveAblaufsteuerungToFile(ByVal sFName As String) As Boolean

        Dim SwWriter As StreamWriter = Nothing

        Try

            SwWriter = New StreamWriter(sFName, False, Encoding.ASCII, 512)

        Catch ex As Exception

            ' SwWriter is still Nothing when the constructor threw, so this branch has nothing to
            ' close in that case.
            If (Not (SwWriter Is Nothing)) Then

                SwWriter.Flush()
                SwWriter.Close()

            End If

            Map.logPrintf("ParamAblaufsteuerungInstallation: Zugriff zum file verweigert! ")
            Map.logPrintf("ParamAblaufsteuerungInstallation: Programm könnte nicht gespeichert werden")

            Return (False)

        End Try

        SwWriter.WriteLine("#Ablaufsteuerung")
        SwWriter.WriteLine(String.Empty)
        SwWriter.WriteLine(String.Empty)
        SwWriter.WriteLine("[1000] *Programm Saetze (im RAM)")

        Dim i, j, iStartAddress, iEndAddress As Integer
        Dim sTmp As String

        i = 1

        Do

            sTmp = String.Empty
            ' Row number from the slot: i = 1 gives 1001, i = 17 gives 1000+1+1 = 1002, and the
            ' last pass, i = 4081, gives 1256.
            sTmp = "[" & (1000 + i \ 16 + 1).ToString("0") & "] -"

            iStartAddress = DownLoadBuffer(i).Address
            iEndAddress = DownLoadBuffer(i + 15).Address

            sTmp = sTmp & C_ParamPage.Dic.Int2Hex(16, iStartAddress) & "..." _
                    & C_ParamPage.Dic.Int2Hex(16, iEndAddress) & ":  "

            j = 0
            Do

                sTmp = sTmp + C_ParamPage.Dic.Int2Hex(16, DownLoadBuffer(i + j).Data) & " "
                j += 1

            Loop While (j < 16)

            SwWriter.WriteLine(sTmp)

            i += 16

        Loop While (i <= 4096)

        SwWriter.WriteLine(String.Empty)
        SwWriter.WriteLine("[2000] *GPIN")

        ' GPIN rows count i from 0, so i = 0..112 in steps of 16 covers slots 4097..4224 as rows
        ' 2001..2008.
        i = 0

        Do

            sTmp = String.Empty
            sTmp = "[" & (2000 + i \ 16 + 1).ToString("0") & "] -"

            iStartAddress = DownLoadBuffer(4097 + i).Address
            iEndAddress = DownLoadBuffer(4097 + i + 15).Address

            sTmp = sTmp & C_ParamPage.Dic.Int2Hex(16, iStartAddress) & "..." _
                & C_ParamPage.Dic.Int2Hex(16, iEndAddress) & ":  "

            j = 0
            Do

                sTmp = sTmp & C_ParamPage.Dic.Int2Hex(16, DownLoadBuffer(4097 + i + j).Data) & " "
                j += 1

            Loop While (j < 16)

            SwWriter.WriteLine(sTmp)

            i += 16

        Loop While (i <= 127)

        SwWriter.WriteLine(String.Empty)
        SwWriter.WriteLine("[3000] *Getriebefaktor")

        sTmp = String.Empty
        sTmp = "[3001] -"

        iStartAddress = DownLoadBuffer(4225).Address
        iEndAddress = DownLoadBuffer(4226).Address

        sTmp = sTmp & C_ParamPage.Dic.Int2Hex(16, iStartAddress) & "..." _
                & C_ParamPage.Dic.Int2Hex(16, iEndAddress) & ":  "

        sTmp = sTmp & C_ParamPage.Dic.Int2Hex(16, DownLoadBuffer(4225).Data) & " "
        sTmp = sTmp & C_ParamPage.Dic.Int2Hex(16, DownLoadBuffer(4226).Data)
        SwWriter.WriteLine(sTmp)

        SwWriter.WriteLine("")
        SwWriter.WriteLine("#Ende der Datei")

        SwWriter.Flush()
        SwWriter.Close()

        Return (True)

    End Function

    ''' <summary>
    ''' This sets DownLoadBuffer(1..4226) to the addresses of the layout SaveAblaufsteuerungToFile
    ''' writes and AblaufRead fills: program records from 14336 (H8 version below 515) or 16384, GPIN
    ''' from 8248, and the gear factor words 39 and 40. All data are 0.
    ''' </summary>
    Private Sub SetAblaufAddresses()

        Dim i, iBase As Integer

        iBase = 16384
        If GetH8Version() < 515 Then iBase = 14336

        ' Creates a fresh 4227-element buffer, so all Data fields start at 0 and slot 0 stays
        ' unused.
        ReDim DownLoadBuffer(4226)
        For i = 1 To 4096
            DownLoadBuffer(i).Address = iBase + i - 1
        Next
        For i = 4097 To 4224
            DownLoadBuffer(i).Address = 8248 + i - 4097
        Next
        DownLoadBuffer(4225).Address = 39
        DownLoadBuffer(4226).Address = 40

    End Sub

    ''' <summary>
    ''' This reads a .NA3 file, as SaveAblaufsteuerungToFile writes it, into DownLoadBuffer(1..4226).
    ''' The row number gives the slots: [1001]..[1256] program (16 values), [2001]..[2008] GPIN (16
    ''' values), [3001] gear factor (2 values); the addresses come from SetAblaufAddresses. Lines
    ''' without a colon are skipped. Any other row, a malformed value or a missing value returns False.
    ''' </summary>
    Private Function ReadTextNA3File(ByVal sFName As String) As Boolean

        Dim sr As StreamReader
        Dim sLine, sVal() As String
        Dim i, iRow, iSlot, iLine, iCount As Integer
        Dim bOk As Boolean = True

        SetAblaufAddresses()

        Try
            sr = New StreamReader(sFName, Encoding.ASCII, False, 512)
        Catch ex As Exception
            Map.logPrintf("ParamAblaufsteuerungInstallation: Zugriff zum file verweigert! ")
            Return (False)
        End Try

        Do While bOk And sr.Peek <> -1

            sLine = sr.ReadLine
            iLine += 1

            ' "[1001] -3800...380F:  0000 0001 ..." gives "[1001]", "3800", "380F" and the values.
            If sLine.StartsWith("[") And sLine.IndexOf(":") > 0 Then

                ' Splitting on '-', '.', ':' and spaces leaves the row tag, the two displayed
                ' addresses and then the values. Values therefore start at index 3, and the
                ' displayed addresses are ignored.
                sVal = sLine.Split(New Char() {"-"c, "."c, ":"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
                ' Val reads the leading digits of "1001] -..." and stops at the bracket, giving
                ' 1001. Header lines such as "[1000] *Programm..." have no colon and never get
                ' here.
                iRow = Val(sLine.Substring(1))
                Select Case iRow
                    ' Row 1002 gives slot 17; row 2003 gives 4097 + 32 = 4129.
                    Case 1001 To 1256 : iSlot = (iRow - 1001) * 16 + 1
                    Case 2001 To 2008 : iSlot = 4097 + (iRow - 2001) * 16
                    Case 3001 : iSlot = 4225
                    Case Else : iSlot = -1
                End Select

                ' A program or GPIN row must split into 19 tokens and row 3001 into 5; an unknown
                ' row makes bOk False, which also ends the read loop.
                bOk = (iSlot > 0) And (sVal.Length = 3 + If(iSlot = 4225, 2, 16))
                For i = 3 To sVal.Length - 1
                    If bOk Then
                        DownLoadBuffer(iSlot + i - 3).Data = Dic.Hex2Int(16, sVal(i))
                        bOk = (sVal(i).Length = 4) And (DownLoadBuffer(iSlot + i - 3).Data >= 0)
                    End If
                Next
                ' Counts values from every accepted row; 256*16 + 8*16 + 2 = 4226. A repeated row
                ' pushes the total past 4226, and a missing row leaves it short; either is
                ' rejected below.
                iCount += sVal.Length - 3

            End If

        Loop

        sr.Close()

        If Not bOk Or iCount <> 4226 Then
            ' iLine is the line at which the loop stopped, which is the bad line when bOk turned
            ' False.
            Map.logPrintf("ParamAblaufsteuerungInstallation: Ungueltige NA3-Datei, Zeile " & iLine)
            Return (False)
        End If

        Return (True)

    End Function

    ''' <summary>
    ''' This reads a .SAT file, a binary dump of the same 4226 words in slot order (program, GPIN,
    ''' gear factor), each word high byte first, into DownLoadBuffer(1..4226). Any other length
    ''' returns False.
    ''' </summary>
    Private Function ReadBinarySATFile(ByVal sFName As String) As Boolean

        Dim bData() As Byte

        SetAblaufAddresses()

        Try
            bData = File.ReadAllBytes(sFName)
        Catch ex As Exception
            Map.logPrintf("ParamAblaufsteuerungInstallation: Zugriff zum file verweigert! ")
            Return (False)
        End Try

        ' Exactly 8452 bytes, two for each of the 4226 slots; no header is allowed.
        If bData.Length <> 2 * 4226 Then
            Map.logPrintf("ParamAblaufsteuerungInstallation: Ungueltige SAT-Datei, Laenge " & bData.Length)
            Return (False)
        End If

        For i As Integer = 1 To 4226
            ' Slot i takes bytes 2i-2 and 2i-1: for slot 1, bytes 0x12 and 0x34 give 0x1234 =
            ' 4660.
            DownLoadBuffer(i).Data = bData(2 * i - 2) * 256 + bData(2 * i - 1)
        Next

        Return (True)

    End Function

#End Region

#Region "Buttons"

    ''' <summary>
    ''' Selects which branch of AfterValid and which error text in DuringNotValid apply to the
    ''' running operation.
    ''' </summary>
    Private Enum E_Action
        PgrDownLoad
        PgrVerify
        AblaufLoad
        AblaufRead
    End Enum

    Private Sub BN_Install_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Install.Click

        If PageActiveFlag Then

            AllHide()
            TimeCounter = 0
            TimeCounter2 = 0
            ' HexLineToBuffer grows the buffer from here, so earlier data, such as the 4226-slot
            ' layout, must not remain.
            ReDim DownLoadBuffer(0)

            If Not (CheckHexFile(m_sLoc)) Then

                LB_InstalMsg.ForeColor = System.Drawing.Color.Red
                LB_InstalMsg.Text = MyMessageResource.GetString("DataInValid")
                ' An invalid file still sets m_bWaiting below, so ParamUpdate shows this message
                ' for DisplayTime and then resets the page.
                DwnLdState = E_DownLoadState.NotFalidFile

            Else

                ' Length-2 leaves out slot 0 and the end marker checked in CheckHexFile.
                m_TotalDownLoad = DownLoadBuffer.Length - 2
                m_MaxSubBlock = ((m_TotalDownLoad + MAX_VALUE_DOWN_LD - 1) \ MAX_VALUE_DOWN_LD) - 1

                PB_Install.Maximum = m_MaxSubBlock
                ' The bar's Value goes up to m_MaxSubBlock; a single-block file would otherwise
                ' have Maximum 0.
                If PB_Install.Maximum = 0 Then PB_Install.Maximum = 1

                AllButtonEnable(False)

                m_Action = E_Action.PgrDownLoad
                DwnLdState = E_DownLoadState.ReadPointer

                ' The first request only reads the six pointers. The blocks are written after
                ' AfterValid has saved those pointers and switched them off.
                BackupPointers(DwnLdState)

            End If

            m_bWaiting = True

        End If

    End Sub

    Private Sub BN_Verify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Verify.Click

        If PageActiveFlag Then

            AllHide()
            TimeCounter = 0
            TimeCounter2 = 0
            ReDim DownLoadBuffer(0)

            If Not (CheckHexFile(m_sLoc)) Then

                LB_InstalMsg.ForeColor = System.Drawing.Color.Red
                LB_InstalMsg.Text = MyMessageResource.GetString("DataInValid_Error")
                DwnLdState = E_DownLoadState.NotFalidFile

            Else

                m_TotalDownLoad = DownLoadBuffer.Length - 2
                m_MaxSubBlock = ((m_TotalDownLoad + MAX_VALUE_DOWN_LD - 1) \ MAX_VALUE_DOWN_LD) - 1

                PB_Install.Maximum = m_MaxSubBlock
                If PB_Install.Maximum = 0 Then PB_Install.Maximum = 1

                AllButtonEnable(False)

                m_Action = E_Action.PgrVerify

                m_iSubBlock = 0
                ' Verifying requests block 0 at once, either full or, for a single block, all
                ' pairs. The pointers are never switched during a verify.
                If m_MaxSubBlock > 0 Then

                    ReadTheRAM(m_iSubBlock)

                Else

                    ReadTheRAM(m_iSubBlock, m_TotalDownLoad)

                End If
            End If

            m_bWaiting = True
            m_bVerifyState = True

        End If

    End Sub

    ''' <summary>
    ''' Stops waiting and drops the pending table, so any reply that arrives later is not acted on.
    ''' </summary>
    Private Sub BN_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Cancel.Click

        m_bWaiting = False
        DwnLdState = E_DownLoadState.ReadPointer
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)

        TimeCounter = 0
        TimeCounter2 = 0
        PB_Install.Value = PB_Install.Minimum
        AllButtonEnable(True)
        AllHide()

    End Sub

    Private Sub CB_Activate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Activate.Click

        If (PageActiveFlag) Then

            ' Checked writes bank 64 and 53248, the pair ParamUpdate shows as Checked. Unchecked
            ' writes 490 to the word only and leaves the bank as it is.
            If (CB_Activate.Checked) Then

                ' Enable
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, 64)
                ' 0x40
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, 53248)
                ' 0xD000

            Else

                'disable
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, &H1EA)
                ' 490 No Operation

            End If

        End If


    End Sub

    ''' <summary>
    ''' After the file dialog, AblaufRead reads the 4226 words of SetAblaufAddresses back block by
    ''' block and ends in SaveAblaufsteuerungToFile. Wired by AddHandler in the constructor.
    ''' </summary>
    Private Sub BN_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If PageActiveFlag Then

            AllHide()
            TimeCounter = 0
            TimeCounter2 = 0
            ' The same fixed 120 s timeout as loading.
            BLOCK_TRANSF_TIME = 120000

            SaveFileDialog.Filter = "Ablaufsteuerung Programme (*.NA3)|*.NA3"

            If (SaveFileDialog.ShowDialog() = DialogResult.OK) Then

                SetAblaufAddresses()
                ' The layout has 4226 slots, so m_MaxSubBlock is (4226+255)\256-1 = 16. Blocks
                ' 0..15 are full and block 16 carries 4226-16*256 = 130 values in 147 entries.
                m_TotalDownLoad = DownLoadBuffer.Length - 1
                m_MaxSubBlock = ((m_TotalDownLoad + MAX_VALUE_DOWN_LD - 1) \ MAX_VALUE_DOWN_LD) - 1
                PB_Install.Maximum = m_MaxSubBlock

                AllButtonEnable(False)

                m_Action = E_Action.AblaufRead
                ' 4226 values always fill the first block.
                m_iSubBlock = 0
                ReadTheRAM(m_iSubBlock)
                m_bWaiting = True

            End If

        End If

    End Sub

    ''' <summary>
    ''' Reads a .SAT or .NA3 program and writes its 4226 values to RAM block by block as AblaufLoad.
    ''' When a file is rejected, the handler returns before any button is disabled or m_bWaiting is
    ''' set, and no message is shown.
    ''' </summary>
    Private Sub BN_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Load.Click

        If PageActiveFlag Then

            AllHide()
            TimeCounter = 0
            TimeCounter2 = 0
            ReDim DownLoadBuffer(0)
            BLOCK_TRANSF_TIME = 120000

            OpenFileDialog.Filter = "Ablaufsteuerung Programme (*.SAT; *.NA3)|*.SAT;*.NA3"

            If (OpenFileDialog.ShowDialog() = DialogResult.OK) Then

                ' The extension test searches the whole upper-cased name, so a name containing
                ' ".SAT" anywhere is read as binary before the .NA3 test is tried.
                If (OpenFileDialog.FileName.ToUpper.IndexOf(".SAT") > -1) Then

                    If Not ReadBinarySATFile(OpenFileDialog.FileName) Then

                        Exit Sub

                    End If

                ElseIf (OpenFileDialog.FileName.ToUpper.IndexOf(".NA3") > -1) Then

                    If Not ReadTextNA3File(OpenFileDialog.FileName) Then

                        Exit Sub

                    End If

                Else : Exit Sub

                End If

                m_bWaiting = True

                m_TotalDownLoad = DownLoadBuffer.Length - 1
                m_MaxSubBlock = ((m_TotalDownLoad + MAX_VALUE_DOWN_LD - 1) \ MAX_VALUE_DOWN_LD) - 1

                PB_Install.Maximum = m_MaxSubBlock

                If PB_Install.Maximum = 0 Then
                    PB_Install.Maximum = 1
                End If

                AllButtonEnable(False)

                m_Action = E_Action.AblaufLoad

                m_iSubBlock = 0
                If m_MaxSubBlock > 0 Then

                    WriteToRAM(m_iSubBlock)

                Else

                    WriteToRAM(m_iSubBlock, m_TotalDownLoad)

                End If

            End If

        End If

    End Sub

#End Region

End Class
