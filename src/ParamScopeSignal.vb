' Runs a two-channel oscilloscope page: the user picks registers for channel 1, channel 2 and the
' trigger, the page writes their addresses and capture settings into the SCOPE entries of the
' shared C_NBMap, and it draws the returned samples in a separate WinScope window. MainTimerTick
' alternates between polling the 15-entry SCOPE parameter block and reading the 64-entry
' SCOPE_DATA block. Three fields steer that cycle: ScopeState, ScopeUpdate and ScopeSend, which
' ParamUpdateScope and ReadScopeData switch between. Most UI events set ScopeState to Interrupted,
' so the next poll stops the running capture and re-arms it with the new settings. Settings are
' stored per numbered slot under a current-user registry key; slot 0 is rewritten on most edits,
' and Copy exports the picture plus a tab-separated text dump.
Imports Microsoft.Win32

Public Class ParamScopeSignal

#Region "Fields, Enum, Types and others"

    ''' <summary>
    ''' One time-base choice. iTimerVal goes to SCOPE entry 7 and, times 0x100, to entry 14.
    ''' ExportDataToString also uses it for the sample spacing of iTimerVal * 0.1024 ms, so the 10
    ''' ms entry (value 1) gives 0.1024 ms per sample and 128 samples span about 13.1 ms. The two
    ''' names are what CB_ZeitBasis and the scope caption show.
    ''' </summary>
    Public Structure T_TimeFakt
        Dim iTimerVal As Integer ' Fuer einen Zeitbereich
        Dim sTimeBaseName As String
        Dim sFreqBaseName As String

        Public Sub New(ByVal a As Integer, ByVal b As String, ByVal c As String)
            iTimerVal = a
            sTimeBaseName = b
            sFreqBaseName = c
        End Sub
    End Structure

    ''' <summary>
    ''' One vertical-gain choice. iGainVal is handed to the scope's SetYResolutionAtTime and
    ''' SetYResolutionAtFreq and is printed as the per-division factor in the curve legends.
    ''' sGainName fills CB_IncDiv and CB_IncFreqDiv.
    ''' </summary>
    Public Structure T_GainFakt
        Dim iGainVal As Integer
        Dim sGainName As String

        Public Sub New(ByVal a As Integer, ByVal b As String)
            iGainVal = a
            sGainName = b
        End Sub
    End Structure

    Public Structure T_SignalChoose
        Dim sRegisterName As String
        Dim sDisplayText As String

        Public Sub New(ByVal a As String, ByVal b As String)
            sRegisterName = a
            sDisplayText = b
        End Sub
    End Structure

    ''' <summary>
    ''' Number of samples in one curve (128). The same constant is used as the XOR mask on the
    ''' trigger level, which toggles bit 7 of the byte: an entered 0 is written as 0x80, and a
    ''' device value of 0x85 is shown as 5.
    ''' </summary>
    Public Const SCPLEN As Integer = &H80 ' Lange einer Scope-Kurve

    ''' <summary>
    ''' Addresses last reported by the device for channel 1, channel 2 and the trigger, copied from
    ''' SCOPE entries 4, 5 and 6 on each parameter poll. When all three are zero, ParamUpdateScope
    ''' stops early.
    ''' </summary>
    Private iSignal1 As Integer
    Private iSignal2 As Integer
    Private iTriggerSignal As Integer  ' Trigger-Signal
    Private iTimer0 As Integer    ' Interruprate
    Private iLevel As Integer  ' Triggerlevel
    ''' <summary>
    ''' Status byte from SCOPE entry 3. Bit 0x80 set moves a waiting capture to the data fetch, and
    ''' this page sets it itself to abort. When arming, the low five bits are kept and bit 0x40
    ''' (auto) or 0x20 (normal trigger) is added, with 0x10 chosen by the slope.
    ''' </summary>
    Private iScope_Status As Integer  ' Status des Scopes (Trigger, etc.)
    Private iDelay As Integer  ' Delay - Erfassung 
    Private iScopeMaske As Integer ' Messbereichsmerkmal der einzelnen Signale
    ''' <summary>
    ''' True while the user is editing TB_TriggerLevel, so ParamUpdateScope does not overwrite the
    ''' text being typed. It is cleared on Return, Escape or leaving the box.
    ''' </summary>
    Private bLevelModify As Boolean = False

    Private MyScope As WinScope ' Zeichenfenster für die Scope-Kurven
    ''' <summary>
    ''' Copied from CB_Hold. While it is set, an idle scope goes to HOLD instead of REC_STOP, so no
    ''' new capture is armed and the last picture stays.
    ''' </summary>
    Private bScHold As Boolean ' True: Scope-Capture beim nächsten Trigger anhalten
    Private bScAutoTrigger As Boolean = True ' Trigger-Modus
    ''' <summary>
    ''' Starts as REC_STOP, so the first parameter poll with the scope window visible arms a capture
    ''' right away.
    ''' </summary>
    Private ScopeState As E_SC_STATE = E_SC_STATE.REC_STOP
    ''' <summary>
    ''' Chooses which block MainTimerTick processes on the next tick. ScopeSend chooses which block
    ''' it then requests. The two always switch together.
    ''' </summary>
    Private ScopeUpdate As E_SC_UPATE = E_SC_UPATE.PARAM_UPDATE
    Private ScopeSend As E_SEND_CMD = E_SEND_CMD.PARAM_VAR

    ' Display-Stuff:
    ' un je nach ND-Typ 64 Bit (ND31) bzw. 128 Bit (ND40) breit. Es werden also doCommand
    ' FIFO mit 64 bzw. 128 long's im Client angelegt.
    Private ScopeDataND31Style(&H40) As Long   ' Variable zum Einlesen der Ziellaufdaten ND31-Style
    ''' <summary>
    ''' Indices 1 to 128 are filled from the 64 words above. Odd slots hold the upper 16 bits and
    ''' even slots hold the lower 16 bits moved to the top; this array is what the scope draws.
    ''' </summary>
    Private ScopeDataND40Style(&H80) As Long   ' Variable zum Einlesen der Ziellaufdaten ND40-Style

    ''' <summary>
    ''' The order matters. Initialize adds the names to CB_ZeitBasis in this order, and the registry
    ''' stores only the combo index, so SelectedIndex indexes this table directly. Inserting an
    ''' entry in the middle shifts every saved time base.
    ''' </summary>
    Private TimeFakt() As T_TimeFakt = {New T_TimeFakt(&H1, "10 ms", "152,6 Hz"), _
                                        New T_TimeFakt(&H2, "20 ms", "76,3 Hz"), _
                                        New T_TimeFakt(&H5, "50 ms", "30,5 Hz"), _
                                        New T_TimeFakt(&HA, "100 ms", "15,3 Hz"), _
                                        New T_TimeFakt(&H14, "200 ms", "7,6 Hz"), _
                                        New T_TimeFakt(&H32, "500 ms", "3,1 Hz"), _
                                        New T_TimeFakt(&H64, "1 s", "1,5 Hz"), _
                                        New T_TimeFakt(150, "1,5 s", "1,0 Hz"), _
                                        New T_TimeFakt(200, "2 s", "0,8 Hz")}
    ''' <summary>
    ''' Powers of two from 1 to 0x2000, listed in the same order in both gain combos. Index 5 (gain
    ''' 32) is the default that ReadRegistry presets and falls back to.
    ''' </summary>
    Private GainFakt() As T_GainFakt = {New T_GainFakt(&H1, "    1 (32:1)"), _
                                        New T_GainFakt(&H2, "    2 (16:1)"), _
                                        New T_GainFakt(&H4, "    4 (8:1)"), _
                                        New T_GainFakt(&H8, "    8 (4:1)"), _
                                        New T_GainFakt(&H10, "  16 (2:1)"), _
                                        New T_GainFakt(&H20, "  32 (1:1)"), _
                                        New T_GainFakt(&H40, "  64 (1:2)"), _
                                        New T_GainFakt(&H80, " 128 (1:4)"), _
                                        New T_GainFakt(&H100, " 256 (1:8)"), _
                                        New T_GainFakt(&H200, " 512 (1:16)"), _
                                        New T_GainFakt(&H400, "1024 (1:32)"), _
                                        New T_GainFakt(&H800, "2048 (1:64)"), _
                                        New T_GainFakt(&H1000, "4096 (1:128)"), _
                                        New T_GainFakt(&H2000, "8102 (1:256)")}

    ''' <summary>
    ''' Text of a combo captured when its list is opened. It is put back when the register dialog is
    ''' cancelled or a chosen name is unknown. All three signal combos share this one field, so the
    ''' last list opened wins.
    ''' </summary>
    Private sOldSelection As String

    ''' <summary>
    ''' True means rising slope, which sets status bit 0x10 when a normal-trigger capture is armed.
    ''' The slope radio buttons set it, and each poll copies it back into the radio buttons.
    ''' </summary>
    Private bTriggerSlope As Boolean = True

#End Region

    ''' <summary>
    ''' The order is required. InitializeComponent must create the combos before Initialize fills
    ''' them, and MyScope must be assigned before Initialize, because its ReadRegistry call uses the
    ''' scope window.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, _
                   ByRef scp As WinScope)
        MyBase.New(d, m)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        MyScope = scp

        ' Add any initialization after the InitializeComponent() call

        Initialize()

        ' Bitmap zuweisen
        Me.ImageIndex = 8
    End Sub

