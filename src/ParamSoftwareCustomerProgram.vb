Option Explicit On
Option Strict On

Imports Microsoft.Win32
Imports System.IO
Imports System.Text.Encoding

''' <summary>
''' Class Customer Program Page, allows to Load/Delete/Verify a Hex File on the VEXIM
''' </summary>
''' <remarks></remarks>
Partial Public Class ParamSoftwareCustomerProgram

#Region "#Define and Structures"

    ''' <summary>
    ''' One address/value pair of the program, as taken from the HEX file.
    ''' </summary>
    Structure T_AddrData
        Dim Address As Integer
        Dim Data As Integer
        Sub New(ByVal iAddr As Integer, ByVal iVal As Integer)
            Address = iAddr
            Data = iVal
        End Sub
    End Structure

#End Region

#Region " Globale Variable "

    Private m_MainTimer As System.Windows.Forms.Timer
    Dim m_HwVersion As Integer
    ''' <summary>
    ''' m_FrInit through m_Fr512usB hold the six pointer values read before a download, restored
    ''' after it.
    ''' </summary>
    Dim m_FrInit As Integer    ' register to save actual Pointer
    Dim m_FrSPS As Integer
    Dim m_Fr102us As Integer
    Dim m_Fr512us As Integer
    Dim m_Fr512usA As Integer
    Dim m_Fr512usB As Integer

    ''' <summary>
    ''' TimeCounter sums the ms spent waiting for valid data during one action. TimeCounter2 sums
    ''' the ms of the switch-off delay and of the message displays.
    ''' </summary>
    Dim TimeCounter As Integer
    Dim TimeCounter2 As Integer
    Dim m_bWaiting As Boolean
    Dim m_Action As E_Action

    ' Actual selected File name bei SetupFile.
    Dim m_sFName As String
    ' Actual selected path bei SetupFile.
    Dim m_sPath As String
    ' Local admin.
    Dim m_sLoc As String
    ' Actual Block.
    Dim m_iBlock As Integer
    ' Actual SubBlock.
    Dim m_iSubBlock As Integer
    ' datat display duration 3,5 Sek.
    Dim DisplayTime As Integer = 3500
    ' STATE to follow in one Action.
    Enum E_DownLoadState
        ''' <summary>
        ''' The steps of a download in their order. NotFalidFile only shows the invalid-file
        ''' message.
        ''' </summary>
        ReadPointer
        SwitchOffPnt
        WriteRAM
        RestorePointer
        NotFalidFile
    End Enum
    Dim DwnLdState As E_DownLoadState
    ' Verfuegbare Aktionen.
    Private Enum E_Action
        BlockDelete
        PgrDownLoad
        PgrVerify
    End Enum
    ''' <summary>
    ''' One element, so slot 0 exists. Data entries begin at index 1.
    ''' </summary>
    Dim DownLoadBuffer() As T_AddrData = New T_AddrData(0) {}
    ' total anzahl von DATA
    Dim m_TotalDownLoad As Integer
    ' Last SubBlock.
    Dim m_MaxSubBlock As Integer
    ''' <summary>
    ''' Number of data words sent per subblock.
    ''' </summary>
    Const MAX_VALUE_DOWN_LD As Integer = 256
    ''' <summary>
    ''' A full frame holds 256 data entries plus one selector entry before every 8 of them: 256 +
    ''' 256 / 8 = 288 map indices.
    ''' </summary>
    Const MAX_BLOCK_TRANSF As Integer = 288
    ' Actual size of Hex-File.
    Private m_iFileSize As Long
    ' Block Transferzeit.
    Dim BLOCK_TRANSF_TIME As Integer
    Dim MyMessageResource As Resources.ResourceManager
    ' Verify Buffer, sompare Buffer Value and MAP DATA
    Private m_CompareBuffer() As Integer
    ''' <summary>
    ''' Combined with And over all subblocks of one verify.
    ''' </summary>
    Private m_bVerifyState As Boolean = True

#End Region

#Region "#Constructor"

    ' Constructor: initialisation.
    Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByRef t As System.Windows.Forms.Timer)
        MyBase.New(d, m)

        InitializeComponent()

        ' The counters add this timer's Interval on each ParamUpdate, treating each call as one
        ' tick.
        m_MainTimer = t

        ' Main initialisation.
        ParamInit()

        ' Eintrag in Treeview.
        ImageIndex = 10
        ' minimum Benuzerlevel .
        VisibleAbUserLevel = 1

    End Sub

#End Region

#Region " REDEFINE ParamActive() and ParamDeactive() "

    ' Redefine ParamActive.
    Public Overrides Sub ParamActive()
        ' Set in Local Index the Product Name enable.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 1)
        ' This object is read back in ParamUpdate as m_HwVersion, which limits the block range.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, CInt(&HFE8B), C_NBMap.E_ObjSize.ND_BYTE)

        MyBase.ParamActive()
    End Sub

    ' Redefine ParamDeactive.
    Public Overrides Sub ParamDeactive()
        ' Set Flag we are no more in the extra Programm page.
        m_bWaiting = False
        DwnLdState = E_DownLoadState.ReadPointer

        ' Ruecksetzen der Events. 
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
        ' Counters start from 0 again, so a later action does not inherit elapsed time.
        TimeCounter = 0
        TimeCounter2 = 0

        PB_Progress.Value = PB_Progress.Minimum
        AllButtonEnable(True)

        AllHide()

        MyBase.ParamDeactive()
    End Sub

