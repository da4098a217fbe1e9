''' <summary>
''' Parameter page that installs a HEX program into device memory, loads one the user picks, saves
''' the device's copy back to a HEX file, and edits a few values that program uses. Each button
''' handler parses a HEX file into DownLoadBuffer and primes the LOCAL_DATA map. From then on, each
''' ParamUpdate call advances a state machine: through AfterValid when the map reports LOCAL_DATA
''' valid, and through DuringNotValid otherwise. Install and load read six pointer words, overwrite
''' them, write the program in sub-blocks of 256 entries, then restore the pointers; save reads the
''' same addresses back in sub-blocks and rewrites the pattern file with the values read.
''' m_bWaiting, DwnLdState, m_Action and the two time counters are the state shared by the handlers
''' and the update calls.
''' </summary>
Public Class ParamSoftwareLimitSpeedGeneral
    Inherits C_ParamPage

    ''' <summary>
    ''' The timer is kept only to read its Interval: delays and timeouts are measured by adding that
    ''' interval on each ParamUpdate call, so they match real time only if ParamUpdate runs once per
    ''' tick.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByRef t As Timer)
        MyBase.New(d, m)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        m_MainTimer = t
        ' ParamInit comes after InitializeComponent and the timer assignment; it creates the
        ' resource manager that every status message reads, and sets the HEX file location and
        ' block number.
        ParamInit()
    End Sub
#Region "Parameters"
    Private m_MainTimer As Timer
    ''' <summary>
    ''' Six words read from the device in the ReadPointer stage and written back unchanged in the
    ''' RestorePointer stage, around the memory write.
    ''' </summary>
    Private m_iFrInit As Integer
    Private m_iFrSPS As Integer
    Private m_iFr102us As Integer
    Private m_iFr512us As Integer
    Private m_iFr512usA As Integer
    Private m_iFr512usB As Integer
    Private m_iBank As Integer
    ''' <summary>
    ''' Total milliseconds of calls where LOCAL_DATA was not valid or an error was showing. Only the
    ''' buttons, Cancel and deactivation reset it, so BLOCK_TRANSF_TIME bounds the waiting of a
    ''' whole operation, not of one sub-block.
    ''' </summary>
    Private TimeCounter As Integer = 0
    ''' <summary>
    ''' Time counted on valid calls and while an invalid-file message is shown; reused for the 1000
    ''' ms pause after switching the pointers and for the DisplayTime of the final message.
    ''' </summary>
    Private TimeCounter2 As Integer = 0
    ''' <summary>
    ''' True from a button click until the operation ends, times out or is cancelled; only then does
    ''' ParamUpdate drive the transfer state machine.
    ''' </summary>
    Private m_bWaiting As Boolean = False
    Private m_Action As E_Action = E_Action.PgrDownLoad
    ''' <summary>
    ''' Path of the HEX file used by Install and as the pattern for Save, read from the registry in
    ''' ParamInit.
    ''' </summary>
    Private m_sLoc As String
    ''' <summary>
    ''' Block number, added as 2048 * m_iBlock to word addresses in GenProgramString and passed to
    ''' HexLineToBuffer; both ParamInit paths set it to 4.
    ''' </summary>
    Private m_iBlock As Integer
    ''' <summary>
    ''' Index of the sub-block in flight; sub-block n covers buffer entries n * 256 + 1 to n * 256 +
    ''' 256.
    ''' </summary>
    Private m_iSubBlock As Integer
    ''' <summary>
    ''' Milliseconds a success or error message stays on screen before the page returns to idle.
    ''' </summary>
    Private DisplayTime As Integer = 3500
    Private DwnLdState As E_DownLoadState
    ''' <summary>
    ''' One device word: a mapped address and its value. CheckHexFile requires the last entry to
    ''' hold 65536 in both fields, a value outside the 16-bit range.
    ''' </summary>
    Public Structure T_AddrData
        Dim Address As Integer
        Dim Data As Integer

        Public Sub New(ByVal iAddr As Integer, ByVal iVal As Integer)
            Address = iAddr
            Data = iVal
        End Sub
    End Structure
    ''' <summary>
    ''' Index 0 is unused and the last index holds the end entry; the payload is 1
    ''' to Length - 2.
    ''' </summary>
    Private DownLoadBuffer(0) As T_AddrData
    ''' <summary>
    ''' Which operation the state machine runs; only PgrInstall also writes LOCAL 8 to 10 once the
    ''' program is in place.
    ''' </summary>
    Private Enum E_Action
        PgrInstall = 0
        PgrDownLoad = 1
        PgrSaved = 2
    End Enum

    ''' <summary>
    ''' Stages of install and load, taken in the order declared. NotFalidFile only times the
    ''' invalid-file message and then returns to ReadPointer.
    ''' </summary>
    Public Enum E_DownLoadState
        ReadPointer = 0
        SwitchOffPnt = 1
        WriteRAM = 2
        RestorePointer = 3
        NotFalidFile = 4
    End Enum
    ''' <summary>
    ''' Payload entries in DownLoadBuffer, without index 0 and the end entry.
    ''' </summary>
    Private m_TotalDownLoad As Integer
    ''' <summary>
    ''' Index of the last sub-block, not the count. For 600 entries it is (600 + 255) \ 256 - 1 = 2,
    ''' so sub-blocks 0 and 1 carry 256 entries each and sub-block 2 the remaining 88.
    ''' </summary>
    Private m_MaxSubBlock As Integer

    ''' <summary>
    ''' Entries per sub-block; also used as the multiplier 256 that moves a byte into the high half
    ''' of a word.
    ''' </summary>
    Private Const MAX_VALUE_DOWN_LD As Integer = 256
    ''' <summary>
    ''' One full sub-block in LOCAL_DATA: 256 entries plus one marker per 8 entries gives 288, the
    ''' figure WriteToRAM and ReadTheRAM pass to setMaxIndex.
    ''' </summary>
    Private Const MAX_BLOCK_TRANSF As Integer = 288
    ''' <summary>
    ''' Size of the last checked file in bytes, used only to pick BLOCK_TRANSF_TIME.
    ''' </summary>
    Private m_iFileSize As Long
    ''' <summary>
    ''' Milliseconds of not-valid calls allowed before DuringNotValid reports a transfer error.
    ''' </summary>
    Private BLOCK_TRANSF_TIME As Integer
    Private MyMessageResource As Resources.ResourceManager

    ''' <summary>
    ''' IDs read from the device at &amp;H2006 to &amp;H2009 (LOCAL 4 to 7); IsCorrectProgInRam
    ''' compares them with the expected program.
    ''' </summary>
    Private m_iFileID1 As Integer
    Private m_iFileID2 As Integer
    Private m_iFileID3 As Integer
    Private m_iFileID4 As Integer
    Private m_iIKpIKi230V As Integer
    Private m_iIKpIKi24V As Integer
    Private m_iEMK230V As Integer
    Private m_iEMK24V As Integer
    Private m_iUZKmax24V As Integer
    Private m_iIKpIKi As Integer
    Private m_iEMK0 As Integer
    Private m_iHwVersion As Integer
    Private m_bState24V As Boolean
    ''' <summary>
    ''' True while the user edits TB_UZKmax24v, so ParamUpdate does not overwrite the text being
    ''' typed.
    ''' </summary>
    Private m_bIsTBmodify As Boolean