#Region " Overriden Functions"

    ''' <summary>
    ''' Called when the page comes to the front. It reloads the note text for the slot currently
    ''' chosen in NUD_Setting and then shows the scope window, so polling can start arming captures.
    ''' </summary>
    Public Overrides Sub ParamActive()
        ' Aufruf beim aktivieren dieser Parameterseite (wenn sie in den 
        ' Vordergrund gebracht wird)

        'aufrufen um pageActive Flag zu setzen 
        MyBase.ParamActive()

        '   Get Data from Registry
        Try
            ' CreateSubKey opens the slot key or creates it empty. A new slot therefore yields the
            ' empty default note rather than an error.
            Dim kCheerOut As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\Scope\" & NUD_Setting.Value.ToString("0"))
            TB_Note.Text = kCheerOut.GetValue("Notes", String.Empty).ToString
            kCheerOut.Close()
        Catch oExcept As Exception
            ' Registry failures are only logged. The note box keeps its previous text and the
            ' scope window is still opened below.
            Map.logPrintf("ParamOzilloskop: Unable to open Registrykey! ")
        End Try

        OpenWinScope()
    End Sub

    ''' <summary>
    ''' Always reports success and does no work. Device values reach the page through MainTimerTick
    ''' instead.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        ' Funktion aufrufen, falls ein Wert der Parameterseite geändert wird (darf nur geändert werden, wenn ParamActive() aufgerufen wurde) 
        Return True
    End Function

    ''' <summary>
    ''' Command 1 shows the scope window and returns 1. Command 2 hides it and returns 2. Command 3
    ''' only asks: it returns 1 if the window is visible and 2 if not. Any other command falls out
    ''' of the Select and returns the Integer default 0.
    ''' </summary>
    Public Overrides Function ParamDo(ByVal iCmd As Integer, Optional ByVal iParam As Integer = 0) As Integer
        ' Funktion aufrufen bei Aenderung des Geraetezustandes
        Select Case iCmd
            Case 1
                OpenWinScope()
                Return 1
            Case 2
                CloseWinScope()
                Return 2
            Case 3
                If IsOpenWinScope() Then
                    Return 1
                End If
                Return 2
        End Select
    End Function

    ''' <summary>
    ''' Both formats go into one DataObject, so the receiving program picks either the scope picture
    ''' (MyScope.BackgroundImage) or the text export from ExportDataToString. Passing True lets the
    ''' data be converted to compatible formats.
    ''' </summary>
    Public Overrides Function Copy() As Boolean

        Dim dobj As DataObject = New DataObject

        dobj.SetData(DataFormats.Bitmap, True, MyScope.BackgroundImage)

        Dim sout As String = Me.ExportDataToString()

        dobj.SetData(DataFormats.Text, True, sout)
        Clipboard.SetDataObject(dobj)

        Return True
    End Function

#End Region

#Region " Scope Functions"

    Private Sub Initialize()

        ' Sets up the parameter block. Each entry number pairs a device address with an access
        ' size, and the rest of the page refers only to these numbers: 1 is the sample count, 2
        ' the delay, 3 the status, 4 and 5 the channels, 6 the trigger, 7 the timer, 8 the level,
        ' 9 the mask, 13 the control word, 14 the timer copy and 15 the level copy.
        Map.setMaxIndex(C_NBMap.E_MainIndex.SCOPE, 15)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 1, &HFE02, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 2, &HFF7D, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 3, &HFF7A, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 4, &HFE04, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 5, &HFE06, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 6, &HFE08, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 7, &HFF7C, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 8, &HFF7F, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 9, &HFF7E, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 10, &H502, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 11, &H503, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 12, &H504, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 13, &H5BD, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 14, &H5BE, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 15, &H5BF, C_NBMap.E_ObjSize.ND_XWORD)

        ' The data block has 64 entries, all pointing at the same address with long size.
        ' ReadScopeData treats them as 64 successive 32-bit FIFO words, each holding one sample of
        ' both channels.
        Map.setMaxIndex(C_NBMap.E_MainIndex.SCOPE_DATA, &H40)
        For i As Integer = 1 To &H40
            Map.setObj(C_NBMap.E_MainIndex.SCOPE_DATA, i, &HFF83, C_NBMap.E_ObjSize.ND_LONG)
        Next

        CB_ZeitBasis.Items.Clear()
        ' The names are added in table order so that combo indices and TimeFakt and GainFakt
        ' indices stay interchangeable.
        For i As Integer = 0 To TimeFakt.Length - 1
            CB_ZeitBasis.Items.Add(TimeFakt(i).sTimeBaseName)
        Next

        CB_IncDiv.Items.Clear()
        For i As Integer = 0 To GainFakt.Length - 1
            CB_IncDiv.Items.Add(GainFakt(i).sGainName)
        Next

        CB_IncFreqDiv.Items.Clear()
        For i As Integer = 0 To GainFakt.Length - 1
            CB_IncFreqDiv.Items.Add(GainFakt(i).sGainName)
        Next

        ' Loads the working settings from slot 0. This runs from the constructor, before
        ' ParamActive, so the change handlers it triggers exit on their PageActiveFlag guard.
        ReadRegistry(0)
    End Sub

    ''' <summary>
    ''' Driven by the main timer. Each tick first handles the answer to the previous request, then
    ''' sends the next one. Trace: on tick N, ParamUpdateScope sees status bit 0x80 and switches to
    ''' PIC_UPDATE/FIFO_VAR, and the same tick requests SCOPE_DATA. On tick N+1, ReadScopeData runs,
    ''' switches back, and SCOPE is requested again.
    ''' </summary>
    Public Sub MainTimerTick()
        ' Aufruf im MainTimerEvent

        If (Map.isValid(C_NBMap.E_MainIndex.SCOPE) And ScopeUpdate = E_SC_UPATE.PARAM_UPDATE) Then
            ' The VB And here evaluates both sides. A block counts only if the map reports it
            ' valid and the state machine expects that block.
            ParamUpdateScope()
        ElseIf (Map.isValid(C_NBMap.E_MainIndex.SCOPE_DATA) And ScopeUpdate = E_SC_UPATE.PIC_UPDATE) Then
            ReadScopeData()
        End If

        ' The request is sent after processing, so the block chosen by this tick's state change is
        ' the one that arrives next tick.
        Select Case ScopeSend
            Case E_SEND_CMD.PARAM_VAR
                Map.send(C_NBMap.E_MainIndex.SCOPE, -1, -1)
            Case E_SEND_CMD.FIFO_VAR
                Map.send(C_NBMap.E_MainIndex.SCOPE_DATA, -1, -1)
        End Select

    End Sub

    ''' <summary>
    ''' The main parameter poll. It copies the device's SCOPE entries into the fields and advances
    ''' the capture state machine. It then refreshes the channel, trigger, time-base and level
    ''' controls and the scope captions. When the scope is idle and visible, it arms a new capture
    ''' by writing delay, sample count and status.
    ''' </summary>
    Public Sub ParamUpdateScope()

        Dim iZeitBasisIdx As Integer
        Dim sSig1, sSig2 As String
        Dim sTriggerLev As String

        ' Entries 2 to 9 are read back each poll. Entry 1, the sample count, is only ever written.
        iDelay = Map.getData(C_NBMap.E_MainIndex.SCOPE, 2)
        iScope_Status = Map.getData(C_NBMap.E_MainIndex.SCOPE, 3)
        iSignal1 = Map.getData(C_NBMap.E_MainIndex.SCOPE, 4)
        iSignal2 = Map.getData(C_NBMap.E_MainIndex.SCOPE, 5)
        iTriggerSignal = Map.getData(C_NBMap.E_MainIndex.SCOPE, 6)
        iTimer0 = Map.getData(C_NBMap.E_MainIndex.SCOPE, 7)
        iLevel = Map.getData(C_NBMap.E_MainIndex.SCOPE, 8)  ' und evtl. auch die Backup-Daten
        iScopeMaske = Map.getData(C_NBMap.E_MainIndex.SCOPE, 9)

        ' With no addresses registered there is nothing to capture. Everything below is skipped,
        ' including re-arming and the screen update.
        If (iSignal1 = &H0 And iSignal2 = &H0 And iTriggerSignal = &H0) Then
            ' keine Signale angemeldet
            Exit Sub
        End If

        ' INIT and REC_RUN wait for status bit 0x80. Once it is seen, the state becomes REC_STOP
        ' and the next tick fetches the FIFO. Otherwise the page keeps polling parameters, and
        ' INIT moves to REC_RUN. REC_STOP, HOLD and Interrupted keep polling parameters; a pending
        ' hold turns the state into HOLD, which blocks re-arming below.
        Select Case ScopeState
            Case E_SC_STATE.INIT
                If (iScope_Status And &H80) <> 0 Then
                    ScopeState = E_SC_STATE.REC_STOP
                    ScopeSend = E_SEND_CMD.FIFO_VAR
                    ScopeUpdate = E_SC_UPATE.PIC_UPDATE
                Else ' noch nicht fertig
                    ScopeState = E_SC_STATE.REC_RUN
                    ScopeSend = E_SEND_CMD.PARAM_VAR
                    ScopeUpdate = E_SC_UPATE.PARAM_UPDATE
                End If
            Case E_SC_STATE.REC_RUN
                If (iScope_Status And &H80) <> 0 Then
                    ScopeState = E_SC_STATE.REC_STOP
                    ScopeSend = E_SEND_CMD.FIFO_VAR
                    ScopeUpdate = E_SC_UPATE.PIC_UPDATE
                Else ' noch nicht fertig
                    ScopeSend = E_SEND_CMD.PARAM_VAR
                    ScopeUpdate = E_SC_UPATE.PARAM_UPDATE
                    ' While the capture has not finished, any earlier trigger mark is cleared so a
                    ' stale position is not drawn.
                    MyScope.ResetTriggerMark()
                End If
            Case E_SC_STATE.REC_STOP, E_SC_STATE.HOLD, E_SC_STATE.Interrupted
                ScopeSend = E_SEND_CMD.PARAM_VAR
                ScopeUpdate = E_SC_UPATE.PARAM_UPDATE
                ' HOLD is not REC_STOP, so the arming block below is skipped and the display
                ' freezes. Unchecking CB_Hold sets Interrupted. Because bScHold is then false, the
                ' Interrupted block at the end turns it into REC_STOP, and the following poll arms
                ' again.
                If (bScHold) Then
                    ScopeState = E_SC_STATE.HOLD
                End If
        End Select

        sSig1 = String.Empty
        sSig2 = String.Empty
        ' The channel combos are not rewritten while a list is open or while the "..." entry is
        ' selected. This avoids changing the selection under the user or before the register
        ' dialog has chosen a name.
        If Not CB_Kanal1.DroppedDown And Not CB_Kanal2.DroppedDown _
            And Not (CStr(CB_Kanal1.SelectedItem).Trim() = "...") And Not (CStr(CB_Kanal2.SelectedItem).Trim() = "...") Then

            ' Re-sends the channel addresses (entries 4 and 5) from the combos on every poll. The
            ' combos, not the device, are the source of truth for channels.
            RefreshSignal1and2()

            GetSignalLegend12(sSig1, sSig2)

            MyScope.SetSignalName(1, sSig1)
            MyScope.SetSignalName(2, sSig2)
        End If

        ' The trigger mode is taken from the radio buttons on every poll, so the next arming uses
        ' the current choice.
        bScAutoTrigger = RB_AutoTrigger.Checked
        If (bScAutoTrigger) Then
            MyScope.SetTriggerMode(WinScope.E_TriggerMode.AutoTrigger)
        Else
            MyScope.SetTriggerMode(WinScope.E_TriggerMode.LevelTrigger)
        End If
        MyScope.ResetTriggerMark()

        ' The trigger combo is updated from the device. GetSignalByAddr maps the reported address
        ' back to a name and sets CB_Lupe3 from an odd address. RefreshTriggerSignal then writes
        ' the resolved address back to entry 6.
        If Not CB_Trigger.DroppedDown Then

            GetSignalByAddr(iTriggerSignal, CB_Trigger, CB_Lupe3)

            RefreshTriggerSignal()

        End If

        ' The index is clamped, so no selection (-1) uses the first time base and an out-of-range
        ' index uses the last.
        iZeitBasisIdx = CB_ZeitBasis.SelectedIndex
        If (iZeitBasisIdx < 0) Then iZeitBasisIdx = 0
        If (iZeitBasisIdx >= TimeFakt.Length) Then iZeitBasisIdx = TimeFakt.Length - 1
        MyScope.SetTimeBaseDisplay(TimeFakt(iZeitBasisIdx).sTimeBaseName, TimeFakt(iZeitBasisIdx).sFreqBaseName)

        ' The level is reformatted only when the user is not editing it. The number format follows
        ' the trigger register's type.
        If Not bLevelModify Then
            ' Undoes the XOR 0x80 applied when the level was entered. Example: a typed 5 was
            ' stored as 0x85, and 0x85 XOR 0x80 gives 5 again for display.
            iLevel = SCPLEN Xor iLevel
            ' Radix used
            Select Case C_ParamPage.Dic.RegisterByName(CB_Trigger.Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type
                Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32
                    sTriggerLev = C_ParamPage.Dic.Int2Hex(8, iLevel)
                Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                    sTriggerLev = C_ParamPage.Dic.Int2Bin(8, iLevel)
                Case C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE16
                    sTriggerLev = C_ParamPage.Dic.Int2Degree(8, iLevel)
                Case C_Dictionary.E_DataType.DEGREE12
                    ' The text is built from the 8-bit level before the multiplication. The factor
                    ' 16 only changes the iLevel field, and it mirrors the division by 16 done
                    ' when a DEGREE12 level is entered.
                    sTriggerLev = C_ParamPage.Dic.Int2Degree(8, iLevel)
                    iLevel = iLevel * 16
                Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16
                    sTriggerLev = C_ParamPage.Dic.Unsign2Sign(8, iLevel).ToString("0")
                Case C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
                    sTriggerLev = iLevel.ToString()
                ' Types not listed here, such as 32-bit signed, show an empty level.
                Case Else
                    sTriggerLev = ""
            End Select

            TB_TriggerLevel.Text = sTriggerLev
        End If

        If (bTriggerSlope) Then
            RB_SlopeTrgPos.Checked = True
        Else
            RB_SlopeTrgNeg.Checked = True
        End If

        ' Keeps the checkbox and the scope's hold indicator in line with bScHold after each poll.
        CB_Hold.Checked = bScHold
        MyScope.SetHoldDisplay(CB_Hold.Checked)

        ' Arms a capture only when idle (REC_STOP), when the next exchange is a parameter poll and
        ' when the scope window is shown. INIT makes the following polls wait for status bit 0x80.
        If ((ScopeState = E_SC_STATE.REC_STOP) And _
                    (ScopeUpdate = E_SC_UPATE.PARAM_UPDATE) And (ScopeSend = E_SEND_CMD.PARAM_VAR) And MyScope.Visible = True) Then

            ScopeState = E_SC_STATE.INIT

            If bScAutoTrigger Then ' Trigger-Modus Auto
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 2, 0)    ' Delay = 0
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 1, SCPLEN)   ' Maximale Datenausgabe
                ' Keeps the low five status bits, sets 0x40 and clears 0x80, 0x20 and 0x10.
                ' Example: 0x93 becomes 0x13 OR 0x40 = 0x53.
                iScope_Status = (iScope_Status And &H1F) Or &H40
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 3, iScope_Status)
            Else ' Trigger-Modus Trigger
                ' A negative trigger delay of -d is written as d*20+1. For d = 2 that is 41.
                If NUD_TrigDelay.Value < 0 Then
                    Map.setData(C_NBMap.E_MainIndex.SCOPE, 2, -CInt(NUD_TrigDelay.Value) * 20 + 1) 'neg. Delay
                Else
                    Map.setData(C_NBMap.E_MainIndex.SCOPE, 2, 0)
                End If
                ' The sample count grows or shrinks by 20 per delay unit. A delay of -2 gives 128
                ' - 40 - 1 = 87, and +3 gives 128 + 60 - 1 = 187.
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 1, SCPLEN + CInt(NUD_TrigDelay.Value) * 20 - 1) ' Delay
                ' Normal trigger keeps the low five bits and sets 0x20. The slope then decides bit
                ' 0x10. Example: 0x85 becomes 0x25, then 0x35 for a rising slope or stays 0x25 for
                ' a falling one.
                iScope_Status = (iScope_Status And &H1F) Or &H20

                If (bTriggerSlope) Then
                    iScope_Status = iScope_Status Or &H10 ' Trigger: steigende Flanke
                Else
                    iScope_Status = iScope_Status And Not &H10 ' Trigger: fallende Flanke
                End If

                Map.setData(C_NBMap.E_MainIndex.SCOPE, 3, iScope_Status)
            End If

        End If

        ' After a settings change (Interrupted), status bit 0x80 is written, the same bit BN_Load
        ' sets to abort. The state returns to REC_STOP, so the next poll re-arms with the new
        ' settings.
        If (ScopeState = E_SC_STATE.Interrupted And _
                    ScopeUpdate = E_SC_UPATE.PARAM_UPDATE And ScopeSend = E_SEND_CMD.PARAM_VAR And MyScope.Visible = True) Then
            ScopeState = E_SC_STATE.REC_STOP
            iScope_Status = iScope_Status Or &H80
            Map.setData(C_NBMap.E_MainIndex.SCOPE, 3, iScope_Status)
        End If

        ' Redraws captions and curves on every poll, even when nothing was armed.
        MyScope.UpdateScreen()
    End Sub

    ''' <summary>
    ''' Sends one combo's register to the device. Channel is the SCOPE entry: 4 and 5 for the
    ''' curves, 6 for the trigger. The same address is also written to entry Channel+6, and control
    ''' word 0x8000 goes to entry 13. Choosing "..." first opens the register dialog.
    ''' </summary>
    Private Sub SetChannel(ByRef cbComboBox As ComboBox, ByVal Channel As Integer, ByRef cbCheckBox As CheckBox)
        Dim sNeuesSignal As String
        Dim Adr As Integer
        Dim r As C_Dictionary.RegisterDefinition

        ' The "..." entry opens the shared register dialog. An accepted name is added to the list
        ' once and selected. A cancel, or a "---" result, restores sOldSelection and sends
        ' nothing.
        If (cbComboBox.SelectedItem.ToString() = "...") Then
            If Dic.DiaReg.ShowDialog(sOldSelection) = Windows.Forms.DialogResult.OK Then ' Diese Option selektiert -> Dialog anzeigen
                sNeuesSignal = Dic.DiaReg.Selection.Name
                If (sNeuesSignal <> "---") Then ' falls ESC-Key gedrueckt, dann nicht verwenden.
                    If (Not cbComboBox.Items.Contains(sNeuesSignal)) Then
                        cbComboBox.Items.Add(sNeuesSignal)
                    End If
                    cbComboBox.SelectedItem = sNeuesSignal
                Else ' Not MyRegister. Add the actual DataRecordTrigger Selection.
                    cbComboBox.SelectedItem = sOldSelection
                    Exit Sub
                End If
            Else ' Abbruch -> alten Selection-string darstellen
                cbComboBox.SelectedItem = sOldSelection
                Exit Sub
            End If
        End If

        r = Dic.RegisterByName(cbComboBox.Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)

        ' A name the dictionary does not know is dropped from the list and the previous selection
        ' comes back. Nothing is written to the device in that case.
        If (r.Name = "---") Then
            ' SetChannel: Signal ist nicht erlaubt!
            cbComboBox.Items.Remove(cbComboBox.SelectedItem)
            cbComboBox.SelectedItem = sOldSelection
        Else
            ' For 16-bit registers the checkbox selects address+1, the byte other code calls the
            ' high byte. Example: a register at 0x200 with the box checked sends 0x201 to entry
            ' Channel and entry Channel+6.
            If (cbCheckBox.Checked And r.RegSize() = 16) Then
                Adr = (r.Adress + 1)
            Else
                Adr = r.Adress
            End If

            Map.setData(C_NBMap.E_MainIndex.SCOPE, Channel, Adr)
            Map.setData(C_NBMap.E_MainIndex.SCOPE, Channel + 6, Adr)

            Map.setData(C_NBMap.E_MainIndex.SCOPE, 13, &H8000) ' Control Word - Eingabe ist erfolgt....
        End If
    End Sub

    ''' <summary>
    ''' Clamps the index into GainFakt before passing the gain to the frequency view. This way -1 or
    ''' a stale registry index cannot overrun the table.
    ''' </summary>
    Private Sub SetYResolutionAtFreq(ByVal index As Integer)

        If (index < 0) Then index = 0
        If (index >= GainFakt.Length) Then index = GainFakt.Length - 1

        MyScope.SetYResolutionAtFreq(GainFakt(index).iGainVal)
    End Sub

    ''' <summary>
    ''' Gibt den ListBox-Index und den Namen des Signals mit der angegebenen Adresse zurück.
    ''' </summary>
    ''' <param name="iAddr">Register Addresse</param>
    ''' <param name="cbComboBox">Outvar:Combobox</param>
    ''' <param name="cbCheckBox">Inout:Checkbox 16Bit</param>
    ''' <param name="cbCheckBox2">Inout:Checkbox Zoom (Optional)</param>
    Public Sub GetSignalByAddr(ByVal iAddr As Integer, ByRef cbComboBox As ComboBox, ByRef cbCheckBox As CheckBox, _
                               Optional ByRef cbCheckBox2 As CheckBox = Nothing)

        Dim r As C_Dictionary.RegisterDefinition
        ' Only readable registers count. If the exact address is unknown, address-1 is tried,
        ' because a 16-bit register is also sent at address+1. Example: a device report of 0x201
        ' resolves to the 16-bit register at 0x200.
        r = Dic.RegisterByAddress(iAddr, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE)
        If (r.Name = "---") Then
            ' Trigger Signal koennte einen Offset haben ...
            r = Dic.RegisterByAddress(iAddr - 1, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE)
        End If
        ' For 16-bit registers an odd reported address checks the checkbox and an even one clears
        ' it. If the optional second checkbox is checked, the first one is disabled and its state
        ' is left alone.
        If (r.RegSize() = 16) Then
            If Not cbCheckBox2 Is Nothing Then
                cbCheckBox2.Enabled = True
                If cbCheckBox2.Checked Then
                    cbCheckBox.Enabled = False
                Else
                    cbCheckBox.Enabled = True
                    If (iAddr Mod 2) = 1 Then
                        cbCheckBox.Checked = True
                    Else
                        cbCheckBox.Checked = False
                    End If
                End If
            Else
                cbCheckBox.Enabled = True
                If (iAddr Mod 2) = 1 Then
                    cbCheckBox.Checked = True
                Else
                    cbCheckBox.Checked = False
                End If
            End If
        Else
            cbCheckBox.Checked = False
            cbCheckBox.Enabled = False
            If Not cbCheckBox2 Is Nothing Then
                cbCheckBox2.Checked = False
                cbCheckBox2.Enabled = False
            End If
        End If

        ' A found name is added to the list if missing and selected. Otherwise the combo falls
        ' back to the item named "Sollwert".
        If (Not r.Name = "---") Then
            If Not (cbComboBox.Items.Contains(r.Name)) Then
                cbComboBox.Items.Add(r.Name)
            End If
            cbComboBox.SelectedItem = r.Name
        Else 'not found, may be, the offset is the Problem...
            ' Trigger Signal konnte nicht ermittelt werden 
            cbComboBox.SelectedItem = "Sollwert"
        End If
    End Sub

    ''' <summary>
    ''' Reads a record and stores it locally.
    ''' </summary>
    Private Sub ReadScopeData()
        ' Runs on the tick after a finished capture. It unpacks the FIFO words, hands them to the
        ' scope and returns the state machine to parameter polling.
        Dim i As Integer

        ' Kopiere Daten von 32 Bit-Format um in C64-Simulationsformat
        For i = 1 To &H40
            ScopeDataND31Style(i) = (Map.getData(C_NBMap.E_MainIndex.SCOPE_DATA, i) And &HFFFFFFFF)
        Next
        ' Each 32-bit word splits into two 16-bit samples, each placed in the top half of a Long.
        ' Example: 0x12345678 at i = 1 gives slot 1 = 0x12340000 (channel 2) and slot 2 =
        ' 0x56780000 (channel 1).
        For i = 1 To &H40
            ScopeDataND40Style((i * 2 - 1) + 0) = (ScopeDataND31Style(i) And &HFFFF0000) ' Hier steht Kanal 2
            ScopeDataND40Style(i * 2 - 0) = (ScopeDataND31Style(i) And &HFFFF) << 16 ' Hier steht Kanal 1
        Next

        ' The data is handed over only while neither channel list is open, because the register
        ' types are looked up from the combo texts. The two "---" lookups fill the type arguments
        ' for the scope's unused signal slots.
        If Not CB_Kanal1.DroppedDown And Not CB_Kanal2.DroppedDown Then
            MyScope.SetSignalData(ScopeDataND40Style, Dic.RegisterByName(CB_Kanal1.Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type, _
             Dic.RegisterByName(CB_Kanal2.Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type, _
             Dic.RegisterByName("---", C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type, _
             Dic.RegisterByName("---", C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type)
        End If

        ' REC_STOP with parameter polling means the next ParamUpdateScope arms the next capture,
        ' unless hold is set.
        ScopeState = E_SC_STATE.REC_STOP
        ScopeUpdate = E_SC_UPATE.PARAM_UPDATE
        ScopeSend = E_SEND_CMD.PARAM_VAR
    End Sub

    ''' <summary>
    ''' Builds the clipboard text. It writes a header, one row per plotted sample with time in ms,
    ''' and, when frequency analysis is on, a spectrum table. All values come from what the scope
    ''' last plotted (GetPlottedData), not from the raw FIFO.
    ''' </summary>
    Private Function ExportDataToString() As String

        Dim s, tab, CRLF As String
        Dim iSignalTypes1, iSignalTypes2 As C_Dictionary.E_DataType
        Dim TimeScale, FreqScale As Double
        Dim iSignalValues1(SCPLEN - 1) As Integer
        Dim iSignalValues2(SCPLEN - 1) As Integer
        Dim iMaskSignalValues1(SCPLEN - 1) As Integer
        Dim iMaskSignalValues2(SCPLEN - 1) As Integer
        Dim iTimeBase As Integer
        Dim str(4) As String
        Dim iFreqValues(SCPLEN * 16) As Double
        Dim iFreqMaskValues(SCPLEN * 32) As Integer

        s = String.Empty
        tab = ChrW(&H9)
        CRLF = ChrW(&HD) & ChrW(&HA)
        ' Clears the buffers so that samples GetPlottedData does not fill export as 0.
        For i As Integer = 0 To SCPLEN - 1
            iSignalValues1(i) = 0
            iSignalValues2(i) = 0
            iMaskSignalValues1(i) = 0
            iMaskSignalValues2(i) = 0
        Next

        MyScope.GetPlottedData(iSignalValues1, iSignalValues2, iMaskSignalValues1, iMaskSignalValues2, iFreqValues, iFreqMaskValues)

        TimeScale = 1
        FreqScale = 1
        ' The time base is found by matching the combo text, not the index. Example: iTimerVal 2
        ' gives TimeScale 0.2048 ms, so the last sample (127) is listed at 26.01 ms, and FreqScale
        ' is 1/(2*0.0001024*4096), about 1.192 Hz per row. Without a match, both scales stay 1.
        For iTimeBase = &H0 To TimeFakt.Length - 1
            If (String.Compare(CB_ZeitBasis.Text, TimeFakt(iTimeBase).sTimeBaseName) = 0) Then
                TimeScale = TimeFakt(iTimeBase).iTimerVal * 0.1024
                FreqScale = 1.0 / (TimeFakt(iTimeBase).iTimerVal * 0.0001024 * 4096)
                Exit For
            End If
        Next

        iSignalTypes1 = Dic.RegisterByName(CB_Kanal1.Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type
        iSignalTypes2 = Dic.RegisterByName(CB_Kanal2.Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type

        s = "Evteza GmbH (c)" & CRLF
        s = s & "Recorded on:  " & Today.ToLongDateString() & "  " & TimeString & CRLF
        s = s & "Time Base :  " & CB_ZeitBasis.Text & CRLF
        s = s & "Ch1 (Type) :  " & CB_Kanal1.Text & "  (" & iSignalTypes1.ToString & ")" & CRLF
        s = s & "Ch2 (Type) :  " & CB_Kanal2.Text & "  (" & iSignalTypes2.ToString & ")" & CRLF
        s = s & CRLF

        ' In 16-bit mode channel 2 only mirrors channel 1, so a single value column is written.
        If CB_16Bit1.Checked Then
            s = s & "16 Bits Data" & CRLF
            s = s & "Time [ms] " & tab & FeldTitle(CB_Kanal1.Text, iSignalTypes1) & CRLF
            For i As Integer = 0 To SCPLEN - 1
                s = s & (i * TimeScale).ToString("0.00") & _
                    tab & ValueToString(iSignalValues1(i), iSignalTypes1) & _
                CRLF
            Next
        Else
            s = s & "8 Bits Data" & CRLF
            s = s & "Time [ms] " & tab & FeldTitle(CB_Kanal1.Text, iSignalTypes1) & tab & FeldTitle(CB_Kanal2.Text, iSignalTypes2) & CRLF
            For i As Integer = 0 To SCPLEN - 1
                s = s & (i * TimeScale).ToString("0.00") & _
                tab & ValueToString(iSignalValues1(i), iSignalTypes1) & _
                tab & ValueToString(iSignalValues2(i), iSignalTypes2) & _
                CRLF
            Next
        End If

        ' Uses iTimeBase as left by the search loop above. It writes 2048 rows of spectrum values,
        ' then 2048 more rows with "0.0" and only the mask value, so frequency rows run from 0 to
        ' 4095 times FreqScale.
        If CB_EnableFrequenzAnalysisCh1.Checked Then
            s = s & "Frequenz base :  " & TimeFakt(iTimeBase).sFreqBaseName & CRLF
            s = s & "Freq [Hz] " & tab & FeldTitle(CB_Kanal1.Text, iSignalTypes1) & CRLF

            For i As Integer = 0 To (SCPLEN * 16 - 1)
                s = s & (i * FreqScale).ToString("0.00") & _
                    tab & iFreqValues(i).ToString("0.00") & _
                    tab & iFreqMaskValues(i).ToString & _
                    CRLF
            Next

            For i As Integer = SCPLEN * 16 To (SCPLEN * 32 - 1)
                s = s & (i * FreqScale).ToString("0.00") & _
                    tab & "0.0" & _
                    tab & iFreqMaskValues(i).ToString & _
                    CRLF
            Next
        End If

        Return s
    End Function

    ''' <summary>
    ''' Formats one sample to match the columns made by FeldTitle. Bit types give eight
    ''' tab-separated digits, bit 0 first; for example 5 becomes 1,0,1,0,0,0,0,0. Numeric types give
    ''' plain decimal, and other types give an empty string.
    ''' </summary>
    Private Function ValueToString(ByVal iVal As Integer, ByVal DataType As C_Dictionary.E_DataType) As String
        Dim i As Integer
        Select Case DataType
            Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                Dim s, tab As String
                s = String.Empty
                tab = ChrW(&H9)
                For i = 0 To 7
                    If (iVal And CInt(2 ^ i)) <> 0 Then
                        s = s & "1"
                    Else
                        s = s & "0"
                    End If
                    If (i < 7) Then
                        s = s & tab
                    End If
                Next
                Return s
            Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.UNSIGNED8, _
                C_Dictionary.E_DataType.DEGREE8, _
                C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.UNSIGNED16, _
                C_Dictionary.E_DataType.DEGREE16, C_Dictionary.E_DataType.DEGREE12, _
                C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.SIGNED32
                Return iVal.ToString("0")
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Produces the column header(s) for one channel. There are eight columns Name_Bit0..Name_Bit7
    ''' for bit types and one column for numeric types, so the headers line up with ValueToString.
    ''' </summary>
    Private Function FeldTitle(ByVal sName As String, ByVal DataType As C_Dictionary.E_DataType) As String
        Dim i As Integer

        Select Case DataType
            Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                Dim s, tab As String
                s = String.Empty
                tab = ChrW(&H9)
                For i = 0 To 7
                    s = s & sName & "_Bit" & i.ToString("0")
                    If (i < 7) Then
                        s = s & tab
                    End If
                Next
                Return s
            Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.UNSIGNED8, _
                C_Dictionary.E_DataType.DEGREE8, _
                C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.UNSIGNED16, _
                C_Dictionary.E_DataType.DEGREE16, C_Dictionary.E_DataType.DEGREE12, _
                C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.SIGNED32
                Return sName
            Case Else
                Return ""
        End Select
    End Function

    Private Sub OpenWinScope()
        MyScope.Show()
    End Sub

    Private Sub CloseWinScope()
        MyScope.Hide()
    End Sub

    ''' <summary>
    ''' The scope window's visibility also gates arming in ParamUpdateScope, so a hidden window
    ''' means no new captures.
    ''' </summary>
    Private Function IsOpenWinScope() As Boolean
        Return MyScope.Visible
    End Function

#End Region

#Region " Event"

    ''' <summary>
    ''' Combobox selected Index Event. In this Index-Event are the Signals selected and stored in 
    ''' Registry. The Check-Buttons indicate whether the Signal is sended as a long-Integer register 
    ''' or the Type-16Bit. Then the Signal is send only one time, the decision is hold in the checkbutton-Var.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CB_Kanal1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Kanal1.SelectedIndexChanged
        ' The PageActiveFlag guard makes changes set by code before ParamActive (for example
        ' ReadRegistry during construction) reach neither the device nor the registry.
        If Not Me.PageActiveFlag Then Exit Sub

        ' Interrupted is set before the new address is sent, so the next poll aborts the running
        ' capture and arms with the new channel.
        ScopeState = E_SC_STATE.Interrupted
        SetChannel(CB_Kanal1, 4, CB_Lupe1)
        ' Picking a channel-1 register ends 16-bit mode. Channel 2 becomes selectable again and
        ' the scope draws two separate curves.
        CB_16Bit1.Checked = False
        GB_Channel2.Enabled = True
        MyScope.Set16BitModeForCh12(False)
    End Sub

    ''' <summary>
    ''' Combobox selected Index Event. In this Index-Event are the Signals selected and stored in 
    ''' Registry. The Check-Buttons indicate whether the Signal is sended as a long-Integer register 
    ''' or the Type-16Bit. Then the Signal is send only one time, the decision is hold in the checkbutton-Var.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CB_Kanal2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Kanal2.SelectedIndexChanged
        If Not Me.PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        ' Channel 2 goes to SCOPE entry 5 (and entry 11); CB_Lupe2 selects its upper byte.
        SetChannel(CB_Kanal2, 5, CB_Lupe2)
    End Sub

    ''' <summary>
    ''' Combobox selected Index Event. In this Index-Event are the Signals selected and stored in 
    ''' Registry. The Check-Buttons indicate whether the Signal is sended as a long-Integer register 
    ''' or the Type-16Bit. Then the Signal is send only one time, the decision is hold in the checkbutton-Var.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CB_Trigger_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Trigger.SelectedIndexChanged
        If Not Me.PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        ' The trigger goes to SCOPE entry 6 (and entry 12); CB_Lupe3 selects its upper byte.
        SetChannel(CB_Trigger, 6, CB_Lupe3)
    End Sub

    ''' <summary>
    ''' Checkbutton 16-Bit signal for Channel 1 is selected.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CB_16Bit1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_16Bit1.Click
        Dim sSig1, sSig2 As String

        If Me.PageActiveFlag Then
            ScopeState = E_SC_STATE.Interrupted
            ' 16-bit mode sends both bytes of channel 1's register, one per curve. With CB_Lupe1
            ' cleared and CB_Lupe2 checked, a register at 0x200 sends 0x200 to entry 4 and 0x201
            ' to entry 5. For an 8-bit register both entries get the same address.
            If (CB_16Bit1.Checked) Then
                CB_Lupe2.Checked = True
                CB_Lupe1.Checked = False
                CB_Lupe1.Enabled = False
                SetChannel(CB_Kanal1, 4, CB_Lupe1)
                SetChannel(CB_Kanal1, 5, CB_Lupe2)
                GB_Channel2.Enabled = False
                MyScope.Set16BitModeForCh12(True)
            Else
                GB_Channel2.Enabled = True
                MyScope.Set16BitModeForCh12(False)
                CB_Lupe1.Enabled = True
            End If
        End If

        ' Legends are refreshed even when the page is inactive, because they only read the combos
        ' and checkboxes.
        sSig1 = String.Empty
        sSig2 = String.Empty
        RefreshSignal1and2()
        GetSignalLegend12(sSig1, sSig2)
        MyScope.SetSignalName(1, sSig1)
        MyScope.SetSignalName(2, sSig2)
    End Sub

    ''' <summary>
    ''' Checkbutton of the Trigger-signal is selected. -> Zoom
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CB_Lupe3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Lupe3.Click
        ' Toggling the trigger zoom resends the trigger address, switching between the register
        ' address and address+1.
        If Not Me.PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        SetChannel(CB_Trigger, 6, CB_Lupe3)
    End Sub

    ''' <summary>
    ''' Select the Scope-Timebase index. 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CB_ZeitBasis_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ZeitBasis.SelectedIndexChanged
        If Not Me.PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        ' The timer value goes to entry 7 and, shifted by 8 bits, to entry 14. Then control word
        ' 0x8000 is sent. Example: "20 ms" (value 2) writes 2 and 0x200. The new index is saved to
        ' slot 0.
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 7, TimeFakt(CB_ZeitBasis.SelectedIndex).iTimerVal)
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 14, TimeFakt(CB_ZeitBasis.SelectedIndex).iTimerVal * &H100)
        '-> control word Bit15 of ND31 --> indicates that the command way is over
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 13, &H8000)
        ScopeState = E_SC_STATE.Interrupted
        WriteRegistry(0)
    End Sub

    ''' <summary>
    ''' Indicates where the basedata is stored as string in the registry.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub BN_Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_Save.Click
        If Not Me.PageActiveFlag Then Exit Sub
        ' Saves every setting, including the note, to the slot chosen in NUD_Setting. Edits only
        ' auto-save to slot 0.
        WriteRegistry(CInt(NUD_Setting.Value))
    End Sub

    ''' <summary>
    ''' Checkbutton generate a hold of the Display.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CB_Hold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Hold.Click
        If Not Me.PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        ' Only records the request. ParamUpdateScope turns it into the HOLD state on its next
        ' poll.
        bScHold = CB_Hold.Checked
        MyScope.SetHoldDisplay(bScHold)
    End Sub

    ''' <summary>
    ''' Read out the Registry and fill the Controlls with the available basedata.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub BN_Load_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_Load.Click
        If Not Me.PageActiveFlag Then Exit Sub

        ' Status bit 0x80 is written before loading, to stop the running capture. The loaded
        ' settings then take effect when the next poll re-arms.
        ScopeState = E_SC_STATE.Interrupted  ' Scope abbrechen
        iScope_Status = iScope_Status Or &H80
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 3, iScope_Status)
        ReadRegistry(CInt(NUD_Setting.Value))
    End Sub

    Private Sub RB_SlopeTrgPos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_SlopeTrgPos.Click
        If Not Me.PageActiveFlag Then Exit Sub

        ' The slope is encoded only when arming a normal-trigger capture, so in auto mode there is
        ' nothing to restart. RB_Slope_Click also handles these clicks and sets Interrupted and
        ' saves anyway.
        If (RB_NormalTrigger.Checked) Then
            ScopeState = E_SC_STATE.Interrupted
        End If
        bTriggerSlope = True
    End Sub

    Private Sub RB_SlopeTrgNeg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_SlopeTrgNeg.Click
        If Not Me.PageActiveFlag Then Exit Sub

        If (RB_NormalTrigger.Checked) Then
            ScopeState = E_SC_STATE.Interrupted
        End If
        bTriggerSlope = False
    End Sub

    ''' <summary>
    ''' Entering the box or clicking into it protects the text from being reformatted by the next
    ''' poll.
    ''' </summary>
    Private Sub TB_TriggerLevel_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_TriggerLevel.Enter
        If Not Me.PageActiveFlag Then Exit Sub
        bLevelModify = True
    End Sub

    Private Sub TB_TriggerLevel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TB_TriggerLevel.MouseDown
        If Not Me.PageActiveFlag Then Exit Sub
        bLevelModify = True
    End Sub

    ''' <summary>
    ''' Return parses the text according to the trigger register's type, cuts the result to 8 bits
    ''' and sends it XOR 0x80 to entries 8 and 15. Escape skips the write. Both then move focus away
    ''' and clear the edit flag, so the next poll shows the device's value. Any other key keeps the
    ''' flag set.
    ''' </summary>
    Private Sub TB_TriggerLevel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_TriggerLevel.KeyDown
        If Not Me.PageActiveFlag Then Exit Sub

        Dim iData As Integer
        If (e.KeyData = Keys.Return Or e.KeyData = Keys.Escape) Then

            If (e.KeyData = Keys.Return) Then

                Try

                    ' modify fkt: PO_TrgLvl_KeyDown also ueberpruefen !
                    Select Case C_ParamPage.Dic.RegisterByName(CB_Trigger.Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type
                        Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32
                            iData = C_ParamPage.Dic.Hex2Int(8, TB_TriggerLevel.Text, 2)
                        Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                            iData = C_ParamPage.Dic.Bin2Int(8, TB_TriggerLevel.Text)
                        Case C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE16
                            iData = C_ParamPage.Dic.Degree2Int(8, TB_TriggerLevel.Text)
                        Case C_Dictionary.E_DataType.DEGREE12
                            iData = C_ParamPage.Dic.Degree2Int(8, TB_TriggerLevel.Text)
                            ' Mirrors the multiplication by 16 used for display. A DEGREE12 level
                            ' is sent in sixteenths, using integer division.
                            iData = iData \ 16
                        Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, _
                             C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
                            iData = CInt(TB_TriggerLevel.Text)
                    End Select
                    ' Hier muss der Wert auf 8 Bit beschnitten werden, da MS.net in diesem Fall 
                    ' der Wert auf 32 Bit vergroessert wurde
                    iData = (&HFF And iData)
                    Map.setData(C_NBMap.E_MainIndex.SCOPE, 8, SCPLEN Xor iData)
                    Map.setData(C_NBMap.E_MainIndex.SCOPE, 15, &HFF00 Or (SCPLEN Xor iData))
                Catch excErr As Exception
                End Try

            End If ' Enter

            Me.Select(True, True)
            bLevelModify = False
            Exit Sub
        Else
            bLevelModify = True
        End If ' Enter, Escape

    End Sub

    Private Sub TB_TriggerLevel_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_TriggerLevel.Leave
        If Not Me.PageActiveFlag Then Exit Sub
        ' Leaving without Return discards the typed text. The next poll replaces it with the
        ' device's level.
        bLevelModify = False
    End Sub

    Private Sub NUD_TrigDelay_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_TrigDelay.ValueChanged
        If Not Me.PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        ' Only the display is updated here. The delay reaches the device when ParamUpdateScope
        ' arms the next normal-trigger capture (20 samples per unit).
        MyScope.SetTriggerDelayDisplay(CInt(NUD_TrigDelay.Value))
    End Sub

    ''' <summary>
    ''' Switching the slot reloads only that slot's note, creating the key if needed. The other
    ''' settings change only through BN_Load.
    ''' </summary>
    Private Sub NUD_Setting_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_Setting.ValueChanged
        If Not Me.PageActiveFlag Then Exit Sub

        'create the key if it does'nt exist
        Try
            Dim kCheerOut As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\Scope\" & NUD_Setting.Value.ToString("0"))
            TB_Note.Text = kCheerOut.GetValue("Notes", String.Empty).ToString
            kCheerOut.Close()
        Catch oExcept As Exception
            Map.logPrintf("ParamOzilloskop: Unable to open Registrykey! ")
        End Try

    End Sub

    ''' <summary>
    ''' Clean up the Combobox, if the Register is not anymore available. Like change Device... 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CB_Kanal1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Kanal1.DropDown
        If Not Me.PageActiveFlag Then Exit Sub

        ' Remembered so SetChannel can restore this entry if the dialog is cancelled or the choice
        ' is rejected.
        sOldSelection = CB_Kanal1.Text

#Region "Clean up another Combobox-Entries"

        Dim iLimit As Integer
        Dim iCount As Integer
        Dim sSelection As String
        Dim r As C_Dictionary.RegisterDefinition

        ' Checks every entry after "..." against the current dictionary and removes the unknown
        ' ones. After each removal the scan restarts. Example: [A, ..., B, X, C] with X unknown
        ' removes X, rescans B and C, then stops. Entries before "..." are never checked. Without
        ' a "..." entry, IndexOf gives -1 and the scan starts at item 0.
        iLimit = CB_Kanal1.Items.Count - 1
        iCount = CB_Kanal1.Items.IndexOf("...") + 1

        If (iLimit >= iCount) Then

            Dim loopCount As Integer = 0

            Do
                sSelection = CB_Kanal1.Items(loopCount + iCount).ToString
                r = Dic.RegisterByName(sSelection, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
                If (r.Name = "---") Then
                    ' Not Equal ---, choosen Register ist not MyRegister the State has changed.
                    ' Remove the choosen register
                    CB_Kanal1.Items.Remove(sSelection)

                    iLimit = CB_Kanal1.Items.Count - 1
                    iCount = CB_Kanal1.Items.IndexOf("...") + 1

                    ' Change of the Index. This is only necessary
                    loopCount = 0
                    If Not (iLimit >= iCount) Then
                        Exit Do
                    End If
                Else
                    loopCount = loopCount + 1
                    ' Exit condition of the Do-Structure
                    ' Is the end reached?
                    If (loopCount + iCount > iLimit) Then
                        Exit Do
                    End If
                End If
            Loop
        End If
#End Region

    End Sub

    ''' <summary>
    ''' Clean up the Combobox, if the Register is not anymore available. Like change Device... 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CB_Kanal2_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Kanal2.DropDown
        If Not Me.PageActiveFlag Then Exit Sub

        ' Same cleanup pass as for channel 1, applied to the channel-2 list.
        sOldSelection = CB_Kanal2.Text

#Region "Clean up another Combobox-Entries"

        Dim iLimit As Integer
        Dim iCount As Integer
        Dim sSelection As String
        Dim r As C_Dictionary.RegisterDefinition

        iLimit = CB_Kanal2.Items.Count - 1
        iCount = CB_Kanal2.Items.IndexOf("...") + 1

        If (iLimit >= iCount) Then

            Dim loopCount As Integer = 0

            Do
                sSelection = CB_Kanal2.Items(loopCount + iCount).ToString
                r = Dic.RegisterByName(sSelection, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
                If (r.Name = "---") Then
                    ' Not Equal ---, choosen Register ist not MyRegister the State has changed.
                    ' Remove the choosen register
                    CB_Kanal2.Items.Remove(sSelection)

                    iLimit = CB_Kanal2.Items.Count - 1
                    iCount = CB_Kanal2.Items.IndexOf("...") + 1

                    ' Change of the Index. This is only necessary
                    loopCount = 0
                    If Not (iLimit >= iCount) Then
                        Exit Do
                    End If
                Else
                    loopCount = loopCount + 1
                    ' Exit condition of the Do-Structure
                    ' Is the end reached?
                    If (loopCount + iCount > iLimit) Then
                        Exit Do
                    End If
                End If
            Loop
        End If
#End Region

    End Sub

    ''' <summary>
    ''' Clean up the Combobox, if the Register is not anymore available. Like change Device... 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CB_Trigger_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Trigger.DropDown
        If Not Me.PageActiveFlag Then Exit Sub

        ' Same cleanup pass as for channel 1, applied to the trigger list.
        sOldSelection = CB_Trigger.Text

#Region "Clean up another Combobox-Entries"

        Dim iLimit As Integer
        Dim iCount As Integer
        Dim sSelection As String
        Dim r As C_Dictionary.RegisterDefinition

        iLimit = CB_Trigger.Items.Count - 1
        iCount = CB_Trigger.Items.IndexOf("...") + 1

        If (iLimit >= iCount) Then

            Dim loopCount As Integer = 0

            Do
                sSelection = CB_Trigger.Items(loopCount + iCount).ToString
                r = Dic.RegisterByName(sSelection, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
                If (r.Name = "---") Then
                    ' Not Equal ---, choosen Register ist not MyRegister the State has changed.
                    ' Remove the choosen register
                    CB_Trigger.Items.Remove(sSelection)

                    iLimit = CB_Trigger.Items.Count - 1
                    iCount = CB_Trigger.Items.IndexOf("...") + 1

                    ' Change of the Index. This is only necessary
                    loopCount = 0
                    If Not (iLimit >= iCount) Then
                        Exit Do
                    End If
                Else
                    loopCount = loopCount + 1
                    ' Exit condition of the Do-Structure
                    ' Is the end reached?
                    If (loopCount + iCount > iLimit) Then
                        Exit Do
                    End If
                End If
            Loop
        End If

#End Region

    End Sub

    ''' <summary>
    ''' Applies the loaded 16-bit flag after ReadRegistry. Both curves are enabled, channel 2 takes
    ''' channel 1's name with zoom checked, and channel 2's controls are locked. RefreshSignal1and2
    ''' then sends the addresses and the legends are rebuilt.
    ''' </summary>
    Private Sub Set16BitAtChannel1()
        Dim sSig1, sSig2 As String

        If (CB_16Bit1.Checked) Then
            MyScope.Set16BitModeForCh12(True)
            CB_Enable1.Checked = True
            CB_Enable2.Checked = True
            MyScope.SetSignalEnable(1, True)
            MyScope.SetSignalEnable(2, True)

            GB_Channel2.Enabled = False
            CB_Kanal2.Text = CB_Kanal1.Text
            CB_Lupe2.Checked = True
        Else
            GB_Channel2.Enabled = True
            MyScope.Set16BitModeForCh12(False)
        End If

        sSig1 = String.Empty
        sSig2 = String.Empty
        RefreshSignal1and2()
        GetSignalLegend12(sSig1, sSig2)
        MyScope.SetSignalName(1, sSig1)
        MyScope.SetSignalName(2, sSig2)
    End Sub

    ''' <summary>
    ''' Display Dialog and save registername in Registry.
    ''' </summary>
    ''' <param name="cbCh">War ByVar</param>
    ''' <remarks></remarks>
    Private Sub SelectSignal(ByRef cbCh As ComboBox)
        ' Builds its own DialogRegister for Dic, whereas SetChannel reuses Dic.DiaReg. It reacts
        ' only to the item "...otherRegister...", not to "...".
        Dim DialogReg As DialogRegister = New DialogRegister(Dic)
        Dim sNeuesSignal As String

        If (CStr(cbCh.SelectedItem) = "...otherRegister...") Then ' Vorsicht: MultilineStrings fuehren zu Syntaxfehlern!
            ' Dialog anzeigen
            If (DialogReg.ShowDialog(sOldSelection) = Windows.Forms.DialogResult.OK) Then
                ' ausgewaehltes Signal uebernehmen
                sNeuesSignal = DialogReg.Selection.Name
                If (sNeuesSignal <> "---") Then ' falls ESC-Key gedrueckt, dann nicht verwenden.
                    If (Not cbCh.Items.Contains(sNeuesSignal)) Then
                        ' Zum Auswahlmenue ergaenzen: Register is MyRegister
                        cbCh.Items.Add(sNeuesSignal)
                    End If
                    cbCh.SelectedItem = sNeuesSignal
                Else ' No MyRegister. Add the actual DataRecordTrigger Selection.
                    cbCh.SelectedItem = sOldSelection
                    Exit Sub
                End If
            Else ' Abbruch -> alten Selection-string darstellen
                cbCh.SelectedItem = sOldSelection
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the legends first, because GetSignalLegend12 reads CB_IncDiv itself. It then clamps
    ''' the index and sends the gain to the time view. Only str(1) and str(2) are filled.
    ''' </summary>
    Private Sub SetYResolutionAtTime(ByVal index As Integer)
        Dim str(4) As String

        str(1) = ""
        str(2) = ""
        str(3) = ""
        str(4) = ""

        GetSignalLegend12(str(1), str(2))

        MyScope.SetSignalName(1, str(1))
        MyScope.SetSignalName(2, str(2))

        If (index < 0) Then index = 0
        If (index >= GainFakt.Length) Then index = GainFakt.Length - 1

        MyScope.SetYResolutionAtTime(GainFakt(index).iGainVal)

    End Sub

    ''' <summary>
    ''' Builds each legend as the register name, six spaces and the value per division. For a 16-bit
    ''' register shown without zoom and outside 16-bit mode, the gain is multiplied by 0x100.
    ''' Example: gain 32 gives "[8192 / Div]" unzoomed and "[32 / Div]" zoomed. In 16-bit mode
    ''' channel 2's legend copies channel 1's.
    ''' </summary>
    Private Sub GetSignalLegend12(ByRef sSig1 As String, ByRef sSig2 As String)

        Dim iGainFak As Long
        Dim Div As Long
        Dim sDiv As String = "      "
        Dim id As Integer
        Dim r As C_Dictionary.RegisterDefinition
        Dim sAutotext As String

        id = CB_IncDiv.SelectedIndex
        If (id < 0) Then id = 0
        If (id >= GainFakt.Length) Then id = GainFakt.Length - 1

        iGainFak = GainFakt(id).iGainVal
        r = Dic.RegisterByName(CStr(CB_Kanal1.SelectedItem), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)

        If r.RegSize() = 16 Then
            If CB_16Bit1.Checked Then
                Div = iGainFak
            Else
                If CB_Lupe1.Checked Then
                    Div = iGainFak
                Else
                    Div = iGainFak * &H100
                End If
            End If
        Else
            Div = iGainFak
        End If

        sAutotext = CB_Kanal1.Text & sDiv & "[" & Div.ToString & " / Div]"
        sSig1 = sAutotext

        If CB_16Bit1.Checked Then
            sSig2 = sSig1
        Else
            r = Dic.RegisterByName(CStr(CB_Kanal2.SelectedItem), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)

            If r.RegSize() = 16 Then
                If CB_Lupe2.Checked Then
                    Div = iGainFak
                Else
                    Div = iGainFak * &H100
                End If
            Else
                Div = iGainFak
            End If

            sAutotext = CB_Kanal2.Text & sDiv & "[" & Div.ToString & " / Div]"
            sSig2 = sAutotext
        End If

    End Sub

    ''' <summary>
    ''' Checks both channel combos against the dictionary and sends the addresses to entries 4 and
    ''' 5. An unknown name is removed and replaced by the list's first item. In 16-bit mode channel
    ''' 2 is forced to channel 1's register, with its address and address+1. Otherwise each zoom box
    ''' picks address+1. Sizes other than 8 or 16 leave the address at 0.
    ''' </summary>
    Private Sub RefreshSignal1and2()

        Dim Adr1, Adr2 As Integer
        Dim r1, r2 As C_Dictionary.RegisterDefinition

        If CB_16Bit1.Checked Then
            r1 = Dic.RegisterByName(CB_Kanal1.Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
            If r1.Name <> "---" Then
                CB_Kanal1.SelectedItem = r1.Name
            Else
                CB_Kanal1.Items.Remove(CB_Kanal1.SelectedItem)
                CB_Kanal1.SelectedItem = CB_Kanal1.Items(0)
                r1 = Dic.RegisterByName(CStr(CB_Kanal1.SelectedItem), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
            End If

            If Not CB_Kanal2.Items.Contains(r1.Name) Then
                CB_Kanal2.Items.Add(r1.Name)
            End If
            CB_Kanal2.SelectedItem = r1.Name
            r2 = r1

            ' In 16-bit mode with an 8-bit register, Adr2 stays 0 and channel 2's zoom is
            ' disabled.
            Select Case r1.RegSize()
                Case 8 'SIZE_BYTE
                    CB_Lupe2.Checked = False
                    CB_Lupe2.Enabled = False
                    Adr1 = r1.Adress
                Case 16 'SIZE_DWORD
                    CB_Lupe2.Enabled = True
                    Adr1 = r1.Adress
                    Adr2 = r1.Adress + 1
            End Select
        Else
            r1 = Dic.RegisterByName(CB_Kanal1.Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
            If r1.Name <> "---" Then
                CB_Kanal1.SelectedItem = r1.Name
            Else
                CB_Kanal1.Items.Remove(CB_Kanal1.SelectedItem)
                CB_Kanal1.SelectedItem = CB_Kanal1.Items(0)
                r1 = Dic.RegisterByName(CStr(CB_Kanal1.SelectedItem), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
            End If

            r2 = Dic.RegisterByName(CB_Kanal2.Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
            If r2.Name <> "---" Then
                CB_Kanal2.SelectedItem = r2.Name
            Else
                CB_Kanal2.Items.Remove(CB_Kanal2.SelectedItem)
                CB_Kanal2.SelectedItem = CB_Kanal2.Items(0)
                r2 = Dic.RegisterByName(CStr(CB_Kanal2.SelectedItem), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
            End If

            ' An 8-bit channel-1 register cannot be split, so the zoom and 16-bit boxes are
            ' disabled. For a 16-bit register, zoom is allowed only outside 16-bit mode.
            Select Case r1.RegSize()
                Case 8 ' SIZE_BYTE
                    CB_Lupe1.Enabled = False
                    CB_16Bit1.Enabled = False
                    Adr1 = r1.Adress
                    CB_16Bit1.Enabled = False
                Case 16 ' SIZE_DWORD
                    CB_Lupe1.Enabled = True
                    CB_16Bit1.Enabled = True
                    If CB_16Bit1.Checked Then
                        CB_Lupe1.Checked = False
                        CB_Lupe1.Enabled = False
                    Else
                        CB_Lupe1.Enabled = True
                    End If
                    If CB_Lupe1.Checked Then
                        Adr1 = r1.Adress + 1 ' high Byte
                    Else
                        Adr1 = r1.Adress ' low Byte
                    End If
            End Select

            Select Case r2.RegSize()
                Case 8 'SIZE_BYTE
                    CB_Lupe2.Checked = False
                    CB_Lupe2.Enabled = False
                    Adr2 = r2.Adress
                Case 16 'SIZE_DWORD
                    CB_Lupe2.Enabled = True
                    If CB_Lupe2.Checked Then
                        Adr2 = r2.Adress + 1 ' high Byte
                    Else
                        Adr2 = r2.Adress ' low Byte
                    End If
            End Select
        End If

        Map.setData(C_NBMap.E_MainIndex.SCOPE, 4, Adr1)
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 5, Adr2)

    End Sub

    ''' <summary>
    ''' Same checks as RefreshSignal1and2, for the trigger combo and SCOPE entry 6. CB_Lupe3 chooses
    ''' address+1 for 16-bit registers.
    ''' </summary>
    Private Sub RefreshTriggerSignal()

        Dim AdrTrigger As Integer
        Dim rTrigger As C_Dictionary.RegisterDefinition

        rTrigger = Dic.RegisterByName(CB_Trigger.Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)

        If rTrigger.Name <> "---" Then
            CB_Trigger.SelectedItem = rTrigger.Name
        Else
            CB_Trigger.Items.Remove(CB_Trigger.SelectedItem)
            CB_Trigger.SelectedItem = CB_Trigger.Items(0)
            rTrigger = Dic.RegisterByName(CStr(CB_Trigger.SelectedItem), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
        End If

        Select Case rTrigger.RegSize()
            Case 8 'SIZE_BYTE
                CB_Lupe3.Enabled = False
                AdrTrigger = rTrigger.Adress
            Case 16 'SIZE_DWORD
                CB_Lupe3.Enabled = True
                If CB_Lupe3.Checked Then
                    AdrTrigger = rTrigger.Adress + 1 ' high Byte
                Else
                    AdrTrigger = rTrigger.Adress ' low Byte
                End If
        End Select

        Map.setData(C_NBMap.E_MainIndex.SCOPE, 6, AdrTrigger)

    End Sub

    Private Sub CB_EnableFrequenzAnalysisCh1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_EnableFrequenzAnalysisCh1.Click
        If Not Me.PageActiveFlag Then Exit Sub

        ' Slot 5 of the scope's signal enables is the frequency view. The choice is saved to slot
        ' 0.
        MyScope.SetSignalEnable(5, CB_EnableFrequenzAnalysisCh1.Checked)
        WriteRegistry(0)
    End Sub

    Private Sub CB_Lupe1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Lupe1.Click
        If Not Me.PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        ' Toggling channel 1's zoom resends its address (address or address+1) and restarts the
        ' capture.
        SetChannel(CB_Kanal1, 4, CB_Lupe1)
    End Sub

    Private Sub CB_Lupe2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Lupe2.Click
        If Not Me.PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        SetChannel(CB_Kanal2, 5, CB_Lupe2)
    End Sub

    Private Sub CB_Enable1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Enable1.Click
        If Not Me.PageActiveFlag Then Exit Sub

        ' In 16-bit mode both curves are halves of one register, so they are shown or hidden
        ' together. Channel 1's zoom is cleared to keep sending the lower address.
        If (CB_16Bit1.Checked) Then
            CB_Enable2.Checked = CB_Enable1.Checked
            MyScope.SetSignalEnable(1, CB_Enable1.Checked)
            MyScope.SetSignalEnable(2, CB_Enable2.Checked)
            CB_Lupe1.Checked = False
        Else
            MyScope.SetSignalEnable(1, CB_Enable1.Checked)
        End If

        WriteRegistry(0)

    End Sub

    Private Sub CB_Enable2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Enable2.Click
        If Not Me.PageActiveFlag Then Exit Sub

        MyScope.SetSignalEnable(2, CB_Enable2.Checked)
        WriteRegistry(0)
    End Sub

    ''' <summary>
    ''' This handler also listens to CB_IncFreqDiv. A change there therefore reapplies the time gain
    ''' too, as well as running the separate frequency handler below.
    ''' </summary>
    Private Sub CB_IncDiv_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_IncDiv.SelectedIndexChanged, CB_IncFreqDiv.SelectedIndexChanged
        If Not Me.PageActiveFlag Then Exit Sub

        SetYResolutionAtTime(CB_IncDiv.SelectedIndex)
        WriteRegistry(0)
    End Sub

    Private Sub CB_IncFreqDiv_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_IncFreqDiv.SelectedIndexChanged
        If Not Me.PageActiveFlag Then Exit Sub

        If (Me.PageActiveFlag) Then
            SetYResolutionAtFreq(CB_IncFreqDiv.SelectedIndex)
            WriteRegistry(0)
        End If
    End Sub

    ''' <summary>
    ''' Auto trigger forces the delay in entry 2 to 0 and disables the delay box. Normal trigger
    ''' re-enables it. The new mode reaches the device at the next arming.
    ''' </summary>
    Private Sub RB_Trigger_Modus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_AutoTrigger.Click, RB_NormalTrigger.Click
        If Not Me.PageActiveFlag Then Exit Sub

        If (RB_NormalTrigger.Checked) Then
            MyScope.SetTriggerMode(WinScope.E_TriggerMode.LevelTrigger)
        Else
            MyScope.SetTriggerMode(WinScope.E_TriggerMode.AutoTrigger)
        End If

        If RB_AutoTrigger.Checked Then
            Map.setData(C_NBMap.E_MainIndex.SCOPE, 2, 0)
            NUD_TrigDelay.Enabled = False
        Else
            NUD_TrigDelay.Enabled = True
        End If
        WriteRegistry(0)
    End Sub

    ''' <summary>
    ''' This runs in addition to RB_SlopeTrgPos_Click or RB_SlopeTrgNeg_Click. Its guard is
    ''' isActive() rather than PageActiveFlag. It saves the slope and always restarts the capture.
    ''' </summary>
    Private Sub RB_Slope_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_SlopeTrgPos.Click, RB_SlopeTrgNeg.Click
        If Not isActive() Then Exit Sub

        WriteRegistry(0)
        ScopeState = E_SC_STATE.Interrupted
    End Sub

    Private Sub BN_Copy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_Copy.Click
        If Not isActive() Then Exit Sub

        Copy()
    End Sub

#End Region

#Region "Registry"

    ''' <summary>
    ''' Presets every control first, so a missing value or a failed key open still leaves a defined
    ''' state. It then reads each value with the same default and adds unknown register names to
    ''' their lists. The scope is configured afterwards whether or not the read succeeded.
    ''' </summary>
    Private Sub ReadRegistry(ByVal index As Integer)
        'Preset of the default values.
        CB_Kanal1.SelectedIndex = 0
        CB_Kanal2.SelectedIndex = 0
        CB_Enable1.Checked = True
        CB_Enable2.Checked = True
        CB_16Bit1.Checked = False
        CB_Trigger.SelectedIndex = 0
        CB_ZeitBasis.SelectedIndex = 0
        CB_IncDiv.SelectedIndex = 5
        TB_TriggerLevel.Text = "0"
        RB_AutoTrigger.Checked = True
        RB_NormalTrigger.Checked = True

        RB_AutoTrigger.Checked = True
        RB_SlopeTrgPos.Checked = True

        RB_SlopeTrgNeg.Checked = False
        RB_SlopeTrgPos.Checked = True
        CB_EnableFrequenzAnalysisCh1.Checked = False
        CB_IncFreqDiv.SelectedIndex = 5

        Try
            Dim iVal As Integer
            Dim sEintrag As String

            ' The slot number forms the last key segment. CreateSubKey creates an empty key, and
            ' every GetValue then returns its default.
            Dim kCheerOut As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\Scope\" & index.ToString)

            sEintrag = CStr(kCheerOut.GetValue("Channel1", CStr(CB_Kanal1.Items(0))))
            If Not (CB_Kanal1.Items.Contains(sEintrag)) Then
                CB_Kanal1.Items.Add(sEintrag)
            End If
            CB_Kanal1.SelectedItem = sEintrag

            sEintrag = CStr(kCheerOut.GetValue("Channel2", CStr(CB_Kanal2.Items(0))))
            If Not (CB_Kanal2.Items.Contains(sEintrag)) Then
                CB_Kanal2.Items.Add(sEintrag)
            End If
            CB_Kanal2.SelectedItem = sEintrag

            ' Booleans are stored as the strings "True" and "False" by WriteRegistry. CBool turns
            ' them back into Boolean.
            CB_Enable1.Checked = CBool(kCheerOut.GetValue("Channel1Enable", True))
            CB_Enable2.Checked = CBool(kCheerOut.GetValue("Channel2Enable", True))
            CB_16Bit1.Checked = CBool(kCheerOut.GetValue("Channel1Bit16", False)) '"Channel1: 16Bit"
            CB_Lupe1.Checked = CBool(kCheerOut.GetValue("ZoomCh1", True))
            CB_Lupe2.Checked = CBool(kCheerOut.GetValue("ZoomCh2", True))
            CB_Lupe3.Checked = CBool(kCheerOut.GetValue("ZoomCh5", False))

            sEintrag = CStr(kCheerOut.GetValue("Channel5", CStr(CB_Trigger.Items(0))))
            If Not (CB_Trigger.Items.Contains(sEintrag)) Then
                CB_Trigger.Items.Add(sEintrag)
            End If
            CB_Trigger.SelectedItem = sEintrag

            ' An index outside the combo's range throws. The Catch then logs, and the remaining
            ' values keep their presets.
            CB_ZeitBasis.SelectedIndex = CInt(kCheerOut.GetValue("TimeBase", 0))
            CB_IncDiv.SelectedIndex = CInt(kCheerOut.GetValue("YResolutionAtTime", 5))
            TB_TriggerLevel.Text = CStr(kCheerOut.GetValue("TrgLevel", "0"))

            'Trigger Methode abholen
            iVal = CInt(kCheerOut.GetValue("TriggerMode", 0))
            ' 0 means auto and 1 means normal trigger; any other stored number falls back to auto.
            Select Case iVal
                Case 0
                    RB_AutoTrigger.Checked = True
                Case 1
                    RB_NormalTrigger.Checked = True
                Case Else
                    RB_AutoTrigger.Checked = True
            End Select

            'TriggerSlope abholen
            iVal = CInt(kCheerOut.GetValue("TriggerSlope", 0))
            ' 0 means rising and 1 means falling slope; any other value falls back to rising.
            Select Case iVal
                Case 0
                    RB_SlopeTrgPos.Checked = True
                Case 1
                    RB_SlopeTrgNeg.Checked = True
                Case Else
                    RB_SlopeTrgPos.Checked = True
            End Select

            ' A stored delay outside NUD_TrigDelay's range throws, which ends the read with the
            ' remaining presets kept.
            NUD_TrigDelay.Value = CInt(kCheerOut.GetValue("TriggerDelay", 0))

            CB_EnableFrequenzAnalysisCh1.Checked = CBool(kCheerOut.GetValue("FreqOn", False))
            CB_IncFreqDiv.SelectedIndex = CInt(kCheerOut.GetValue("YResolutionAtFreq", 5))

            kCheerOut.Close()

        Catch oExcept As Exception
            Map.logPrintf("ParamOzilloskop: Unable to open Registrykey! ")
        End Try

        ' These steps run after the Try as well, so the scope's gains, enables and 16-bit mode
        ' always match the controls, even after a registry failure.
        SetYResolutionAtTime(CB_IncDiv.SelectedIndex)
        SetYResolutionAtFreq(CB_IncFreqDiv.SelectedIndex)

        MyScope.SetSignalEnable(1, CB_Enable1.Checked)
        MyScope.SetSignalEnable(2, CB_Enable2.Checked)
        MyScope.SetSignalEnable(5, CB_EnableFrequenzAnalysisCh1.Checked)

        Set16BitAtChannel1()

    End Sub

    ''' <summary>
    ''' Writes the complete settings set, not just the changed value. Booleans are stored as strings
    ''' and indices as DWord, matching the conversions in ReadRegistry. The note text is written
    ''' too, so slot 0 also receives whatever note is displayed.
    ''' </summary>
    Private Sub WriteRegistry(ByVal index As Integer)
        ' write Registry
        Try
            Dim kCheerOut As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\Scope\" & index.ToString)

            kCheerOut.SetValue("Channel1", CB_Kanal1.Text, RegistryValueKind.String)
            kCheerOut.SetValue("Channel2", CB_Kanal2.Text, RegistryValueKind.String)
            kCheerOut.SetValue("Channel5", CB_Trigger.Text, RegistryValueKind.String)

            kCheerOut.SetValue("Channel1Enable", CB_Enable1.Checked.ToString, RegistryValueKind.String)
            kCheerOut.SetValue("Channel2Enable", CB_Enable2.Checked.ToString, RegistryValueKind.String)
            kCheerOut.SetValue("Channel1Bit16", CB_16Bit1.Checked.ToString, RegistryValueKind.String)
            kCheerOut.SetValue("ZoomCh1", CB_Lupe1.Checked.ToString, RegistryValueKind.String)
            kCheerOut.SetValue("ZoomCh2", CB_Lupe2.Checked.ToString, RegistryValueKind.String)
            kCheerOut.SetValue("ZoomCh5", CB_Lupe3.Checked.ToString, RegistryValueKind.String)

            kCheerOut.SetValue("TimeBase", CB_ZeitBasis.SelectedIndex, RegistryValueKind.DWord)
            kCheerOut.SetValue("YResolutionAtTime", CB_IncDiv.SelectedIndex, RegistryValueKind.DWord)
            kCheerOut.SetValue("TrgLevel", TB_TriggerLevel.Text, RegistryValueKind.String)

            ' write Registry Trigger Method
            If RB_AutoTrigger.Checked Then
                kCheerOut.SetValue("TriggerMode", 0, RegistryValueKind.DWord)
            ElseIf RB_NormalTrigger.Checked Then
                kCheerOut.SetValue("TriggerMode", 1, RegistryValueKind.DWord)
            Else
                kCheerOut.SetValue("TriggerMode", 0, RegistryValueKind.DWord)
            End If

            ' write Registry TriggerSlope
            If RB_SlopeTrgPos.Checked Then
                kCheerOut.SetValue("TriggerSlope", 0, RegistryValueKind.DWord)
            ElseIf RB_SlopeTrgNeg.Checked Then
                kCheerOut.SetValue("TriggerSlope", 1, RegistryValueKind.DWord)
            Else
                kCheerOut.SetValue("TriggerSlope", 0, RegistryValueKind.DWord)
            End If

            kCheerOut.SetValue("TriggerDelay", NUD_TrigDelay.Value, RegistryValueKind.DWord)

            kCheerOut.SetValue("Notes", TB_Note.Text, RegistryValueKind.String)

            kCheerOut.SetValue("FreqOn", CB_EnableFrequenzAnalysisCh1.Checked.ToString, RegistryValueKind.String)
            kCheerOut.SetValue("YResolutionAtFreq", CB_IncFreqDiv.SelectedIndex, RegistryValueKind.DWord)

            kCheerOut.Close()

        Catch oExcept As Exception
            Map.logPrintf("ParamOzilloskop: Unable to open Registrykey! ")
        End Try

    End Sub

#End Region

#Region " Constantes "

    ''' <summary>
    ''' Capture state. INIT and REC_RUN wait for the device to finish, REC_STOP is idle and may arm,
    ''' HOLD keeps the last picture, and Interrupted means the settings changed and the capture must
    ''' be stopped before re-arming.
    ''' </summary>
    Private Enum E_SC_STATE
        INIT = -1
        REC_RUN
        REC_STOP
        HOLD
        Interrupted
    End Enum

    ''' <summary>
    ''' Tells MainTimerTick which block to process: PARAM_UPDATE for the SCOPE parameters,
    ''' PIC_UPDATE for the captured FIFO.
    ''' </summary>
    Private Enum E_SC_UPATE
        PARAM_UPDATE
        PIC_UPDATE
    End Enum

    ''' <summary>
    ''' Tells MainTimerTick which block to request. NOT_SEND matches no case there, so nothing would
    ''' be sent.
    ''' </summary>
    Private Enum E_SEND_CMD
        NOT_SEND = -1
        PARAM_VAR
        FIFO_VAR
    End Enum

#End Region

End Class
