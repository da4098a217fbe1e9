' Runs an automatic two-pass sweep of resolver delay and offset values on the connected device,
' using a 128-point scope window to measure harmonic amplitudes at each setting. MainTimerTick
' alternates between reading the scope parameter block (handled by ParamUpdateScope) and the
' 64-word sample block (handled by ReadScopeData), and it sets bScopeDataValid after each
' completed capture. ParamUpdate, on each valid LOCAL update, runs one step of the ResolverTuning
' state machine held in iStepDisplay. Most measuring steps discard two captures and evaluate the
' third through FrequenzReport, which samples the scope's spectrum at multiples of the fundamental
' bin. Two check boxes start and abort the sweep, and Copy puts the scope image and a
' tab-separated data export on the clipboard.
Option Explicit On

Public Class C_ParamResolverTuning

    Private bLevelModify As Boolean = False             'True: Dialog mit Eingabefeldern geöffnet
    ''' <summary>
    ''' Scope window passed to the constructor; every display, trigger and spectrum call in this
    ''' class goes through it.
    ''' </summary>
    Private MyScope As WinScope                         'Referenz auf das FenstervonWinScope
    ''' <summary>
    ''' Set by the hold box and by tuning step 103; while True, ParamUpdateScope moves REC_STOP or
    ''' Interrupted to HOLD, so no new capture is started.
    ''' </summary>
    Private bScHold As Boolean = False                  'Hold Modus markiert
    ''' <summary>
    ''' Capture cycle: REC_STOP writes a start command and goes to INIT; INIT goes to REC_STOP with
    ''' a sample read when bit &amp;H80 of the start-mode byte is set, otherwise to REC_RUN;
    ''' ReadScopeData returns it to REC_STOP.
    ''' </summary>
    Private ScopeState As E_SC_STATE = E_SC_STATE.REC_STOP          'Zustand des Recoders
    ''' <summary>
    ''' Chooses which block MainTimerTick processes next: the parameter block through
    ''' ParamUpdateScope or the sample block through ReadScopeData.
    ''' </summary>
    Private ScopeUpdate As E_SC_UPATE = E_SC_UPATE.PARAM_UPDATE     'Was ist upzudaten? Parameter oder Bild
    ''' <summary>
    ''' Chooses which block MainTimerTick asks Map to send after processing; NOT_SEND matches no
    ''' Case there, so no block would be requested.
    ''' </summary>
    Private ScopeSend As E_SEND_CMD = E_SEND_CMD.PARAM_VAR          'Welches Objekt senden?
    ''' <summary>
    ''' Also serves as the bit mask &amp;H80 when ParamUpdateScope tests and sets the start-mode
    ''' byte.
    ''' </summary>
    Public Const SCPLEN As Integer = 128                '128 Datenpunkte
    ''' <summary>
    ''' Indices 1..64 each hold one transfer word carrying two 16-bit samples; index 0 is never
    ''' written.
    ''' </summary>
    Private ScopeDataND31Style(SCPLEN \ 2) As Int64     'Scope-Messwerte im ND31-Style
    ''' <summary>
    ''' Indices 1..128 receive the unpacked samples in transfer order; index 0 is never written and
    ''' stays 0.
    ''' </summary>
    Private ScopeDataND40Style(SCPLEN) As Int64         'Scope-Messwerte

    ''' <summary>
    ''' One selectable sample rate: iTimerVal is written to scope entry 7 and sets the time and
    ''' frequency steps in ExportDataToString, while both strings are display text only.
    ''' </summary>
    Public Structure T_TimeFakt
        Dim iTimerVal As Integer
        Dim sTimeBaseName As String
        Dim sFreqBaseName As String

        Sub New(ByVal a As Integer, ByVal b As String, ByVal c As String)
            iTimerVal = a
            sTimeBaseName = b
            sFreqBaseName = c
        End Sub
    End Structure

    ''' <summary>
    ''' One vertical scale step; only iGainVal reaches the scope, and the name is text for display.
    ''' </summary>
    Public Structure T_GainFakt
        Dim iGainVal As Integer
        Dim sGainName As String

        Sub New(ByVal a As Integer, ByVal b As String)
            iGainVal = a
            sGainName = b
        End Sub
    End Structure

    Public Structure T_SignalChoose
        Dim sRegisterName As String
        Dim sDisplayText As String
        Sub New(ByVal a As String, ByVal b As String)
            sRegisterName = a
            sDisplayText = b
        End Sub
    End Structure

    ''' <summary>
    ''' ExportDataToString finds the row whose iTimerVal equals iTimer0; ParamUpdateScope uses row 0
    ''' because its index su stays 0 there.
    ''' </summary>
    Private TimeFakt() As T_TimeFakt =
       {
           New T_TimeFakt(1, "10 ms", "152,6 Hz"),
           New T_TimeFakt(2, "20 ms", "76,3 Hz"),
           New T_TimeFakt(5, "50 ms", "30,5 Hz"),
           New T_TimeFakt(10, "100 ms", "15,3 Hz"),
           New T_TimeFakt(20, "200 ms", "7,6 Hz"),
           New T_TimeFakt(50, "500 ms", "3,1 Hz"),
           New T_TimeFakt(100, "1 s", "1,5 Hz"),
           New T_TimeFakt(150, "1,5 s", "1,0 Hz"),
           New T_TimeFakt(200, "2 s", "0,8 Hz")
       }

    ''' <summary>
    ''' Powers of two from 1 to 8192; index 5 (32) is the fixed time-axis gain and the base of the
    ''' legend scale, and index 3 (8) is the fixed frequency-axis gain.
    ''' </summary>
    Private GainFakt() As T_GainFakt =
       {
            New T_GainFakt(1, "    1 (32:1)"),
            New T_GainFakt(2, "    2 (16:1)"),
            New T_GainFakt(4, "    4 (8:1)"),
            New T_GainFakt(8, "    8 (4:1)"),
            New T_GainFakt(16, "  16 (2:1)"),
            New T_GainFakt(32, "  32 (1:1)"),
            New T_GainFakt(64, "  64 (1:2)"),
            New T_GainFakt(128, " 128 (1:4)"),
            New T_GainFakt(256, " 256 (1:8)"),
            New T_GainFakt(512, " 512 (1:16)"),
            New T_GainFakt(1024, "1024 (1:32)"),
            New T_GainFakt(2048, "2048 (1:64)"),
            New T_GainFakt(4096, "4096 (1:128)"),
            New T_GainFakt(8192, "8102 (1:256)")
       }
    ''' <summary>
    ''' Combo box entry that SetChannel restores when the register dialog returns the "---"
    ''' placeholder or the typed name is unknown.
    ''' </summary>
    Private sOldSelection As String
    Private bTrigger As Boolean = False
    ''' <summary>
    ''' True selects auto trigger and sets bit &amp;H10 of the start-mode byte for the next capture;
    ''' False clears that bit.
    ''' </summary>
    Private bTriggerSlope As Boolean = True
    ''' <summary>
    ''' ParamUpdateScope sets these three from the current scope sources; the legend, export and
    ''' ReadScopeData look them up by name again, so ParamUpdateScope must have run before those are
    ''' used.
    ''' </summary>
    Private sRegisterName1 As String
    Private sRegisterName2 As String
    Private sTriggerRegisterName As String
    ''' <summary>
    ''' When True, the export writes only channel 1 and both legends show the channel 1 text.
    ''' </summary>
    Private b16Bit As Boolean = False           'Messen von 16 Bits
    ''' <summary>
    ''' These flags pick the low byte (True) or high byte (False) of a 16-bit register for the
    ''' legend; the high byte multiplies the per-division value by 256.
    ''' </summary>
    Private bLupe1 As Boolean = True
    Private bLupe2 As Boolean = False
    ''' <summary>
    ''' Overwritten from scope entry 7 on each ParamUpdateScope and matched against TimeFakt during
    ''' export.
    ''' </summary>
    Private iTimer0 As Integer = 1                      'Timer 0, Zeitkonstante fuer Sampling
    Private iSignal1 As Integer
    Private iSignal2 As Integer
    Private iTriggerSignal As Integer
    ''' <summary>
    ''' Copy of GLOBAL entry 3 taken on each valid ParamUpdate; step 2 writes it back with bits 0
    ''' and 7 cleared, and step 999 or an abort writes it back with those bits set.
    ''' </summary>
    Private iControl As Integer
    ''' <summary>
    ''' LOCAL entries 1, 2 and 3 land in iSollwert, insoll and inist; step 3 waits until entry 2
    ''' equals entry 1, and step 4 waits until entry 3 is within 19 of entry 2.
    ''' </summary>
    Private iSollwert As Integer
    ''' <summary>
    ''' LOCAL entry 13; its bit &amp;H80 chooses the scale factor for the speed button labels.
    ''' </summary>
    Private iFeedback As Integer = 0
    Private insoll As Integer
    Private inist As Integer
    ''' <summary>
    ''' MainTimerTick sets this True after each ReadScopeData; tuning steps clear it and wait for it
    ''' again, so each True stands for one completed capture.
    ''' </summary>
    Private bScopeDataValid As Boolean


    '********************************************************************************************************

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByRef scp As WinScope)
        MyBase.New(d, m)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        VisibleAbUserLevel = 1                  'Nur für den INITIALISIERUNGS-User sichtbar

        ' Initialize only builds the SCOPE and SCOPE_DATA maps; nothing is transferred until
        ' MainTimerTick runs.
        MyScope = scp
        Initialize()
    End Sub

    ''' <summary>
    ''' Counts sweep points, 16 in each of the two passes, so it reaches 32 against a progress bar
    ''' maximum of 33.
    ''' </summary>
    Private iProgress As Integer = 0
    ''' <summary>
    ''' Working delay and offset values: while idle (step 0) they are reloaded from the device on
    ''' each update, and during tuning the device receives them.
    ''' </summary>
    Private iRSTD As Integer = 12
    Private iRCTD As Integer = 12
    Private iSOFF As Integer = &H50
    Private iCOFF As Integer = &H50
    ''' <summary>
    ''' The delay sweep covers 4..20 in steps of 1, which is 17 points; the offset rises by 4 at
    ''' each delay step, so it covers &amp;H30..&amp;H70 alongside the delay.
    ''' </summary>
    Private RxDT_MIN_VALUE As Integer = 4
    Private RxDT_MAX_VALUE As Integer = 20
    Private RxDT_STEP As Integer = 1
    Private xOFF_MIN_VALUE As Integer = &H30
    Private xOFF_MAX_VALUE As Integer = &H70
    Private xOFF_STEP As Integer = 4
    Private iStepDisplay As Integer
    Private iSpeedForTuning As Integer = 6144
    ''' <summary>
    ''' Field initializers run in declaration order, so RxDT_MAX_VALUE is already 20 here and the
    ''' array has indices 0..21; it holds one second-harmonic value per delay and both passes reuse
    ''' it.
    ''' </summary>
    Private dRxDTValue(RxDT_MAX_VALUE + 1) As Double
    ''' <summary>
    ''' &amp;H70 \ 4 + 1 = 29, giving indices 0..29; offsets are filed at offset \ 4, which is
    ''' 12..28.
    ''' </summary>
    Private dxOFFValue(xOFF_MAX_VALUE \ xOFF_STEP + 1) As Double
    Private dMaxValueT1 As Double
    Private dMaxValueT0 As Double
    ''' <summary>
    ''' Spectrum bin of the fundamental: 3072 \ 16 = 192 at the highest speed, halved or quartered
    ''' for the lower speeds; harmonic n is read at n times this bin.
    ''' </summary>
    Private iFrequenzStepOfSpeed As Integer = 3072 \ 16
    ''' <summary>
    ''' FrequenzReport fills this array: index 0 is bin 0 and indices 1..5 are the first five
    ''' multiples of the fundamental bin; index 6 is never written.
    ''' </summary>
    Private dharmonic(6) As Double

    ''' <summary>
    ''' Interrupted is set by the hold box and by tuning steps to make ParamUpdateScope act on
    ''' bScHold: held goes to HOLD, and not held goes to REC_STOP with bit &amp;H80 written.
    ''' </summary>
    Private Enum E_SC_STATE
        INIT = -1
        REC_RUN = 0             'Recorder läuft
        REC_STOP = 1            'Recorder im Standbye, wartet auf Trigger
        HOLD = 2                'Scope wird nicht aktuallisiert
        Interrupted = 3         'Unterbrochen, REC_STOP
    End Enum
    Private Enum E_SC_UPATE
        PARAM_UPDATE = 0            'Parameter aktuallisieren
        PIC_UPDATE = 1
    End Enum
    Private Enum E_SEND_CMD
        NOT_SEND = -1
        PARAM_VAR = 0
        FIFO_VAR = 1
    End Enum