#End Region

#Region " REDEFINE ParamUpdate() "

    ' Redefines ParamUpdate.
    Public Overrides Function ParamUpdate() As Boolean
        ' The block limit is applied only once the LOCAL data is valid.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_HwVersion = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)

            GB_DowloadAdditional.Enabled = True

            If (m_HwVersion And 4) <> 0 Then
                ' When bit value 4 of the hardware word is set, only blocks 0 and 1 exist. The
                ' value is set to 0 first, rather than left for NumericUpDown to clamp it to the
                ' new Maximum of 1.
                If NUD_Block.Value > 1 Then
                    NUD_Block.Value = 0
                End If
                NUD_Block.Maximum = 1
            Else
                NUD_Block.Maximum = 15
            End If
        End If
        ' ************************************************************************************
        ' Wenn eine Aktion gleich starten dann hier alle Events steuern.
        ' ************************************************************************************
        If m_bWaiting Then
            ' Sub_section when file isn't valid
            If DwnLdState = E_DownLoadState.NotFalidFile Then
                ' Counts the time the invalid-file message has been shown. Buttons stay disabled
                ' until it is cleared.
                TimeCounter2 = TimeCounter2 + m_MainTimer.Interval
                AllButtonEnable(False)
                If TimeCounter2 > (DisplayTime) Then
                    AllHide()
                    m_bWaiting = False
                    PB_Progress.Value = PB_Progress.Minimum
                    DwnLdState = E_DownLoadState.ReadPointer
                    AllButtonEnable(True)
                End If
            ElseIf Map.isValid(C_NBMap.E_MainIndex.LOCAL_DATA) And (L_MyMessage.Text <> MyMessageResource.GetString("DEL_Error")) And (L_MyMessage.Text <> MyMessageResource.GetString("LD_Error")) And (L_MyMessage.Text <> MyMessageResource.GetString("VER_Error")) Then
                AfterValid(m_Action)
            Else
                DuringNotValid(m_Action)
            End If
        Else
            Select Case NUD_Block.Value
                ' Blocks 0, 1 and 3 never allow Load, Delete or Verify.
                Case 0, 1, 3
                    BN_Load.Enabled = False
                    BN_Delete.Enabled = False
                    BN_Verify.Enabled = False

                Case Else
                    BN_Load.Enabled = True
                    BN_Delete.Enabled = True
                    BN_Verify.Enabled = True

            End Select

        End If

        Return True
    End Function

#End Region

#Region "REDEFINE Copy() "

    Public Overrides Function Copy() As Boolean
        Dim MyObject As DataObject = New DataObject

        Dim MyString As String
        MyString = ExportDataToString()
        ' With autoConvert True, the text can also be read in other text formats.
        MyObject.SetData(DataFormats.Text, True, MyString)
        Clipboard.SetDataObject(MyObject)
        Return True
    End Function

    Private Function ExportDataToString() As String
        ' Local variables.
        Dim Tab_, LineEnd As String

        ' Initialisieren von Tab und End of Line.
        Dim MyString As String = String.Empty
        Tab_ = vbTab
        LineEnd = vbCrLf

        MyString = "Evteza GmbH (c)" & LineEnd
        MyString &= "Recorded on:  " & Today.ToLongDateString & "  " & TimeString & LineEnd
        MyString &= "Page Name :    " & PageNameForRec & LineEnd
        MyString &= LineEnd
        MyString &= "Install-Extra Programms :" & LineEnd
        MyString &= "Choosen Block " & Tab_ & NUD_Block.Value.ToString("0") & LineEnd
        MyString &= "Programm Name " & Tab_ & L_PgrName.Text & LineEnd

        Return MyString
    End Function

#End Region

#Region " Initialisiert die Werte des Moduls "

    Private Sub ParamInit()

        MyMessageResource = New Resources.ResourceManager("ND30Cfg.ParamDownLoadPgrMsg", GetType(ParamSoftwareCustomerProgram).Assembly)

        ' ***********************************************************************
        ' Navigate to Extra-Programm SubKey.
        ' ***********************************************************************
        Try
            ' CreateSubKey also creates the key on first run, so GetValue then returns the
            ' defaults.
            Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\ExtraProgramm")
            ' Local directory.
            m_sLoc = key.GetValue("Location", String.Empty).ToString
            ' Actual Block number.
            m_iBlock = CInt(key.GetValue("Block", 4))
            key.Close()


        Catch ex As Exception
            m_sLoc = String.Empty
            ' The same defaults as GetValue are used when the registry cannot be read.
            m_iBlock = 4

            Map.logPrintf("ParamDownLoadPgr: Fail to read Registry!")
        End Try

        ' ***********************************************************************
        ' Initialisieren der Controls.
        ' ***********************************************************************
        ' Products Folder, FileName and BlockNumber.
        Dic.SplitPath(m_sLoc, m_sPath, m_sFName)
        L_PgrName.Text = m_sFName
        NUD_Block.Value = CDec(m_iBlock)

    End Sub

