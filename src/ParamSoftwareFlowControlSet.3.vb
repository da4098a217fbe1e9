Partial Public Class ParamSoftwareFlowControlSet
    Inherits ND30Cfg.C_ParamPage

#Region " Windows Form Designer generated code "

#End Region

#Region "MyDeclarartions"
    ' Enthaelt alle Text ( u. a. Fehler-Hinweise )

    ' Offset der zu einem Ablaufsteuerungssatz gehörenden Parm-Indizes ab PageStartIndex
    ' PageStartIndex ist der 2. Parameter (32) in der Map
    ' Index zeigt auf "AblSteuSatz Nr"

    ' m_iSatz () ist jeweils der aktuelle Programmsatz in der GUI-Form-Reihenfolge

    ' DecodeProgrammsatz uebergibt am Ende den decodierten Programmsatz
    Private Structure T_ProgrammsatzABL
        ''' <summary>
        ''' This structure is the decoded view of one 16-word record. Word 1 holds the function and
        ''' mode, words 2 and 3 the position, words 4 to 6 the speed and ramps, and words 12 to 16
        ''' the outputs, chaining and gains.
        ''' </summary>
        Dim Funktion As Integer
        Dim Mode As Integer
        Dim Position As Long
        Dim Speed As Integer
        Dim RampeP As Integer
        Dim RampeN As Integer
        Dim GPOA As Integer
        Dim GPOB As Integer
        Dim Group As Integer    'eigentlich auch Word->Integer
        Dim NextLine As Integer
        Dim LKd As Double
        Dim LKp As Double
        Dim nKd As Double
        Dim nKp As Double
        Dim nKi As Double
        Dim mMax As Double
        Dim MitStart As Boolean
        ''' <summary>
        ''' The record is decoded at once. iData is read at indices 1 to 16, so element 0 is never
        ''' used and the array needs at least 17 elements.
        ''' </summary>
        Sub New(ByVal iData() As Integer, ByVal s100p As Integer)
            SetMyData(iData, s100p)
        End Sub
        Sub SetMyData(ByVal iData() As Integer, ByVal Strom100Pro As Integer)
            Funktion = Dic.ByteNofInteger(iData(1), 1) ' Wort1 Highbyte
            Mode = Dic.ByteNofInteger(iData(1), 0) ' Wort1 Lowbyte
            Position = Dic.IntegerFromWords(iData(2), iData(3))
            ' Word 4 arrives as an unsigned 16-bit value. From &H8000 upward the upper 16 bits are
            ' set, so Speed becomes negative: &HFFFE gives -2 and &H8000 gives -32768.
            If iData(4) >= &H8000 Then ' Negativ?
                Speed = iData(4) Or &HFFFF0000
            Else
                Speed = iData(4)
            End If
            RampeP = iData(5)
            RampeN = iData(6)
            GPOA = Dic.ByteNofInteger(iData(12), 1) ' Wort12 Highbyte
            GPOB = Dic.ByteNofInteger(iData(12), 0) ' Wort12 Lowbyte
            Group = Dic.My_SHLR(iData(13), 13) ' Wort13 Bit15-13
            NextLine = Dic.ByteNofInteger(iData(13), 0) ' Wort13 Bit7-0
            ' Bit 8 is inverted: set means no start, clear means start. CB_WithStart_Click writes
            ' it back with the same inversion.
            If (iData(13) And &H100) <> 0 Then ' Wort13 Bit8
                MitStart = False
            Else
                MitStart = True
            End If
            ' The gain bytes are scaled so that 128 equals 100: byte 64 gives 50.0 and 255 gives
            ' about 199.2. The / operator divides in Double, so nothing is truncated.
            LKd = Dic.ByteNofInteger(iData(14), 1) * 100 / 128 ' Wort14 Highbyte ->D Werte [%/pro100A]
            LKp = Dic.ByteNofInteger(iData(14), 0) * 100 / 128 ' Wort14 Lowbyte ->P
            nKd = Dic.ByteNofInteger(iData(15), 1) * 100 / 128 ' Wort15 Highbyte ->D Werte [%/pro100A]
            nKp = Dic.ByteNofInteger(iData(15), 0) * 100 / 128 ' Wort15 Lowbyte ->P
            nKi = Dic.ByteNofInteger(iData(16), 1) * 100 / 128 ' Wort16 Highbyte ->I Werte [%/pro100A]
            ' Strom100Pro is the divisor. The / operator works in Double, so a zero divisor gives
            ' Infinity or NaN here instead of an exception.
            mMax = Dic.ByteNofInteger(iData(16), 0) * 100 / Strom100Pro ' Wort16 Lowbyte [%/pro100A]
        End Sub
    End Structure

    ' GPOA Checkboxen 6..0 (im Form dargestellt)
    ' Dieses Array dient zur besseren Adressierung

    ' GPOB Checkboxen 6..0, siehe oben CheckBoxArrayA
    ' Dieses Array dient zur besseren Adressierung

    ' Ist False in dem Moment, wo der Textinhalt schon übernommen wurde.
    ' Vermeidet unnötiges Überschreiben in TextBoxInhaltUebernehmen

    ' Schleifenzaehler
    Private i As Integer

#End Region

#Region "ParamActive / ParamUpdate"
    Public Overrides Sub ParamActive()
        ' Index 1-16: Programmsatz NUD_Satznummer (MapRecord), 17-27 wie ParamUpdate
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 27)
        MapRecord()
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 17, &HC04E, C_NBMap.E_ObjSize.ND_LONG)  ' Getriebefaktor 2^-16 Umdr./xxx
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 18, &HFF05, C_NBMap.E_ObjSize.ND_BYTE)  ' Feedback
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 19, &HFE8B, C_NBMap.E_ObjSize.ND_BYTE)  ' Geraetedaten, Bit7-4 HW-Version
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 20, 65327, C_NBMap.E_ObjSize.ND_BYTE)   ' LKd
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 21, 65328, C_NBMap.E_ObjSize.ND_BYTE)   ' LKp
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 22, 65329, C_NBMap.E_ObjSize.ND_BYTE)   ' nKd
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 23, 65330, C_NBMap.E_ObjSize.ND_BYTE)   ' nKp
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 24, 65331, C_NBMap.E_ObjSize.ND_BYTE)   ' nKi
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 25, &HFF35, C_NBMap.E_ObjSize.ND_BYTE)  ' Hoechststrom (mMax)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 26, 272, C_NBMap.E_ObjSize.ND_BYTE)     ' H8-Version
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 27, 274, C_NBMap.E_ObjSize.ND_WORD)
        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            ' Records lie from 14336 below H8 version 515, else from &H4000, as the Installation
            ' page loads and saves them; a new start remaps objects 1-16 and is shown next time.
            m_iH8Ver1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 26)
            m_iH8Ver34 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 27)
            Dim iBase As Integer = If(Dic.GetH8SwVersion((m_iH8Ver1 << 24) Or m_iH8Ver34) < 515, 14336, &H4000)
            If iBase <> m_iAddrOffset Then
                m_iAddrOffset = iBase
                MapRecord()
                Return NeedNoReset
            End If
            For i = 1 To 16
                m_iSatz(i) = Map.getData(C_NBMap.E_MainIndex.LOCAL, i)
            Next
            m_lGearFactor = Map.getData(C_NBMap.E_MainIndex.LOCAL, 17) And &HFFFFFFFFL
            m_iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 18)
            m_iHwVersion = Dic.My_SHLR(Map.getData(C_NBMap.E_MainIndex.LOCAL, 19), 4)
            m_iLKd = Map.getData(C_NBMap.E_MainIndex.LOCAL, 20)
            m_iLKp = Map.getData(C_NBMap.E_MainIndex.LOCAL, 21)
            m_inKd = Map.getData(C_NBMap.E_MainIndex.LOCAL, 22)
            m_inKp = Map.getData(C_NBMap.E_MainIndex.LOCAL, 23)
            m_inKi = Map.getData(C_NBMap.E_MainIndex.LOCAL, 24)
            m_imMax = Map.getData(C_NBMap.E_MainIndex.LOCAL, 25)
            Select Case m_lGearFactor
                Case 0 : m_sDistUnit = "°"
                Case 4294967295 : m_sDistUnit = "Inc"
                Case Else : m_sDistUnit = "mm"
            End Select
            ' 100% Strom = Nennstrom / Effektivstromfaktor (wie TB_mmax in TextBoxInhaltUebernehmen)
            m_Sentence.SetMyData(m_iSatz, Dic.Nennstrom(m_iHwVersion) / Dic.Effektivstromfaktor(m_iHwVersion))
            Select Case m_Sentence.Funktion
                Case 0 : ReferenceFahrtDisplay()
                Case 1 : PositionierungDisplay()
                Case 2 : TippenDisplay()
                Case 3 : FehlerLoeschenDisplay()
                Case 4 : ProfilDisplay()
                Case 5 : TeachInDisplay()
                Case 7 : AnalogVorgabeDisplay()
                Case 8 : FRVorgabeDisplay()
                Case &HA : IstwertSetzenDisplay()
                Case &HB : NullsucheDisplay()
                Case &HC : AutojustageDisplay()
                Case &HD : AutokommDisplay()
            End Select
            ' Felder aller Funktionen: GPOB, Start, Verkettung, Gruppe, Reglerwerte
            For i = 0 To 6
                CheckBoxArrayB(i).Checked = (m_Sentence.GPOB And (1 << i)) <> 0
            Next
            CB_WithStart.Checked = m_Sentence.MitStart
            If Not m_bIsTBModify(TB_Continue.Tag) Then TB_Continue.Text = m_Sentence.NextLine.ToString("0")
            If Not m_bIsTBModify(TB_Group.Tag) Then TB_Group.Text = m_Sentence.Group.ToString("0")
            GainDisplay(TB_LKd, m_Sentence.LKd)
            GainDisplay(TB_LKp, m_Sentence.LKp)
            GainDisplay(TB_nKd, m_Sentence.nKd)
            GainDisplay(TB_nKp, m_Sentence.nKp)
            GainDisplay(TB_nKi, m_Sentence.nKi)
            GainDisplay(TB_mmax, m_Sentence.mMax)
        End If
        Dim bRet As Boolean = NeedNoReset
        NeedNoReset = True
        Return bRet
    End Function

    ' Reglerwert in % anzeigen, 0 als "-" (wie TextBoxInhaltUebernehmen es zuruecknimmt)
    Private Sub GainDisplay(ByVal tb As TextBox, ByVal dValue As Double)
        If m_bIsTBModify(tb.Tag) Then Exit Sub
        If dValue = 0 Then
            tb.Text = "-"
        Else
            tb.Text = dValue.ToString("0.0")
        End If
    End Sub
#End Region

#Region "MyDisplay"

#Region "MyDisplayLineLocation"
    ' MyDisplayLineLocation_Desc:
    '	Jede Line hat eine eindeutige Y-Position (m_LineLoc)
    '	Bei Veraenderung der Text-Boxen am Form wird die Label-Line auch um Y verschoben
#End Region

#Region "MyProfilDisplay"
    ' ProfilDisplay
    Private Sub ProfilDisplay()
        ' Texte sind geaendert, brauchen nicht geaendert zu werden

        ' Erste  Zeile
        ' Name der Funktion in CB_Function anzeigen
        If Not CB_Function.DroppedDown Then CB_Function.SelectedIndex = 4

        ' Zweite Zeile
        ' Parameter 1.1a eine Zeile tiefer, Uebernahme mit Default Werte
        LB_Param2a.Location = New Point(LB_Param2a.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        CB_Mode.Location = New Point(CB_Mode.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        ' Typ, Zustaende setzen
        If Not CB_Mode.DroppedDown Then
            ' The Tag records which item list the combo currently holds, and the list is rebuilt
            ' only when the Tag differs. An unset Tag converts to 0, so the first call always
            ' loads. Visible is set only inside this block, so a display that hides CB_Mode must
            ' also change the Tag, or the combo stays hidden.
            If CInt(CB_Mode.Tag) <> 4 Then
                CB_Mode.Tag = 4
                CB_Mode.Items.Clear()
                CB_Mode.Items.Add(MyTextResource.GetString("F4M0"))
                CB_Mode.Items.Add(MyTextResource.GetString("F4M1"))
                LB_Param2a.Visible = True
                CB_Mode.Visible = True
            End If
            ' Werte ermitteln
            If Not ((m_Sentence.Mode And &H2) = 0) Then
                CB_Mode.SelectedIndex = 0
            Else
                CB_Mode.SelectedIndex = 1
            End If
        End If

        ' Zweite  Zeile
        ' Param 1.2b'unsichtbar machen
        LB_Param2b.Visible = False
        CB_ModeB.Visible = False
        ' The hidden combo gets a Tag other than 8, so a later FRVorgabeDisplay reloads its four
        ' items and shows it again.
        CB_ModeB.Tag = 4

        ' Dritte  Zeile
        ' Parameter 3a eine Zeile tiefer, Uebernahme mit Default Werte
        LB_Param3a.Location = New Point(LB_Param3a.Location.X, m_LineLoc(3)) ' Y-Position aus InitLineLocation
        LB_Param3b.Location = New Point(LB_Param3b.Location.X, m_LineLoc(3)) ' Y-Position aus InitLineLocation
        TB_Position.Location = New Point(TB_Position.Location.X, m_LineLoc(3)) ' Y-Position aus InitLineLocation
        ' If necesarry: Typ, Zustaende setzen
        LB_Param3a.Text = MyTextResource.GetString("TextLBParam3a2")
        LB_Param3a.Visible = True
        LB_Param3b.Visible = False
        ' Werte bestimmen
        TB_Position.Visible = True
        ' While the user edits this box, its text is not overwritten by the map value. The box's
        ' Tag serves as the index into m_bIsTBModify.
        If Not m_bIsTBModify(TB_Position.Tag) Then
            ' Punkt nicht editiert
            TB_Position.Text = Dic.Int2Hex(16, Dic.HighWordofInteger(m_Sentence.Position))
        End If
        ' nur vierte Zeile abstellen
        LB_Param4a.Visible = False
        LB_Param4b.Visible = False
        TB_Speed.Visible = False
        ' nur fuenfte Zeile abstellen
        LB_Param5a.Visible = False
        LB_Param5b.Visible = False
        TB_Ramp.Visible = False
        ' nur sechste Zeile abstellen
        LB_Param6a.Visible = False
        LB_Param6b.Visible = False
        TB_RampN.Visible = False

        ' VisibleFalse bei GPOA,GPOB-1  Ansonsten sichtbar machen
        VisibleGPOA(True)
        DecodeGPOA(m_Sentence.GPOA)
    End Sub

#End Region

#Region "MyTeachInDisplay"
    ' TeachInDisplay
    Private Sub TeachInDisplay()
        ' Texte sind geaendert, brauchen nicht geaendert zu werden

        ' Erste  Zeile
        ' Name der Funktion in CB_Function anzeigen
        If Not CB_Function.DroppedDown Then CB_Function.SelectedIndex = 5

        ' Zweite Zeile
        ' Param 2.a unsichtbar machen
        LB_Param2a.Visible = False
        CB_Mode.Visible = False
        ' Param 2.b unsichtbar machen
        LB_Param2b.Visible = False
        CB_ModeB.Visible = False
        ' Tag 5 differs from both 4 and 8, so a later switch to either function with a mode list
        ' reloads the items and makes the combo visible again.
        CB_Mode.Tag = 5
        CB_ModeB.Tag = 5

        ' Dritte  Zeile
        ' Param 3 unsichtbar machen
        LB_Param3a.Visible = False
        LB_Param3b.Visible = False
        TB_Position.Visible = False
        ' vierte Zeile abstellen
        LB_Param4a.Visible = False
        LB_Param4b.Visible = False
        TB_Speed.Visible = False
        ' fuenfte Zeile abstellen
        LB_Param5a.Visible = False
        LB_Param5b.Visible = False
        TB_Ramp.Visible = False
        ' sechste Zeile abstellen
        LB_Param6a.Visible = False
        LB_Param6b.Visible = False
        TB_RampN.Visible = False

        ' alle GPOA sichtbar machen
        VisibleGPOA(False) ' =False
    End Sub

#End Region

#Region "MyAnalogVorgabeDisplay"
    ' AnalogVorgabeDisplay
    Private Sub AnalogVorgabeDisplay()

        ' Erste  Zeile
        ' Name der Funktion in CB_Function anzeigen
        If Not CB_Function.DroppedDown Then CB_Function.SelectedIndex = 6

        ' Zweite Zeile
        ' Param 2.a unsichtbar machen
        LB_Param2a.Visible = False
        CB_Mode.Visible = False
        ' Param 2.b unsichtbar machen
        LB_Param2b.Visible = False
        CB_ModeB.Visible = False
        CB_Mode.Tag = 6
        CB_ModeB.Tag = 6

        ' Dritte  Zeile
        LB_Param3a.Visible = False
        LB_Param3b.Visible = False
        TB_Position.Visible = False

        Dim NUM As Integer
        ' Position= analoge Vorgabe
        ' vierte  Zeile
        ' Parameter 4 eine Zeile tiefer, Uebernahme mit Default Werte
        LB_Param4a.Location = New Point(LB_Param4a.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        LB_Param4b.Location = New Point(LB_Param4b.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        ' The analog speed row takes row 2 because the mode and position rows are hidden for this
        ' function.
        TB_Speed.Location = New Point(TB_Speed.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        ' If necesarry: Typ, Zustaende setzen
        LB_Param4a.Text = MyTextResource.GetString("TextLBParam4a1")
        LB_Param4a.Visible = True
        LB_Param4b.Text = "%"
        LB_Param4b.Visible = True
        ' Werte bestimmen
        TB_Speed.Visible = True
        If Not m_bIsTBModify(TB_Speed.Tag) Then
            ' Punkt nicht editiert
            If (m_Sentence.Speed And &H7F00) = 0 Then
                TB_Speed.Text = "-"
            Else
                ' Only bits 14 to 8 of Speed are used, scaled so that 128 equals 100 %. For
                ' example, &H4000 shows 50.000. Bit 15 and the low byte do not affect this
                ' display.
                TB_Speed.Text = ((Dic.ByteNofInteger(m_Sentence.Speed And &H7F00, 1) * 100) / 128).ToString("0.000")
            End If
        End If

        ' fünfte  Zeile
        ' Parameter 5 eine Zeile tiefer, Uebernahme mit Default Werte
        LB_Param5a.Location = New Point(LB_Param5a.Location.X, m_LineLoc(3)) ' Y-Position aus InitLineLocation
        LB_Param5b.Location = New Point(LB_Param5b.Location.X, m_LineLoc(3)) ' Y-Position aus InitLineLocation
        TB_Ramp.Location = New Point(TB_Ramp.Location.X, m_LineLoc(3)) ' Y-Position aus InitLineLocation
        ' If necesarry: Typ, Zustaende setzen
        LB_Param5a.Text = "Ramp+"
        LB_Param5a.Visible = True
        LB_Param5b.Text = m_sDistUnit & "/s^2"
        LB_Param5b.Visible = True
        ' Werte bestimmen
        TB_Ramp.Visible = True
        If Not m_bIsTBModify(TB_Ramp.Tag) Then
            ' Punkt nicht editiert
            If m_Sentence.RampeP = 0 Then
                ' A zero ramp shows '-' instead of a converted value.
                TB_Ramp.Text = "-"
            Else
                TB_Ramp.Text = Dic.RmpDisplay(m_Sentence.RampeP, NUM, m_lGearFactor, False).ToString("0.000000")
            End If
        End If

        ' sechste   Zeile
        ' Parameter 6 eine Zeile tiefer, Uebernahme mit Default Werte
        LB_Param6a.Location = New Point(LB_Param6a.Location.X, m_LineLoc(4)) ' Y-Position aus InitLineLocation
        LB_Param6b.Location = New Point(LB_Param6b.Location.X, m_LineLoc(4)) ' Y-Position aus InitLineLocation
        TB_RampN.Location = New Point(TB_RampN.Location.X, m_LineLoc(4)) ' Y-Position aus InitLineLocation
        ' If necesarry: Typ, Zustaende setzen
        LB_Param6a.Text = "Ramp-"
        LB_Param6a.Visible = True
        LB_Param6b.Text = m_sDistUnit & "/s^2"
        LB_Param6b.Visible = True
        ' Werte bestimmen
        TB_RampN.Visible = True
        If Not m_bIsTBModify(TB_RampN.Tag) Then
            ' Punkt nicht editiert
            If m_Sentence.RampeN = 0 Then
                TB_RampN.Text = "-"
            Else
                TB_RampN.Text = Dic.RmpDisplay(m_Sentence.RampeN, NUM, m_lGearFactor, False).ToString("0.000000")
            End If
        End If

        ' alle GPOA sichtbar machen
        VisibleGPOA(False) ' =False
    End Sub

#End Region

#Region "MyIstwertSetzenDisplay"
    ' IstwertSetzenDisplay
    Private Sub IstwertSetzenDisplay()
        ' Texte sind geaendert, brauchen nicht geaendert zu werden

        ' Erste  Zeile
        ' Name der Funktion in CB_Function anzeigen
        If Not CB_Function.DroppedDown Then CB_Function.SelectedIndex = 8

        ' Zweite Zeile
        ' Param 2.a unsichtbar machen
        LB_Param2a.Visible = False
        CB_Mode.Visible = False
        ' Param 2.b unsichtbar machen
        LB_Param2b.Visible = False
        CB_ModeB.Visible = False
        CB_Mode.Tag = 8
        CB_ModeB.Tag = 8

        ' Dritte  Zeile
        ' Parameter 3 eine Zeile hoch, Uebernahme mit Default Werte
        LB_Param3a.Location = New Point(LB_Param3a.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        LB_Param3b.Location = New Point(LB_Param3b.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        TB_Position.Location = New Point(TB_Position.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        ' If necesarry: Typ, Zustaende setzen
        LB_Param3a.Text = MyTextResource.GetString("TextLBParam3a1")
        LB_Param3a.Visible = True
        LB_Param3b.Text = m_sDistUnit
        LB_Param3b.Visible = True
        ' Werte bestimmen
        TB_Position.Visible = True
        If Not m_bIsTBModify(TB_Position.Tag) Then
            ' Punkt nicht editiert
            TB_Position.Text = Dic.PosDisplay(m_Sentence.Position, m_lGearFactor, False, False)
        End If
        ' vierte Zeile abstellen
        LB_Param4a.Visible = False
        LB_Param4b.Visible = False
        TB_Speed.Visible = False
        ' fuenfte Zeile abstellen
        LB_Param5a.Visible = False
        LB_Param5b.Visible = False
        TB_Ramp.Visible = False
        ' sechste Zeile abstellen
        LB_Param6a.Visible = False
        LB_Param6b.Visible = False
        TB_RampN.Visible = False

        ' alle GPOA sichtbar machen
        VisibleGPOA(False) ' =False
    End Sub

#End Region

#Region "MyNullsucheDisplay"
    ' NullsucheDisplay
    Private Sub NullsucheDisplay()
        ' Texte sind geaendert, brauchen nicht geaendert zu werden

        ' Erste  Zeile
        ' Name der Funktion in CB_Function anzeigen
        If Not CB_Function.DroppedDown Then CB_Function.SelectedIndex = 9

        ' Zweite Zeile
        ' Param 2.a unsichtbar machen
        LB_Param2a.Visible = False
        CB_Mode.Visible = False
        ' Param 2.b unsichtbar machen
        LB_Param2b.Visible = False
        CB_ModeB.Visible = False
        CB_Mode.Tag = 9
        CB_ModeB.Tag = 9

        Dim NUM As Integer

        ' Dritte  Zeile
        ' Parameter 3 eine Zeile hoch, Uebernahme mit Default Werte
        LB_Param3a.Location = New Point(LB_Param3a.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        LB_Param3b.Location = New Point(LB_Param3b.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        TB_Position.Location = New Point(TB_Position.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        ' If necesarry: Typ, Zustaende setzen
        LB_Param3a.Text = MyTextResource.GetString("TextLBParam3a1")
        LB_Param3a.Visible = True
        LB_Param3b.Text = m_sDistUnit
        LB_Param3b.Visible = True
        ' Werte bestimmen
        TB_Position.Visible = True
        If Not m_bIsTBModify(TB_Position.Tag) Then
            ' Punkt nicht editiert
            TB_Position.Text = Dic.PosDisplay(m_Sentence.Position, m_lGearFactor, False, False)
        End If

        ' vierte  Zeile
        ' Parameter 4 eine Zeile tiefer, Uebernahme mit Default Werte
        LB_Param4a.Location = New Point(LB_Param4a.Location.X, m_LineLoc(3)) ' Y-Position aus InitLineLocation
        LB_Param4b.Location = New Point(LB_Param4b.Location.X, m_LineLoc(3)) ' Y-Position aus InitLineLocation
        TB_Speed.Location = New Point(TB_Speed.Location.X, m_LineLoc(3)) ' Y-Position aus InitLineLocation
        ' If necesarry: Typ, Zustaende setzen
        LB_Param4a.Text = MyTextResource.GetString("TextLBParam4a1")
        LB_Param4a.Visible = True
        LB_Param4b.Text = m_sDistUnit & "/s"
        LB_Param4b.Visible = True
        ' Werte bestimmen
        TB_Speed.Visible = True
        If Not m_bIsTBModify(TB_Speed.Tag) Then
            ' Punkt nicht editiert
            TB_Speed.Text = Dic.SpeedDisplay(m_Sentence.Speed, NUM, m_lGearFactor, False).ToString("0.000000")
        End If

        ' fünfte  Zeile
        ' Parameter 5 eine Zeile tiefer, Uebernahme mit Default Werte
        LB_Param5a.Location = New Point(LB_Param5a.Location.X, m_LineLoc(4)) ' Y-Position aus InitLineLocation
        LB_Param5b.Location = New Point(LB_Param5b.Location.X, m_LineLoc(4)) ' Y-Position aus InitLineLocation
        TB_Ramp.Location = New Point(TB_Ramp.Location.X, m_LineLoc(4)) ' Y-Position aus InitLineLocation
        ' If necesarry: Typ, Zustaende setzen
        LB_Param5a.Text = "Ramp+"
        LB_Param5a.Visible = True
        LB_Param5b.Text = m_sDistUnit & "/s^2"
        LB_Param5b.Visible = True
        ' Werte bestimmen
        TB_Ramp.Visible = True
        If Not m_bIsTBModify(TB_Ramp.Tag) Then
            ' Punkt nicht editiert
            If m_Sentence.RampeP = 0 Then
                TB_Ramp.Text = "-"
            Else
                TB_Ramp.Text = Dic.RmpDisplay(m_Sentence.RampeP, NUM, m_lGearFactor, False).ToString("0.000000")
            End If
        End If

        ' sechste   Zeile
        ' Parameter 6 eine Zeile tiefer, Uebernahme mit Default Werte
        LB_Param6a.Location = New Point(LB_Param6a.Location.X, m_LineLoc(5)) ' Y-Position aus InitLineLocation
        LB_Param6b.Location = New Point(LB_Param6b.Location.X, m_LineLoc(5)) ' Y-Position aus InitLineLocation
        TB_RampN.Location = New Point(TB_RampN.Location.X, m_LineLoc(5)) ' Y-Position aus InitLineLocation
        ' If necesarry: Typ, Zustaende setzen
        LB_Param6a.Text = "Ramp-"
        LB_Param6a.Visible = True
        LB_Param6b.Text = m_sDistUnit & "/s^2"
        LB_Param6b.Visible = True
        ' Werte bestimmen
        TB_RampN.Visible = True
        If Not m_bIsTBModify(TB_RampN.Tag) Then
            ' Punkt nicht editiert
            If m_Sentence.RampeN = 0 Then
                TB_RampN.Text = "-"
            Else
                TB_RampN.Text = Dic.RmpDisplay(m_Sentence.RampeN, NUM, m_lGearFactor, False).ToString("0.000000")
            End If
        End If

        ' alle GPOA sichtbar machen
        VisibleGPOA(False) ' =False
    End Sub

#End Region

#Region "MyAutoJustageDisplay"
    ' AutojustageDisplay
    Private Sub AutojustageDisplay()

        ' Erste  Zeile
        ' Name der Funktion in CB_Function anzeigen
        If Not CB_Function.DroppedDown Then CB_Function.SelectedIndex = 10

        ' Zweite Zeile
        ' Param 2.a unsichtbar machen
        LB_Param2a.Visible = False
        CB_Mode.Visible = False
        ' Param 2.b unsichtbar machen
        LB_Param2b.Visible = False
        CB_ModeB.Visible = False
        CB_Mode.Tag = 10
        CB_ModeB.Tag = 10

        ' Dritte  Zeile
        ' Param 3 unsichtbar machen
        LB_Param3a.Visible = False
        LB_Param3b.Visible = False
        TB_Position.Visible = False
        ' vierte Zeile abstellen
        LB_Param4a.Visible = False
        LB_Param4b.Visible = False
        TB_Speed.Visible = False
        ' fuenfte Zeile abstellen
        LB_Param5a.Visible = False
        LB_Param5b.Visible = False
        TB_Ramp.Visible = False
        ' sechste Zeile abstellen
        LB_Param6a.Visible = False
        LB_Param6b.Visible = False
        TB_RampN.Visible = False

        ' alle GPOA sichtbar machen
        VisibleGPOA(False) ' =False
    End Sub

#End Region

#Region "MyAutokommDisplay"
    ' AutokommDisplay
    Private Sub AutokommDisplay()

        ' Erste  Zeile
        ' Name der Funktion in CB_Function anzeigen
        If Not CB_Function.DroppedDown Then CB_Function.SelectedIndex = 11

        ' Zweite Zeile
        ' Param 2.a unsichtbar machen
        LB_Param2a.Visible = False
        CB_Mode.Visible = False
        ' Param 2.b unsichtbar machen
        LB_Param2b.Visible = False
        CB_ModeB.Visible = False
        CB_Mode.Tag = 11
        CB_ModeB.Tag = 11

        ' Dritte  Zeile
        ' Param 3 unsichtbar machen
        LB_Param3a.Visible = False
        LB_Param3b.Visible = False
        TB_Position.Visible = False
        ' vierte Zeile abstellen
        LB_Param4a.Visible = False
        LB_Param4b.Visible = False
        TB_Speed.Visible = False
        ' fuenfte Zeile abstellen
        LB_Param5a.Visible = False
        LB_Param5b.Visible = False
        TB_Ramp.Visible = False
        ' sechste Zeile abstellen
        LB_Param6a.Visible = False
        LB_Param6b.Visible = False
        TB_RampN.Visible = False

        ' alle GPOA sichtbar machen
        VisibleGPOA(False) ' =False
    End Sub

#End Region

#Region "MyFRVorgabeDisplay"
    ' FRVorgabeDisplay
    Private Sub FRVorgabeDisplay()

        ' Erste  Zeile
        ' Name der Funktion in CB_Function anzeigen
        If Not CB_Function.DroppedDown Then CB_Function.SelectedIndex = 7

        ' Zweite Zeile
        ' Parameter 1.1a eine Zeile tieferVertikal, Uebernahme mit Default Werte
        LB_Param2a.Location = New Point(LB_Param2a.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        CB_Mode.Location = New Point(CB_Mode.Location.X, m_LineLoc(2)) ' Y-Position aus InitLineLocation
        ' Typ, Zustaende setzen
        If Not CB_Mode.DroppedDown Then
            If CInt(CB_Mode.Tag) <> 8 Then
                CB_Mode.Tag = 8
                CB_Mode.Items.Clear()
                CB_Mode.Items.Add(MyTextResource.GetString("F8M0"))
                CB_Mode.Items.Add(MyTextResource.GetString("F8M1"))
                LB_Param2a.Visible = True
                CB_Mode.Visible = True
            End If
            ' Werte ermitteln
            If Not ((m_Sentence.Mode And &H4) = 0) Then
                ' Here bit 2 set selects the second entry, the opposite order to the Profil list.
                ' Case 8 in CB_Mode_SelectedIndexChanged writes it back in the same order.
                CB_Mode.SelectedIndex = 1
            Else
                CB_Mode.SelectedIndex = 0
            End If
        End If
        ' Parameter 1.2b eine Zeile tiefer, Uebernahme mit Default Werte
        ' If necesarry: Typ, Zustaende setzen
        LB_Param2b.Location = New Point(LB_Param2b.Location.X, m_LineLoc(3)) ' Y-Position aus InitLineLocation
        CB_ModeB.Location = New Point(CB_ModeB.Location.X, m_LineLoc(3)) ' Y-Position aus InitLineLocation
        If Not CB_ModeB.DroppedDown Then  ' Update zumachen
            If CInt(CB_ModeB.Tag) <> 8 Then
                CB_ModeB.Tag = 8
                CB_ModeB.Items.Clear()
                CB_ModeB.Items.Add(MyTextResource.GetString("F8Mx0"))
                CB_ModeB.Items.Add(MyTextResource.GetString("F8Mx1"))
                CB_ModeB.Items.Add(MyTextResource.GetString("F8Mx2"))
                ' The four items match the four values of mode bits 0 and 1, which are then used
                ' directly as SelectedIndex.
                CB_ModeB.Items.Add(MyTextResource.GetString("F8Mx3"))
                LB_Param2b.Text = String.Empty
                LB_Param2b.Visible = True
                CB_ModeB.Visible = True
            End If
            ' Werte bestimmen
            CB_ModeB.SelectedIndex = m_Sentence.Mode And &H3
        End If

        ' Dritte  Zeile
        ' Param 3 unsichtbar machen
        LB_Param3a.Visible = False
        LB_Param3b.Visible = False
        TB_Position.Visible = False

        ' vierte  Zeile
        ' Parameter 4 eine Zeile tiefer, Uebernahme mit Default Werte
        LB_Param4a.Location = New Point(LB_Param4a.Location.X, m_LineLoc(4)) ' Y-Position aus InitLineLocation
        LB_Param4b.Location = New Point(LB_Param4b.Location.X, m_LineLoc(4)) ' Y-Position aus InitLineLocation
        TB_Speed.Location = New Point(TB_Speed.Location.X, m_LineLoc(4)) ' Y-Position aus InitLineLocation
        ' If necesarry: Typ, Zustaende setzen
        LB_Param4a.Text = MyTextResource.GetString("TextLBParam4a3")
        LB_Param4a.Visible = True
        LB_Param4b.Visible = False
        ' Werte bestimmen
        TB_Speed.Visible = True
        If Not m_bIsTBModify(TB_Speed.Tag) Then
            ' Punkt nicht editiert
            If m_Sentence.Speed <> 0 Then
                If (m_Sentence.Mode And &H4) <> 0 Then
                    Try
                        ' With mode bit 2 set the numerator is 2^20, otherwise 2^22. Speed 1024
                        ' shows 1024.000000 or 4096.000000, and a negative Speed shows a negative
                        ' result. A Speed of zero is handled before this point and shows ???.
                        TB_Speed.Text = (1048576 / m_Sentence.Speed).ToString("0.000000")
                    Catch ex As Exception
                        TB_Speed.Text = "???"
                    End Try
                Else
                    Try
                        TB_Speed.Text = (4194304 / m_Sentence.Speed).ToString("0.000000")
                    Catch ex As Exception
                        TB_Speed.Text = "???"
                    End Try
                End If
            Else
                TB_Speed.Text = "???"
            End If
        End If

        ' fünfte  Zeile
        ' fuenfte Zeile abstellen
        LB_Param5a.Visible = False
        LB_Param5b.Visible = False
        TB_Ramp.Visible = False
        ' sechste Zeile abstellen
        LB_Param6a.Visible = False
        LB_Param6b.Visible = False
        TB_RampN.Visible = False

        ' alle GPOA sichtbar machen
        VisibleGPOA(False) ' =False
    End Sub

#End Region

#Region "MyGPOA"
    ' GPOA Checkboxen (Param7) ein-/ausblenden
    Private Sub VisibleGPOA(ByVal bVisible As Boolean)
        LB_Param7.Visible = bVisible
        For i = 0 To 6
            CheckBoxArrayA(i).Visible = bVisible
        Next
    End Sub

    ' GPOA Checkboxen aus dem Highbyte von Wort12 setzen
    Private Sub DecodeGPOA(ByVal iGPOA As Integer)
        For i = 0 To 6
            CheckBoxArrayA(i).Checked = (iGPOA And (1 << i)) <> 0
        Next
    End Sub
#End Region

#End Region  '== MyDisplay

#Region "Form-Events"
    Private Sub NUD_Satznummer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_Satznummer.ValueChanged
        If Not PageActiveFlag Then
        Else
            MapRecord()
            WriteToRegistry()
            GB_Satz.Focus()
        End If
    End Sub

    Private Sub MapRecord()
        For i = 1 To 16
            ' Each record spans 16 consecutive words, and local objects 1 to 16 are pointed at
            ' the chosen record. For record 2, object 1 maps to m_iAddrOffset + 32 and object
            ' 16 maps to m_iAddrOffset + 47.
            Map.setObj(C_NBMap.E_MainIndex.LOCAL, i, m_iAddrOffset + i - 1 + NUD_Satznummer.Value * 16, C_NBMap.E_ObjSize.ND_XWORD)
        Next
    End Sub

#Region "MyTBModifyAuswertung"

    Private Sub ParamAblaufsteuerungSatz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        '===>>> es geht hier nur um den Fehlerfall, sonst im Textbox-Update
        Dim i As Integer
        ' Indices 0 to 16 are cleared, so m_bIsTBModify must hold at least 17 entries and every
        ' text box Tag must be within that range.
        For i = 0 To 16
            m_bIsTBModify(i) = False
        Next
    End Sub

    Private Sub GB_Satz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GB_Satz.Leave
        '===>>> es geht hier nur um den Fehlerfall, sonst im Textbox-Update
        Dim i As Integer
        ' Same reset as on leaving the page, so no box keeps blocking updates after focus leaves
        ' the group.
        For i = 0 To 16
            m_bIsTBModify(i) = False
        Next
    End Sub

    Private Sub TB_All_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TB_LKd.Leave _
          , TB_LKp.Leave _
          , TB_nKd.Leave _
          , TB_nKp.Leave _
          , TB_mmax.Leave _
          , TB_nKi.Leave _
          , TB_Continue.Leave _
          , TB_Group.Leave _
          , TB_Position.Leave _
          , TB_Speed.Leave _
          , TB_RampN.Leave _
          , TB_Ramp.Leave
        '===>>> es geht hier nur um den Fehlerfall, sonst im Textbox-Update
        If Not PageActiveFlag Then
        Else
            ' Leaving without Enter drops the edit flag, so the next display shows the map value
            ' again.
            m_bIsTBModify(CType(sender, TextBox).Tag) = False
        End If
    End Sub

    Private Sub TB_All_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TB_LKd.Enter _
          , TB_LKp.Enter _
          , TB_nKd.Enter _
          , TB_nKp.Enter _
          , TB_mmax.Enter _
          , TB_nKi.Enter _
          , TB_Continue.Enter _
          , TB_Group.Enter _
          , TB_Position.Enter _
          , TB_Speed.Enter _
          , TB_RampN.Enter _
          , TB_Ramp.Enter        'ab hier ist der Inhalt im Change
        If Not PageActiveFlag Then
        Else
            ' From entering the box on, the display methods leave its text alone until Enter,
            ' Escape or Leave clears the flag.
            m_bIsTBModify(CType(sender, TextBox).Tag) = True
        End If
    End Sub

#End Region

#Region "MyCB_Function"
    Private Sub CB_Function_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Function.SelectedIndexChanged
        If Not PageActiveFlag Then
        Else
            ' Wert der Combobox schreiben (Index 0..11)
            Dim lTmpFunction As Integer = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1) And &HFF
            ' The mode in the low byte is kept and the function code goes into the high byte.
            ' Codes 6 and 9 are not offered, so combo index 6 writes 7 and index 8 writes &HA. For
            ' example, index 8 with mode &H05 gives &H0A05. Index 0 leaves the high byte at 0.
            Select Case CB_Function.SelectedIndex
                'Case 0 changes nothing
                Case 1 : lTmpFunction = lTmpFunction Or &H100
                Case 2 : lTmpFunction = lTmpFunction Or &H200
                Case 3 : lTmpFunction = lTmpFunction Or &H300
                Case 4 : lTmpFunction = lTmpFunction Or &H400
                Case 5 : lTmpFunction = lTmpFunction Or &H500
                Case 6 : lTmpFunction = lTmpFunction Or &H700
                Case 7 : lTmpFunction = lTmpFunction Or &H800
                Case 8 : lTmpFunction = lTmpFunction Or &HA00
                Case 9 : lTmpFunction = lTmpFunction Or &HB00
                Case 10 : lTmpFunction = lTmpFunction Or &HC00
                Case 11 : lTmpFunction = lTmpFunction Or &HD00
            End Select
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, lTmpFunction)
            GB_Satz.Focus()
        End If
    End Sub
#End Region

#Region "MyCB_GPOA_All"
    Private Sub CB_GPOA_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
           Handles CB_GPOA0.Click, CB_GPOA1.Click, CB_GPOA2.Click, CB_GPOA3.Click, CB_GPOA4.Click, CB_GPOA5.Click, CB_GPOA6.Click
        If Not PageActiveFlag Then
        Else
            ' Selektierte GPOA schreiben
            Dim lTmpLowGPOA As Integer = Map.getData(C_NBMap.E_MainIndex.LOCAL, 12) And &HFF
            Dim lTmpHighGPOA As Integer = 0
            For i = 0 To 6
                If CheckBoxArrayA(i).Checked Then lTmpHighGPOA += CInt(2 ^ i)
            Next
            ' Checkbox i maps to bit i + 8, and the top bit of that byte is always written as 0.
            ' For example, boxes 0 and 2 give 5, which is written as &H0500 beside the unchanged
            ' GPOB low byte.
            lTmpHighGPOA = (lTmpHighGPOA * 256) And &HFF00
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 12, lTmpHighGPOA Or lTmpLowGPOA)
        End If
    End Sub

#End Region

#Region "MyCB_GPOB_All"
    Private Sub CB_GPOB_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
           Handles CB_GPOB0.Click, CB_GPOB1.Click, CB_GPOB2.Click, CB_GPOB3.Click, CB_GPOB4.Click, CB_GPOB5.Click, CB_GPOB6.Click
        If Not PageActiveFlag Then
        Else
            ' Selektierte GPOB schreiben
            Dim lTmpLowGPOB As Integer = Map.getData(C_NBMap.E_MainIndex.LOCAL, 12) And &HFF00
            ' lTmpLowGPOB holds the GPOA high byte read from the map, and that byte is kept
            ' unchanged. Only bits 0 to 6 come from the boxes.
            Dim lTmpHighGPOB As Integer = 0
            For i = 0 To 6
                If CheckBoxArrayB(i).Checked Then lTmpHighGPOB += 2 ^ i
            Next
            ' The mask keeps the sum within the low byte. For example, boxes 1 and 6 give &H42.
            lTmpHighGPOB = lTmpHighGPOB And &HFF
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 12, lTmpLowGPOB Or lTmpHighGPOB)
        End If
    End Sub

#End Region

#Region "MyCB_WithStart"
    Private Sub CB_WithStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_WithStart.Click
        If Not PageActiveFlag Then
        Else
            ' Checked clears bit 8 and unchecked sets it, matching the inverted decoding of
            ' MitStart.
            If CB_WithStart.Checked Then
                ' The other bits of word 13 come from m_iSatz, not from a fresh read of the map as
                ' in the GPO handlers.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 13, m_iSatz(13) And Not &H100)
            Else
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 13, m_iSatz(13) Or &H100)
            End If
        End If
    End Sub

    ' Veraenderung der Editfelder abspeichern
    Private Sub TB_All_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_LKd.KeyDown, TB_LKp.KeyDown, TB_nKd.KeyDown, TB_nKp.KeyDown, TB_mmax.KeyDown, TB_nKi.KeyDown, TB_Continue.KeyDown, TB_Group.KeyDown, TB_Position.KeyDown, TB_Speed.KeyDown, TB_RampN.KeyDown, TB_Ramp.KeyDown
        '===>>>alle textbox auslesen
        If Not PageActiveFlag Then
        Else
            ' Enter takes the text over and Escape discards it. Both clear the flag so the next
            ' display rewrites the box from the map, and moving focus to GB_Satz ends the edit.
            If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Escape) Then
                If e.KeyCode = Keys.Enter Then TextBoxInhaltUebernehmen(CType(sender, Windows.Forms.TextBox).Name)
                m_bIsTBModify(CType(sender, TextBox).Tag) = False   ' nur die letzte Pos. vor Escape
                GB_Satz.Focus()
            Else
                ' Any other key keeps the box marked as edited, so a refresh does not replace the
                ' text being typed.
                m_bIsTBModify(CType(sender, TextBox).Tag) = True    ' solange gültig ist Escape möglich
            End If
        End If
    End Sub
#End Region

#Region "MyCB_Mode_ModeA"
    ' Aenderung des Modearrays
    Private Sub CB_Mode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Mode.SelectedIndexChanged
        Dim lTmpMode As Integer ' Hilfsvariable
        If Not PageActiveFlag Then
        Else
            ' Selbst das Mode-Byte setzen
            Select Case m_Sentence.Funktion
                ' Verfahren uses bits 5 and 6. &H9F clears both, then absolute leaves them clear,
                ' relative sets bit 6 and endless sets bit 5, so at most one is ever set.
                Case 0 ' Verfahren
                    Select Case CB_Mode.SelectedIndex
                        Case 0 : lTmpMode = (m_Sentence.Mode And &H9F)       ' absolut
                        Case 1 : lTmpMode = (m_Sentence.Mode And &H9F) Or &H40      ' relativ
                        Case 2 : lTmpMode = (m_Sentence.Mode And &H9F) Or &H20      ' Endlos
                    End Select
                Case 1 ' Profil
                    Select Case CB_Mode.SelectedIndex
                        ' Profil function 1 keeps its mode in bit 0: set for the first entry,
                        ' clear for the second.
                        Case 0 : lTmpMode = m_Sentence.Mode Or &H1        ' Weiterschalten
                        Case 1 : lTmpMode = m_Sentence.Mode And &HFE        ' Halt
                    End Select
                Case 2 ' Teach-In
                    Select Case CB_Mode.SelectedIndex
                        ' Teach-In keeps its mode in bit 7: clear for the first entry, set for the
                        ' second.
                        Case 0 : lTmpMode = m_Sentence.Mode And &H7F
                        Case 1 : lTmpMode = m_Sentence.Mode Or &H80
                    End Select
                Case 4 ' Profil
                    Select Case CB_Mode.SelectedIndex
                        ' Profil function 4 uses bit 1, set for index 0, which matches
                        ' ProfilDisplay.
                        Case 0 : lTmpMode = m_Sentence.Mode Or &H2
                        Case 1 : lTmpMode = m_Sentence.Mode And &HFFFFFFFD
                    End Select
                Case 8 ' FR-Vorgabe
                    Select Case CB_Mode.SelectedIndex
                        Case 0 : lTmpMode = m_Sentence.Mode And &HFFFFFFFB
                        ' FR-Vorgabe uses bit 2, set for index 1, which matches FRVorgabeDisplay
                        ' and selects the 2^20 numerator for the speed shown there.
                        Case 1 : lTmpMode = m_Sentence.Mode Or &H4
                    End Select
            End Select
            'Programmsatz schreiben
            Dim lData As Integer = m_iSatz(1) And &HFF00
            ' The function byte is taken from m_iSatz(1), not from the map. If no case above
            ' matched the function or the index, lTmpMode is still 0 and the whole mode byte is
            ' written as zero.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, lData Or lTmpMode)
            GB_Satz.Focus()
        End If
    End Sub
#End Region

#Region "MyCB_ModeB_ModeB_B"
    Private Sub CB_ModeB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_ModeB.SelectedIndexChanged
        Dim lTmpMode As Integer ' Hilfsvariable
        If Not PageActiveFlag Then
        Else
            ' Selbst das Mode-Byte setzen
            Select Case m_Sentence.Funktion
                Case 0 ' Verfahren
                    Select Case CB_ModeB.SelectedIndex
                        ' Bits 3 and 4 encode three states: index 0 clears bit 3 and leaves bit 4
                        ' as it is, index 1 sets bit 3 and clears bit 4, and index 2 sets both
                        ' bits.
                        Case 0 : lTmpMode = m_Sentence.Mode And &HFFFFFFF7        ' Stoppen zur naechsten Verkettung (Bit3)
                        Case 1 : lTmpMode = (m_Sentence.Mode And &HFFFFFFE7) Or &H8     ' Stoppen zur naechsten Verkettung (Bit3)
                        Case 2 : lTmpMode = m_Sentence.Mode Or &H18        ' Stoppen zum Satzbeginn (Bit4)
                    End Select
                Case 1 ' Profil
                    Select Case CB_ModeB.SelectedIndex
                        ' For function 1 this second combo controls bit 1 only. Bit 0 belongs to
                        ' CB_Mode.
                        Case 0 : lTmpMode = m_Sentence.Mode And &HFFFFFFFD        ' verschleifen (Bit1)
                        Case 1 : lTmpMode = m_Sentence.Mode Or &H2        ' genau anfahren (Bit1)
                    End Select
                Case 8 ' FR-Vorgabe
                    Select Case CB_ModeB.SelectedIndex
                        ' Bits 0 and 1 form one two-bit field that is set to the chosen index. For
                        ' example, index 2 clears both bits and then sets bit 1.
                        Case 0 : lTmpMode = m_Sentence.Mode And &HFFFFFFFC
                        Case 1 : lTmpMode = (m_Sentence.Mode And &HFFFFFFFC) Or &H1
                        Case 2 : lTmpMode = (m_Sentence.Mode And &HFFFFFFFC) Or &H2
                        Case 3 : lTmpMode = m_Sentence.Mode Or &H3
                    End Select
            End Select
            'Programmsatz schreiben
            Dim lData As Integer = m_iSatz(1) And &HFF00
            ' As in CB_Mode, the high byte comes from m_iSatz(1), and an unmatched function or
            ' index writes a zero mode byte.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, lData Or lTmpMode)
            GB_Satz.Focus()
        End If
    End Sub
#End Region

#End Region  '== Form-Events

End Class
