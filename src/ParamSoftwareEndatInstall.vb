''' <summary>
''' Settings page that checks the hex file and writes it into device RAM in sub-blocks of 256
''' values. ParamUpdate drives each step. The page also switches the extension on or off.
''' </summary>
Public Class ParamSoftwareEndatInstall
    Inherits ND30Cfg.C_ParamPage

#Region "Inner Type"
    ''' <summary>
    ''' NotFalidFile is not a download step. It marks the error display after a failed file check.
    ''' </summary>
    Public Enum E_DownLoadState As Integer
        ReadPointer
        SwitchOffPnt
        WriteRAM
        RestorePointer
        NotFalidFile
    End Enum

    ''' <summary>
    ''' Holds one hex file entry. The end entry uses &amp;H10000 in both fields, a value beyond 16
    ''' bits.
    ''' </summary>
    Public Structure T_AddrData 'Typ passend zur HEX-Datei
        Dim Address As Integer
        Dim Data As Integer          '16 Bit Daten wie in der Hex-Datei
        Public Sub New(ByVal iAddr As Integer, ByVal iVal As Integer)
            Address = iAddr
            Data = iVal
        End Sub
    End Structure
#End Region

#Region "Member Declaration"
    Private m_MainTimer As Timer           'Timer-Objekt zeitverzögertes Lesen und Senden
    Private m_iFrInit As Integer           'DF_Freigabe0 einlesen, zunächst alle FR-Bits auf 0setzen
    Private m_iFrSPS As Integer            'DF_Freigabe1 einlesen, zunächst alle FR-Bits auf 0setzen
    Private m_iFr102us As Integer          'DF_Freigabe2 einlesen, zunächst alle FR-Bits auf 0setzen
    Private m_iFr512us As Integer          'DF_Freigabe3 einlesen, zunächst alle FR-Bits auf 0setzen
    Private m_iFr512usA As Integer         'DF_Freigabe4 einlesen, zunächst alle FR-Bits auf 0setzen
    Private m_iFr512usB As Integer         'DF_Freigabe5 einlesen, zunächst alle FR-Bits auf 0setzen
    Private m_iBank As Integer             'DF_LinAdrBank einlesen
    Private m_iFreigabe0 As Integer        'DF_Freigabe0 einlesen, Bit 2 = Flash aktiviert

    Private TimeCounter As Integer           'Zeitüberwachung beim Download
    Private TimeCounter2 As Integer
    Private m_bWaiting As Boolean            'Merker für Zeitverzögerung beim Schreiben aktiv
    Private m_sLoc As String                 'Verzeichnis + Dateiname der Download-Datei
    Private m_iBlock As Integer              'Wert des Parameters der zu übertragende Block
    Private m_iSubBlock As Integer           'Wert entspricht dem zu schreibenden Pufferblock
    Private DisplayTime As Integer = 3500    'Zeit in Millisekunden, die bei Fehler oder OK angezeigt wird
    Private DwnLdState As E_DownLoadState    'Status des Downloads
    ''' <summary>
    ''' WriteToRAM reads from index 1 on. Index 0 and the final end entry are never sent.
    ''' </summary>
    Private DownLoadBuffer(0) As T_AddrData  'Download Buffer (Betriebssystem)
    Private m_TotalDownLoad As Integer       'Gesamtanzahl der zu übertragenden Werte
    Private m_MaxSubBlock As Integer         'Anzahl der Pufferblöcke zu 256 Werten (entspricht beim Schreiben einem Block)

    Private Const MAX_VALUE_DOWN_LD As Integer = 256           'Anzahl der digitalen Werte pro Transferblock 
    ''' <summary>
    ''' 288 = 256 values plus 256 / 8 = 32 marker entries from WriteToRAM.
    ''' </summary>
    Private Const MAX_BLOCK_TRANSF As Integer = 288            'Anzahl der zu schreibenden digitalen Werte innerhalb des Pufferblocks
    Private m_iFileSize As Long                                'Grösse der Dateien
    Private BLOCK_TRANSF_TIME As Integer   'Die zu wartende Zeit für das Schreiben der Blöcke ist von der Dateigrösse abhängig

    Private MyMessageResource As System.Resources.ResourceManager     'Meldungstext-Datenquelle für Sprach-Umschaltung
    'Parameter für die Download-Überwachung
    Private m_iFileID1 As Integer   'File-ID 1 einlesen, zur Verifikation ins ND30 übertragenes Software-Paket
    Private m_iFileID2 As Integer   'File-ID 2 einlesen, zur Verifikation ins ND30 übertragenes Software-Paket
    Private m_iFileID3 As Integer   'File-ID 3 einlesen, zur Verifikation ins ND30 übertragenes Software-Paket
    Private m_iFileID4 As Integer   'File-ID 4 einlesen, zur Verifikation ins ND30 übertragenes Software-Paket
    Private m_iFileVer As Integer   'File-Version einlesen, zur Verifikation ins ND30 übertragenes Software-Paket
    Private m_iHwVersion As Integer 'Hardwareversion einlesen

    Private m_bIsTBmodify As Boolean
#End Region
#Region "Constructors"
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByRef t As Timer)
        MyBase.New(d, m)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        m_MainTimer = t   'übergebenen Timer merken
        ParamInit()       'Speicher für Eigennutzung instanzieren
    End Sub
#End Region
#Region "Methoden"
    ''' <summary>
    ''' Standardmethode - Liste und Zuweisung aller benötigten Parameter (Objektinstanzierung)
    ''' </summary>
    ''' <remarks>Die gesetzte Parameterliste stellt die Basis für Datenabruf und Datensenden dar</remarks>
    Public Overrides Sub ParamActive()
        ' Slots 2 and 3 use the same addresses as BackupPointers slots 1 and 4. ParamUpdate and
        ' CB_Activate_Click rely on this slot numbering.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 10)                                            'Max. 10 Parameter
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF07, C_NBMap.E_ObjSize.ND_BYTE)               'Lin. Adr. Bank
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFEA4, C_NBMap.E_ObjSize.ND_WORD)               'Frsw-Ptr8 Seite 0 Bank 0
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFEAE, C_NBMap.E_ObjSize.ND_WORD)               'Frsw-Ptr15 Seite 0 Bank 0
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &H3006, C_NBMap.E_ObjSize.ND_XWORD)              'File ID1
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &H3007, C_NBMap.E_ObjSize.ND_XWORD)              'File ID2
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &H3008, C_NBMap.E_ObjSize.ND_XWORD)              'File ID3
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &H3009, C_NBMap.E_ObjSize.ND_XWORD)              'File ID4
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &H300A, C_NBMap.E_ObjSize.ND_XWORD)              'File Version
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &HFE8B, C_NBMap.E_ObjSize.ND_BYTE)               'Version des Leistungssektionstyps (entspricht der Hardwareversion)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, &HFF3C, C_NBMap.E_ObjSize.ND_FLAG)              'DF_Freigabe0  (Bit 2 = Flash aktiviert)
        m_bIsTBmodify = False
        ' Stays disabled until ParamUpdate finds the ID words in RAM.
        CB_Activate.Enabled = False
        CB_Activate.Checked = False
        MyBase.ParamActive()
    End Sub
    ''' <summary>
    ''' Standardmethode - Sofortiges Löschen der zum Seitenabruf benötigten Parameter (Objektlöschung)
    ''' </summary>
    ''' <remarks>Die Objektliste wird gelöscht, dadurch Freier Speicherplatz für neue Seite</remarks>
    Public Overrides Sub ParamDeactive()
        'alle Download-Prozesse stoppen
        m_bWaiting = False
        'alle Parameter löschen
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)

        'alle Timer-Variablen zurücksetzen
        TimeCounter = 0
        TimeCounter2 = 0

        'alle GUI-Elemente zurücksetzen
        PB_Install.Value = PB_Install.Minimum
        AllButtonEnable(True)
        AllHide()

        'das Flag löschen
        m_bIsTBmodify = False
        MyBase.ParamDeactive()
    End Sub
    ''' <summary>
    ''' Standardmethode - Update der Anzeige mit neuen Werten 
    ''' </summary>
    ''' <remarks>Die Methode wird zyklisch aufgerufen und darf nicht blockieren</remarks>
    Public Overrides Function ParamUpdate() As Boolean
        'Update der lokalen Parameter
        If (Map.isValid(C_NBMap.E_MainIndex.LOCAL)) Then
            m_iBank = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)          'DF_LinAdrBank einlesen
            Dim iFrswPtr15 As Integer
            Dim iFrswPtr8 As Integer = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)       'DF_Pointer8 einlesen
            iFrswPtr15 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)      'DF_Pointer15 einlesen
            m_iFileID1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)       'File-ID 1 einlesen
            m_iFileID2 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)       'File-ID 2 einlesen
            m_iFileID3 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)       'File-ID 3 einlesen
            m_iFileID4 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)       'File-ID 4 einlesen
            m_iFileVer = Map.getData(C_NBMap.E_MainIndex.LOCAL, 8)       'DF_FileVer einlesen
            m_iHwVersion = Dic.My_SHLR(Map.getData(C_NBMap.E_MainIndex.LOCAL, 9), 4)    'Hardwareversion einlesen
            m_iFreigabe0 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 10)    'DF_Freigabe0 getestet (Bit-Enable's)

            'OK nur aktivierbar, wenn der richtige Software ins ND30 geladen wurde
            If (IsCorrectProgInRam() And AllButtonState()) Then                                                                                  'richtiger EnDat-Hex-File ist im ND30-RAM geladen       
                CB_Activate.Enabled = True
                LB_EndatSwVersion.Text = GetFileVersion(m_iFileVer)
                ' Checked only for exactly the combination CB_Activate_Click writes on activation:
                ' bank &H60, pointers &HD000 and &HD006, and bit 2 of DF_Freigabe0. Pointers set
                ' to &H1EA by deactivation show Unchecked. Correct pointers with another bank or
                ' bit 2 clear show Indeterminate.
                If (m_iBank = &H60 And iFrswPtr8 = &HD000 And iFrswPtr15 = &HD006 And (m_iFreigabe0 And &H4) <> 0) Then  'nur im entspechenden Fall dürfen die Zustände übernommen werden
                    CB_Activate.CheckState = CheckState.Checked
                    'Wenn falsche Werte aktiv sind, identifizieren
                ElseIf (iFrswPtr15 <> &HD006 Or iFrswPtr8 <> &HD000) Then
                    CB_Activate.CheckState = CheckState.Unchecked
                Else
                    CB_Activate.CheckState = CheckState.Indeterminate
                End If
            Else
                CB_Activate.Enabled = False
                CB_Activate.CheckState = CheckState.Unchecked
                LB_EndatSwVersion.Text = String.Empty
            End If
        End If
        'Download laufend - nur Statusauswertung
        If (m_bWaiting) Then
            ' A failed file check also sets m_bWaiting, so this branch shows the DataInValid text
            ' for DisplayTime. It then resets the state to ReadPointer for the next try.
            If (DwnLdState = E_DownLoadState.NotFalidFile) Then
                'Fehlerfall, Text zurücksetzen
                TimeCounter2 += m_MainTimer.Interval
                AllButtonEnable(False)
                If (TimeCounter2 > DisplayTime) Then
                    AllHide()
                    m_bWaiting = False

                    'die Fortschrittsanzeige zurücksetzen
                    PB_Install.Value = PB_Install.Minimum

                    'den ersten Download-Schritt setzen
                    DwnLdState = E_DownLoadState.ReadPointer
                    AllButtonEnable(True)
                End If
            ElseIf (Map.isValid(C_NBMap.E_MainIndex.LOCAL_DATA) And LB_InstalMsg.Text <> MyMessageResource.GetString("LD_Error")) Then
                'Operation in Abhängigkeit von den übertragenen Daten ausführen
                AfterValid()
            Else
                ' Once LD_Error is shown, the ElseIf above never picks AfterValid again. This path
                ' keeps running until the error display ends, even if LOCAL_DATA turns valid.
                DuringNotValid()
            End If
        Else
            'alle Elemente freigeben
            AllButtonEnable(True)
        End If
        Return True
    End Function

#End Region

#Region "ModulMethods"

    Private Sub ParamInit()
        MyMessageResource = New System.Resources.ResourceManager("ND30Cfg.ParamEndat21Msg", GetType(ParamSoftwareEndatInstall).Assembly)  'Sprache an Umgebung anpassen
        m_sLoc = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SoftwareExtension", "endat11.HEX")   'SoftwareExtension im Programmverzeichnis
        m_iBlock = 6    'Wert des Parameters zur Identifikation des zu transferierenden Blocks
    End Sub

#Region "Umsetzungsmethoden"

    Private Sub AllHide()
        LB_InstalMsg.ForeColor = Control.DefaultForeColor      'Farbe zurücksetzen
        LB_InstalMsg.Text = String.Empty                       'Alle Informationen löschen
    End Sub

    ''' <summary>
    ''' True only in the idle state: Install on, Cancel off and, if the program is in RAM, the
    ''' checkbox on.
    ''' </summary>
    Private Function AllButtonState() As Boolean
        If (IsCorrectProgInRam()) Then
            Return BN_Install.Enabled And CB_Activate.Enabled And Not BN_Cancel.Enabled
        Else
            Return BN_Install.Enabled And Not BN_Cancel.Enabled
        End If
    End Function

    ''' <summary>
    ''' Cancel is always the opposite of Install. The checkbox is enabled only when the ID words in
    ''' RAM match.
    ''' </summary>
    Private Sub AllButtonEnable(ByVal state As Boolean)
        BN_Install.Enabled = state
        BN_Cancel.Enabled = Not state
        CB_Activate.Enabled = state And IsCorrectProgInRam()
    End Sub

    Private Sub WriteToRAM(ByVal SubBlockNum As Integer, Optional ByVal iUsedSize As Integer = 0)
        Dim i As Integer    'Index zum Buffer

        Dim Index As Integer = 1 'Index zum Dictionary

        Dim iAddr As Integer    'Hiln. Variable
        Dim iData As Integer    'Hiln. Variable

        ' iUsedSize 0, the default, means a full sub-block of 256 values, not an empty one. A
        ' partial last sub-block must pass its real count.
        If (iUsedSize = 0) Then
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, MAX_BLOCK_TRANSF)
            i = 0
            Do
                ' Every group of 8 values is preceded by a byte parameter at &HFF57 set to 82, so
                ' markers sit at map index 1, 10, 19 and so on.
                If (i Mod 8) = 0 Then
                    'neuen Parameter eintragen
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, Index, &HFF57, C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, Index, 82)
                    Index += 1
                End If

                ' Buffer index 0 is skipped, so sub-block n covers buffer entries n*256+1 to
                ' n*256+256.
                iAddr = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Address
                iData = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Data
                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, Index, iAddr, C_NBMap.E_ObjSize.ND_XWORD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, Index, iData)
                Index += 1
                i += 1
            Loop While (i <= MAX_VALUE_DOWN_LD - 1)
            'Finalen ND-Map anstossen
            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)
        Else
            ' Each group of up to 8 values needs one extra &HFF57 marker slot, so the map holds
            ' iUsedSize + ceil(iUsedSize / 8) entries. For example, 100 values give 100 + 13 =
            ' 113.
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, iUsedSize + (iUsedSize + 7) \ 8)      'Buffer mit Werten aus dem übergebenen SubBlock füllen
            For i = 0 To iUsedSize - 1                                                      'belegten Bereich bereit stellen
                If (i Mod 8) = 0 Then
                    'neuen Parameter eintragen
                    Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, Index, &HFF57, C_NBMap.E_ObjSize.ND_BYTE)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, Index, 82)
                    Index += 1
                End If

                iAddr = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Address
                iData = DownLoadBuffer(SubBlockNum * MAX_VALUE_DOWN_LD + i + 1).Data
                Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, Index, iAddr, C_NBMap.E_ObjSize.ND_XWORD)
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, Index, iData)
                Index += 1
            Next
            'Finalen ND-Map anstossen
            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)
        End If
    End Sub

    ''' <summary>
    ''' Öffnet die Hex-Datei, prüft jede Zeile und die Endekennung
    ''' </summary>
    ''' <param name="sFileName">Dateiname (Datei-Pfad) der zu laden ist</param>
    ''' <returns>Boolsches Ergebnis der Prüfung (Gefunden oder nicht, geöffnet oder nicht)</returns>
    Private Function CheckHexFile(ByVal sFileName As String) As Boolean
        Dim fp As IO.StreamReader   'Filepointer
        Dim fParam As IO.FileInfo   'Dateiparameter
        Try
            ' A missing or unreadable file throws here or at the reader and is caught. m_iFileSize
            ' is then 0 and the install ends as an invalid file.
            fParam = New IO.FileInfo(sFileName)
            m_iFileSize = fParam.Length
            'Datei öffnen (US-ASCII)
            fp = New IO.StreamReader(sFileName, System.Text.Encoding.ASCII, False, 512)
            fp.BaseStream.Seek(0, IO.SeekOrigin.Begin)
        Catch ex As Exception 'Fehler beim lesen oder konnte Datei nicht öffnen
            Map.logPrintf("ParamDownLoadPgr: Zuggrif wuerde verweigert!!--Load Hex-Datei")
            m_iFileSize = 0
            Return False
        End Try

        'Timer-Wert In Abhängigkeit von der Dateigrösse setzen
        Select Case m_iFileSize
            Case 0 To 20000
                BLOCK_TRANSF_TIME = 60000
            Case 20001 To 60000
                BLOCK_TRANSF_TIME = 120000
            Case Else
                BLOCK_TRANSF_TIME = 180000
        End Select

        'Datei einlesen
        Dim sValue As String    'Einzelne Zeile aus der Datei
        Dim iLine As Integer = 1 'Zeilenzähler, um in der Log-Datei anzuzeigen mit welcher Zeile etwas schief gegangen ist
        Do While (fp.Peek() > -1)
            sValue = fp.ReadLine()
            'Jede Zeile auf Zulässigkeit prüfen und Fehler in Logdatei speichern
            If (Not CheckLineValidity(sValue, iLine, DownLoadBuffer)) Then
                fp.Close()
                Return False
            End If
            iLine += 1 'nächste Zeile
        Loop
        fp.Close()

        'Testen ob der letzte Eintrag die Endekennung enthält
        Dim lastIndex As Integer = DownLoadBuffer.Length - 1
        ' The last entry must hold &H10000 in both fields. An empty file leaves only the zeroed
        ' slot 0 from ReDim and fails here.
        If ((DownLoadBuffer(lastIndex).Address <> &H10000) Or (DownLoadBuffer(lastIndex).Data <> &H10000)) Then
            Map.logPrintf("ParamDownLoadPgr: Invalid Hex-File, no end line")
            Return False
        End If

        'zur Sicherheit prüfen, ob das gefundene Programm ein EnDat-Programm ist
        Return DoIReadCorrectHexFile()
    End Function

    ''' <summary>
    ''' Eine Zeile der Hex-Datei in den Puffer übernehmen, im Block m_iBlock (C_ParamPage.HexLineToBuffer)
    ''' </summary>
    Private Function CheckLineValidity(ByVal sLine As String, ByVal iLine As Integer, ByRef buf() As T_AddrData) As Boolean
        Return HexLineToBuffer(sLine, iLine, m_iBlock, buf)
    End Function

    ''' <summary>
    ''' Slots 1 to 6 must keep the same order as the reads in AfterValid ReadPointer and the m_iFr*
    ''' values used for restore. In ReadPointer no data is set, so the send only fetches the current
    ''' values.
    ''' </summary>
    Private Sub BackupPointers(ByVal State As ParamSoftwareEndatInstall.E_DownLoadState)
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, 6)                                        'Max 6 Parameter
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 1, &HFEA4, C_NBMap.E_ObjSize.ND_WORD)          'Frsw-Ptr8 Seite 0 Bank 0
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 2, &HFEA2, C_NBMap.E_ObjSize.ND_WORD)          'Frsw-Ptr7 Seite 0 Bank 0
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 3, &HFECE, C_NBMap.E_ObjSize.ND_WORD)          'Frsw-Ptr31 Seite 0 Bank 0
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 4, &HFEAE, C_NBMap.E_ObjSize.ND_WORD)          'Frsw-Ptr15 Seite 0 Bank 0
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 5, &HFEC8, C_NBMap.E_ObjSize.ND_WORD)          'Frsw-Ptr28 Seite 0 Bank 0
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 6, &HFECA, C_NBMap.E_ObjSize.ND_WORD)          'Frsw-Ptr29 Seite 0 Bank 0

        Select Case State
            Case E_DownLoadState.ReadPointer
                'nur lesen
            Case E_DownLoadState.SwitchOffPnt
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 1, &H1EA)              'Frsw-Ptr8 abschalten
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 2, &H1EA)              'Frsw-Ptr7 abschalten
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 3, &H1EA)              'Frsw-Ptr31 abschalten
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 4, &H1EA)              'Frsw-Ptr15 abschalten
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 5, &H1EA)              'Frsw-Ptr28 abschalten
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 6, &H1EA)              'Frsw-Ptr29 abschalten
            Case E_DownLoadState.RestorePointer
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 1, m_iFrInit)          'Frsw-Ptr8 restaurieren
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 2, m_iFrSPS)           'Frsw-Ptr7 restaurieren
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 3, m_iFr102us)         'Frsw-Ptr31 restaurieren
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 4, m_iFr512us)         'Frsw-Ptr15 restaurieren
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 5, m_iFr512usA)        'Frsw-Ptr28 restaurieren
                Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, 6, m_iFr512usB)        'Frsw-Ptr29 restaurieren
        End Select

        Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)
    End Sub
    ''' <summary>
    ''' Nächsten Download-Schritt in Abhängigkeit vom Status ausführen
    ''' </summary>
    ''' <remarks>wird aufgerufen, wenn die gesendeten Daten gültig sind</remarks>
    Private Sub AfterValid()
        Select Case DwnLdState
            ' Pointers are saved before SwitchOffPnt overwrites them with &H1EA. RestorePointer
            ' writes these saved values back.
            Case E_DownLoadState.ReadPointer       'Lies aktuelle Pointer-Positionen
                m_iFrInit = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 1)       'Frsw-Ptr8 einlesen
                m_iFrSPS = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 2)        'Frsw-Ptr7 einlesen
                m_iFr102us = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 3)      'Frsw-Ptr31 einlesen
                m_iFr512us = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 4)      'Frsw-Ptr15 einlesen
                m_iFr512usA = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 5)     'Frsw-Ptr28 einlesen
                m_iFr512usB = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 6)     'Frsw-Ptr29 einlesen
                DwnLdState = E_DownLoadState.SwitchOffPnt
                BackupPointers(DwnLdState)

            Case E_DownLoadState.SwitchOffPnt
                TimeCounter2 += m_MainTimer.Interval
                ' The wait only counts cycles where LOCAL_DATA is valid, so the first block goes
                ' out at least 1000 ms after the switch-off send. With a 250 ms timer that is the
                ' fifth such cycle.
                If (TimeCounter2 > 1000) Then 'kleine Wartezeit nach dem Pointer schalten
                    'vorbereiten des ersten Pufferblocks
                    TimeCounter2 = 0
                    m_iSubBlock = 0
                    ' Sub-block 0 goes out here. With m_MaxSubBlock 0 the whole file fits one
                    ' partial sub-block and is sent with its exact size.
                    If (m_MaxSubBlock > 0) Then
                        WriteToRAM(m_iSubBlock, 0)
                    Else
                        WriteToRAM(m_iSubBlock, m_TotalDownLoad)
                    End If
                    DwnLdState = E_DownLoadState.WriteRAM
                End If
            Case E_DownLoadState.WriteRAM
                ' m_iSubBlock counts sub-blocks already confirmed, and each valid cycle sends the
                ' next one. The last one (m_iSubBlock = m_MaxSubBlock) is sent with only its
                ' remaining values. After that send is valid, the saved pointers are restored.
                If (m_iSubBlock < m_MaxSubBlock) Then
                    PB_Install.Value = m_iSubBlock
                    m_iSubBlock += 1
                    If (m_iSubBlock = m_MaxSubBlock) Then
                        WriteToRAM(m_iSubBlock, m_TotalDownLoad - m_iSubBlock * MAX_VALUE_DOWN_LD)
                    Else
                        WriteToRAM(m_iSubBlock, 0)
                    End If
                    DwnLdState = E_DownLoadState.WriteRAM
                Else
                    DwnLdState = E_DownLoadState.RestorePointer
                    BackupPointers(DwnLdState)
                    PB_Install.Value = PB_Install.Maximum
                End If
            ' Entered once the restore send is valid. The success text is shown for DisplayTime
            ' before the page leaves waiting and clears LOCAL_DATA.
            Case E_DownLoadState.RestorePointer
                LB_InstalMsg.ForeColor = Color.Blue
                LB_InstalMsg.Text = MyMessageResource.GetString("LD_Success")        'Erfolgsmeldung setzen
                PB_Install.Value = PB_Install.Maximum
                TimeCounter2 += m_MainTimer.Interval
                If (TimeCounter2 > DisplayTime) Then
                    AllHide()
                    m_bWaiting = False

                    AllButtonEnable(True)

                    'die Fortschrittsanzeige zurücksetzen
                    PB_Install.Value = PB_Install.Minimum

                    Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)   'ND-Parameter löschen
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Zeitüberwachung, solange die gesendeten Daten nicht gültig sind
    ''' </summary>
    ''' <remarks>bei Timeout Fehlermeldung anzeigen und warten</remarks>
    Private Sub DuringNotValid()
        ' TimeCounter is reset only on install, cancel and page leave. BLOCK_TRANSF_TIME therefore
        ' limits the sum of all invalid cycles of one download, not each block.
        TimeCounter += m_MainTimer.Interval
        If (TimeCounter > BLOCK_TRANSF_TIME) Then               ' Fehler  Timeout
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1) 'ND-Parameter löschen
            LB_InstalMsg.ForeColor = Color.Red
            LB_InstalMsg.Text = MyMessageResource.GetString("LD_Error")
            ' Buttons come back at once on timeout, so a new install can start while the error
            ' text is still shown.
            If (Not AllButtonState()) Then AllButtonEnable(True)
            'warten bis Ausgabe der Fehlermeldung abgearbeitet wurde
            If (TimeCounter > BLOCK_TRANSF_TIME + DisplayTime) Then
                m_bWaiting = False
                PB_Install.Value = PB_Install.Minimum
                AllHide()
            End If
        End If
    End Sub

    Private Function DoIReadCorrectHexFile() As Boolean
        Dim iID(4) As Integer
        ' The ID words at &H3006 to &H3009 are the same addresses ParamActive reads from the
        ' device, so file and RAM contents pass the same IsItEndat test. A file without them fails.
        If SchAddrIndex(&H3006) < 0 Or SchAddrIndex(&H3007) < 0 Or SchAddrIndex(&H3008) < 0 Or SchAddrIndex(&H3009) < 0 Then Return False
        iID(1) = DownLoadBuffer(SchAddrIndex(&H3006)).Data
        iID(2) = DownLoadBuffer(SchAddrIndex(&H3007)).Data
        iID(3) = DownLoadBuffer(SchAddrIndex(&H3008)).Data
        iID(4) = DownLoadBuffer(SchAddrIndex(&H3009)).Data

        Return IsItEndat(iID)
    End Function

    Private Function IsCorrectProgInRam() As Boolean
        Dim iID(4) As Integer
        iID(1) = m_iFileID1
        iID(2) = m_iFileID2
        iID(3) = m_iFileID3
        iID(4) = m_iFileID4

        Return IsItEndat(iID)
    End Function

    ''' <summary>
    ''' Only slots 1 to 4 are compared and slot 0 is ignored. Any array whose length is not 5 fails.
    ''' </summary>
    Private Function IsItEndat(ByVal iID() As Integer) As Boolean
        If iID.Length <> 5 Then Return False
        If iID(1) <> &H454E Then Return False       'EN
        If iID(2) <> &H4441 Then Return False       'DA
        If iID(3) <> &H5420 Then Return False       'T 
        If iID(4) <> &H2020 Then Return False       '  
        Return True
    End Function

    ''' <summary>
    ''' The high byte goes before the dot and the low byte after it: &amp;H0203 (515) gives "2.3".
    ''' </summary>
    Private Function GetFileVersion(ByVal iV As Integer) As String
        Dim iTemp1 As Integer = iV \ MAX_VALUE_DOWN_LD  'Hiln. Variable
        Dim iTemp2 As Integer = iV And &HFF         'Hiln. Variable
        Return iTemp1.ToString("0") + "." + iTemp2.ToString("0")
    End Function

    ''' <summary>  
    ''' Kopieren der Leseergebnisse in einen temporären Puffer (Für den Vergleich)
    ''' </summary>
    ''' <remarks>Zum vergleich kann dann später auf einzelne Werte zugegriffen werden</remarks>
    Private Sub MoveReadResultToBuffer()
        Dim iAddr As Integer

        For i As Integer = 1 To Map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA)
            iAddr = Map.getAddr(C_NBMap.E_MainIndex.LOCAL_DATA, i)
            If (iAddr <> &HFF57) Then
                DownLoadBuffer(SchAddrIndex(iAddr)).Data = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, i)
            End If
        Next
    End Sub


    ''' <summary>
    ''' Sucht im Datenbuffer nach einer Adresse und gibt den entsprechenden Index zurück
    ''' </summary>
    ''' <remarks>Index entspricht dem Index des DownLoad-Array</remarks>
    Private Function SchAddrIndex(ByVal iAddr As Integer) As Integer
        ' Linear search that returns the first match, or -1 when the address is not in the buffer.
        For i As Integer = 0 To DownLoadBuffer.Length - 1
            If DownLoadBuffer(i).Address = iAddr Then Return i
        Next
        'mit diesem Wert wird ausgetestet ob nach Verlassen der Funktion eine gültige Adresse gefunden wurde
        Return -1
    End Function