#End Region

#Region "Procedures One All State of all Buttons"

    ' *********************************************************************************
    ' All Hide for all controls gekopht fuer AfterValid und DuringNotValid.
    ' *********************************************************************************
    Private Sub AllHide()
        L_MyMessage.ForeColor = Control.DefaultForeColor
        L_MyMessage.Text = String.Empty
    End Sub

    ' *********************************************************************************
    ' Declarer the Function to return the state of buttons.
    ' *********************************************************************************
    Private Function AllButtonState() As Boolean
        ' True only in the idle layout: all inputs enabled and Cancel disabled.
        Return BN_Browse.Enabled And BN_Delete.Enabled And BN_Verify.Enabled And BN_Load.Enabled And NUD_Block.Enabled And (Not BN_Cancel.Enabled)
    End Function

    ' *********************************************************************************
    ' Control steuern der Buttons gekopht fuer AfterValid und DuringNotValid.
    ' *********************************************************************************
    Private Sub AllButtonEnable(ByVal state As Boolean)

        BN_Browse.Enabled = state
        NUD_Block.Enabled = state
        Select Case NUD_Block.Value
            Case 0, 1, 3
                BN_Load.Enabled = False
                BN_Delete.Enabled = False
                ' For blocks 0, 1 and 3 Cancel stays disabled as well, whatever state is passed.
                BN_Cancel.Enabled = False
                BN_Verify.Enabled = False
            Case Else
                BN_Load.Enabled = state
                BN_Delete.Enabled = state
                BN_Verify.Enabled = state
                BN_Cancel.Enabled = Not state
        End Select

    End Sub

    ' *********************************************************************************
    ' Write New Values in Registry.
    ' *********************************************************************************
    Private Function WriteRegistry() As Boolean

        Try
            Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\ExtraProgramm")
            key.SetValue("Location", m_sLoc)
            key.SetValue("Block", m_iBlock)
            key.Close()
            WriteRegistry = True

        Catch ex As Exception
            Map.logPrintf("ParamDownLoadPgr: Fail to write Registry!")
            WriteRegistry = False

        End Try

    End Function

#End Region