#End Region

#Region "Public Functions"
    ''' <summary>
    ''' Registers the fourteen LOCAL objects polled while the page is active. Index 3 maps the same
    ''' word as index 1: CB_Activate writes it through index 3 when checking and through index 1
    ''' when unchecking, and ParamUpdate reads it through index 1.
    ''' </summary>
    Public Overrides Sub ParamActive()
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 14)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFEAE, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF07, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFEAE, C_NBMap.E_ObjSize.ND_WORD)
        ' Indices 4 to 7 are the ID words, at the same addresses (8198 to 8201 in decimal) where
        ' DoIReadCorrectHexFile looks for them in a file.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &H2006, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &H2007, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &H2008, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &H2009, C_NBMap.E_ObjSize.ND_XWORD)
        ' Indices 8 to 11 are written by the voltage buttons and at the end of an install; 10 and
        ' 11 each hold two bytes, and bit 0 of 11 is read as m_bState24V.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &H2010, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &H2011, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, &H2012, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 11, &H2013, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 12, &HFEF8, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 13, &HFF03, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 14, &HFE8B, C_NBMap.E_ObjSize.ND_BYTE)
        ' A fresh activation forgets any edit left open in the text box.
        m_bIsTBmodify = False

        MyBase.ParamActive()
    End Sub

    ''' <summary>
    ''' Abandons any running operation: the state machine returns to ReadPointer and LOCAL_DATA is
    ''' cleared; nothing is sent to the device here.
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
        m_bIsTBmodify = False

        MyBase.ParamDeactive()
    End Sub

    ''' <summary>
    ''' Each call first mirrors the LOCAL map into fields and controls, then advances a waiting
    ''' operation by one step. The result is always True.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        Dim iProgState As Integer

        If (Map.isValid(C_NBMap.E_MainIndex.LOCAL)) Then
            m_iBank = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            iProgState = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)

            m_iFileID1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_iFileID2 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            m_iFileID3 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            m_iFileID4 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)
            ' Index 10 is split in two: byte 1 of the word goes to m_iEMK230V and byte 0 to
            ' m_iEMK24V, as Dic.ByteNofInteger selects them.
            m_iEMK230V = C_ParamPage.Dic.ByteNofInteger(Map.getData(C_NBMap.E_MainIndex.LOCAL, 10), 1)
            m_iEMK24V = C_ParamPage.Dic.ByteNofInteger(Map.getData(C_NBMap.E_MainIndex.LOCAL, 10), 0)
            ' Index 11 carries m_iUZKmax24V in byte 1 and the state bit in bit 0;
            ' TB_UZKmax24v_KeyDown writes the high byte and keeps the low byte that holds this
            ' bit.
            m_iUZKmax24V = C_ParamPage.Dic.ByteNofInteger(Map.getData(C_NBMap.E_MainIndex.LOCAL, 11), 1)
            m_bState24V = CBool(Map.getData(C_NBMap.E_MainIndex.LOCAL, 11) And 1)
            m_iIKpIKi = Map.getData(C_NBMap.E_MainIndex.LOCAL, 12)
            m_iEMK0 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 13)
            ' m_iHwVersion only selects the factor Dic.Spannungsfaktor applies when the value is
            ' shown and entered.
            m_iHwVersion = C_ParamPage.Dic.My_SHLR(Map.getData(C_NBMap.E_MainIndex.LOCAL, 14), 4)
            ' Save, teach and activation need the expected program in the device and the controls
            ' in their idle pattern, so they stay disabled during a transfer.
            If IsCorrectProgInRam() And AllButtonState() Then
                BN_Save.Enabled = True
                GB_Teach.Enabled = True
                CB_Activate.Enabled = True
            Else
                BN_Save.Enabled = False
                GB_Teach.Enabled = False
                CB_Activate.Enabled = False
            End If
            If GB_Teach.Enabled Then
                ' The value is refreshed only while the user is not editing it, shown with one
                ' decimal after multiplying the raw byte by the hardware factor.
                If Not m_bIsTBmodify Then
                    TB_UZKmax24v.Text = (m_iUZKmax24V * C_ParamPage.Dic.Spannungsfaktor(m_iHwVersion)).ToString("0.0")
                End If
                ' Only the button that changes the current state is offered, following bit 0 of
                ' index 11.
                BN_HighVoltage.Enabled = Not m_bState24V
                BN_LowVoltage.Enabled = m_bState24V
            Else
                TB_UZKmax24v.Text = String.Empty
            End If
            ' Checked when index 2 is 64 and index 1 is &HD006; unchecked whenever index 1 differs
            ' from &HD006; indeterminate for &HD006 with any other index 2. Example: index 1
            ' &HD006 with index 2 0 gives Indeterminate.
            If ((m_iBank = 64) And (iProgState = &HD006)) Then
                CB_Activate.CheckState = CheckState.Checked
            ElseIf (Not (iProgState = &HD006)) Then
                CB_Activate.CheckState = CheckState.Unchecked
            Else
                CB_Activate.CheckState = CheckState.Indeterminate
            End If
        End If

        If m_bWaiting Then
            ' An invalid file also sets m_bWaiting, so its message stays for DisplayTime with the
            ' buttons locked, and then the page resets itself.
            If DwnLdState = E_DownLoadState.NotFalidFile Then
                TimeCounter2 += m_MainTimer.Interval
                AllButtonEnable(False)
                If TimeCounter2 > DisplayTime Then
                    AllHide()
                    m_bWaiting = False
                    PB_Install.Value = PB_Install.Minimum
                    DwnLdState = E_DownLoadState.ReadPointer
                    AllButtonEnable(True)
                End If
            ElseIf Not (Map.isValid(C_NBMap.E_MainIndex.LOCAL_DATA) = False Or LB_InstalMsg.Text = MyMessageResource.GetString("LD_Error") _
            Or LB_InstalMsg.Text = MyMessageResource.GetString("SAV_Error")) Then
                ' A step is taken only when LOCAL_DATA is valid and no error message is showing.
                ' Once DuringNotValid has shown LD_Error or SAV_Error, later calls keep going
                ' there so its display time can run out, even if LOCAL_DATA turns valid.
                AfterValid(m_Action)
            Else
                DuringNotValid(m_Action)
            End If
        Else
            ' While idle, the buttons are re-enabled on every call.
            AllButtonEnable(True)
        End If

        Return True
    End Function
#End Region

#Region "Private Function"
    ''' <summary>
    ''' Reads the HEX file location from a registry key under the current user. CreateSubKey opens
    ''' the key or creates it, and a missing Location value gives an empty path. Any exception is
    ''' logged and falls back to a fixed path.
    ''' </summary>
    Private Sub ParamInit()
        'MyMessageResource is the Resource Manager that points to the instance of the localized resource file
        MyMessageResource = New Resources.ResourceManager("ND30Cfg.ParamReducedVoltageMsg", GetType(ParamSoftwareLimitSpeedGeneral).Assembly)
        Dim RegValue As Microsoft.Win32.RegistryKey
        Try
            RegValue = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\ReducedVoltage")
            m_sLoc = RegValue.GetValue("Location", String.Empty).ToString
            m_iBlock = 4
            RegValue.Close()
        Catch ex As Exception
            m_sLoc = "C:\Programme\EVTEZA\ND30Cfg\SoftwareExtension\LIMITSPD.HEX"
            m_iBlock = 4
            Map.logPrintf("ParamKraftInstall: Fail to read Registry!")
        End Try
    End Sub

    ''' <summary>
    ''' ParamUpdate compares the label text with the error strings, so clearing the label also ends
    ''' the routing of calls to DuringNotValid.
    ''' </summary>
    Private Sub AllHide()
        Me.LB_InstalMsg.ForeColor = Control.DefaultForeColor
        Me.LB_InstalMsg.Text = String.Empty
    End Sub

    ''' <summary>
    ''' True when the controls show the idle pattern: the action buttons enabled and Cancel
    ''' disabled. When the expected program is present, Save, the teach group and the check box must
    ''' also be enabled.
    ''' </summary>
    Private Function AllButtonState() As Boolean
        If IsCorrectProgInRam() Then
            Return (Me.BN_Install.Enabled And Me.BN_Save.Enabled And Me.BN_Load.Enabled _
                And Me.GB_Teach.Enabled And Me.CB_Activate.Enabled And Not Me.BN_Cancel.Enabled)
        Else
            Return (Me.BN_Install.Enabled And Me.BN_Load.Enabled And Not Me.BN_Cancel.Enabled)
        End If
    End Function

    ''' <summary>
    ''' True gives the idle state and False the busy state. Cancel is always the opposite of the
    ''' others; Save, teach and activation also need the expected program; of the two voltage
    ''' buttons, only the one matching the current state can be enabled.
    ''' </summary>
    Private Sub AllButtonEnable(ByVal state As Boolean)
        BN_Install.Enabled = state
        BN_Save.Enabled = state And IsCorrectProgInRam()
        BN_HighVoltage.Enabled = state And Not m_bState24V
        BN_LowVoltage.Enabled = state And m_bState24V
        BN_Cancel.Enabled = Not state
        BN_Load.Enabled = state
        GB_Teach.Enabled = state And IsCorrectProgInRam()
        CB_Activate.Enabled = state And IsCorrectProgInRam()
    End Sub

    ''' <summary>
    ''' Fills LOCAL_DATA with sub-block SubBlockNum and sends it. iUsedSize 0 means a full sub-block
    ''' of 256 entries; any other value sends that many entries from the start of the sub-block. A
    ''' byte object at &amp;HFF57 with value &amp;H52 is inserted before every eighth entry, so a
    ''' full block has 288 objects.
    ''' </summary>
    Private Sub WriteToRAM(ByVal SubBlockNum As Integer, Optional ByVal iUsedSize As Integer = 0)
        Dim ReadIndex As Integer
        Dim WriteIndex As Integer = 1
        Dim iAddr As Integer
        Dim iData As Integer

        If iUsedSize = 0 Then
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, 288)
            For ReadIndex = 0 To 255
                If (ReadIndex Mod 8 = 0) Then
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, &HFF57, C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, &H52)
                    WriteIndex += 1
                End If
                ' Index 0 of DownLoadBuffer is unused, so entry k of sub-block n
                ' sits at n * 256 + k + 1.
                iAddr = DownLoadBuffer(SubBlockNum * Me.MAX_VALUE_DOWN_LD + ReadIndex + 1).Address
                iData = DownLoadBuffer(SubBlockNum * Me.MAX_VALUE_DOWN_LD + ReadIndex + 1).Data
                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, iAddr, C_NBMap.E_ObjSize.ND_XWORD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, iData)
                WriteIndex += 1
            Next ReadIndex
        Else
            ' Size with markers: for 88 entries, 88 + (88 + 7) \ 8 = 88 + 11 = 99 objects; for 10
            ' entries, 10 + 2 = 12 (marker, 8 entries, marker, 2 entries).
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, iUsedSize + (iUsedSize + 7) \ 8)
            For ReadIndex = 0 To iUsedSize - 1
                If (ReadIndex Mod 8 = 0) Then
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, &HFF57, C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, &H52)
                    WriteIndex += 1
                End If
                iAddr = DownLoadBuffer(SubBlockNum * Me.MAX_VALUE_DOWN_LD + ReadIndex + 1).Address
                iData = DownLoadBuffer(SubBlockNum * Me.MAX_VALUE_DOWN_LD + ReadIndex + 1).Data
                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, iAddr, C_NBMap.E_ObjSize.ND_XWORD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, iData)
                WriteIndex += 1
            Next ReadIndex
        End If
        ' ParamUpdate takes the next valid LOCAL_DATA as its cue to move on past this sub-block.
        Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)
    End Sub
    ''' <summary>
    ''' Same layout as WriteToRAM, markers included, but only addresses are set for the entries;
    ''' MoveReadResultToBuffer later copies the values in the reply into DownLoadBuffer.
    ''' </summary>
    Private Sub ReadTheRAM(ByVal SubBlockNum As Integer, Optional ByVal iUsedSize As Integer = 0)
        Dim ReadIndex As Integer
        Dim WriteIndex As Integer = 1
        Dim iAddr As Integer
        Dim iData As Integer

        If iUsedSize = 0 Then
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, 288)
            For ReadIndex = 0 To 255
                If (ReadIndex Mod 8 = 0) Then
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, &HFF57, C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, &H52)
                    WriteIndex += 1
                End If
                iAddr = DownLoadBuffer(SubBlockNum * Me.MAX_VALUE_DOWN_LD + ReadIndex + 1).Address
                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, iAddr, C_NBMap.E_ObjSize.ND_XWORD)
                WriteIndex += 1
            Next ReadIndex
        Else
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, iUsedSize + (iUsedSize + 7) \ 8)
            For ReadIndex = 0 To iUsedSize - 1
                If (ReadIndex Mod 8 = 0) Then
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, &HFF57, C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, &H52)
                    WriteIndex += 1
                End If
                iAddr = DownLoadBuffer(SubBlockNum * Me.MAX_VALUE_DOWN_LD + ReadIndex + 1).Address
                iData = DownLoadBuffer(SubBlockNum * Me.MAX_VALUE_DOWN_LD + ReadIndex + 1).Data
                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, WriteIndex, iAddr, C_NBMap.E_ObjSize.ND_XWORD)
                WriteIndex += 1
            Next ReadIndex
        End If
        Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)
    End Sub

    ''' <summary>
    ''' Parses a HEX file into DownLoadBuffer. The file is accepted only if every line parses, the
    ''' last entry is the end entry and the ID words satisfy IsItLIMITSPD. It also sets the transfer
    ''' timeout from the file size. Every caller resets DownLoadBuffer to one entry first.
    ''' </summary>
    Private Function CheckHexFile(ByVal sFileName As String) As Boolean
        Dim ReadLine As String
        Dim objReader As System.IO.StreamReader
        Dim objInfo As System.IO.FileInfo
        Dim LenthOfBuffer As Integer
        Dim LineNumber As Integer = 1

        Try
            objInfo = New System.IO.FileInfo(sFileName)
            m_iFileSize = objInfo.Length
            objReader = New System.IO.StreamReader(sFileName, System.Text.Encoding.ASCII, False, 512)
            objReader.BaseStream.Seek(0, IO.SeekOrigin.Begin)
        Catch ex As Exception
            ' A file that cannot be opened counts as invalid, with m_iFileSize set to 0.
            Map.logPrintf("ParamDownLoadPgr: Zuggrif wuerde verweigert!!--Load Hex-Datei")
            m_iFileSize = 0
            Return False
        End Try

        ' Timeout by file size in bytes: up to 20000 gives 60 s, up to 60000 gives 120 s, anything
        ' larger gives 180 s. Example: a 45000-byte file allows 120000 ms of not-valid calls.
        Select Case m_iFileSize
            Case 0 To 20000
                BLOCK_TRANSF_TIME = 60000
            Case 20001 To 60000
                BLOCK_TRANSF_TIME = 120000
            Case Else
                BLOCK_TRANSF_TIME = 180000
        End Select

        ' Lines are numbered from 1 for the log messages; the first line that fails stops parsing.
        While objReader.Peek > -1
            ReadLine = objReader.ReadLine
            If Not CheckLineValidity(ReadLine, LineNumber, Me.DownLoadBuffer) Then
                objReader.Close()
                Return False
            End If
            LineNumber += 1
        End While
        objReader.Close()

        ' A file whose last parsed entry is not the end entry is rejected before the ID check.
        LenthOfBuffer = DownLoadBuffer.Length - 1
        If Not (DownLoadBuffer(LenthOfBuffer).Address = 65536) Or Not (DownLoadBuffer(LenthOfBuffer).Data = 65536) Then
            Map.logPrintf("ParamDownLoadPgr: Invalid Hex-File, no end line")
            Return False
        End If

        Return DoIReadCorrectHexFile()
    End Function

    ''' <summary>
    ''' One line of the HEX file into the buffer, at block m_iBlock (see C_ParamPage.HexLineToBuffer).
    ''' </summary>
    Private Function CheckLineValidity(ByVal sLine As String, ByVal iLine As Integer, ByRef buf() As T_AddrData) As Boolean
        Return HexLineToBuffer(sLine, iLine, m_iBlock, buf)
    End Function

    ''' <summary>
    ''' Sets the six pointer objects in LOCAL_DATA and sends them. In ReadPointer no data is set,
    ''' and AfterValid takes the six values from the reply. SwitchOffPnt writes 490 into all six;
    ''' RestorePointer writes back the values saved from the read.
    ''' </summary>
    Private Sub BackupPointers(ByVal State As E_DownLoadState)
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, 6)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 1, &HFEA4, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 2, &HFEA2, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 3, &HFECE, C_NBMap.E_ObjSize.ND_WORD)
        ' This object maps the same word as LOCAL indices 1 and 3, so that word is among those
        ' saved, switched and restored.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 4, &HFEAE, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 5, &HFEC8, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 6, &HFECA, C_NBMap.E_ObjSize.ND_WORD)
        Select Case State
            Case E_DownLoadState.ReadPointer

            Case E_DownLoadState.SwitchOffPnt
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 1, 490)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 2, 490)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 3, 490)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 4, 490)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 5, 490)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 6, 490)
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

    ''' <summary>
    ''' One step of the running operation, called only when the map reports LOCAL_DATA valid and no
    ''' error message is showing.
    ''' </summary>
    Private Sub AfterValid(ByVal MyAction As E_Action)
        Select Case MyAction
            Case E_Action.PgrInstall, E_Action.PgrDownLoad
                Select Case DwnLdState
                    Case E_DownLoadState.ReadPointer
                        ' Saves the six pointer words before they are overwritten; RestorePointer
                        ' writes these exact values back.
                        m_iFrInit = CInt(Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 1))
                        m_iFrSPS = CInt(Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 2))
                        m_iFr102us = CInt(Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 3))
                        m_iFr512us = CInt(Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 4))
                        m_iFr512usA = CInt(Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 5))
                        m_iFr512usB = CInt(Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 6))
                        DwnLdState = E_DownLoadState.SwitchOffPnt
                        BackupPointers(DwnLdState)

                    Case E_DownLoadState.SwitchOffPnt 'writing switch off pointers
                        ' Waits more than 1000 ms of valid calls after the pointers were switched
                        ' before the first sub-block is written.
                        TimeCounter2 += m_MainTimer.Interval
                        If TimeCounter2 > 1000 Then
                            TimeCounter2 = 0
                            m_iSubBlock = 0                 ' Start with the first Block
                            ' A single sub-block (m_MaxSubBlock 0) is sent with its exact size,
                            ' which may be below 256; otherwise the first sub-block goes out full.
                            If (m_MaxSubBlock > 0) Then
                                WriteToRAM(m_iSubBlock)     ' write without size
                            Else
                                WriteToRAM(m_iSubBlock, m_TotalDownLoad)
                            End If
                            DwnLdState = E_DownLoadState.WriteRAM
                        End If

                    Case E_DownLoadState.WriteRAM
                        ' Each valid call means the previous sub-block was taken, so the next one
                        ' goes out, and the last carries the remainder. For 600 entries, sub-block
                        ' 2 is sent with 600 - 2 * 256 = 88 entries.
                        If (m_iSubBlock < m_MaxSubBlock) Then
                            ' The bar shows the index of the sub-block just finished; its Maximum
                            ' is m_MaxSubBlock.
                            PB_Install.Value = m_iSubBlock
                            m_iSubBlock += 1
                            If (m_iSubBlock = m_MaxSubBlock) Then
                                WriteToRAM(m_iSubBlock, m_TotalDownLoad - m_iSubBlock * Me.MAX_VALUE_DOWN_LD)
                            Else
                                WriteToRAM(m_iSubBlock)
                            End If
                            DwnLdState = E_DownLoadState.WriteRAM
                        Else
                            ' After the last sub-block the saved pointers are written back; the
                            ' next valid call shows success.
                            DwnLdState = E_DownLoadState.RestorePointer
                            BackupPointers(DwnLdState)
                            PB_Install.Value = PB_Install.Maximum
                        End If

                    Case E_DownLoadState.RestorePointer
                        LB_InstalMsg.ForeColor = Color.Blue
                        LB_InstalMsg.Text = MyMessageResource.GetString("LD_Success")
                        PB_Install.Value = PB_Install.Maximum
                        ' TimeCounter2 restarted from 0 when writing began, so here it counts the
                        ' display time of the success message.
                        TimeCounter2 += m_MainTimer.Interval
                        If TimeCounter2 > DisplayTime Then
                            AllHide()
                            m_bWaiting = False
                            AllButtonEnable(True)
                            PB_Install.Value = PB_Install.Minimum
                            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
                            ' Only Install, not Load, writes LOCAL 8 and 9 with m_iIKpIKi and puts
                            ' m_iEMK0 into both bytes of LOCAL 10. With m_iEMK0 = &H12, that is
                            ' &H1212.
                            If m_Action = E_Action.PgrInstall Then
                                Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, m_iIKpIKi)
                                Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, m_iIKpIKi)
                                Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, (m_iEMK0 * Me.MAX_VALUE_DOWN_LD) Or m_iEMK0)
                            End If
                        End If
                    Case Else
                End Select

            ' On every valid call, save first copies the reply to the last read into
            ' DownLoadBuffer, then requests the next sub-block, sized the same way as the write.
            Case E_Action.PgrSaved
                Dim ResultFName As String
                MoveReadResultToBuffer()
                If (m_iSubBlock < m_MaxSubBlock) Then
                    PB_Install.Value = m_iSubBlock
                    m_iSubBlock += 1
                    If (m_iSubBlock = m_MaxSubBlock) Then
                        ReadTheRAM(m_iSubBlock, m_TotalDownLoad - m_iSubBlock * Me.MAX_VALUE_DOWN_LD)
                    Else
                        ReadTheRAM(m_iSubBlock)
                    End If
                Else
                    ' The file is written on the first tick only, before a message box can let
                    ' further ticks in; later ticks only count the display time.
                    TimeCounter2 += m_MainTimer.Interval
                    If TimeCounter2 = m_MainTimer.Interval Then
                        ResultFName = Me.SaveFileDialog.FileName
                        ' The file name comes from the dialog answered in BN_Save_Click;
                        ' SaveProgramToFile rebuilds the file from the pattern file at m_sLoc.
                        If SaveProgramToFile(ResultFName) Then
                            LB_InstalMsg.ForeColor = Color.Blue
                            LB_InstalMsg.Text = MyMessageResource.GetString("SAV_Success")
                        Else
                            LB_InstalMsg.ForeColor = Color.Red
                            LB_InstalMsg.Text = MyMessageResource.GetString("SAV_Failed")
                        End If
                    End If
                    PB_Install.Value = PB_Install.Maximum
                    If TimeCounter2 > DisplayTime Then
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
    ''' Called while LOCAL_DATA is not valid or an error is showing. After BLOCK_TRANSF_TIME ms of
    ''' such calls the transfer is dropped with an error message, and after a further DisplayTime
    ''' the page stops waiting. Example: with 60000 ms, the error appears once TimeCounter passes
    ''' 60000 and clears after 63500.
    ''' </summary>
    Private Sub DuringNotValid(ByVal MyAction As E_Action)
        TimeCounter += m_MainTimer.Interval
        If (TimeCounter > Me.BLOCK_TRANSF_TIME) Then
            ' Clearing LOCAL_DATA ends the transfer, and the error text then keeps ParamUpdate
            ' routing calls here.
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
            Me.LB_InstalMsg.ForeColor = Color.Red
            Select Case MyAction
                Case E_Action.PgrInstall, E_Action.PgrDownLoad
                    Me.LB_InstalMsg.Text = MyMessageResource.GetString("LD_Error")
                Case E_Action.PgrSaved
                    Me.LB_InstalMsg.Text = MyMessageResource.GetString("SAV_Error")
            End Select
            ' Buttons are re-enabled while the error is still showing, so the user can start again
            ' before the message clears.
            If Not AllButtonState() Then
                AllButtonEnable(True)
            End If
            If TimeCounter > Me.BLOCK_TRANSF_TIME + DisplayTime Then
                m_bWaiting = False
                PB_Install.Value = PB_Install.Minimum
                AllHide()
            End If
        End If
    End Sub

    '----------------------- Operations on [DownLoadBuffer()] -------------------
    Private Function DoIReadCorrectHexFile() As Boolean
        ' Indices 1 to 4 are used and index 0 stays 0; the array has the five elements
        ' IsItLIMITSPD requires.
        Dim iID(4) As Integer

        ' [DownLoadBuffer] have allredy been loded with correct value
        ' A file without the ID words fails like one with wrong ones.
        If SchAddrIndex(8198) < 0 Or SchAddrIndex(8199) < 0 Or SchAddrIndex(8200) < 0 Or SchAddrIndex(8201) < 0 Then Return False
        ' 8198 to 8201 are &H2006 to &H2009, the addresses polled as LOCAL 4 to 7.
        iID(1) = DownLoadBuffer(Me.SchAddrIndex(8198)).Data
        iID(2) = DownLoadBuffer(Me.SchAddrIndex(8199)).Data
        iID(3) = DownLoadBuffer(Me.SchAddrIndex(8200)).Data
        iID(4) = DownLoadBuffer(Me.SchAddrIndex(8201)).Data

        Return IsItLIMITSPD(iID)
    End Function

    ''' <summary>
    ''' Checks the ID words last polled from the device (LOCAL 4 to 7) rather than a file, so its
    ''' result follows the latest poll.
    ''' </summary>
    Private Function IsCorrectProgInRam() As Boolean
        Dim iID(4) As Integer
        iID(1) = m_iFileID1
        iID(2) = m_iFileID2
        iID(3) = m_iFileID3
        iID(4) = m_iFileID4
        Return IsItLIMITSPD(iID)
    End Function

    ''' <summary>
    ''' Accepts only a five-element array whose elements 1 to 4 equal the expected ID words; element
    ''' 0 is ignored.
    ''' </summary>
    Private Function IsItLIMITSPD(ByVal iID() As Integer) As Boolean
        If iID.Length <> 5 Then Return False
        If iID(1) <> &H4C49 Then Return False ' &H4C ="L" &H49 ="I"
        If iID(2) <> &H4D49 Then Return False ' &H4D ="M" &H49 ="I"
        If iID(3) <> &H5453 Then Return False ' &H54 ="T" &H53 ="S"
        If iID(4) <> &H5044 Then Return False ' &H50 ="P" &H44 = "D"
        Return True
    End Function
    ''' <summary>
    ''' Copies the values returned by the last ReadTheRAM into DownLoadBuffer, matching each object
    ''' by its address and skipping the &amp;HFF57 marker objects.
    ''' </summary>
    Private Sub MoveReadResultToBuffer()
        Dim iAddr As Integer
        For ReadIndex As Integer = 1 To Map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA)
            iAddr = Map.getAddr(C_NBMap.E_MainIndex.LOCAL_DATA, ReadIndex)
            If Not (iAddr = &HFF57) Then
                DownLoadBuffer(SchAddrIndex(iAddr)).Data = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, ReadIndex)
            End If
        Next ReadIndex
    End Sub
    ''' <summary>
    ''' Linear search that returns the first buffer index with that address, or -1 if there is none.
    ''' MoveReadResultToBuffer calls it once per object, so the cost grows with the buffer.
    ''' </summary>
    Private Function SchAddrIndex(ByVal iAddr As Integer) As Integer
        For ReadIndex As Integer = 0 To DownLoadBuffer.Length - 1
            If DownLoadBuffer(ReadIndex).Address = iAddr Then
                Return ReadIndex
            End If
        Next
        'should not happen
        Return -1
    End Function

    '----------------------- Save program function -------------------
    Private Function GenProgramString(ByVal sLine As String, ByVal iLineNum As Integer) As String
        ' Rebuilds one record of the pattern file with data from DownLoadBuffer, keeping its
        ' count, address and type, and returns "ERR" on any error. Word addresses map to buffer
        ' addresses as (address - &HD000) \ 2 + 2048 * m_iBlock. With m_iBlock 4, record address
        ' D00C gives 6 + 8192 = 8198, the first ID word.
        Dim iByteCount As Integer = 0
        Dim iBCount As Integer
        Dim iNumByte As Integer
        Dim iStartA As Integer          'start address from program routine
        Dim iStartLen As Integer        'start address lenth from program routine

        Dim iEndAddr As Integer
        Dim iData As Integer            ' value from HEX-buffer
        Dim iDataPos As Integer         'positionin line string and hex-buffer
        Dim sStr As String
        Dim iEndLine As Integer = 0

        If Not sLine.Substring(0, 1) = ":" Then
            Map.logPrintf("ParamReducedVoltage: Invalid patern line. Not Starting with character [:] -> line : " & iLineNum)
            Return "ERR"
        End If
        ' The count is in bytes and the data are 16-bit words, so it must be even; iEndLine is the
        ' number of words.
        iNumByte = C_ParamPage.Dic.Hex2Int(8, sLine.Substring(1, 2), 2)
        If (iNumByte Mod 2) <> 0 Then
            Map.logPrintf("ParamReducedVoltage: Invalid line. Odd byte nummber is not allowed-> line : " & iLineNum)
            Return "ERR"
        End If
        iEndLine += iNumByte \ 2
        iByteCount += iNumByte                  'summ first 1-5 Byte

        iStartA = C_ParamPage.Dic.Hex2Int(16, sLine.Substring(3, 4), 2)
        If Not (iStartA Mod 2) = 0 Then
            Map.logPrintf("ParamReducedVoltage: Invalid line. Odd Start Address is not allowed-> line : " & iLineNum)
            Return "ERR"
        End If
        ' Adding the whole address plus its high byte equals low byte plus high byte modulo 256,
        ' which is all the checksum keeps. For D00C: 53260 + 208 = 53468, and 53468 And 255 = 220
        ' = &H0C + &HD0.
        iByteCount += iStartA + (iStartA \ 256)

        iNumByte = C_ParamPage.Dic.Hex2Int(8, sLine.Substring(7, 2), 2)
        iByteCount += iNumByte ' summ value
        iDataPos = 9             ' start of the data postition in the string
        ' The first nine characters (colon, count, address, type) are copied unchanged.
        sStr = sLine.Substring(0, 9)

        Select Case iNumByte
            Case 0 ' ":LLAAAASSVVVV"
                ' normal progr-command
                For iBCount = 1 To iEndLine
                    ' Addresses below &HD000 are taken as wrapped, so &H0000 counts as &H10000 and
                    ' lands at (&H10000 - &HD000) \ 2 + 8192 = 14336 for block 4.
                    If iStartA < &HD000 Then iStartA += &H10000
                    iStartLen = (iStartA + (iBCount - 1) * 2 - &HD000) \ 2 + 2048 * m_iBlock
                    iEndAddr = SchAddrIndex(iStartLen)
                    iData = DownLoadBuffer(iEndAddr).Data
                    iByteCount += iData \ 256
                    iByteCount += iData And 255
                    'test of version for LIMITSPD
                    If iStartLen = (10 + 2048 * m_iBlock) Then
                        If Not iData = C_ParamPage.Dic.Hex2Int(16, sLine.Substring(iDataPos, 4), 2) Then
                            MessageBox.Show(MyMessageResource.GetString("VersionError"), "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                            Return "ERR"
                        End If
                    End If
                    iDataPos += 4
                    ' The device value replaces the file's data word; iDataPos advances only so
                    ' the version check can find the file's word.
                    sStr += C_ParamPage.Dic.Int2Hex(16, iData)
                Next iBCount
                ' Two's complement checksum over every byte of the record. Example: count 02,
                ' address D00C, type 00 and data 1234 sum to 292. 292 And 255 = 36, so the
                ' checksum is 256 - 36 = 220 (DC); a sum of 256 gives 0 (00).
                iData = (Me.MAX_VALUE_DOWN_LD - (iByteCount And 255)) And 255
                sStr += C_ParamPage.Dic.Int2Hex(8, iData)
            ' The end record keeps its layout, and its checksum must read FF.
            Case 1 ' ":00000001FF"
                iByteCount = C_ParamPage.Dic.Hex2Int(8, sLine.Substring(iDataPos, 2), 2)
                If Not iByteCount = &HFF Then
                    Map.logPrintf("ParamReducedVoltage: Invalid line. Invalid Entry in End Line -> line : " & iLineNum)
                    Return "ERR"
                End If
                sStr += "FF"
            Case Else
                Map.logPrintf("ParamReducedVoltage: Invalid line. Type [" & iNumByte & "] is unknown -> line : " & iLineNum)
                Return "ERR"
        End Select
        Return sStr
    End Function

    ''' <summary>
    ''' Copies the pattern file record by record, replacing data with values read back. The first
    ''' failing record returns False and deletes the output.
    ''' </summary>
    Private Function SaveProgramToFile(ByVal sFName As String) As Boolean
        Dim objInReader As System.IO.StreamReader = Nothing
        Dim objOutWriter As System.IO.StreamWriter = Nothing
        Dim iLineCounter As Integer = 1
        Dim sInLine As String
        Dim sOutLine As String
        Try
            ' The pattern is the file at m_sLoc, the same one CheckHexFile parsed into
            ' DownLoadBuffer, so every data word it names has a buffer entry.
            objInReader = New System.IO.StreamReader(Me.m_sLoc, System.Text.Encoding.ASCII, False, 512)
        Catch ex As Exception
            If Not objInReader Is Nothing Then objInReader.Close()
            Map.logPrintf("ParamReducedVoltage: Zugriff zum pattern file verweigert! ")
            Map.logPrintf("ParamReducedVoltage: Pattern programm könnte nicht gespeichert werden")
            Return False
        End Try
        Try
            ' The output is overwritten rather than appended, and written as ASCII.
            objOutWriter = New System.IO.StreamWriter(sFName, False, System.Text.Encoding.ASCII, 512)
        Catch ex As Exception
            If Not objOutWriter Is Nothing Then
                objOutWriter.Flush()
                objOutWriter.Close()
            End If
            Map.logPrintf("ParamReducedVoltage: Zugriff zum pattern file verweigert! ")
            Map.logPrintf("ParamReducedVoltage: Pattern programm könnte nicht gespeichert werden")
            Return False
        End Try

        While objInReader.Peek > -1
            sInLine = objInReader.ReadLine
            sOutLine = GenProgramString(sInLine, iLineCounter)
            If sOutLine = "ERR" Then
                objInReader.Close()
                objOutWriter.Flush()
                objOutWriter.Close()
                System.IO.File.Delete(sFName)
                Return False
            End If
            objOutWriter.WriteLine(sOutLine)
            iLineCounter += 1
        End While
        objInReader.Close()
        objOutWriter.Flush()
        objOutWriter.Close()
        Return True
    End Function
#End Region

    ''' <summary>
    ''' Install uses the file at m_sLoc. A valid file sizes the transfer, locks the controls and
    ''' starts the state machine by reading the six pointers; an invalid one only shows DataInValid.
    ''' Both paths set m_bWaiting, so ParamUpdate either runs the transfer or times the message.
    ''' </summary>
    Private Sub BN_Install_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Install.Click
        If PageActiveFlag Then
            AllHide()
            TimeCounter = 0
            TimeCounter2 = 0
            ' The buffer starts with its single unused entry before parsing.
            ReDim DownLoadBuffer(0)

            If CheckHexFile(m_sLoc) = False Then
                Me.LB_InstalMsg.ForeColor = Color.Red
                Me.LB_InstalMsg.Text = MyMessageResource.GetString("DataInValid")
                DwnLdState = E_DownLoadState.NotFalidFile
            Else
                'DownLoadBuffer without first line and end line
                m_TotalDownLoad = DownLoadBuffer.Length - 2
                ' Examples: 256 entries give (256 + 255) \ 256 - 1 = 0, one block sent with its
                ' exact size; 257 entries give 1, with a single entry in the second block.
                m_MaxSubBlock = ((m_TotalDownLoad + MAX_VALUE_DOWN_LD - 1) \ MAX_VALUE_DOWN_LD) - 1

                PB_Install.Maximum = m_MaxSubBlock
                ' With a single sub-block the bar runs from 0 to 1 and is set to Maximum when the
                ' pointers are restored.
                If PB_Install.Maximum = 0 Then PB_Install.Maximum = 1

                AllButtonEnable(False)
                m_Action = E_Action.PgrInstall
                DwnLdState = E_DownLoadState.ReadPointer
                BackupPointers(DwnLdState)
            End If
            m_bWaiting = True
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Install, but with the file chosen in a dialog; cancelling the dialog starts
    ''' nothing.
    ''' </summary>
    Private Sub BN_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Load.Click
        If PageActiveFlag Then
            AllHide()
            TimeCounter = 0
            TimeCounter2 = 0
            ReDim DownLoadBuffer(0)
            OpenFileDialog.Filter = "Hex data (*.hex)|*.hex"

            If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                If CheckHexFile(OpenFileDialog.FileName) = False Then
                    Me.LB_InstalMsg.ForeColor = Color.Red
                    Me.LB_InstalMsg.Text = MyMessageResource.GetString("DataInValid")
                    DwnLdState = E_DownLoadState.NotFalidFile
                Else
                    'DownLoadBuffer without first line and end line
                    m_TotalDownLoad = DownLoadBuffer.Length - 2
                    m_MaxSubBlock = ((m_TotalDownLoad + MAX_VALUE_DOWN_LD - 1) \ MAX_VALUE_DOWN_LD) - 1

                    PB_Install.Maximum = m_MaxSubBlock
                    If PB_Install.Maximum = 0 Then PB_Install.Maximum = 1

                    AllButtonEnable(False)
                    m_Action = E_Action.PgrDownLoad
                    DwnLdState = E_DownLoadState.ReadPointer
                    BackupPointers(DwnLdState)
                End If
                m_bWaiting = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Save needs the pattern file at m_sLoc to be valid, because its addresses decide which words
    ''' are read and its records are rewritten. Choosing the pattern file itself as the target, in
    ''' any letter case, is refused. Reading starts at once, without the pointer stages.
    ''' </summary>
    Private Sub BN_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Save.Click
        If PageActiveFlag Then
            AllHide()
            TimeCounter = 0
            TimeCounter2 = 0
            ReDim DownLoadBuffer(0)

            Me.SaveFileDialog.Filter = "Hex data (*.hex)|*.hex"
            If Me.SaveFileDialog.ShowDialog = DialogResult.OK Then
                If (Not CheckHexFile(m_sLoc)) Or m_sLoc.ToUpper = Me.SaveFileDialog.FileName.ToUpper Then
                    Me.LB_InstalMsg.ForeColor = Color.Red
                    Me.LB_InstalMsg.Text = MyMessageResource.GetString("DataInValid")
                    DwnLdState = E_DownLoadState.NotFalidFile
                Else
                    'DownLoadBuffer without first line and end line
                    m_TotalDownLoad = DownLoadBuffer.Length - 2
                    m_MaxSubBlock = ((m_TotalDownLoad + MAX_VALUE_DOWN_LD - 1) \ MAX_VALUE_DOWN_LD) - 1

                    PB_Install.Maximum = m_MaxSubBlock
                    If PB_Install.Maximum = 0 Then PB_Install.Maximum = 1

                    AllButtonEnable(False)
                    m_Action = E_Action.PgrSaved
                    m_iSubBlock = 0                 ' Start with the first Block
                    If (m_MaxSubBlock > 0) Then
                        ReadTheRAM(m_iSubBlock)     ' read, whithout size
                    Else
                        ReadTheRAM(m_iSubBlock, m_TotalDownLoad)
                    End If
                End If
                m_bWaiting = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancel works even when the page is inactive and only resets page state; it sends nothing to
    ''' the device.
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
    ''' <summary>
    ''' Checking writes 64 to index 2 and &amp;HD006 to the word behind indices 1 and 3; unchecking
    ''' writes 490 to that word. ParamUpdate then sets the shown state from the next poll.
    ''' </summary>
    Private Sub CB_Activate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Activate.Click
        If PageActiveFlag Then
            If CB_Activate.Checked Then
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 64)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &HD006)
            Else
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, 490)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaving the page ends any open edit, so the next poll refreshes the text box.
    ''' </summary>
    Private Sub ParamReducedVoltage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        If PageActiveFlag Then
            m_bIsTBmodify = False
        End If
    End Sub
    Private Sub TB_UZKmax24v_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_UZKmax24v.Leave
        If PageActiveFlag Then
            m_bIsTBmodify = False
        End If
    End Sub
    ''' <summary>
    ''' While the box has focus, ParamUpdate does not overwrite the text being edited.
    ''' </summary>
    Private Sub TB_UZKmax24v_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_UZKmax24v.Enter
        If PageActiveFlag Then
            m_bIsTBmodify = True
        End If
    End Sub
    ''' <summary>
    ''' Enter turns the text back into a raw byte: divided by the hardware factor, rounded to
    ''' Integer, clamped to 0..255, then placed in the high byte of index 11 with the low byte and
    ''' its state bit kept. Example: a quotient of 300 is stored as 255, giving 255 * 256 Or low
    ''' byte. Text that does not convert raises an exception that is swallowed, so index 11 is left
    ''' unchanged.
    ''' </summary>
    Private Sub TB_UZKmax24v_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_UZKmax24v.KeyDown
        If PageActiveFlag Then
            Dim TempY As Integer
            Dim Temp As Integer
            Select Case e.KeyCode
                Case Keys.Enter
                    Try
                        Temp = TB_UZKmax24v.Text / C_ParamPage.Dic.Spannungsfaktor(m_iHwVersion)
                        If Temp > 255 Then
                            Temp = 255
                        ElseIf Temp < 0 Then
                            Temp = 0
                        End If
                        TempY = Temp * 256 Or (Map.getData(C_NBMap.E_MainIndex.LOCAL, 11) And &HFF)
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 11, TempY)
                    Catch ex As Exception
                    End Try
                    m_bIsTBmodify = False
                    GB_Teach.Focus()
                Case Keys.Escape
                    m_bIsTBmodify = False
                    GB_Teach.Focus()
                Case Else
                    ' Any other key keeps the edit flag set, so polling leaves the text alone.
                    m_bIsTBmodify = True
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Writes LOCAL 8 with m_iIKpIKi, and LOCAL 10 with m_iEMK0 in the high byte and m_iEMK24V in
    ''' the low byte; with &amp;H12 and &amp;H34 that is &amp;H1234.
    ''' </summary>
    Private Sub BN_HighVoltage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_HighVoltage.Click
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, m_iIKpIKi)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, (m_iEMK0 * Me.MAX_VALUE_DOWN_LD) Or m_iEMK24V)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of BN_HighVoltage_Click: LOCAL 9 gets m_iIKpIKi, and LOCAL 10 gets m_iEMK230V in the
    ''' high byte and m_iEMK0 in the low byte.
    ''' </summary>
    Private Sub BN_LowVoltage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_LowVoltage.Click
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, m_iIKpIKi)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, (m_iEMK230V * Me.MAX_VALUE_DOWN_LD) Or m_iEMK0)
        End If
    End Sub

End Class