#End Region
#Region "ControlsEvents"

    Private Sub BN_Install_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_Install.Click
        If (PageActiveFlag) Then
            'Gui-Elemente zurücksetzen
            AllHide()

            'Timer-Variablen auf Startwert setzen
            TimeCounter = 0
            TimeCounter2 = 0

            'Vorbereitungen für den Download
            'Hex-File laden
            ReDim DownLoadBuffer(0)
            If (Not CheckHexFile(m_sLoc)) Then
                LB_InstalMsg.ForeColor = Color.Red
                LB_InstalMsg.Text = MyMessageResource.GetString("DataInValid")
                ' m_bWaiting is still set below, so ParamUpdate clears this message after
                ' DisplayTime (3500 ms).
                DwnLdState = E_DownLoadState.NotFalidFile
            Else
                ' Leaves out slot 0 and the end entry that CheckHexFile requires as the last
                ' element.
                m_TotalDownLoad = DownLoadBuffer.Length - 2
                ' m_MaxSubBlock is the index of the last sub-block, not a count. 600 values give
                ' (600+255)\256 - 1 = 2: sub-blocks 0 and 1 are full and sub-block 2 holds 600 -
                ' 512 = 88 values. An exact multiple keeps a full last block: 512 values give 1,
                ' and sub-block 1 carries 256.
                m_MaxSubBlock = (m_TotalDownLoad + MAX_VALUE_DOWN_LD - 1) \ MAX_VALUE_DOWN_LD - 1
                PB_Install.Maximum = m_MaxSubBlock
                ' With at most 256 values m_MaxSubBlock is 0, so the maximum is raised to 1 to
                ' give the bar a range to fill.
                If (PB_Install.Maximum = 0) Then
                    PB_Install.Maximum = 1
                End If

                AllButtonEnable(False)

                'den ersten Download-Schritt setzen
                DwnLdState = E_DownLoadState.ReadPointer
                BackupPointers(DwnLdState)
            End If

            'Statusauswertung starten
            m_bWaiting = True
        End If
    End Sub

    Private Sub BN_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Cancel.Click
        m_bWaiting = False

        'alle Parameter löschen
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)

        'alle Timer-Variablen zurücksetzen
        TimeCounter = 0
        TimeCounter2 = 0

        'alle GUI-Elemente zurücksetzen
        PB_Install.Value = PB_Install.Minimum
        AllButtonEnable(True)
        AllHide()
    End Sub

    Private Sub CB_Activate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Activate.Click
        If (PageActiveFlag) Then
            If (CB_Activate.Checked) Then
                ' Writes the exact combination that ParamUpdate reports as Checked.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, &H60)                 'LinAdrBank setzen
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, &HD000)               'Frsw-Ptr8 setzen  
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &HD006)               'Frsw-Ptr15 setzen
                Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 10, &H4)              'FR0 auf Flash aktivieren - Bit setzen 
            Else
                ' The bank is left as it is. &H1EA is the same value BackupPointers uses to switch
                ' pointers off.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, &H1EA)                'Frsw-Ptr8 setzen  
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &H1EA)                'Frsw-Ptr15 setzen
                Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 10, &H4)              'FR0 auf Flash aktivieren - Bit rücksetzen
            End If
        End If
    End Sub

#End Region
#End Region

End Class