#Region "Procedures to handling the data on EEprom / RAM"
    ' *********************************************************************************
    ' Loeschen von EEPROM Bloecken.
    ' Eingabe: SubBlock-Number.
    ' *********************************************************************************
    Private Sub DeleteBlock(ByVal SubBlockNum As Integer)
        ' Local variables.
        Dim i, iIndex As Integer

        ' Muss vorgeschaltet werden weil 1 wird von Daten addiert.
        iIndex = 1

        ' set total size of buffer.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, MAX_BLOCK_TRANSF)

        ' Every group of 8 words is preceded by the selector object &HFF57 with value &H52.
        For i = 0 To (MAX_VALUE_DOWN_LD - 1)
            If (i Mod 8) = 0 Then
                ' fuer jeden volletige Zeile muss vorgesoltet werden den DataIdsel.
                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, CInt(&HFF57), C_NBMap.E_ObjSize.ND_BYTE)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, CInt(&H52))
                iIndex += 1
            End If

            ' Word address of the block being erased. Each block spans 2048 words, or 8 subblocks
            ' of 256 words. For example, block 4, subblock 1, i = 0 gives 8192 + 256 + 0 = 8448.
            Dim ObjIdx_ As Integer = (2048 * m_iBlock) + (SubBlockNum * MAX_VALUE_DOWN_LD) + (i)
            Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, ObjIdx_, C_NBMap.E_ObjSize.ND_XWORD)
            ' The same value is written to all 256 words of the subblock.
            Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, CInt(&H5BE4))
            iIndex += 1
        Next i

        ' Send the Map in the nd30.
        Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)
    End Sub
    ' *********************************************************************************
    ' Comparee die Werte zwischen Map ud Buffer.
    ' In Input Flag 0 = Signal-test, -1 = Anzahl der Daten Unterschied.
    ' *********************************************************************************
    Private Function IsBufferAndMapIdentic(ByRef iNumberOfDiff As Integer) As Boolean
        ' Test total size find.
        If UBound(m_CompareBuffer) <> Map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA) Then
            ' A size mismatch means the answer does not belong to the current frame. -1 marks this
            ' apart from a count of differing values.
            iNumberOfDiff = -1
            Return False
        End If
        iNumberOfDiff = 0
        ' The First step ist tue als ob ident.
        For i As Integer = 1 To UBound(m_CompareBuffer)
            If (m_CompareBuffer(i) <> Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, i)) Then
                iNumberOfDiff += 1
            End If
        Next i

        If iNumberOfDiff = 0 Then
            IsBufferAndMapIdentic = True
        Else
            IsBufferAndMapIdentic = False
        End If
    End Function
    Private Function IsBufferAndMapIdentic() As Boolean
        'Wrapper function for multiple calls without need of  iNumberOfDiff
        Dim iNumberOfDiff As Integer
        Return IsBufferAndMapIdentic(iNumberOfDiff)
    End Function
    ' *********************************************************************************
    ' schreiben von MAX_VALUE_DOWN_LD WHORDS oder iUsedSize ins RAM.
    ' Eingabe: Block-Number, SubBlock-Number, Anzahl gueltiger Daten.
    ' *********************************************************************************
    Private Sub WriteToRAM(ByVal SubBlockNum As Integer, Optional ByVal iUsedSize As Integer = 0)

        ' Local variables.
        Dim Address As Integer
        Dim Data As Integer
        Dim i, iIndex As Integer

        ' Muss vorgeschaltet werden weil 1 wird von Daten addiert.
        iIndex = 1
        ' iUsedSize 0 means a full subblock of MAX_VALUE_DOWN_LD words, not an empty one.
        If iUsedSize = 0 Then
            ' set total size of buffer.
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, MAX_BLOCK_TRANSF)

            For i = 0 To (MAX_VALUE_DOWN_LD - 1)
                If (i Mod 8) = 0 Then
                    ' fuer jeden volletige Zeile muss vorgesoltet werden den DataIdsel.
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, CInt(&HFF57), C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, CInt(&H52))
                    iIndex += 1
                End If

                ' The +1 skips the unused slot 0 of DownLoadBuffer.
                Address = DownLoadBuffer((SubBlockNum * MAX_VALUE_DOWN_LD) + i + 1).Address
                Data = DownLoadBuffer((SubBlockNum * MAX_VALUE_DOWN_LD) + i + 1).Data

                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, Address, C_NBMap.E_ObjSize.ND_XWORD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, Data)
                iIndex += 1
            Next i
            ' Send the Map in the nd30.
            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

        Else
            ' set total size of buffer.
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, (iUsedSize + (iUsedSize + 7) \ 8))

            For i = 0 To (iUsedSize - 1)
                If (i Mod 8) = 0 Then
                    ' fuer jeden volletige Zeile muss vorgesoltet werden den DataIdsel.
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, CInt(&HFF57), C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, CInt(&H52))
                    iIndex += 1
                End If


                Address = DownLoadBuffer((SubBlockNum * MAX_VALUE_DOWN_LD) + i + 1).Address
                Data = DownLoadBuffer((SubBlockNum * MAX_VALUE_DOWN_LD) + i + 1).Data

                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, Address, C_NBMap.E_ObjSize.ND_XWORD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, Data)
                iIndex += 1
            Next i
            ' Send the Map in the nd30.
            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

        End If
    End Sub
    ' *********************************************************************************
    ' lesen von MAX_VALUE_DOWN_LD WHORDS oder iUsedSize aus RAM.
    ' Eingabe: Block-Number, SubBlock-Number, Anzahl gueltiger Daten.
    ' *********************************************************************************
    Private Sub ReadTheRAM(ByVal SubBlockNum As Integer, Optional ByVal iUsedSize As Integer = 0)

        ' Local variables.
        Dim Address As Integer
        Dim Data As Integer
        Dim i, iIndex As Integer

        ' Muss vorgeschaltet werden weil 1 wird von Daten addiert.
        iIndex = 1

        If iUsedSize = 0 Then
            ' set total size of buffer.
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, MAX_BLOCK_TRANSF)
            ' ReDim to 288 gives indices 0..288, so UBound matches the map max index. Slot 0 is
            ' unused, like the map.
            ReDim m_CompareBuffer(MAX_BLOCK_TRANSF)

            For i = 0 To (MAX_VALUE_DOWN_LD - 1)
                If (i Mod 8) = 0 Then
                    ' fuer jeden volletige Zeile muss vorgesoltet werden den DataIdsel.
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, CInt(&HFF57), C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, CInt(&H52))
                    ' Selector slots hold &H52 in both the map and the compare buffer, so the
                    ' comparison covers the whole frame.
                    m_CompareBuffer(iIndex) = CInt(&H52)
                    iIndex += 1
                End If

                Address = DownLoadBuffer((SubBlockNum * MAX_VALUE_DOWN_LD) + i + 1).Address
                Data = DownLoadBuffer((SubBlockNum * MAX_VALUE_DOWN_LD) + i + 1).Data

                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, Address, C_NBMap.E_ObjSize.ND_XWORD)
                ' Only the expected value is stored here. No setData is done for this address, so
                ' the map fetches it from the device.
                m_CompareBuffer(iIndex) = Data
                iIndex += 1
            Next i
            ' read The Map in the nd30.
            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

        Else
            ' set total size of buffer.
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, (iUsedSize + (iUsedSize + 7) \ 8))
            ' A partial frame needs iUsedSize entries plus one selector per started group of 8.
            ' For example, 88 words give 88 + (88 + 7) \ 8 = 88 + 11 = 99 indices.
            ReDim m_CompareBuffer(iUsedSize + (iUsedSize + 7) \ 8)

            For i = 0 To (iUsedSize - 1)
                If (i Mod 8) = 0 Then
                    ' fuer jeden volletige Zeile muss vorgesoltet werden den DataIdsel.
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, CInt(&HFF57), C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, CInt(&H52))
                    m_CompareBuffer(iIndex) = CInt(&H52)
                    iIndex += 1
                End If


                Address = DownLoadBuffer((SubBlockNum * MAX_VALUE_DOWN_LD) + i + 1).Address
                Data = DownLoadBuffer((SubBlockNum * MAX_VALUE_DOWN_LD) + i + 1).Data

                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, iIndex, Address, C_NBMap.E_ObjSize.ND_XWORD)
                m_CompareBuffer(iIndex) = Data
                iIndex += 1
            Next i
            ' read The Map in the nd30.
            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

        End If
    End Sub