#Region "Kernel Funktionen"

    '************ Parameterseite aktiv *****************************

    Public Overrides Sub ParamActive()
        ' ResolverTuning and ParamUpdate address these entries by number: 1..3 are the speed
        ' values, 4..7 the delays, 9 and 11 the single offsets, 12 both offsets packed, 13 the
        ' feedback flags, so any renumbering must be followed there.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 14)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFE60, C_NBMap.E_ObjSize.ND_WORD)           '4xxstd
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFE62, C_NBMap.E_ObjSize.ND_WORD)           '4xxctd
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFE68, C_NBMap.E_ObjSize.ND_WORD)           '4xxoff
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFE8C, C_NBMap.E_ObjSize.ND_BYTE)           '4xxte
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFE8D, C_NBMap.E_ObjSize.ND_BYTE)           '4xxtei
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HC402, C_NBMap.E_ObjSize.ND_BYTE)           '4xxize2
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &HC403, C_NBMap.E_ObjSize.ND_BYTE)           '4xxize3
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &H2, C_NBMap.E_ObjSize.ND_BYTE)              '4xxMod2
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &H3, C_NBMap.E_ObjSize.ND_BYTE)              '4xxMod3
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, &H4, C_NBMap.E_ObjSize.ND_BYTE)             '4xxMod4
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 11, &H5, C_NBMap.E_ObjSize.ND_BYTE)             '4xxMod5
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 12, &HC032, C_NBMap.E_ObjSize.ND_LONG)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 13, &HFF05, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 14, &HFEF7, C_NBMap.E_ObjSize.ND_BYTE)          'MO1FO

        MyBase.ParamActive()
        ' The scope window is shown on every activation of the page.
        OpenWinScope()
    End Sub

    '*************** Parameterseite update *************************

    Public Overrides Function ParamUpdate() As Boolean
        ' Nothing is read and no tuning step runs until the LOCAL block is valid, so the state
        ' machine advances at most once per valid update; the function returns True either way.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            iSollwert = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            insoll = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            inist = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)

            iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 13)
            ' Read from the GLOBAL block, not LOCAL; steps 2 and 999 and the abort handler write
            ' modified copies of this value back.
            iControl = Map.getData(C_NBMap.E_MainIndex.GLOBAL, 3)
            ResolverTuning()
        End If

        Return True
    End Function

    '**************** Funktionsinterface ***************************

    Public Overrides Function ParamDo(ByVal iCmd As Integer, Optional ByVal iParam As Integer = 0) As Integer
        ' Commands 1 and 2 show or hide the scope and return 1 or 2; command 3 returns 1 when the
        ' scope is visible and 2 when it is hidden; any other command leaves the Select and
        ' returns the Integer default 0.
        Select Case iCmd
            Case 1                          'Window anzeigen
                OpenWinScope()
                Return 1
            Case 2                          'Window verbergen
                CloseWinScope()
                Return 2
            Case 3                          'WinScope anzeigen ?
                If IsOpenWinScope() Then
                    Return 1
                End If
                Return 2
        End Select
    End Function

    Public Overrides Function Copy() As Boolean
        ' Both formats go into one DataObject, so a paste target can take either the scope image
        ' or the tab-separated text; autoConvert True lets converted formats be offered as well.
        Dim d As New DataObject()
        d.SetData(DataFormats.Bitmap, True, MyScope.BackgroundImage)        'vom Windows Scope
        Dim s As String = ExportDataToString()
        d.SetData(DataFormats.Text, True, s)
        Clipboard.SetDataObject(d)
        Return True
    End Function

