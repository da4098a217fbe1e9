''' <summary>
''' Drives a configuration page that shows and edits a group of drive words and streams a value
''' table from an NT3 text file into device memory, or compares the table against the device.
''' ParamActive registers eight LOCAL map objects. ParamUpdate reads them back on each refresh to
''' fill the checkboxes and text boxes, and the click handlers write new values through Map.setData.
''' Download and Verify run as a state machine: a button handler parses the file into DownLoadBuffer
''' and sends the first sub-block of up to 256 values over LOCAL_DATA. Each later ParamUpdate then
''' sends the next sub-block, compares the returned one, or counts toward a timeout. m_bWaiting,
''' m_Action, DwnLdState, m_iSubBlock and the two time counters hold that run's state between calls.
''' </summary>
Public Class ParamTestTableInterpolation
    Inherits C_ParamPage

    Private m_MainTimer As Timer
    ''' <summary>
    ''' Supplies the status texts shown in LB_Messages; ParamUpdate also compares the displayed text
    ''' against the failure strings, so these keys steer the state machine.
    ''' </summary>
    Private MyMessageResource As Resources.ResourceManager

    ' Struct holding Data of the TestTable
    Public Structure T_AddrData
        Public Address As Integer
        Public Data As Integer
        Public Sub New(ByVal iAddr As Integer, ByVal iVal As Integer)
            Address = iAddr
            Data = iVal
        End Sub
    End Structure

    ' Variables of DriveStatus
    Private m_iFrg512usA As Integer
    ''' <summary>
    ''' These fields and m_iFrg512usA above mirror LOCAL objects 1 to 8 in that order, refreshed by
    ''' ParamUpdate whenever the LOCAL map is valid.
    ''' </summary>
    Private m_iFrgSollwert As Integer
    Private m_iFrgTabelle As Integer
    Private m_iNB_Init As Integer
    Private m_iTrcOffset As Integer
    Private m_iTrcZeiger As Integer
    Private m_iEvteza As Integer
    Private m_iH81st As Integer

    ''' <summary>
    ''' Edit flags indexed by a text box's Tag: 1 for TB_StartAddr, 2 for TB_TrcOffset, with index 0
    ''' unused. While a flag is set, ParamUpdate leaves that box's text alone, so a refresh does not
    ''' overwrite what the user is typing.
    ''' </summary>
    Private m_bTbModify(2) As Boolean

    ' Variable of PageConfig
    Private m_sLoc As String
    ''' <summary>
    ''' m_sLoc is the full path of the chosen NT3 file; m_sPath and m_sFName are its parts from
    ''' Dic.SplitPath, and only the name is shown.
    ''' </summary>
    Private m_sPath As String
    Private m_sFName As String

    ''' <summary>
    ''' TimeCounter sums the timer intervals spent waiting for LOCAL_DATA to become valid and drives
    ''' the timeout; TimeCounter2 measures how long a final message has been shown. Both are reset
    ''' only when a run starts or is cancelled.
    ''' </summary>
    Dim TimeCounter As Integer = 0
    Dim TimeCounter2 As Integer = 0
    ''' <summary>
    ''' True from the moment Download or Verify is clicked until the result message expires or
    ''' Cancel is pressed; while it is set, ParamUpdate advances the transfer instead of enabling
    ''' the buttons.
    ''' </summary>
    Private m_bWaiting As Boolean = False

    Private Enum E_Action
        TableDownLoad
        TableVerify
    End Enum
    ''' <summary>
    ''' Records which run the current waiting phase belongs to; it chooses the branch in AfterValid
    ''' and the failure text in DuringNotValid.
    ''' </summary>
    Private m_Action As E_Action

    Private m_iBlock As Integer ' complete Download is divided in block of 4096 Bytes
    Private m_iSubBlock As Integer ' each block is divided in subblock of 256 Bytes which
    ' can be transfered with a simgle communication switch
    Private DisplayTime As Integer = 3500

    ''' <summary>
    ''' ReadRAM is the idle value restored after a bad file or Cancel. WriteRAM marks a download in
    ''' progress and is the only state AfterValid acts on. NotFalidFile makes ParamUpdate show the
    ''' bad-table message for DisplayTime before returning to ReadRAM.
    ''' </summary>
    Public Enum E_DownLoadState
        ReadRAM = 1
        WriteRAM = 2
        NotFalidFile = 3
    End Enum
    Private DwnLdState As E_DownLoadState

    ''' <summary>
    ''' Index 0 is a placeholder and ReadFileNT3 appends entries from index 1, so a buffer of Length
    ''' N+1 holds N values and a Length below 2 means the file gave none.
    ''' </summary>
    Private DownLoadBuffer(0) As T_AddrData
    ''' <summary>
    ''' Expected values of the sub-block last requested by ReadTheRAM, stored at indices 1 to n to
    ''' match the LOCAL_DATA object numbers.
    ''' </summary>
    Private m_CompareBuffer() As Integer
    ''' <summary>
    ''' ANDed with each sub-block's comparison, so one mismatching sub-block makes the whole verify
    ''' fail.
    ''' </summary>
    Private m_bVerifyState As Boolean = True

    ''' <summary>
    ''' m_TotalDownLoad is the value count and m_MaxSubBlock is the zero-based index of the last
    ''' sub-block of 256. For 600 values, (600 + 255) \ 256 - 1 = 2, so sub-blocks 0, 1 and 2 carry
    ''' 256, 256 and 88 values.
    ''' </summary>
    Private m_TotalDownLoad As Integer
    Private m_MaxSubBlock As Integer

    ''' <summary>
    ''' Number of values per sub-block, which is also the size of one LOCAL_DATA send.
    ''' </summary>
    Private Const MAX_VALUE_DOWN_LD As Integer = 256
    Private Const MAX_BLOCK_TRANSF As Integer = 256
    ''' <summary>
    ''' Timeout for waiting on LOCAL_DATA, set by ReadFileNT3 from the file size before any run
    ''' starts.
    ''' </summary>
    Private BLOCK_TRANSF_TIME As Integer


    ''' <summary>
    ''' The shared timer is kept only to read its Interval, which ParamUpdate adds to the time
    ''' counters on each call.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByRef t As Timer)
        MyBase.New(d, m)
        InitializeComponent()
        ImageIndex = 14
        m_MainTimer = t
        ParamInit()
    End Sub

    Public Overrides Sub ParamActive()
        Dim obj As Integer
        ' Objects 1 to 8 registered here are read back in the same order by ParamUpdate into
        ' m_iFrg512usA through m_iH81st, and the click handlers write them by number, so the
        ' numbering must stay in step.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 8)
        obj = 1
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, obj, 65224, C_NBMap.E_ObjSize.ND_WORD)
        obj = 2
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, obj, 65214, C_NBMap.E_ObjSize.ND_WORD)
        obj = 3
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, obj, 65082, C_NBMap.E_ObjSize.ND_WORD)
        obj = 4
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, obj, 65284, C_NBMap.E_ObjSize.ND_BYTE)
        obj = 5
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, obj, 65068, C_NBMap.E_ObjSize.ND_WORD)
        obj = 6
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, obj, 65066, C_NBMap.E_ObjSize.ND_WORD)
        obj = 7
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, obj, 49391, C_NBMap.E_ObjSize.ND_BYTE)
        obj = 8
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, obj, 272, C_NBMap.E_ObjSize.ND_BYTE)

        MyBase.ParamActive()

        ' Drops any edit flags left from a previous visit so the first refresh fills both text
        ' boxes.
        For i As Integer = 0 To 2
            m_bTbModify(i) = False
        Next
    End Sub

    ''' <summary>
    ''' Each call adds one m_MainTimer.Interval to the active time counter, so the counted times
    ''' match real time only if this runs once per tick.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean

        'Local
        If (Map.isValid(C_NBMap.E_MainIndex.LOCAL)) Then

            m_iFrg512usA = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iFrgSollwert = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iFrgTabelle = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iNB_Init = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_iTrcOffset = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            m_iTrcZeiger = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            m_iEvteza = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)
            m_iH81st = Map.getData(C_NBMap.E_MainIndex.LOCAL, 8)

            ' The whole page is disabled unless bit &H80 of object 7 is set and object 8 is at
            ' least 50; returning here also skips the transfer handling below.
            If ((m_iEvteza And &H80) = 0) Or (m_iH81st < 50) Then
                Me.Enabled = False
                Return True
            End If
            Me.Enabled = True

            ' Fill in the Activate CheckBox
            If (m_iFrg512usA = 480) And (m_iFrgSollwert = 65100) And ((m_iNB_Init And &H8) = 0 = ((m_iNB_Init And &H4) = 0)) Then
                CB_Activate.CheckState = CheckState.Checked
            ElseIf Not (m_iFrg512usA = 480) And Not (m_iFrgSollwert = 65100) Then
                CB_Activate.CheckState = CheckState.Unchecked
            Else
                CB_Activate.CheckState = CheckState.Indeterminate
            End If

            ' Fill in the Textbox StartAddr
            If Not (m_bTbModify(1)) Then
                TB_StartAddr.Text = Dic.Int2Hex(16, m_iFrgTabelle)
            End If

            ' Trace Section
            If ((m_iTrcOffset + 16384) <= 65535) And (m_iTrcZeiger <> 0) Then
                TB_TrcOffset.Enabled = True
                BN_Register.Enabled = True
                CB_TraceActive.Checked = True

                ' Fill in the Textbox TrcOffset
                If Not (m_bTbModify(2)) Then
                    TB_TrcOffset.Text = Dic.Int2Hex(16, m_iTrcOffset)
                End If

                ' The button shows the name of the register whose address is held in object 6.
                BN_Register.Text = (Dic.RegisterByAddress(m_iTrcZeiger, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL)).Name
            Else
                TB_TrcOffset.Enabled = False
                BN_Register.Enabled = False
                CB_TraceActive.Checked = False
                TB_TrcOffset.Text = String.Empty
                BN_Register.Text = "..."
            End If

        Else
            ' Without valid LOCAL data the boxes show placeholders, still respecting the edit
            ' flags.
            If Not (m_bTbModify(1)) Then
                TB_StartAddr.Text = "--"
            End If

            ' Fill in the Textbox TrcOffset
            If Not (m_bTbModify(2)) Then
                TB_TrcOffset.Text = "--"
            End If
        End If

        ' Is it necessary to display something for X[s] (busy)
        If (m_bWaiting) Then

            ' A bad file only shows its message: the buttons stay off until TimeCounter2 passes
            ' DisplayTime, then the page returns to idle.
            If (DwnLdState = E_DownLoadState.NotFalidFile) Then
                TimeCounter2 += m_MainTimer.Interval
                AllButtonEnable(False)
                If (TimeCounter2 > DisplayTime) Then
                    AllHide()
                    m_bWaiting = False
                    PB_Load.Value = PB_Load.Minimum
                    DwnLdState = E_DownLoadState.ReadRAM
                    AllButtonEnable(True)
                End If
            Else

                ' Valid LOCAL_DATA means the last sent sub-block has been answered. The message
                ' checks keep a run that has already timed out on the DuringNotValid path, so its
                ' failure text can expire there.
                If (Map.isValid(C_NBMap.E_MainIndex.LOCAL_DATA)) And
                   (LB_Messages.Text <> MyMessageResource.GetString("DownLoadFail")) And
                   (LB_Messages.Text <> MyMessageResource.GetString("VerifyFail")) Then
                    AfterValid(m_Action)
                Else
                    DuringNotValid(m_Action)
                End If

            End If
        Else
            ' Idle refreshes keep the buttons enabled, which also undoes the disabling left by a
            ' finished run.
            AllButtonEnable(True)
        End If

        Return True
    End Function

    Private Sub ParamInit()

        ' The resource base name must match the embedded message resource, or none of the status
        ' texts can be found.
        MyMessageResource = New Resources.ResourceManager("ND30Cfg.ParamTabellenInterpolationMsg", GetType(ParamTestTableInterpolation).Assembly)

        ' Read path and filename from registry
        Try
            Dim key As Microsoft.Win32.RegistryKey

            ' CreateSubKey opens the key or creates it when it is missing; any registry error
            ' leaves the location empty and is logged instead of stopping the page.
            key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\InterpolationTable")
            m_sLoc = key.GetValue("Location", String.Empty).ToString()
            key.Close()
        Catch ex As Exception

            m_sLoc = String.Empty
            Map.logPrintf("ParamTabelleninterpolation: Fail to read Registry!")
        End Try

        ' Splits the remembered location into folder and file name; only the name is displayed.
        Dic.SplitPath(m_sLoc, m_sPath, m_sFName)
        LB_FileName.Text = m_sFName

    End Sub

    ''' <summary>
    ''' Clears the status message and restores its default colour; called when a new action starts
    ''' and when a result has been shown long enough.
    ''' </summary>
    Private Sub AllHide()
        LB_Messages.ForeColor = Control.DefaultForeColor
        LB_Messages.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Cancel is always the opposite of the other controls, so it can be used only while a run is
    ''' busy.
    ''' </summary>
    Private Sub AllButtonEnable(ByVal state As Boolean)

        BN_File.Enabled = state
        BN_Download.Enabled = state
        BN_Verify.Enabled = state
        BN_Cancel.Enabled = Not (state)

        GB_Activation.Enabled = state
        GB_Trace.Enabled = state

    End Sub

    ''' <summary>
    ''' True when the controls are in the idle layout set by AllButtonEnable(True); DuringNotValid
    ''' uses it so that it re-enables the controls only once.
    ''' </summary>
    Private Function AllButtonState() As Boolean

        Return BN_File.Enabled And
               BN_Verify.Enabled And
               BN_Download.Enabled And
               Not (BN_Cancel.Enabled)

    End Function

    ''' <summary>
    ''' Stores m_sLoc so the next ParamInit preselects the same file, returning the result through
    ''' the function name. It is called only after a download or verify has shown its result for
    ''' DisplayTime.
    ''' </summary>
    Private Function WriteRegistry() As Boolean
        Dim regKey As Microsoft.Win32.RegistryKey
        Dim Ret As Boolean = True

        ' Write Path and Filename into Registry

        Try

            regKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\InterpolationTable")
            regKey.SetValue("Location", m_sLoc)
            regKey.Close()
            WriteRegistry = True

        Catch ex As Exception

            Map.logPrintf("ParamTabelleninterpolation: Fail to write Registry!")
            WriteRegistry = False

        End Try

    End Function

    ' This function compares the map-content (Local Data) and the Buffer is has been 
    ' build from the NT3 file
    Private Function IsBufferAndMapIdentic(ByRef iNumberOfDiff As Integer) As Boolean
        ' Counts the entries 1 to n whose expected value differs from what LOCAL_DATA holds. If
        ' the sub-block length disagrees with the map's max index, it sets the count to -1 and
        ' returns False without comparing.
        Dim i, iLimitIndex As Integer

        iLimitIndex = m_CompareBuffer.Length - 1
        ' Check if the length in the map and the length from the NT3 file fit
        If (iLimitIndex <> Map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA)) Then
            iNumberOfDiff = -1
            Return False
        Else
            iNumberOfDiff = 0
            For i = 1 To iLimitIndex
                If (m_CompareBuffer(i) <> Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, i)) Then
                    iNumberOfDiff += 1
                End If
            Next
            If (iNumberOfDiff = 0) Then
                Return True
            Else
                Return False
            End If
        End If

    End Function

    ''' <summary>
    ''' Same comparison for callers that need only the verdict.
    ''' </summary>
    Private Function IsBufferAndMapIdentic() As Boolean
        Dim iyDummy As Integer

        Return IsBufferAndMapIdentic(iyDummy)

    End Function

    ''' <summary>
    ''' Runs when LOCAL_DATA is valid, meaning the sub-block last sent has been answered, and either
    ''' sends the next sub-block or shows the result. m_iSubBlock is the index of the sub-block just
    ''' completed; it becomes the progress bar value before it is incremented.
    ''' </summary>
    Private Sub AfterValid(ByVal MyAction As E_Action)


        Select Case MyAction

            ' Manage the Download
            '*********************
            Case E_Action.TableDownLoad

                ' Which state do we have
                Select Case DwnLdState

                    ' Wait for Read-Back
                    Case E_DownLoadState.WriteRAM

                        ' More sub-block to come?
                        If (m_iSubBlock < m_MaxSubBlock) Then
                            PB_Load.Value = m_iSubBlock
                            m_iSubBlock += 1
                            ' Check if last Block with reduced length
                            If (m_iSubBlock = m_MaxSubBlock) Then
                                ' With 600 values, after sub-block 1 the index becomes 2 =
                                ' m_MaxSubBlock and 600 - 2 * 256 = 88 values are sent; with
                                ' exactly 512 values the last block gets 512 - 256 = 256.
                                WriteToRAM(m_iSubBlock, m_TotalDownLoad - m_iSubBlock * MAX_VALUE_DOWN_LD)
                            Else
                                WriteToRAM(m_iSubBlock)
                            End If
                            DwnLdState = E_DownLoadState.WriteRAM
                        Else
                            ' All sub-blocks are confirmed. The success text stays until
                            ' TimeCounter2 exceeds DisplayTime; then the file location is saved
                            ' and LOCAL_DATA is reset to max index -1, as on Cancel and timeout.
                            LB_Messages.ForeColor = Color.Blue
                            LB_Messages.Text = MyMessageResource.GetString("DownLoadOk")
                            PB_Load.Value = PB_Load.Maximum
                            TimeCounter2 += m_MainTimer.Interval
                            If (TimeCounter2 > DisplayTime) Then
                                AllHide()
                                m_bWaiting = False
                                WriteRegistry()
                                AllButtonEnable(True)
                                PB_Load.Value = PB_Load.Minimum
                                Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
                            End If
                        End If
                End Select

                ' Manage the Verify
                '*******************
            Case E_Action.TableVerify

                ' Compare the data
                m_bVerifyState = m_bVerifyState And IsBufferAndMapIdentic()

                ' The answer to the current sub-block is compared before the next read is
                ' requested, because ReadTheRAM overwrites m_CompareBuffer.
                If (m_iSubBlock < m_MaxSubBlock) Then
                    PB_Load.Value = m_iSubBlock
                    m_iSubBlock += 1
                    ' Check if last Block with reduced length
                    If (m_iSubBlock = m_MaxSubBlock) Then
                        ReadTheRAM(m_iSubBlock, m_TotalDownLoad - m_iSubBlock * MAX_VALUE_DOWN_LD)
                    Else
                        ReadTheRAM(m_iSubBlock)
                    End If
                Else
                    ' m_bVerifyState now reflects every sub-block; the message is shown for
                    ' DisplayTime before the page returns to idle and the location is saved.
                    If (m_bVerifyState) Then
                        LB_Messages.ForeColor = Color.Blue
                        LB_Messages.Text = MyMessageResource.GetString("VerifyOk")
                    Else
                        LB_Messages.ForeColor = Color.Red
                        LB_Messages.Text = MyMessageResource.GetString("VerifyNotOk")
                    End If
                    PB_Load.Value = PB_Load.Maximum
                    TimeCounter2 += m_MainTimer.Interval
                    If (TimeCounter2 > DisplayTime) Then
                        AllHide()
                        m_bWaiting = False
                        WriteRegistry()
                        AllButtonEnable(True)
                        PB_Load.Value = PB_Load.Minimum
                        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
                    End If
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Called on refreshes while LOCAL_DATA is not valid. TimeCounter is never reset between
    ''' sub-blocks, so BLOCK_TRANSF_TIME bounds the summed waiting of the whole run, not of one
    ''' sub-block.
    ''' </summary>
    Private Sub DuringNotValid(ByVal MyAction As E_Action)

        TimeCounter += m_MainTimer.Interval
        If (TimeCounter > BLOCK_TRANSF_TIME) Then
            ' Once the budget is spent, the run is abandoned: LOCAL_DATA is cleared and the
            ' failure text is shown, which also keeps later refreshes in this method.
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
            LB_Messages.ForeColor = Color.Red

            Select Case MyAction
                Case E_Action.TableDownLoad
                    LB_Messages.Text = MyMessageResource.GetString("DownLoadFail")
                Case E_Action.TableVerify
                    LB_Messages.Text = MyMessageResource.GetString("VerifyFail")
            End Select

            If Not (AllButtonState()) Then
                AllButtonEnable(True)
            End If

            ' The failure text stays for DisplayTime after the timeout, e.g. until 60000 + 3500 =
            ' 63500 for a small file; then waiting ends.
            If (TimeCounter > (BLOCK_TRANSF_TIME + DisplayTime)) Then
                m_bWaiting = False
                PB_Load.Value = PB_Load.Minimum
                AllHide()
            End If

        End If
    End Sub

    ' The WriteToRAM function writes directly in the LOCAL_DATA Map.
    Private Sub WriteToRAM(ByVal SubBlockNum As Integer, Optional ByVal iUsedSize As Integer = 0)
        ' Sub-block k covers DownLoadBuffer indices k * 256 + 1 to k * 256 + n; for k = 2 and n =
        ' 88 that is 513 to 600. Each entry becomes LOCAL_DATA object 1 to n with its address and
        ' value, and the block is sent in one call.
        Dim i, iNumObjDict As Integer
        Dim iAddress, iValue As Integer

        iNumObjDict = 1

        ' iUsedSize is an Integer, so comparing it with Nothing tests for 0: omitting the
        ' argument, or passing 0, sends a full block of 256.
        If (iUsedSize = Nothing) Then

            ' Write 256 bytes into the RAM
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, MAX_VALUE_DOWN_LD)
            For i = 0 To MAX_VALUE_DOWN_LD - 1
                iAddress = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Address
                iValue = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Data
                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iNumObjDict, iAddress, C_NBMap.E_ObjSize.ND_XWORD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, iNumObjDict, iValue)
                iNumObjDict += 1
            Next
            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

        Else

            ' Write iUsedSize byets into the RAM
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, iUsedSize)
            For i = 0 To iUsedSize - 1
                iAddress = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Address
                iValue = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Data
                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iNumObjDict, iAddress, C_NBMap.E_ObjSize.ND_XWORD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, iNumObjDict, iValue)
                iNumObjDict += 1
            Next
            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

        End If
    End Sub

    ' The ReadTheRam functions send request to the Map to read it self. The result
    ' is not copied in the local map. 
    ' The result can be compare against the table in the NT3 file 
    Private Sub ReadTheRAM(ByVal SubBlockNum As Integer, Optional ByVal iUsedSize As Integer = 0)
        ' Builds the same LOCAL_DATA objects as WriteToRAM but without data. The file values go to
        ' m_CompareBuffer(1..n), where AfterValid compares them once the answer arrives.
        Dim i, iNumObjDict As Integer
        Dim iAddress, iValue As Integer

        iNumObjDict = 1

        If (iUsedSize = Nothing) Then

            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, MAX_VALUE_DOWN_LD)
            ' ReDim to n makes Length - 1 equal n, which IsBufferAndMapIdentic checks against the
            ' map's max index.
            ReDim m_CompareBuffer(MAX_VALUE_DOWN_LD)
            For i = 0 To MAX_VALUE_DOWN_LD - 1
                iAddress = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Address
                iValue = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Data
                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iNumObjDict, iAddress, C_NBMap.E_ObjSize.ND_XWORD)
                m_CompareBuffer(iNumObjDict) = iValue
                iNumObjDict += 1
            Next
            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

        Else
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, iUsedSize)
            ReDim m_CompareBuffer(iUsedSize)
            For i = 0 To iUsedSize - 1
                iAddress = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Address
                iValue = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Data
                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iNumObjDict, iAddress, C_NBMap.E_ObjSize.ND_XWORD)
                m_CompareBuffer(iNumObjDict) = iValue
                iNumObjDict += 1
            Next
            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)
        End If

    End Sub

    ' Reads the NT3 file into DownLoadBuffer(1..N). The file is NOVODRIVE text like the ND3 and NA3
    ' files: each row "[1001] -4000..400F:  VVVV VVVV ..." holds one 4-digit hex value per XWORD
    ' address from 4000 to 400F. Lines without a colon (title, "[1000] *Tabelle", comments) are
    ' skipped. A malformed row, a value count not matching its address range, or no value at all
    ' returns False. The time budget follows the file size, as for the HEX files.
    Private Function ReadFileNT3(ByVal sFileName As String) As Boolean
        Dim sr As IO.StreamReader
        Dim sLine As String
        Dim sVal() As String
        Dim i, iLast, iLine As Integer
        Dim bOk As Boolean = True

        Try
            sr = New IO.StreamReader(sFileName, System.Text.Encoding.ASCII, False, 512)
            ' Up to 20000 bytes gives 60000, up to 60000 bytes gives 120000, and larger files get
            ' 180000, all in the units of the timer interval.
            Select Case New IO.FileInfo(sFileName).Length
                Case 0 To 20000
                    BLOCK_TRANSF_TIME = 60000
                Case 20001 To 60000
                    BLOCK_TRANSF_TIME = 120000
                Case Else
                    BLOCK_TRANSF_TIME = 180000
            End Select
        Catch ex As Exception
            Map.logPrintf("ParamTabelleninterpolation: Zugriff zum NT3 file verweigert!")
            Return False
        End Try

        ' The loop stops at the first bad row, so iLine then names that row in the log.
        Do While bOk And sr.Peek() > -1
            sLine = sr.ReadLine()
            iLine += 1
            If sLine.StartsWith("[") And sLine.IndexOf(":") > 0 Then
                ' Gives "[1001]", start address, end address and the values.
                sVal = sLine.Split(New Char() {"-"c, "."c, ":"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
                ' More than three tokens means at least one value; every token after the tag must
                ' be exactly four hex digits.
                bOk = sVal.Length > 3
                For i = 1 To sVal.Length - 1
                    bOk = bOk And (sVal(i).Length = 4) And (Dic.Hex2Int(16, sVal(i)) >= 0)
                Next
                ' End minus start must equal the value count minus one: &H400F - &H4000 = 15 = 19
                ' - 4. AndAlso skips the sVal(2) lookup when an earlier check has failed, so a
                ' short row cannot index past the array.
                bOk = bOk AndAlso (Dic.Hex2Int(16, sVal(2)) - Dic.Hex2Int(16, sVal(1)) = sVal.Length - 4)
                If bOk Then
                    ' New entries start at the old Length, so the first row lands at index 1 after
                    ' the placeholder, and value i maps to start address + i - 3.
                    iLast = DownLoadBuffer.Length
                    ReDim Preserve DownLoadBuffer(iLast + sVal.Length - 4)
                    For i = 3 To sVal.Length - 1
                        DownLoadBuffer(iLast + i - 3) = New T_AddrData(Dic.Hex2Int(16, sVal(1)) + i - 3, Dic.Hex2Int(16, sVal(i)))
                    Next
                End If
            End If
        Loop
        sr.Close()

        ' A file without any table row also ends here.
        If Not bOk Or DownLoadBuffer.Length < 2 Then
            Map.logPrintf("ParamTabelleninterpolation: Invalid NT3 file, line " & iLine)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Writes the trace offset (object 5) and pointer (object 6); the two pairs chosen make
    ''' ParamUpdate's trace test come out true and false respectively.
    ''' </summary>
    Private Sub ActivateTraceFunction(ByVal iState As Boolean)

        If (iState) Then

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, 256)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, 65100)
        Else
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, 49152)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, 0)
        End If

    End Sub

    ''' <summary>
    ''' Tag 1 or 2 selects the edit flag; entering a box freezes its text against refreshes.
    ''' </summary>
    Private Sub TB_All_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_StartAddr.Enter, TB_TrcOffset.Enter

        If (PageActiveFlag) Then

            Dim iIndex As Integer = CInt(CType(sender, TextBox).Tag)
            m_bTbModify(iIndex) = True
        End If

    End Sub

    ''' <summary>
    ''' Leaving a box lets refreshes show the drive value again, discarding any unconfirmed text.
    ''' </summary>
    Private Sub TB_All_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_StartAddr.Leave, TB_TrcOffset.Leave

        If (PageActiveFlag) Then

            Dim iIndex As Integer = CInt(CType(sender, TextBox).Tag)
            m_bTbModify(iIndex) = False
        End If

    End Sub

    ''' <summary>
    ''' Clears all edit flags when focus leaves the page.
    ''' </summary>
    Private Sub ParamTabelleninterpolation_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave

        If (PageActiveFlag) Then

            For i As Integer = 0 To 2
                m_bTbModify(i) = False
            Next
        End If

    End Sub



    ''' <summary>
    ''' Enter writes the text and Escape only discards it; both clear the flag and move focus away,
    ''' so the next refresh shows the drive value. Any other key keeps the box frozen.
    ''' </summary>
    Private Sub TB_All_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_StartAddr.KeyDown, TB_TrcOffset.KeyDown

        If (PageActiveFlag) Then

            Dim iIndex As Integer = CInt(CType(sender, TextBox).Tag)

            ' A Key is pressed
            If ((e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Escape)) Then

                ' Enter pressed
                If (e.KeyCode = Keys.Enter) Then

                    Try
                        Select Case iIndex

                            Case 1
                                ' Text that is no hex number (Hex2Int gives -1) writes nothing, so the
                                ' drive value stays unchanged and the next refresh shows it again.
                                Dim iAddr As Integer = Dic.Hex2Int(16, CType(sender, TextBox).Text, 2)
                                If iAddr <> -1 Then Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, iAddr)

                            Case 2
                                ' Writes the parsed trace offset into object 5.
                                Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, Dic.Hex2Int(16, CType(sender, TextBox).Text, 2))

                        End Select
                    Catch ex As System.Exception

                    End Try
                End If

                m_bTbModify(iIndex) = False
                GB_Trace.Focus()

            Else

                m_bTbModify(iIndex) = True

            End If
        End If

    End Sub

    ''' <summary>
    ''' The click has already toggled Checked, so this writes the pair matching the new state. Both
    ''' paths set bits &amp;H8 and &amp;H4 of object 4 (12 = &amp;H8 Or &amp;H4), which the Checked
    ''' test in ParamUpdate requires to match, and both switch tracing off.
    ''' </summary>
    Private Sub CB_Activate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Activate.Click

        If (PageActiveFlag) Then
            If CB_Activate.Checked Then
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, 480)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 65100)
            Else
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, 490)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 65120)
            End If
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, m_iNB_Init Or 12)
            ActivateTraceFunction(False)
        End If

    End Sub

    ''' <summary>
    ''' Opens the register picker preselected with the current name and writes the chosen address as
    ''' the trace pointer (object 6).
    ''' </summary>
    Private Sub BN_Register_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_Register.Click

        If (PageActiveFlag) Then
            If (Dic.DiaReg.ShowDialog(BN_Register.Text) = DialogResult.OK) Then
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, Dic.DiaReg.Selection.Adress)
            End If
        End If

    End Sub

    ''' <summary>
    ''' The checkbox only sends the request; ParamUpdate sets its displayed state from the values
    ''' that come back.
    ''' </summary>
    Private Sub CB_TraceActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_TraceActive.Click

        If (PageActiveFlag) Then
            If CB_TraceActive.Checked Then
                ActivateTraceFunction(True)
            Else
                ActivateTraceFunction(False)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only names containing .NT3, in any case, are accepted. The choice is kept in m_sLoc and
    ''' reaches the registry only after a completed run.
    ''' </summary>
    Private Sub BN_File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_File.Click

        If (PageActiveFlag) Then

            AllHide()

            OpenFileDialog.Filter = "NOVODRIVE Table (*.NT3)|*.NT3"

            If (OpenFileDialog.ShowDialog = DialogResult.OK) Then

                If (OpenFileDialog.FileName.ToUpper.IndexOf(".NT3") > -1) Then

                    m_sLoc = OpenFileDialog.FileName

                    Dic.SplitPath(m_sLoc, m_sPath, m_sFName)
                    LB_FileName.Text = m_sFName

                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' m_bWaiting is set even when the file is bad, so ParamUpdate can show the bad-table message.
    ''' ParamUpdate sends all further sub-blocks through AfterValid.
    ''' </summary>
    Private Sub BN_Download_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Download.Click

        If (PageActiveFlag) Then

            AllHide()

            TimeCounter = 0
            TimeCounter2 = 0
            m_iSubBlock = 0
            m_bWaiting = True

            ' Resets the buffer to just the placeholder so ReadFileNT3 appends from index 1.
            ReDim DownLoadBuffer(0)

            If Not ReadFileNT3(m_sLoc) Then
                LB_Messages.ForeColor = Color.Red
                LB_Messages.Text = MyMessageResource.GetString("BadTable")
                DwnLdState = E_DownLoadState.NotFalidFile
            Else

                m_TotalDownLoad = DownLoadBuffer.Length - 1
                m_MaxSubBlock = ((m_TotalDownLoad + MAX_VALUE_DOWN_LD - 1) \ MAX_VALUE_DOWN_LD) - 1

                ' With a single sub-block m_MaxSubBlock is 0; raising Maximum to 1 keeps a valid
                ' range for the progress bar.
                PB_Load.Maximum = m_MaxSubBlock
                If (PB_Load.Maximum = 0) Then
                    PB_Load.Maximum = 1
                End If
                AllButtonEnable(False)

                m_Action = E_Action.TableDownLoad


                DwnLdState = E_DownLoadState.WriteRAM
                ' A single sub-block is sent with its exact count, e.g. 100 values; otherwise a
                ' full 256 goes first.
                If (m_MaxSubBlock > 0) Then
                    WriteToRAM(m_iSubBlock)
                Else
                    WriteToRAM(m_iSubBlock, m_TotalDownLoad)
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Mirrors BN_Download_Click but requests read-backs; m_bVerifyState restarts at True so
    ''' earlier results do not carry over.
    ''' </summary>
    Private Sub BN_Verify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Verify.Click

        If (PageActiveFlag) Then

            AllHide()

            TimeCounter = 0
            TimeCounter2 = 0
            m_bWaiting = True
            m_bVerifyState = True

            ReDim DownLoadBuffer(0)

            If Not ReadFileNT3(m_sLoc) Then
                LB_Messages.ForeColor = Color.Red
                LB_Messages.Text = MyMessageResource.GetString("BadTable")
                DwnLdState = E_DownLoadState.NotFalidFile
            Else

                m_TotalDownLoad = (DownLoadBuffer.Length() - 1)
                m_MaxSubBlock = ((m_TotalDownLoad + MAX_VALUE_DOWN_LD - 1) \ MAX_VALUE_DOWN_LD) - 1

                PB_Load.Maximum = m_MaxSubBlock
                If (PB_Load.Maximum = 0) Then
                    PB_Load.Maximum = 1
                End If
                AllButtonEnable(False)

                m_Action = E_Action.TableVerify

                m_iSubBlock = 0
                If (m_MaxSubBlock > 0) Then
                    ReadTheRAM(m_iSubBlock)
                Else
                    ReadTheRAM(m_iSubBlock, m_TotalDownLoad)
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Abandons any run at once and, unlike the other handlers, is not guarded by PageActiveFlag.
    ''' With m_bWaiting False, ParamUpdate no longer advances the run.
    ''' </summary>
    Private Sub BN_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Cancel.Click

        m_bWaiting = False
        DwnLdState = E_DownLoadState.ReadRAM
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
        TimeCounter = 0
        TimeCounter2 = 0
        PB_Load.Value = PB_Load.Minimum
        AllButtonEnable(True)
        AllHide()

    End Sub

End Class