#End Region

#Region "Procedures to Control HEX-File"

    ' *********************************************************************************
    ' This Function open, read and control data inside the "sFileName" file.
    ' returns true if everything is ok, or false if there is any problem
    ' the string data will be available in DownLoadBuffer() after calling this sub
    ' *********************************************************************************
    Private Function CheckHexFile(ByVal sFileName As String) As Boolean

        Dim MyReadFile As StreamReader
        Dim MyLine As String
        Dim MyFileInfo As FileInfo
        ' integer variable for loop counting
        Dim sid As Integer = 1

        Dim LastData As Integer

        ' read file information of "sFileName"
        Try
            ' The file size sets BLOCK_TRANSF_TIME below. It is 0 if the file cannot be opened.
            MyFileInfo = New FileInfo(sFileName)
            m_iFileSize = MyFileInfo.Length

            ' creating a reader to read Hex-File.
            MyReadFile = New StreamReader(sFileName, ASCII, False, 512)
            ' go to begin of the stream
            MyReadFile.BaseStream.Seek(0, SeekOrigin.Begin)
        Catch ex As Exception
            ' an error is happen when reading the file at location sFileName : abort 
            Map.logPrintf("ParamDownLoadPgr: Zuggrif wuerde verweigert!!--Load Hex-Datei")
            m_iFileSize = 0
            Return False
        End Try

        ' berechne die Block Transferzeit.
        Select Case m_iFileSize
            ' The time budget grows with the HEX file size in bytes. The range bounds are
            ' inclusive, so 20000 still gets 60000 ms.
            Case 0 To 20000
                BLOCK_TRANSF_TIME = 60000
            Case 20001 To 60000
                BLOCK_TRANSF_TIME = 120000
            Case Else
                BLOCK_TRANSF_TIME = 180000
        End Select

        ' ************************************************************************************************
        ' This loop is very similare to C-Programm second part to copy all relevant data from Hex-file
        ' to a buffer and send this buffer to NAP for compiling and software downloading at the end..
        ' ************************************************************************************************
        Do While MyReadFile.Peek() > -1

            ' read a line 
            MyLine = MyReadFile.ReadLine()
            If Not CheckLineValidity(MyLine, sid, DownLoadBuffer) Then
                ' invalid HEX-line : abort
                MyReadFile.Close()
                Return False
            End If

            ' next line/record
            sid += 1
        Loop

        ' the file is closed
        MyReadFile.Close()

        ' checking last value
        LastData = DownLoadBuffer.Length - 1
        ' The last entry must be the end marker, with Address and Data both 65536. An empty file
        ' leaves only the default slot 0, so it fails here.
        If (DownLoadBuffer(LastData).Address <> 65536) Or (DownLoadBuffer(LastData).Data <> 65536) Then
            ' no end line has been read : abort
            Map.logPrintf("ParamDownLoadPgr: Invalid Hex-File, no end line")
            Return False
        End If

        Return True

    End Function

    ' One line of the HEX file into the buffer, at this page's block (see C_ParamPage.HexLineToBuffer).
    Private Function CheckLineValidity(ByVal sLine As String, ByVal iLine As Integer, ByRef buf() As T_AddrData) As Boolean
        Return HexLineToBuffer(sLine, iLine, m_iBlock, buf)
    End Function


#End Region