#End Region

#Region "Scope Funktionen"
    '********* WindowScopeEinrichten *****************

    Private Sub Initialize()

        '4)Demaskierung der Paraneterliste
        Map.setMaxIndex(C_NBMap.E_MainIndex.SCOPE, 15)
        ' ParamUpdateScope and SetChannel address these entries by number, for example 4..6 for
        ' the channel and trigger sources, 7 for the timer and 8 for the sample count.
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 1, &HFE02, C_NBMap.E_ObjSize.ND_WORD)           '4xtim0
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 2, &HFF7D, C_NBMap.E_ObjSize.ND_BYTE)           '4xris1
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 3, &HFF7A, C_NBMap.E_ObjSize.ND_BYTE)           '4xris2
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 4, &HFE04, C_NBMap.E_ObjSize.ND_WORD)           '4xrw1
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 5, &HFE06, C_NBMap.E_ObjSize.ND_WORD)           '4xrw2
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 6, &HFE08, C_NBMap.E_ObjSize.ND_WORD)           '4xrwt
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 7, &HFF7C, C_NBMap.E_ObjSize.ND_BYTE)           '4xtim0
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 8, &HFF7F, C_NBMap.E_ObjSize.ND_BYTE)           '4xtim0
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 9, &HFF7E, C_NBMap.E_ObjSize.ND_BYTE)           '4xtim0
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 10, &H502, C_NBMap.E_ObjSize.ND_XWORD)          '4xas1
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 11, &H503, C_NBMap.E_ObjSize.ND_XWORD)          '4xas2
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 12, &H504, C_NBMap.E_ObjSize.ND_XWORD)          '4xasw
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 13, &H5BD, C_NBMap.E_ObjSize.ND_XWORD)          '4xnas1
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 14, &H5BE, C_NBMap.E_ObjSize.ND_XWORD)          '4xnas2
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 15, &H5BF, C_NBMap.E_ObjSize.ND_XWORD)          '4xnasw

        '5)InitialisierungSignalData-Transferblock
        Map.setMaxIndex(C_NBMap.E_MainIndex.SCOPE_DATA, 64)  'ND3.1 style
        ' All 64 long entries use one address, and ReadScopeData splits each result into two
        ' samples to get SCPLEN = 128 points.
        For i As Integer = 1 To SCPLEN \ 2
            Map.setObj(C_NBMap.E_MainIndex.SCOPE_DATA, i, &HFF83, C_NBMap.E_ObjSize.ND_LONG)
        Next
    End Sub

    '************* Oszilloskop übertragen *****************

    Public Sub MainTimerTick()
        ' Each call processes one block, chosen by ScopeUpdate; bScopeDataValid is set only after
        ' a sample block has been unpacked.
        If Map.isValid(C_NBMap.E_MainIndex.SCOPE) And ScopeUpdate = E_SC_UPATE.PARAM_UPDATE Then
            ParamUpdateScope()
        ElseIf Map.isValid(C_NBMap.E_MainIndex.SCOPE_DATA) And ScopeUpdate = E_SC_UPATE.PIC_UPDATE Then
            ReadScopeData()
            bScopeDataValid = True
        End If
        ' This uses ScopeSend as the processing above just left it, so a state change made there
        ' takes effect on the request in the same call.
        Select Case ScopeSend
            Case E_SEND_CMD.PARAM_VAR                                                   'Parameter lesen
                Map.send(C_NBMap.E_MainIndex.SCOPE, -1, -1)
            Case E_SEND_CMD.FIFO_VAR                                                    'FIFO lesen
                Map.send(C_NBMap.E_MainIndex.SCOPE_DATA, -1, -1)
        End Select
    End Sub

    '***************** Scope ND4.0 Update *************************

    Public Sub ParamUpdateScope()

        ' Runs on each parameter tick: it rewrites the channel sources, advances the capture state
        ' and, when stopped and visible, writes a new start command.
        Dim iCommand As Integer                         'Command-Register
        Dim su As Integer = 0
        Dim bSendOk As Boolean = True
        Dim csp As Integer
        Dim ssp As Integer, ssp1 As Integer, ssp2 As Integer
        Dim reh As Integer, reh_max As Integer
        Dim iInitMode As Integer

        'Parameter holen
        csp = Map.getData(C_NBMap.E_MainIndex.SCOPE, 1)                         'Sampling-Speicher Adresse
        iCommand = Map.getData(C_NBMap.E_MainIndex.SCOPE, 2)                    'Command
        iInitMode = Map.getData(C_NBMap.E_MainIndex.SCOPE, 3)                   'Start-Modus
        iSignal1 = Map.getData(C_NBMap.E_MainIndex.SCOPE, 4)                    'Kanal 1 Datenquelle
        iSignal2 = Map.getData(C_NBMap.E_MainIndex.SCOPE, 5)                    'Kanal 2 Datenquelle,
        iTriggerSignal = Map.getData(C_NBMap.E_MainIndex.SCOPE, 6)              'Datenquelle Level-Trigger
        iTimer0 = Map.getData(C_NBMap.E_MainIndex.SCOPE, 7)                     'Zeitbasis für Sampling
        reh = Map.getData(C_NBMap.E_MainIndex.SCOPE, 9)                         'Auflösung High
        reh_max = Map.getData(C_NBMap.E_MainIndex.SCOPE, 14)                    'Auflösung High max

        'Signale bestimmen
        iSignal1 = C_ParamPage.Dic.RegisterByName("nist", C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Adress                'Zusammenstellen der Signale über das Dic
        iSignal2 = C_ParamPage.Dic.RegisterByName("nist", C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Adress
        iTriggerSignal = C_ParamPage.Dic.RegisterByName("LageIst", C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Adress

        'Parameter einrichten
        ssp = SCPLEN
        csp = &H0
        sRegisterName1 = C_ParamPage.Dic.RegisterByAddress(iSignal1, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL).Name
        sRegisterName2 = C_ParamPage.Dic.RegisterByAddress(iSignal2, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL).Name
        sTriggerRegisterName = C_ParamPage.Dic.RegisterByAddress(iTriggerSignal, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL).Name
        ' Channel 1 gets the register address plus 1 and channel 2 the plain address; SetChannel
        ' uses the same +1 form for a 16-bit register with its box checked.
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 4, iSignal1 + 1)                   '3) Kanal1 und 2 bestimmen
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 5, iSignal2)
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 6, iTriggerSignal)
        ' Entry 8 receives the sample count of 128.
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 8, ssp)

        'Oszilloskop-Steuerung
        Select Case ScopeState
            Case E_SC_STATE.INIT                            'Scope-Modus initialisieren
                ' Bit &H80 of the start-mode byte (SCPLEN used as mask) makes the next tick fetch
                ' the sample block instead of the parameters.
                If (iInitMode And SCPLEN) Then             'Abbrechen: Ein neuer Messvorgang steht an
                    ScopeState = E_SC_STATE.REC_STOP        'Scope-Modus REC-STOP: Messdaten anzeigen
                    ScopeSend = E_SEND_CMD.FIFO_VAR         'Senden: FIFO-Variable ausfüllern (nur Transfer-Block)
                    ScopeUpdate = E_SC_UPATE.PIC_UPDATE     'ScopeUpdate: Nur Bild
                Else
                    ScopeState = E_SC_STATE.REC_RUN         'Scope-Modus REC-RUN: Messdaten aktuell Auswerten
                    ScopeSend = E_SEND_CMD.PARAM_VAR        'Senden: Parameter-Variablen lesen
                    ScopeUpdate = E_SC_UPATE.PARAM_UPDATE   'ScopeUpdate: Ganzes Bild einschliesslich Param
                End If
            Case E_SC_STATE.REC_RUN            'Scope-Modus REC_RUN: Messdaten aktuell auswerten
                If (iInitMode And SCPLEN) Then             'Abbrechen: Ein neuer Messvorgang steht an
                    ScopeState = E_SC_STATE.REC_STOP        'Scope-Modus REC-STOP: Messdaten anzeigen
                    ScopeSend = E_SEND_CMD.FIFO_VAR         'Senden: FIFO-Variablen lesen (nur Transfer-Block)
                    ScopeUpdate = E_SC_UPATE.PIC_UPDATE     'ScopeUpdate: Nur Bild
                Else
                    ScopeSend = E_SEND_CMD.PARAM_VAR        'Senden: Parameter-Variablen lesen
                    ScopeUpdate = E_SC_UPATE.PARAM_UPDATE   'ScopeUpdate: Ganzes Bild einschliesslich Param
                    MyScope.ResetTriggerMark()              'Osci starten (Init)
                End If
            ' All three states fall back to reading parameters; a held scope stays in HOLD, so the
            ' start block below, which requires REC_STOP, is skipped.
            Case E_SC_STATE.REC_STOP, E_SC_STATE.HOLD, E_SC_STATE.Interrupted
                'E_SC_STATE.Interrupted same as E_SC_STATE.REC_STOP
                ScopeSend = E_SEND_CMD.PARAM_VAR            'Senden: Parameter-Variablen lesen
                ScopeUpdate = E_SC_UPATE.PARAM_UPDATE       'ScopeUpdate: Ganzes Bild einschliesslich Param
                If bScHold Then                            'Hold-Funktion
                    ScopeState = E_SC_STATE.HOLD
                End If
        End Select

        bTriggerSlope = bTriggerSlope

        'Trigger konfigurieren
        If bTriggerSlope Then
            MyScope.SetTriggerMode(WinScope.E_TriggerMode.AutoTrigger)      'Und Slope Definieren
        Else
            MyScope.SetTriggerMode(WinScope.E_TriggerMode.LevelTrigger)     'Und Slope Definieren
        End If
        MyScope.ResetTriggerMark()

        ' su stays 0 in this method, so TimeFakt row 0 (timer value 1) is displayed and written to
        ' entry 7; the clamps below keep su inside 0..8.
        MyScope.SetTimeBaseDisplay(TimeFakt(su).sTimeBaseName, TimeFakt(su).sFreqBaseName)
        MyScope.SetTriggerMode(WinScope.E_TriggerMode.LevelTrigger)
        MyScope.SetSignalEnable(1, True)
        MyScope.SetSignalEnable(2, False)
        MyScope.SetSignalEnable(5, True)
        ' Index 5 gives gain 32 for the time plot and index 3 gives 8 for the frequency plot;
        ' GetSignalLegend12 uses the same index 5 for its per-division text.
        MyScope.SetYResolutionAtTime(GainFakt(5).iGainVal)              'Neu 5
        MyScope.SetYResolutionAtFreq(GainFakt(3).iGainVal)              'Neu

        '********* Dialog öffnen (Umschalten eines Registers) *************
        Dim sLegend1 As String = ""
        Dim sLegend2 As String = ""

        GetSignalLegend12(sLegend1, sLegend2)
        MyScope.SetSignalName(1, sLegend1)
        MyScope.SetSignalName(2, sLegend2)        'Nur zum testen
        ' Entry 6 is rewritten with the trigger register address plus 1, which replaces the plain
        ' address written earlier in this method.
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 6, C_ParamPage.Dic.RegisterByName(sTriggerRegisterName, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Adress + 1)         'Zusammenstellen der Signale Kanal 3

        '********* Geschwindigkeit einstellen *****************
        If su < 0 Then su = 0
        If su >= TimeFakt.Length Then su = TimeFakt.Length - 1
        MyScope.SetTimeBaseDisplay(TimeFakt(su).sTimeBaseName, TimeFakt(su).sFreqBaseName)
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 7, TimeFakt(su).iTimerVal)       '7)Timer0 einstellen

        '********* Aufzeichnung stoppen *************************
        CB_Hold.Checked = bScHold               'Visuelle Anzeige
        MyScope.SetHoldDisplay(CB_Hold.Checked) 'Anzeige anpassen

        '********** Aufzeichnung starten **********************

        If ScopeState = E_SC_STATE.REC_STOP And ScopeUpdate = E_SC_UPATE.PARAM_UPDATE And
           ScopeSend = E_SEND_CMD.PARAM_VAR And MyScope.Visible() Then 'Sampling starten
            ScopeState = E_SC_STATE.INIT                'Scope-Zustand REC-STOP
            If bTrigger Then
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 2, 0)                            'Initialisierungsmode++ auf 0 um Triggerbyte update zu verhindetn
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 1, SCPLEN)                       'Scope-Mode auf Multiple-FIFO-Transfer
                ' And binds tighter than Or, so this is (mode And &H1F) Or &H40; for example, mode
                ' &HFF becomes &H5F, and entry 1 has just received 128.
                iInitMode = iInitMode And &H1F Or &H40            'Choose Single Trigger
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 3, iInitMode)                    'Scope-Command eintragen

            Else
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 2, 0)                            'Initialisierungsmode++ auf 0 um Triggerbyte update zu verhindetn
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 1, SCPLEN - 1)

                ' Bits 0..4 are kept and &H20 is set, then bit &H10 follows bTriggerSlope; for
                ' example, &H0A gives &H3A with the slope flag set and &H2A without it, while
                ' entry 1 receives 127.
                iInitMode = iInitMode And &H1F Or &H20            'Choose Auto Trigger
                If bTriggerSlope Then
                    iInitMode = iInitMode Or &H10
                Else
                    iInitMode = iInitMode And &HFFFFFFEF
                End If
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 3, iInitMode)                    'Scope-Command eintragen
            End If
        End If

        ' Reached after a hold change when the scope is not held, because the Select left
        ' Interrupted unchanged: the state goes to REC_STOP and the mode gets bit &H80, so a later
        ' call starts capturing again.
        If ScopeState = E_SC_STATE.Interrupted And ScopeUpdate = E_SC_UPATE.PARAM_UPDATE And
             ScopeSend = E_SEND_CMD.PARAM_VAR And MyScope.Visible() Then 'Sampling starten
            ScopeState = E_SC_STATE.REC_STOP                'Scope-Zustand REC-STOP
            iInitMode = iInitMode Or SCPLEN              'Choose Single Trigger
            Map.setData(C_NBMap.E_MainIndex.SCOPE, 3, iInitMode)
        End If

        'Bild aktuallisieren
        MyScope.UpdateScreen()

    End Sub

    ''' <summary>
    ''' Resolves a combo box choice to a register address and writes it as channel source (entry
    ''' Channel) and trigger source (entry Channel + 6); the "---" placeholder means an unknown name
    ''' and restores sOldSelection without writing anything.
    ''' </summary>
    Private Sub SetChannel(ByRef cbComboBox As ComboBox, ByVal Channel As Integer, ByRef cbCheckBox As CheckBox)
        Dim iSignal As Integer
        Dim ach As C_Dictionary.RegisterDefinition
        '******* Dialog Öffnen ?? *********

        If cbComboBox.SelectedItem.ToString() = "..." Then          '!! CompareString muss stimmein, Hochkommas eintragen
            If C_ParamPage.Dic.DiaReg.ShowDialog(sOldSelection) = DialogResult.OK Then
                Dim s As String = C_ParamPage.Dic.DiaReg.Selection.Name
                If s <> "---" Then
                    If cbComboBox.Items.Contains(s) = False Then
                        cbComboBox.Items.Add(s)
                    End If
                    cbComboBox.SelectedItem = s
                Else
                    cbComboBox.SelectedItem = sOldSelection
                    Exit Sub                                    'Abbrechen, sonst update
                End If
            End If
        End If
        ' The lookup uses the box text, which after the dialog is the chosen name; an unknown name
        ' is removed from the list before the old entry is restored.
        ach = C_ParamPage.Dic.RegisterByName(cbComboBox.Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
        If ach.Name = "---" Then
            cbComboBox.Items.Remove(cbComboBox.SelectedItem)
            cbComboBox.SelectedItem = sOldSelection
            Exit Sub                                    'Abbrechen, sonst update
        End If

        ' The +1 address is used only for a 16-bit register with the box checked; for example,
        ' address &H100 becomes &H101.
        If cbCheckBox.Checked And ach.RegSize() = 16 Then
            iSignal = ach.Adress + 1
        Else
            iSignal = ach.Adress
        End If
        Map.setData(C_NBMap.E_MainIndex.SCOPE, Channel, iSignal)
        Map.setData(C_NBMap.E_MainIndex.SCOPE, Channel + 6, iSignal)  'Signale Trigger
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 13, &H8000)
    End Sub

    ''' <summary>
    ''' Clamps the index to 0..13, so -3 gives gain 1 and 20 gives gain 8192.
    ''' </summary>
    Private Sub SetYResolutionAtFreq(ByVal index As Integer)
        If index < 0 Then index = 0
        If index >= GainFakt.Length Then index = GainFakt.Length - 1
        MyScope.SetYResolutionAtFreq(GainFakt(index).iGainVal)
    End Sub

    ''' <summary>
    ''' Works the other way from SetChannel: it finds the register for an address, trying address -
    ''' 1 when that fails so the +1 form of a 16-bit register maps back to it, then sets the byte
    ''' box and selects the name.
    ''' </summary>
    Public Sub GetSignalByAddr(ByVal iAddr As Integer, ByRef cbComboBox As ComboBox, ByRef cbCheckBox As CheckBox, Optional ByRef cbCheckBox2 As CheckBox = Nothing)
        Dim r As C_Dictionary.RegisterDefinition

        r = C_ParamPage.Dic.RegisterByAddress(iAddr, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE)
        If r.Name = "---" Then
            r = C_ParamPage.Dic.RegisterByAddress(iAddr - 1, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE)
        End If

        ' When a second box is given and checked, the byte box is disabled; otherwise an odd
        ' address checks it, so &H101 is checked and &H100 is not.
        If r.RegSize = 16 Then
            If (cbCheckBox2 IsNot Nothing) Then
                cbCheckBox2.Enabled = True
                If cbCheckBox2.Checked Then
                    cbCheckBox.Enabled = False
                Else
                    cbCheckBox.Enabled = True
                    If iAddr Mod 2 = 1 Then
                        cbCheckBox.Checked = True
                    Else
                        cbCheckBox.Checked = False
                    End If
                End If
            Else
                cbCheckBox.Enabled = True
                If iAddr Mod 2 = 1 Then
                    cbCheckBox.Checked = True
                Else
                    cbCheckBox.Checked = False
                End If
            End If
        Else
            ' Registers that are not 16-bit have no byte choice, so both boxes are cleared and
            ' disabled.
            cbCheckBox.Checked = False
            cbCheckBox.Enabled = False
            If (cbCheckBox2 IsNot Nothing) Then
                cbCheckBox2.Checked = False
                cbCheckBox2.Enabled = False
            End If
        End If

        Dim sName As String = r.Name
        If sName <> "---" Then                              'Nicht ein User-Register ?
            If cbComboBox.Items.Contains(sName) = False Then
                cbComboBox.Items.Add(sName)
            End If
            cbComboBox.SelectedItem = sName
        Else                                                'Bei USER-Register no function
            ' An address with no register, even after the -1 retry, selects the "Sollwert" entry.
            cbComboBox.SelectedItem = "Sollwert"
        End If
    End Sub
    '****************** Scope ND4.0 Data update *************

    Private Sub ReadScopeData()
        ' Unpacks the 64 transfer words into 128 samples and passes them to the scope with the
        ' data types of both channel registers; channels 3 and 4 get whatever type the dictionary
        ' returns for "---".
        Dim ind As Integer

        For ind = 1 To SCPLEN \ 2
            ScopeDataND31Style(ind) = Map.getData(C_NBMap.E_MainIndex.SCOPE_DATA, ind) And &HFFFFFFFF 'Messwerte holen
        Next
        For ind = 1 To SCPLEN \ 2
            ' Each word yields two samples: its upper half kept in place, then its lower half
            ' shifted up by 16; for example, &H12345678 gives &H12340000 then &H56780000.
            ScopeDataND40Style(ind * 2 - 1 + 0) = (ScopeDataND31Style(ind) And &HFFFF0000)     'IN31.0
            ScopeDataND40Style(ind * 2 + 0) = (ScopeDataND31Style(ind) And &HFFFF) << 16       'IN31.1
        Next

        MyScope.SetSignalData(ScopeDataND40Style, C_ParamPage.Dic.RegisterByName(sRegisterName1.ToString(), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type, C_ParamPage.Dic.RegisterByName(sRegisterName2.ToString(), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type, C_ParamPage.Dic.RegisterByName("---", C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type, C_ParamPage.Dic.RegisterByName("---", C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type)
        ' Returning to parameter mode here lets MainTimerTick request the SCOPE block in the same
        ' call, which restarts the capture cycle.
        ScopeState = E_SC_STATE.REC_STOP                'End
        ScopeUpdate = E_SC_UPATE.PARAM_UPDATE           'Sollte immer aufzeichnen
        ScopeSend = E_SEND_CMD.PARAM_VAR                'Sollte immer aufzeichnen
    End Sub

    ''' <summary>
    ''' Builds header lines, then 128 time rows, then 4096 frequency rows; cells are separated by
    ''' tabs and each line ends with CR LF.
    ''' </summary>
    Private Function ExportDataToString() As String
        Dim s As String = String.Empty
        Dim st As String = vbTab
        Dim rt As String = vbCrLf
        Dim calc As Double
        Dim d1_type As C_Dictionary.E_DataType
        Dim d2_type As C_Dictionary.E_DataType
        Dim x(SCPLEN - 1) As Integer
        Dim y(SCPLEN - 1) As Integer
        Dim z(SCPLEN - 1) As Integer
        Dim w(SCPLEN - 1) As Integer
        Dim ind As Integer
        Dim plotdata As Double()
        Dim legend(4) As String                             'Legende absichern
        Dim time_step As Double
        Dim freq_step As Double
        Dim idx As Integer
        Dim flimit(4096) As Integer

        '*************** Messdaten holen **************************
        For ind = 0 To SCPLEN - 1
            x(ind) = 0
            y(ind) = 0
            z(ind) = 0
            w(ind) = 0
        Next
        ' plotdata has indices 0..2048, and the spectrum loop below reads 0..2047; flimit has
        ' 0..4096, and 0..4095 are written out.
        ReDim plotdata(4096 \ 2)
        MyScope.GetPlottedData(x, y, z, w, plotdata, flimit)    'messwerte in FIFO-Array
        calc = 1
        freq_step = 1
        ' calc is milliseconds per sample and freq_step is Hz per spectrum bin: timer value 1
        ' gives 0.1024 ms and 1 / (0.0001024 × 4096) ≈ 2.384 Hz, and timer value 10 gives 1.024 ms
        ' and ≈ 0.238 Hz.
        For idx = 0 To TimeFakt.Length - 1
            If iTimer0 = TimeFakt(idx).iTimerVal Then
                calc = (TimeFakt(idx).iTimerVal * 0.1024)
                freq_step = 1 / ((TimeFakt(idx).iTimerVal * 0.0001024) * 4096)
                Exit For
            End If
        Next
        d1_type = C_ParamPage.Dic.RegisterByName(sRegisterName1.ToString(), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type
        d2_type = C_ParamPage.Dic.RegisterByName(sRegisterName2.ToString(), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Type

        '************** Konvertieren in String *********************
        s = "Evteza GmbH (c)" & rt
        s &= "Recorded on:  " & Today.ToLongDateString() & "  " & TimeString & rt
        s &= "Time Base :  " & TimeFakt(idx).sTimeBaseName & rt
        s &= "Ch1 (Type) :  " & sRegisterName1.ToString() & "  (" & d1_type.ToString() & ")" & rt
        s &= "Ch2 (Type) :  " & sRegisterName2.ToString() & "  (" & d2_type.ToString() & ")" & rt
        s &= rt
        ' b16Bit writes one channel; otherwise x and y from GetPlottedData fill channels 1 and 2.
        ' For example, row 10 at timer value 1 starts with 1.02 (10 × 0.1024), with the decimal
        ' separator of the current culture.
        If (b16Bit) Then
            s &= "16 Bits Data" & rt
            s &= "Time [ms] " & st & FeldTitle(sRegisterName1.ToString(), d1_type) & rt
            For ind = 0 To SCPLEN - 1
                s &= (ind * calc).ToString("0.00") & st & ValueToString(x(ind), d1_type) & rt
            Next
        Else
            s &= "8 Bits Data" & rt
            s &= "Time [ms] " & st & FeldTitle(sRegisterName1.ToString(), d1_type) & st & FeldTitle(sRegisterName2.ToString(), d2_type) & rt
            For ind = 0 To SCPLEN - 1
                s &= (ind * calc).ToString("0.00") & st & ValueToString(x(ind), d1_type) & st & ValueToString(y(ind), d2_type) & rt
            Next
        End If
        s &= "Frequenz base :  " & TimeFakt(idx).sFreqBaseName & rt
        s &= "Freq [Hz] " & st & FeldTitle(sRegisterName1.ToString(), d1_type) & rt
        ' Rows 0..2047 carry spectrum values and rows 2048..4095 a fixed 0.0, while flimit is
        ' written for all 4096 rows.
        For ind = 0 To SCPLEN * 16 - 1
            s &= (ind * freq_step).ToString("0.00") & st & plotdata(ind).ToString("0.00") & st & flimit(ind).ToString() & rt  '/Fmax
        Next
        For ind = SCPLEN * 16 To SCPLEN * 32 - 1
            s &= (ind * freq_step).ToString("0.00") & st & "0.0" & st & flimit(ind).ToString() & rt  '/Fmax
        Next
        '**********************************************************
        Return s
    End Function

    ''' <summary>
    ''' Bit types become eight tab-separated 0/1 cells, bit 0 first, so 5 gives 1,0,1,0,0,0,0,0; the
    ''' listed numeric types give the plain decimal, and any other type gives an empty cell.
    ''' </summary>
    Private Function ValueToString(ByVal iVal As Integer, ByVal DataType As C_Dictionary.E_DataType) As String
        Dim i As Integer

        Select Case DataType
            Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                Dim s As String = String.Empty
                Dim st As String = vbTab
                For i = 0 To 7
                    ' A nonzero result of the And converts to True, so this tests the single bit
                    ' i.
                    If iVal And CInt(2 ^ i) Then
                        s = s & "1"
                    Else
                        s = s & "0"
                    End If
                    If i < 7 Then s = s & st
                Next
                Return s
            Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32, C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                Return iVal.ToString("0")
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Produces the column headers that match ValueToString cell for cell, so "nist" with BIT8
    ''' gives nist_Bit0 through nist_Bit7.
    ''' </summary>
    Private Function FeldTitle(ByVal sName As String, ByVal DataType As C_Dictionary.E_DataType) As String
        Dim i As Integer

        Select Case DataType
            Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                Dim s As String = String.Empty
                Dim st As String = vbTab
                For i = 0 To 7
                    s &= sName & "_Bit" & i.ToString("0")
                    If i < 7 Then s = s & st
                Next
                Return s
            Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32, C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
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

    Private Function IsOpenWinScope() As Boolean
        ' ParamDo command 3 and the capture start condition in ParamUpdateScope both depend on
        ' this visibility.
        Return MyScope.Visible()
    End Function

    '***************** Hold Setzen *************************

    Private Sub CB_Hold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Hold.Click
        ' Ignored while the page is inactive; otherwise the state becomes Interrupted, so the next
        ' ParamUpdateScope either holds (box checked) or restarts capturing.
        If PageActiveFlag Then
            ScopeState = E_SC_STATE.Interrupted
            bScHold = CB_Hold.Checked
            MyScope.SetHoldDisplay(bScHold)
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds both legends through GetSignalLegend12, which scales with GainFakt(5), then clamps
    ''' the index to 0..13 and sends its gain to the time plot.
    ''' </summary>
    Private Sub SetYResolutionAtTime(ByVal index As Integer)
        Dim sLegend(4) As String

        sLegend(1) = ""
        sLegend(2) = ""
        sLegend(3) = ""
        sLegend(4) = ""
        GetSignalLegend12(sLegend(1), sLegend(2))
        MyScope.SetSignalName(1, sLegend(1))
        MyScope.SetSignalName(2, sLegend(2))
        If index < 0 Then index = 0
        If index >= GainFakt.Length Then index = GainFakt.Length - 1
        MyScope.SetYResolutionAtTime(GainFakt(index).iGainVal)
    End Sub

    ''' <summary>
    ''' Builds "name      [value / Div]" from gain 32. For a 16-bit register, channel 1 uses 32
    ''' unless neither b16Bit nor bLupe1 is set, and channel 2 uses 32 × 256 = 8192 while bLupe2 is
    ''' False.
    ''' </summary>
    Private Sub GetSignalLegend12(ByRef sSig1 As String, ByRef sSig2 As String)
        Dim lg As Long
        Dim gv As Long
        Dim ad As C_Dictionary.RegisterDefinition
        Dim sTemp As String = "      "
        Dim s As String

        lg = GainFakt(5).iGainVal
        ad = C_ParamPage.Dic.RegisterByName(sRegisterName1.ToString(), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
        If ad.RegSize = 16 Then
            If b16Bit Then          'Ganze 16-Bit Achse
                gv = lg
            ElseIf (bLupe1) Then            'low byte ist aktiv
                gv = lg
            Else                            'high byte ist aktiv
                gv = lg * 256
            End If
        Else
            gv = lg
        End If
        s = sRegisterName1.ToString() & sTemp & "[" & gv.ToString() & " / Div]"
        sSig1 = s

        If b16Bit Then
            sSig2 = sSig1
        Else
            ad = C_ParamPage.Dic.RegisterByName(sRegisterName2.ToString(), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
            If ad.RegSize = 16 Then
                If bLupe2 Then
                    gv = lg
                Else
                    gv = lg * 256
                End If
            Else
                gv = lg
            End If
            s = sRegisterName2.ToString() & sTemp & "[" & gv.ToString() & " / Div]"
            sSig2 = s
        End If
    End Sub

    Private Sub BN_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Copy.Click
        ' Copy runs only while the page reports itself active.
        If isActive() Then
            Copy()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Runs one step per call of a state machine held in iStepDisplay: 0 idle, 1 start, 2
    ''' initialize, 3..4 wait for speed, 50..55 sweep iRSTD with iSOFF rising, 56..65 sweep iRCTD
    ''' with iCOFF fixed, 100..103 final capture, 999 write results and return to 0.
    ''' </summary>
    Private Sub ResolverTuning()
        Dim inager As Integer
        Dim i As Integer
        Dim is16Bit As Double

        PB_Progress.Minimum = 0
        ' 2 × (20 - 4) + 1 = 33; the value is clamped before assignment, so a stale iProgress
        ' cannot raise an out-of-range error.
        PB_Progress.Maximum = 2 * (RxDT_MAX_VALUE - RxDT_MIN_VALUE) + 1

        If iProgress < PB_Progress.Minimum Then iProgress = PB_Progress.Minimum
        If iProgress > PB_Progress.Maximum Then iProgress = PB_Progress.Maximum
        PB_Progress.Value = iProgress

        ' Bit &H80 of the feedback byte selects the scale factor; for the first button, 0.894068 ×
        ' 6144 ≈ 5493.2 and 0.223517 × 6144 ≈ 1373.3.
        If (iFeedback And &H80) = &H80 Then
            is16Bit = 0.894068
        Else
            is16Bit = 0.223517
        End If

        RB_SpeedSelection1.Text = (is16Bit * 6144.0).ToString("0.0")
        RB_SpeedSelection2.Text = (is16Bit * 3072.0).ToString("0.0")
        RB_SpeedSelection3.Text = (is16Bit * 1536.0).ToString("0.0")

        ' While idle, the speed choice is open and the working values track the device; once a
        ' sweep runs, only the abort box is enabled.
        If iStepDisplay = 0 Then
            CB_AutoAbort.Enabled = False
            RB_SpeedSelection1.Enabled = True
            RB_SpeedSelection2.Enabled = True
            RB_SpeedSelection3.Enabled = True
            iRSTD = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)            'Obj. 2DF0, SW 25.3 [F_RxDT]
            iRCTD = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)            'Obj. 2DF2, SW 25.4 [F_RxCT]
            ' Entry 12 packs both offsets: the upper 16 bits go to iSOFF and the lower 16 to
            ' iCOFF, so &H00340050 gives &H34 and &H50.
            iSOFF = (Map.getData(C_NBMap.E_MainIndex.LOCAL, 12) >> 16) And &HFFFF      'Obj. 2DF8, SW 25.6 [F_xOFF]
            iCOFF = Map.getData(C_NBMap.E_MainIndex.LOCAL, 12) And &HFFFF              'Obj. 2DF8, SW 25.6 [F_xOFF]
        Else
            CB_AutoAbort.Enabled = True
            RB_SpeedSelection1.Enabled = False
            RB_SpeedSelection2.Enabled = False
            RB_SpeedSelection3.Enabled = False
        End If
        TB_RSTD.Text = iRSTD.ToString("D")
        TB_RCTD.Text = iRCTD.ToString("D")
        TB_SOFF.Text = "0x" & iSOFF.ToString("X")
        TB_COFF.Text = "0x" & iCOFF.ToString("X")

        ' Reset on every idle call before the speed choice divides it, so repeated calls do not
        ' keep halving it.
        If iStepDisplay = 0 Then iFrequenzStepOfSpeed = 3072 \ 16
        Select Case iStepDisplay
            Case 0
                ' With no button checked, speed 0 and bin 1 are used.
                If RB_SpeedSelection1.Checked Then
                    iSpeedForTuning = 6144
                ElseIf RB_SpeedSelection2.Checked Then
                    iSpeedForTuning = 3072
                    iFrequenzStepOfSpeed = iFrequenzStepOfSpeed \ 2
                ElseIf RB_SpeedSelection3.Checked Then
                    iSpeedForTuning = 1536
                    iFrequenzStepOfSpeed = iFrequenzStepOfSpeed \ 4
                Else
                    iSpeedForTuning = 0
                    iFrequenzStepOfSpeed = 1
                End If
                Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)                       ' HARMONIC DISPLAY
                TB_FreqStep.ReadOnly = False
            Case 1  ' Start the tuning
                ' Only resets the display and releases hold; setting Interrupted makes the scope
                ' resume capturing before the sweep begins.
                iStepDisplay = iStepDisplay + 1
                iProgress = 0
                Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, 255)
                bScHold = False
                ScopeState = E_SC_STATE.Interrupted
                MyScope.SetHoldDisplay(bScHold)
                TB_Harmonic1.Text = "---"
                TB_Harmonic2.Text = "---"
                TB_Harmonic3.Text = "---"
                TB_Harmonic4.Text = "---"
                TB_Harmonic5.Text = "---"
                TB_FreqStep.ReadOnly = True

            Case 2  'ARB 1.2 Init
                ' Clears the delay results; every index that steps 55 and 65 compare is rewritten
                ' during the pass before it.
                For i = 0 To RxDT_MAX_VALUE
                    dRxDTValue(i) = 0.0
                Next
                ' The sweep starts at delay 4 with both offsets at &H30, so entry 12 receives
                ' (&H30 << 16) + &H30 = &H00300030 and entry 1 the chosen tuning speed.
                iRSTD = RxDT_MIN_VALUE
                iRCTD = &HC
                iSOFF = xOFF_MIN_VALUE
                iCOFF = xOFF_MIN_VALUE
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, 0)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, iSOFF)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, 0)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 11, iCOFF)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 12, ((iSOFF << 16) + iCOFF))
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, iSpeedForTuning)      'Obj. A0E2, SW 51.0 [NSTD_MO1]
                ' Clears bits 0 and 7 of the control word along with every bit above 6; step 999
                ' and an abort set bits 0 and 7 again.
                Map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, iControl And &H7E)      ' Umschaltung auf canonical drive
                iStepDisplay = iStepDisplay + 1
            Case 3 'Warten bis Speed erreicht
                If insoll = iSollwert Then
                    iStepDisplay = iStepDisplay + 1
                End If
            Case 4  'START SAMPLING
                ' Once the difference is at most 19, the current values are written and the sweep
                ' loop at step 50 begins.
                If Math.Abs(insoll - inist) < 20 Then
                    iStepDisplay = iStepDisplay + 1
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iRSTD)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iRCTD)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, iRSTD)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, iRCTD)

                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, iSOFF)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 11, iCOFF)
                    iStepDisplay = 50

                End If
            ' Each sweep point writes the values and clears the flag; steps 51 and 52 each consume
            ' one capture and step 53 analyses the third, so two captures after each change are
            ' discarded.
            Case 50
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, iSOFF)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 11, iCOFF)
                bScopeDataValid = False
                iStepDisplay = iStepDisplay + 1
            Case 51
                If bScopeDataValid Then
                    bScopeDataValid = False
                    iStepDisplay = iStepDisplay + 1
                End If
            Case 52
                If bScopeDataValid Then
                    bScopeDataValid = False
                    iStepDisplay = iStepDisplay + 1
                End If
            Case 53  'HARMONIC ANALYSIS
                If bScopeDataValid Then
                    FrequenzReport()

                    ' The fundamental is filed under the offset index and the second harmonic
                    ' under the delay; for example, iSOFF &H38 with iRSTD 6 stores to
                    ' dxOFFValue(14) and dRxDTValue(6).
                    dxOFFValue(iSOFF \ xOFF_STEP) = dharmonic(1)
                    dRxDTValue(iRSTD) = dharmonic(2)
                    iStepDisplay = iStepDisplay + 1
                End If
            Case 54 ' Increment Result and compare RSTD
                ' Ends after delay 20; each of the 16 increments raises the delay by 1 and iSOFF
                ' by 4, makes iCOFF follow iSOFF, and advances the progress bar.
                If iRSTD >= RxDT_MAX_VALUE Then
                    iStepDisplay = iStepDisplay + 1
                Else
                    iStepDisplay = 50
                    iRSTD = iRSTD + RxDT_STEP
                    iSOFF = iSOFF + xOFF_STEP
                    iCOFF = iSOFF
                    iProgress = iProgress + 1
                End If
            Case 55
                Dim dMaxValueT0 As Double

                dMaxValueT0 = 100.0
                ' Scans delays 4..20. The compare is strict, so the first of equal values wins.
                ' Starting at 100.0 means that if every stored value is 100 or more, iRSTD keeps
                ' its current value.
                For inager = RxDT_MIN_VALUE To RxDT_MAX_VALUE
                    If dMaxValueT0 > dRxDTValue(inager) Then
                        dMaxValueT0 = dRxDTValue(inager)
                        iRSTD = inager
                    End If
                Next

                dMaxValueT0 = 100.0
                ' Scans indices 12..28 (&H30..&H70). The winner goes to iCOFF, which stays fixed
                ' during the second sweep.
                For inager = xOFF_MIN_VALUE \ xOFF_STEP To xOFF_MAX_VALUE \ xOFF_STEP
                    If dMaxValueT0 > dxOFFValue(inager) Then
                        dMaxValueT0 = dxOFFValue(inager)
                        iCOFF = inager * xOFF_STEP
                    End If
                Next

                ' The second pass starts iRCTD at 4 and iSOFF at &H30, while iRSTD and iCOFF keep
                ' the values just chosen.
                iRCTD = RxDT_MIN_VALUE
                iSOFF = xOFF_MIN_VALUE
                iStepDisplay = iStepDisplay + 1
            ' Writes the first-pass results and waits for one capture before the second pass
            ' starts.
            Case 56   ' UPDATE SEND PARAMETER for ARB 2.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, iSOFF)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 11, iCOFF)
                If bScopeDataValid Then
                    bScopeDataValid = False
                    iStepDisplay = 60
                End If

            Case 60
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, iSOFF)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 11, iCOFF)
                bScopeDataValid = False
                iStepDisplay = iStepDisplay + 1
            Case 61
                If bScopeDataValid Then
                    bScopeDataValid = False
                    iStepDisplay = iStepDisplay + 1
                End If
            Case 62
                If bScopeDataValid Then
                    bScopeDataValid = False
                    iStepDisplay = iStepDisplay + 1
                End If
            Case 63
                If bScopeDataValid Then
                    FrequenzReport()

                    dxOFFValue(iSOFF \ xOFF_STEP) = dharmonic(1)
                    ' The second pass files the second harmonic under iRCTD, overwriting
                    ' first-pass values at the same indices, while iSOFF again runs from &H30 to
                    ' &H70 with iCOFF held.
                    dRxDTValue(iRCTD) = dharmonic(2)
                    iStepDisplay = iStepDisplay + 1
                End If
            Case 64
                ' Mirrors step 54 for iRCTD; iCOFF is not changed in this pass.
                If iRCTD >= RxDT_MAX_VALUE Then
                    iStepDisplay = iStepDisplay + 1
                Else
                    iStepDisplay = 60
                    iRCTD = iRCTD + RxDT_STEP
                    iSOFF = iSOFF + xOFF_STEP
                    iProgress = iProgress + 1
                End If
            ' Selects the iRCTD with the smallest second-harmonic value and the offset with the
            ' smallest fundamental value as iSOFF, then writes all four values and the packed word
            ' before the final check.
            Case 65
                Dim dMaxValueT1 As Double

                dMaxValueT1 = 100.0
                For inager = RxDT_MIN_VALUE To RxDT_MAX_VALUE
                    If dMaxValueT1 > dRxDTValue(inager) Then
                        dMaxValueT1 = dRxDTValue(inager)
                        iRCTD = inager
                    End If
                Next

                dMaxValueT1 = 100.0
                For inager = xOFF_MIN_VALUE \ xOFF_STEP To xOFF_MAX_VALUE \ xOFF_STEP
                    If dMaxValueT1 > dxOFFValue(inager) Then
                        dMaxValueT1 = dxOFFValue(inager)
                        iSOFF = inager * xOFF_STEP
                    End If
                Next
                iStepDisplay = 100
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, iRCTD)

                Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, 0)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, iSOFF)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, 0)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 11, iCOFF)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 12, ((iSOFF << 16) + iCOFF))
            ' Writes the final values once more and clears the flag, so steps 101 and 102 discard
            ' two captures before step 103 measures.
            Case 100 ' SET ARB OFF
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, 0)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, iSOFF)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, 0)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 11, iCOFF)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 12, ((iSOFF << 16) + iCOFF))
                bScopeDataValid = False
                iStepDisplay = iStepDisplay + 1
            Case 101  'Update Scope SR 51.2
                If bScopeDataValid Then
                    bScopeDataValid = False
                    iStepDisplay = iStepDisplay + 1
                End If

            Case 102 ' DISPLAY RECORDING
                If bScopeDataValid Then
                    bScopeDataValid = False
                    iStepDisplay = iStepDisplay + 1
                End If
            ' Freezes the scope at the final capture and shows harmonics 1..5 with one decimal
            ' place.
            Case 103
                If bScopeDataValid Then
                    bScHold = True
                    ScopeState = E_SC_STATE.Interrupted
                    MyScope.SetHoldDisplay(bScHold)
                    FrequenzReport()
                    TB_Harmonic1.Text = dharmonic(1).ToString("0.0")
                    TB_Harmonic2.Text = dharmonic(2).ToString("0.0")
                    TB_Harmonic3.Text = dharmonic(3).ToString("0.0")
                    TB_Harmonic4.Text = dharmonic(4).ToString("0.0")
                    TB_Harmonic5.Text = dharmonic(5).ToString("0.0")
                    iStepDisplay = 999
                End If
            Case 999
                ' Writes the results a last time, returns to idle, flips the two boxes and sets
                ' bits 0 and 7 of the control word, the same as an abort.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, iRSTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, iRCTD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, 0)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, iSOFF)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, 0)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 11, iCOFF)

                Map.setData(C_NBMap.E_MainIndex.LOCAL, 12, ((iSOFF << 16) + iCOFF))
                iStepDisplay = 0
                CB_AutoStart.Checked = False
                CB_AutoAbort.Checked = True
                Map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, iControl Or &H81)

        End Select


    End Sub

    ''' <summary>
    ''' Pulls the plotted spectrum from the scope and samples it at multiples of
    ''' iFrequenzStepOfSpeed; with 192, harmonics 1..5 are bins 192, 384, 576, 768 and 960, all
    ''' inside the 0..2048 array.
    ''' </summary>
    Private Sub FrequenzReport()
        Dim i As Integer
        Dim z(SCPLEN - 1) As Integer
        Dim y(SCPLEN - 1) As Integer
        Dim x(SCPLEN - 1) As Integer
        Dim w(SCPLEN - 1) As Integer
        Dim plotdata() As Double
        Dim flimit(4096) As Integer

        ReDim plotdata(SCPLEN * 16)
        MyScope.GetPlottedData(z, y, x, w, plotdata, flimit)    'messwerte in FIFO-Array

        dharmonic(0) = plotdata(iFrequenzStepOfSpeed * 0)
        dharmonic(1) = plotdata(iFrequenzStepOfSpeed * 1)
        dharmonic(2) = plotdata(iFrequenzStepOfSpeed * 2)
        dharmonic(3) = plotdata(iFrequenzStepOfSpeed * 3)
        dharmonic(4) = plotdata(iFrequenzStepOfSpeed * 4)
        dharmonic(5) = plotdata(iFrequenzStepOfSpeed * 5)
    End Sub

    Private Sub CB_AutoStart_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_AutoStart.Click
        ' Works only from idle: it sets step 1, which ResolverTuning carries out on the next valid
        ' update, and clicking during a sweep does nothing.
        If iStepDisplay = 0 Then
            iStepDisplay = 1
            CB_AutoAbort.Checked = False
            CB_AutoStart.Checked = True
        End If
    End Sub

    Private Sub CB_AutoAbort_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_AutoAbort.Click
        ' Any running step returns to idle and the control word gets bits 0 and 7 set; the delay
        ' and offset values are not rewritten here, and idle step 0 reloads them from the device.
        If iStepDisplay > 0 Then
            iStepDisplay = 0
            CB_AutoStart.Checked = False
            CB_AutoAbort.Checked = True
            Map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, iControl Or &H81)
        End If
    End Sub

End Class