#Region " AfterValid() und DuringNotValid() "

    ' *********************************************************************************
    ' Lesen, Abschalten oder Wiederherstellen der Pointer.
    ' *********************************************************************************
    Private Sub BackupPointers(ByVal State As E_DownLoadState)
        ' ***********************************************************************************************
        ' Making test write access of register in VEXIM.
        ' ***********************************************************************************************
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, 6)
        ' Prepare buffer for 102uS Pointer
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 1, CInt(&HFEA4), C_NBMap.E_ObjSize.ND_WORD)
        ' Prepare buffer for 512uS Pointer
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 2, CInt(&HFEA2), C_NBMap.E_ObjSize.ND_WORD)
        ' For SPS_Pointer
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 3, CInt(&HFECE), C_NBMap.E_ObjSize.ND_WORD)
        ' For 102uS_Pointer
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 4, CInt(&HFEAE), C_NBMap.E_ObjSize.ND_WORD)
        ' For 512uS_PointerA
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 5, CInt(&HFEC8), C_NBMap.E_ObjSize.ND_WORD)
        ' For 512uS_PointerB
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 6, CInt(&HFECA), C_NBMap.E_ObjSize.ND_WORD)

        Select Case State
            ' No data is set, so sending the frame reads the six pointers. The answer is stored in
            ' AfterValid.
            Case E_DownLoadState.ReadPointer
                ' Do nothing keep the last state.

            Case E_DownLoadState.SwitchOffPnt
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 1, CInt(&H1EA))
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 2, CInt(&H1EA))
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 3, CInt(&H1EA))
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 4, CInt(&H1EA))
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 5, CInt(&H1EA))
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 6, CInt(&H1EA))

            Case E_DownLoadState.RestorePointer
                ' Each saved value must go back to the same map index it was read from in
                ' AfterValid, ReadPointer state. Index 1 holds m_FrInit, index 2 holds m_FrSPS,
                ' and so on up to index 6.
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 1, m_FrInit)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 2, m_FrSPS)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 3, m_Fr102us)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 4, m_Fr512us)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 5, m_Fr512usA)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 6, m_Fr512usB)

        End Select

        ' Send the Map in the nd30.
        Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

    End Sub

    ' *********************************************************************************
    ' Behandeln die gueltigen Daten.
    ' *********************************************************************************
    Private Sub AfterValid(ByVal MyAction As E_Action)
        Select Case MyAction
            Case E_Action.PgrDownLoad
                Select Case DwnLdState
                    Case E_DownLoadState.ReadPointer

                        ' The order of these reads defines the index-to-variable pairing that
                        ' RestorePointer writes back.
                        m_FrInit = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 1)
                        m_FrSPS = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 2)
                        m_Fr102us = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 3)
                        m_Fr512us = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 4)
                        m_Fr512usA = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 5)
                        m_Fr512usB = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 6)
                        DwnLdState = E_DownLoadState.SwitchOffPnt

                        ' The same six objects now get &H1EA written before any RAM data is sent.
                        BackupPointers(DwnLdState)

                    Case E_DownLoadState.SwitchOffPnt
                        ' Set Pointer to RAM for block.
                        TimeCounter2 = TimeCounter2 + m_MainTimer.Interval
                        If TimeCounter2 > 1000 Then
                            '1000ms is to make sure, that SPS-Pointer is switched off
                            TimeCounter2 = 0
                            ' Start with first SpS.
                            m_iSubBlock = 0

                            ' Schreiben die einzelne Zeile in RAM.
                            If m_MaxSubBlock > 0 Then
                                ' With more than one subblock the first one is always full, 256
                                ' words.
                                WriteToRAM(m_iSubBlock)
                            Else
                                ' find subblock is uncomplete.
                                WriteToRAM(m_iSubBlock, m_TotalDownLoad)
                            End If
                            ' From here each valid answer means the previous frame was handled.
                            ' TimeCounter2 is back at 0 for the later success display.
                            DwnLdState = E_DownLoadState.WriteRAM
                        End If

                    Case E_DownLoadState.WriteRAM
                        ' Write data to RAM.
                        If m_iSubBlock < m_MaxSubBlock Then
                            ' Bearbeitet eine 256 DATA.
                            PB_Progress.Value = m_iSubBlock
                            m_iSubBlock += 1

                            ' find last subblock is uncomplete.
                            If m_iSubBlock = m_MaxSubBlock Then
                                ' Schreiben die letzte Zeile in RAM.
                                WriteToRAM(m_iSubBlock, m_TotalDownLoad - (m_iSubBlock * MAX_VALUE_DOWN_LD))
                            Else
                                ' Schreiben einee 256 DATA Zeile in RAM.
                                WriteToRAM(m_iSubBlock)
                            End If
                            DwnLdState = E_DownLoadState.WriteRAM
                        Else
                            ' Dowment uploaded.
                            DwnLdState = E_DownLoadState.RestorePointer
                            ' Pointers are restored only after the last subblock has been
                            ' answered.
                            BackupPointers(DwnLdState)
                            PB_Progress.Value = PB_Progress.Maximum
                        End If

                    Case E_DownLoadState.RestorePointer
                        L_MyMessage.ForeColor = Color.Blue
                        L_MyMessage.Text = MyMessageResource.GetString("LD_Success")
                        PB_Progress.Value = PB_Progress.Maximum

                        TimeCounter2 = TimeCounter2 + m_MainTimer.Interval
                        If TimeCounter2 > DisplayTime Then
                            AllHide()
                            m_bWaiting = False
                            ' The file location and block are stored in the registry only after
                            ' the action has finished.
                            WriteRegistry()
                            AllButtonEnable(True)
                            PB_Progress.Value = PB_Progress.Minimum
                            ' A max index of -1 stops new data requests for LOCAL_DATA.
                            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
                        End If
                    Case Else
                End Select

            Case E_Action.BlockDelete
                ' Delete ends after subblock 7, so 8 subblocks of 256 words clear the whole
                ' 2048-word block.
                If m_iSubBlock >= m_MaxSubBlock Then
                    ' beende die Aktion erfolgreich.
                    L_MyMessage.ForeColor = Color.Blue
                    L_MyMessage.Text = MyMessageResource.GetString("DEL_Success")
                    TimeCounter2 = TimeCounter2 + m_MainTimer.Interval
                    PB_Progress.Value = PB_Progress.Maximum

                    If TimeCounter2 > DisplayTime Then
                        AllHide()
                        m_bWaiting = False
                        WriteRegistry()
                        AllButtonEnable(True)
                        PB_Progress.Value = PB_Progress.Minimum
                        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
                    End If
                Else
                    ' fahre die Aktion in MAX_VALUE 256 HWORD fort ^ 32 BYTE Blocks.
                    PB_Progress.Value = m_iSubBlock
                    m_iSubBlock += 1
                    ' Subblock 0 was sent from the click handler, so the index is moved on before
                    ' the next erase.
                    DeleteBlock(m_iSubBlock)
                End If

            Case E_Action.PgrVerify
                ' The map holds the answer to the previous ReadTheRAM, so it must be compared
                ' before the next ReadTheRAM replaces m_CompareBuffer. The result is combined with
                ' And, so one bad subblock fails the whole verify.
                m_bVerifyState = m_bVerifyState And IsBufferAndMapIdentic()
                If m_iSubBlock < m_MaxSubBlock Then
                    ' Bearbeitet eine 256 DATA.
                    PB_Progress.Value = m_iSubBlock
                    m_iSubBlock += 1

                    ' find last subblock is uncomplete.
                    If m_iSubBlock = m_MaxSubBlock Then
                        ' lesen die letzte Zeile aus RAM.
                        ReadTheRAM(m_iSubBlock, m_TotalDownLoad - (m_iSubBlock * MAX_VALUE_DOWN_LD))
                    Else
                        ' lesen einee 256 DATA Zeile aus RAM.
                        ReadTheRAM(m_iSubBlock)
                    End If
                Else

                    ' beende die Aktion erfolgreich.
                    If m_bVerifyState Then
                        L_MyMessage.ForeColor = Color.Blue
                        L_MyMessage.Text = MyMessageResource.GetString("VER_Success")
                    Else
                        L_MyMessage.ForeColor = Color.Red
                        L_MyMessage.Text = MyMessageResource.GetString("VER_Failed")
                    End If

                    PB_Progress.Value = PB_Progress.Maximum

                    TimeCounter2 = TimeCounter2 + m_MainTimer.Interval
                    If TimeCounter2 > DisplayTime Then
                        AllHide()
                        m_bWaiting = False
                        WriteRegistry()
                        AllButtonEnable(True)
                        PB_Progress.Value = PB_Progress.Minimum
                        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
                    End If
                End If

        End Select

    End Sub

    ' *********************************************************************************
    ' Where in the Not valid Data.
    ' *********************************************************************************
    Private Sub DuringNotValid(ByVal MyAction As E_Action)
        ' TimeCounter is never reset between subblocks. BLOCK_TRANSF_TIME is therefore the budget
        ' for all waiting in one action, not per subblock.
        TimeCounter += m_MainTimer.Interval
        If TimeCounter > CInt(BLOCK_TRANSF_TIME) Then
            ' set MapSize=0 for stopping automatical new data request
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
            L_MyMessage.ForeColor = Color.Red

            ' choose the appropriate error message according to the current action
            Select Case MyAction
                Case E_Action.PgrDownLoad
                    L_MyMessage.Text = MyMessageResource.GetString("LD_Error")
                Case E_Action.BlockDelete
                    L_MyMessage.Text = MyMessageResource.GetString("DEL_Error")
                Case E_Action.PgrVerify
                    L_MyMessage.Text = MyMessageResource.GetString("VER_Error")
            End Select

            ' check state of buttons for cases in which everithing wasn't normaly (e.g. canceled case)
            If Not AllButtonState() Then
                AllButtonEnable(True)
            End If

            ' general wait time before error message will be cleared
            If TimeCounter > (BLOCK_TRANSF_TIME + DisplayTime) Then
                m_bWaiting = False
                PB_Progress.Value = PB_Progress.Minimum
                AllHide()
            End If
        End If

    End Sub

#End Region

#Region " Buttons Events "

    Private Sub BN_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Delete.Click
        If PageActiveFlag Then
            AllHide()
            AllButtonEnable(False)
            ' initialisiert ein effaces Block.
            TimeCounter = 0
            TimeCounter2 = 0
            ' The delete budget is fixed, since there is no file to size it by.
            BLOCK_TRANSF_TIME = 30000
            m_bWaiting = True
            m_Action = E_Action.BlockDelete
            m_iSubBlock = 0

            ' 8 subblocks × 256 words = 2048 words, the block stride used in DeleteBlock.
            m_MaxSubBlock = 7
            PB_Progress.Maximum = m_MaxSubBlock

            ' fahre die Aktion in MAX_VALUE 256 HWORD fort ^ 32 BYTE Blocks.
            DeleteBlock(m_iSubBlock)
        End If
    End Sub


    Private Sub BN_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Load.Click
        If PageActiveFlag Then
            AllHide()
            ' initialisiert ein Extra Programm download .
            TimeCounter = 0
            TimeCounter2 = 0
            ' Leaves only the unused slot 0. WriteToRAM and ReadTheRAM read data from index 1 on,
            ' and CheckHexFile tests the last entry for the end marker.
            ReDim DownLoadBuffer(0)

            ' parsing HexFile.
            If Not CheckHexFile(m_sLoc) Then
                L_MyMessage.ForeColor = Color.Red
                L_MyMessage.Text = MyMessageResource.GetString("DataInValid")
                DwnLdState = E_DownLoadState.NotFalidFile
            Else

                ' Find the total downLoad DATA.
                m_TotalDownLoad = DownLoadBuffer.Length - 2
                ' Find last Subblock.
                m_MaxSubBlock = ((m_TotalDownLoad + (MAX_VALUE_DOWN_LD - 1)) \ MAX_VALUE_DOWN_LD) - 1
                ' Setting the Progres Bar.
                PB_Progress.Maximum = m_MaxSubBlock
                ' m_TotalDownLoad leaves out slot 0 and the end marker. m_MaxSubBlock is the index
                ' of the last subblock, not a count. For example, 600 words give (600 + 255) \ 256
                ' - 1 = 2, so subblocks 0 and 1 are full and subblock 2 carries 88 words. With one
                ' subblock the maximum would equal the minimum, so it is raised to 1.
                If PB_Progress.Maximum = 0 Then
                    PB_Progress.Maximum = 1
                End If

                ' denable alle buttom.
                AllButtonEnable(False)

                m_Action = E_Action.PgrDownLoad
                DwnLdState = E_DownLoadState.ReadPointer
                BackupPointers(DwnLdState)
            End If

            ' Set even for an invalid file, so ParamUpdate runs the NotFalidFile branch that shows
            ' the message for DisplayTime.
            m_bWaiting = True
        End If
    End Sub


    Private Sub BN_Verify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Verify.Click
        If PageActiveFlag Then
            AllHide()
            ' initialisiert ein Extra Programm Verify.
            TimeCounter = 0
            TimeCounter2 = 0
            ReDim DownLoadBuffer(0)

            ' parsing HexFile.
            If Not CheckHexFile(m_sLoc) Then
                L_MyMessage.ForeColor = Color.Red
                L_MyMessage.Text = MyMessageResource.GetString("DataInValid_Error")
                DwnLdState = E_DownLoadState.NotFalidFile
            Else

                ' Find the total downLoad DATA.
                m_TotalDownLoad = DownLoadBuffer.Length - 2
                ' Find last Subblock.
                m_MaxSubBlock = ((m_TotalDownLoad + (MAX_VALUE_DOWN_LD - 1)) \ MAX_VALUE_DOWN_LD) - 1
                ' Setting the Progres Bar.
                PB_Progress.Maximum = m_MaxSubBlock
                If PB_Progress.Maximum = 0 Then
                    PB_Progress.Maximum = 1
                End If

                ' denable alle buttom.
                AllButtonEnable(False)

                m_Action = E_Action.PgrVerify
                ' Verify sends no pointer frames. It starts reading subblock 0 right away.
                m_iSubBlock = 0

                ' Lesen die einzelne Zeile aus RAM.
                If m_MaxSubBlock > 0 Then
                    ReadTheRAM(m_iSubBlock)
                Else
                    ' find subblock is uncomplete.
                    ReadTheRAM(m_iSubBlock, m_TotalDownLoad)
                End If

            End If

            ' m_bVerifyState is reset here, before the first ParamUpdate compares a subblock.
            m_bWaiting = True
            m_bVerifyState = True
        End If
    End Sub

    Private Sub BN_Browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Browse.Click
        If PageActiveFlag Then
            ' setzen die Parameter.
            OpenFileDialog.Filter = "HEX Data (*.HEX)|*.HEX"

            ' anzeige des Dialogs und setzen Default values.
            If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                m_sLoc = OpenFileDialog.FileName
                Dic.SplitPath(m_sLoc, m_sPath, m_sFName)
                L_PgrName.Text = m_sFName

                ' find good blockNumber for ND30.
                Dim NewBlockNum As Integer
                Select Case m_sFName.ToUpper
                    Case "SPSPOS.HEX", "SPSPOS13.HEX", "SPSPOS14.HEX", "CANOPEN.HEX"
                        NewBlockNum = 4
                    Case "ENDAT10.HEX"
                        NewBlockNum = 6
                    Case "XSTART.HEX"
                        NewBlockNum = 8
                    Case "INFRANOR.HEX", "SCHTEC10.HEX", "CHECK_NP.HEX"
                        NewBlockNum = 2
                    Case Else
                        NewBlockNum = 4
                End Select

                ' Setting NumericUpDown.Value outside Minimum..Maximum throws, so the suggested
                ' block is clamped first. For example, XSTART.HEX gives 8, which becomes 1 when
                ' Maximum is 1.
                If CDec(NewBlockNum) > NUD_Block.Maximum Then
                    NewBlockNum = CInt(NUD_Block.Maximum)
                ElseIf CDec(NewBlockNum) < NUD_Block.Minimum Then
                    NewBlockNum = CInt(NUD_Block.Minimum)
                End If
                NUD_Block.Value = CDec(NewBlockNum)

            End If
        End If
    End Sub

    Private Sub NUD_Block_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_Block.ValueChanged
        If PageActiveFlag Then
            ' m_iBlock follows the control only while the page is active. DeleteBlock and
            ' WriteRegistry use m_iBlock.
            m_iBlock = CInt(NUD_Block.Value)
        End If
    End Sub

    Private Sub BN_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Cancel.Click
        ' Sort alle Button und ParamUpdate.
        m_bWaiting = False
        DwnLdState = E_DownLoadState.ReadPointer
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
        TimeCounter = 0
        TimeCounter2 = 0
        PB_Progress.Value = PB_Progress.Minimum
        AllButtonEnable(True)

        AllHide()
    End Sub


#End Region

End Class
