''' <summary>
''' Shows and edits the drive parameters for a sine-encoder motor on one parameter page, backed by
''' ten local map slots that ParamActive binds to register addresses. ParamUpdate is called
''' repeatedly to read those slots, correct out-of-range values and write them back, and derive
''' resolution, speed and commutation length for display. It returns the NeedNoReset flag. The event
''' handlers write user choices straight into the map and clear NeedNoReset, which the next
''' ParamUpdate returns and then sets back to True. The text boxes stay ReadOnly except while being
''' edited, and ParamUpdate refreshes them only while ReadOnly, so polling does not overwrite
''' typing. FormatHTML repeats the same calculations on a memory-map snapshot to write an HTML
''' report.
''' </summary>
Public Class ParamMotorSinusEncoder
    Inherits C_ParamPage

    ''' <summary>
    ''' Pole count; ParamUpdate keeps it even and between 2 and 12, and the commutation length uses
    ''' half of it.
    ''' </summary>
    Dim m_iPolzahl As Integer
    ''' <summary>
    ''' Feedback flag byte. Bit value 4 enables the page, bit value 16 drives the overvoltage
    ''' checkbox and bit value 128 selects the factor 4 in the speed calculation.
    ''' </summary>
    Dim m_iFeedback As Integer
    Dim m_iPolabstand As Integer   ' 100-faches des Werts in mm
    Dim m_iImpulslaenge As Integer ' 100-faches des Werts in µm
    ''' <summary>
    ''' Commutation length register; 32768 marks the normal motor and any other value the linear
    ''' motor.
    ''' </summary>
    Dim m_iKomlaenge As Integer
    Dim m_iRODinM As Integer    'resolution after divider in impulse per meter
    Dim m_inMax As Integer
    Dim m_iFKSteuerung As Integer
    ''' <summary>
    ''' Value from slot 10 (in FormatHTML, one byte of the &amp;H110 word); 51 or more enables the
    ''' overvoltage checkbox.
    ''' </summary>
    Dim m_iH8Ver As Integer
    ''' <summary>
    ''' Set when the impulse list opens; cleared once a user selection has cleared NeedNoReset.
    ''' </summary>
    Dim m_bBeforeDropdown As Boolean = False

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Overrides Sub ParamActive()
        ' Slot indexes 1..10 are the ones ParamUpdate and the handlers address, so the
        ' index-to-address pairing here must match them.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 10)

        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFEF7, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF05, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF1A, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFF1C, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFF1E, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HFEE2, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &HFEE4, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &HFF17, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &HFE44, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, &H110, C_NBMap.E_ObjSize.ND_BYTE)

        ' The slots are bound before the base activation runs.
        MyBase.ParamActive()
        ' Both boxes start ReadOnly so that the first ParamUpdate fills them from the registers.
        TB_Impulslänge.ReadOnly = True
        TB_Polabstand.ReadOnly = True
    End Sub


    Public Overrides Function ParamUpdate() As Boolean
        Dim dValue As Double
        Dim imin_index As Integer
        Dim iResolution As Integer
        Dim value As Double
        Dim isteps As Integer

        'read register:
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            ' Values are cached in fields so that handlers such as CB_Ueberwachung_Click work from
            ' the last read.
            m_iPolzahl = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)        'FEF7
            m_iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)       'FF05
            m_iPolabstand = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)     'FF1A
            m_iImpulslaenge = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)   'FF1C
            m_iKomlaenge = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)      'FF1E
            m_iRODinM = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)         'FEE2
            m_inMax = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)           'FEE4
            m_iFKSteuerung = Map.getData(C_NBMap.E_MainIndex.LOCAL, 8)    'FF17
            m_iH8Ver = Map.getData(C_NBMap.E_MainIndex.LOCAL, 10)         '0110

            ' Without feedback bit value 4 the page is disabled and cleared, and no register is
            ' corrected.
            If (m_iFeedback And 4) <> 0 Then
                Me.Enabled = True

                'check polzahl
                If m_iPolzahl < 2 Or m_iPolzahl > 12 Or m_iPolzahl Mod 2 <> 0 Then
                    'wrong value -> set default
                    If m_iPolzahl < 2 Then m_iPolzahl = 2
                    If m_iPolzahl > 12 Then m_iPolzahl = 12
                    ' After the clamps the value is at least 2, so rounding odd values down never
                    ' drops below 2; for example, 7 becomes 2*(7\2)=6.
                    If m_iPolzahl Mod 2 <> 0 Then m_iPolzahl = 2 * (m_iPolzahl \ 2)
                    ' The corrected count is written back so the device holds the value used
                    ' below.
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_iPolzahl)
                End If

                'FlG overvoltage checkbox:
                If m_iH8Ver >= 51 Then
                    ' The checkbox reflects feedback bit value 16 only for a slot-10 value of at
                    ' least 51; below that it is unchecked and locked.
                    CB_Ueberwachung.Enabled = True
                    If (m_iFeedback And 16) <> 0 Then
                        CB_Ueberwachung.Checked = True
                    Else
                        CB_Ueberwachung.Checked = False
                    End If
                Else
                    CB_Ueberwachung.Checked = False
                    CB_Ueberwachung.Enabled = False
                End If

                'calc number of impulse in m
                iResolution = 1048576   '(1024 * 1024)

                'limit m_iRODinM
                If m_iRODinM < 256 Then m_iRODinM = 256
                ' Clamping to 256..16384 keeps 1048576/m_iRODinM between 64 and 4096 (2^6..2^12),
                ' so the loop below always sets isteps.
                If m_iRODinM > 16384 Then m_iRODinM = 16384

                'limit m_iRODinM to dividers:
                dValue = iResolution / m_iRODinM
                ' Picks the smallest power of two not below the ratio and rounds m_iRODinM down to
                ' 1048576 divided by it. For example, 5000 gives 209.7, so isteps=256 and
                ' m_iRODinM=4096.
                For imin_index = 6 To 12
                    If dValue <= 2 ^ imin_index Then
                        isteps = CInt(2 ^ imin_index)
                        m_iRODinM = iResolution \ isteps
                        Exit For
                    End If
                Next
                ' The register is rewritten, and NeedNoReset cleared, only when rounding changed
                ' it.
                If m_iRODinM <> Map.getData(C_NBMap.E_MainIndex.LOCAL, 6) Then
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, m_iRODinM)
                    NeedNoReset = False
                End If

                ' Skipped while the list is open, so a poll does not replace the item the user is
                ' choosing.
                If Not CB_Impulse.DroppedDown Then
                    'set value in combobox:
                    If CB_Impulse.FindString(isteps.ToString("0")) <> -1 Then
                        ' Setting SelectedItem raises SelectedIndexChanged; m_bBeforeDropdown
                        ' keeps this programmatic change from clearing NeedNoReset.
                        CB_Impulse.SelectedItem = isteps.ToString("0")
                    Else
                        CB_Impulse.SelectedItem = Nothing
                    End If
                End If

                'kommlaenge:
                If m_iKomlaenge <> 32768 Then
                    'Linearmotor
                    RB_LinMot.Checked = True
                    ' Any commutation value other than 32768 is treated as a linear motor,
                    ' including the 0 that RB_LinMot_Click writes.
                    GB_LinMotKomEinstellung.Enabled = True

                    'polabstand
                    If TB_Polabstand.ReadOnly Then
                        ' Registers hold hundredths, so 3200 shows as 32.00. The text is refreshed
                        ' only while ReadOnly, so a value being typed is kept.
                        TB_Polabstand.Text = (m_iPolabstand / 100).ToString("0.00")

                        ' A pitch outside 1000..25000 (10.00..250.00) only shows a warning; the
                        ' register stays unchanged.
                        If m_iPolabstand < 1000 Or m_iPolabstand > 25000 Then
                            L_ErrPolAbstand.Show()
                        Else
                            L_ErrPolAbstand.Hide()
                        End If
                    End If

                    'impulslänge
                    If TB_Impulslänge.ReadOnly Then
                        TB_Impulslänge.Text = (m_iImpulslaenge / 100).ToString("0.00")

                        ' The same applies to a pulse length outside 100..60000 (1.00..600.00).
                        If m_iImpulslaenge < 100 Or m_iImpulslaenge > 60000 Then
                            L_ErrImpulsLaenge.Show()
                        Else
                            L_ErrImpulsLaenge.Hide()
                        End If
                    End If

                    'calc:
                    Dim Wegaufloesung As Double
                    Dim VAufloesung As Double
                    Dim Vmax As Double
                    Dim ImpulseProSek As Integer

                    ' Displacement per count is the pulse length in µm times isteps/65536. For
                    ' example, 2000 with isteps 256 gives 20*256/65536=0.078125.
                    Wegaufloesung = m_iImpulslaenge / 100 * (isteps / 65536)
                    'wegauflösung in nm oder µm
                    If Wegaufloesung < 0.25 Then
                        ' Values below 0.25 µm are shown in nm, so 0.078125 becomes 78.1 nm.
                        value = 1000 * Wegaufloesung

                        LB_Wegauflösung.Text = value.ToString("0.0") & " nm"
                    Else
                        LB_Wegauflösung.Text = Wegaufloesung.ToString("0.000") & " µm"
                    End If

                    'Impulse pro Sek
                    If (m_iFeedback And 128) <> 0 Then
                        'impulse pro Umdrehung mit 4 multiplizieren
                        ImpulseProSek = 4
                    Else
                        ImpulseProSek = 1

                    End If

                    ' Continuing the example with factor 1: 14.64843731*0.078125 gives about 1.144
                    ' mm/min, and Vmax below is about 28.672*1.144, or 32.8 m/min.
                    VAufloesung = ImpulseProSek * 14.64843731 * Wegaufloesung   'FactV=40000H =2^14,64843731
                    LB_VAuflösung.Text = VAufloesung.ToString("0.000") & " mm/min"

                    Vmax = 28.672 * VAufloesung '(275 mit 2^-15 m/min )  400000000H = 2^28.672)
                    'ergibt mm/min -> range Vmax normierung: 2 ^ 15 * ( 2^ 28.672 m/min ) 
                    LB_Vmax.Text = Vmax.ToString("0.0") & " m/min"

                    'calc komlaenge
                    'impulselaenge is given in µm:
                    value = 32768 * isteps * (m_iImpulslaenge / 100000) / (m_iPolzahl / 2 * (m_iPolabstand / 100))
                    ' Example: isteps 256, pulse 2000 (0.02 mm), 4 poles and pitch 3200 (32 mm)
                    ' give 32768*256*0.02/(2*32)=2621.44. Results above 65535, and NaN or infinity
                    ' from a zero pitch, fail this test and become 65536.
                    If Not (value <= 65535) Then value = 65536
                    ' Fix truncates, so 2621.44 becomes 2621.
                    m_iKomlaenge = CInt(Fix(value))
                    ' An overflowed result becomes 0, which triggers the error label below and is
                    ' never written to the register.
                    If m_iKomlaenge > 65535 Then m_iKomlaenge = 0

                    Dim sLen As String
                    sLen = C_ParamPage.Dic.Int2Hex(16, m_iKomlaenge)
                    LB_Kommlänge.Text = "0x" + sLen
                    If m_iKomlaenge = 0 Then
                        L_ErrKomLaenge.Show()
                    Else
                        L_ErrKomLaenge.Hide()
                        ' A valid length is written only when it differs from the register, so an
                        ' unchanged value causes no write.
                        If m_iKomlaenge <> Map.getData(C_NBMap.E_MainIndex.LOCAL, 5) Then
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, m_iKomlaenge)
                        End If
                    End If
                Else
                    'Normalemotor
                    RB_NormalMot.Checked = True
                    ' For the normal motor the derived values are cleared and only the raw
                    ' register is shown.
                    GB_LinMotKomEinstellung.Enabled = False

                    TB_Impulslänge.Text = String.Empty
                    TB_Polabstand.Text = String.Empty
                    LB_Kommlänge.Text = String.Empty
                    LB_VAuflösung.Text = String.Empty
                    LB_Vmax.Text = String.Empty
                    LB_Wegauflösung.Text = String.Empty

                    ' In this branch m_iKomlaenge is exactly 32768, so the label reads 0x8000.
                    LB_Kommlänge.Text = "0x" & m_iKomlaenge.ToString("X")
                End If


            Else
                ' deactivate page
                Me.Enabled = False

                ' Only the displays are cleared; CB_Impulse loses its text but no register is
                ' written.
                LB_Kommlänge.Text = String.Empty
                LB_VAuflösung.Text = String.Empty
                LB_Vmax.Text = String.Empty
                LB_Wegauflösung.Text = String.Empty
                TB_Impulslänge.Text = String.Empty
                TB_Polabstand.Text = String.Empty
                CB_Impulse.Text = String.Empty

            End If

        Else
            ' When the local map data is not valid, placeholders are shown and no field or
            ' register is changed.
            LB_Kommlänge.Text = "--"
            LB_VAuflösung.Text = "--"
            LB_Vmax.Text = "--"
            LB_Wegauflösung.Text = "--"
        End If

        ' Returns the flag as it stood, then resets it to True, so each clearing by a handler or
        ' write-back is reported by exactly one ParamUpdate.
        ParamUpdate = NeedNoReset
        'control var :
        NeedNoReset = True

    End Function

    ''' <summary>
    ''' Writes 1048576 divided by the chosen divider to slot 6, so 256 gives 4096. This also runs
    ''' for programmatic selections, but only a selection made after the user opened the list clears
    ''' NeedNoReset.
    ''' </summary>
    Private Sub CB_Impulse_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Impulse.SelectedIndexChanged
        If PageActiveFlag = True Then
            Dim iResolution As Integer
            Dim value As Integer
            'calc number of impulse in m
            iResolution = 1048576
            value = CInt(CB_Impulse.SelectedItem)
            m_iRODinM = iResolution \ value
            'set map:
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, m_iRODinM)

            'set flag:
            If m_bBeforeDropdown = True Then
                NeedNoReset = False
                m_bBeforeDropdown = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks the next selection change as coming from the user.
    ''' </summary>
    Private Sub CB_Impulse_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Impulse.DropDown
        m_bBeforeDropdown = True
    End Sub

    ''' <summary>
    ''' Making the box editable stops ParamUpdate from refreshing it until it is locked again.
    ''' </summary>
    Private Sub TB_Polabstand_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Polabstand.Enter
        If PageActiveFlag = True Then
            TB_Polabstand.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' Re-locking on leave lets polling show the register value again, discarding text that was not
    ''' committed.
    ''' </summary>
    Private Sub TB_Polabstand_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Polabstand.Leave
        If PageActiveFlag = True Then
            TB_Polabstand.ReadOnly = True
        End If
    End Sub

    Private Sub TB_Impulslänge_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Impulslänge.Enter
        If PageActiveFlag = True Then
            TB_Impulslänge.ReadOnly = False
        End If
    End Sub

    Private Sub TB_Impulslänge_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Impulslänge.Leave
        If PageActiveFlag = True Then
            TB_Impulslänge.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' A click also unlocks the box, as entering it does.
    ''' </summary>
    Private Sub TB_Impulslänge_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TB_Impulslänge.MouseDown
        If PageActiveFlag = True Then
            TB_Impulslänge.ReadOnly = False
        End If
    End Sub

    Private Sub TB_Polabstand_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TB_Polabstand.MouseDown
        If PageActiveFlag = True Then
            TB_Polabstand.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' Leaving the page re-locks both boxes so that their text follows the registers again.
    ''' </summary>
    Private Sub ParamMotSinEncoder_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        If PageActiveFlag = True Then
            TB_Polabstand.ReadOnly = True
            TB_Impulslänge.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Return parses the text as mm, stores hundredths in slot 3 and locks the box; Escape only
    ''' locks it; any other key keeps it editable. For example, "32.5" stores 3250.
    ''' </summary>
    Private Sub TB_Polabstand_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Polabstand.KeyDown
        If PageActiveFlag = True Then
            If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Escape Then
                If e.KeyCode = System.Windows.Forms.Keys.Return Then
                    Try
                        Dim iValue As Integer
                        Dim dValue As Double

                        ' CDbl follows the current culture. Text it cannot parse throws, the
                        ' exception is swallowed and nothing is written.
                        dValue = CDbl(TB_Polabstand.Text)
                        ' CInt rounds to the nearest integer, with ties going to the even value.
                        iValue = CInt(100 * dValue)
                        ' Zero, negative values and values above the 16-bit register range are not
                        ' written. Range warnings come from ParamUpdate.
                        If iValue > 0 And iValue <= 65535 Then
                            'value ok:
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, iValue)
                        Else
                            'additional chechs in ParamUpdate!
                        End If
                    Catch ex As Exception

                    End Try
                End If

                ' Once the box is locked, the next ParamUpdate replaces the text with the register
                ' value.
                TB_Polabstand.ReadOnly = True
            Else
                TB_Polabstand.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like the pole pitch box but writes hundredths of µm to slot 4, so "20" stores 2000.
    ''' </summary>
    Private Sub TB_Impulslänge_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Impulslänge.KeyDown
        If PageActiveFlag = True Then
            If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Escape Then
                If e.KeyCode = System.Windows.Forms.Keys.Return Then
                    Try
                        Dim iValue As Integer
                        Dim dValue As Double

                        dValue = CDbl(TB_Impulslänge.Text)
                        iValue = CInt(100 * dValue)
                        ' Same limits as the pole pitch box: zero, negative values and values above
                        ' 65535 are not written.
                        If iValue > 0 And iValue <= 65535 Then
                            'value ok:
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iValue)
                        Else
                            'additional chechs in ParamUpdate!
                        End If
                    Catch ex As Exception

                    End Try
                End If
                TB_Impulslänge.ReadOnly = True
            Else
                TB_Impulslänge.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writing 32768 to the commutation slot makes the next ParamUpdate treat the motor as a normal
    ''' motor.
    ''' </summary>
    Private Sub RB_NormalMot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_NormalMot.Click
        If PageActiveFlag = True Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, 32768)
            NeedNoReset = False
        End If
    End Sub

    ''' <summary>
    ''' Writing 0 selects the linear motor. ParamUpdate then computes the length from pitch, pulse
    ''' length and poles and writes it if valid.
    ''' </summary>
    Private Sub RB_LinMot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_LinMot.Click
        If PageActiveFlag = True Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, 0)
            NeedNoReset = False
        End If
    End Sub

    ''' <summary>
    ''' Sets or clears bit value 16 in the cached feedback byte and writes the whole byte, so it
    ''' depends on m_iFeedback from the last ParamUpdate.
    ''' </summary>
    Private Sub CB_Ueberwachung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Ueberwachung.Click
        If PageActiveFlag = True Then
            If CB_Ueberwachung.Checked = True Then
                m_iFeedback = m_iFeedback Or 16 '&H10
            Else
                ' &HFFFFFFEF is -17 as an Integer, so the And clears only bit value 16.
                m_iFeedback = m_iFeedback And &HFFFFFFEF
            End If

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, m_iFeedback)
        End If
    End Sub


    ''' <summary>
    ''' Reads the registers from a memory-map snapshot instead of Map and writes a table plus text
    ''' using the same derivations as ParamUpdate. It overwrites the cached fields, writes nothing
    ''' back and always returns True.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim dValue As Double
        Dim imin_index As Integer
        Dim iResolution As Integer
        Dim value As Double
        Dim isteps As Integer
        Dim sValue As String
        Dim Wegaufloesung As Double
        Dim VAufloesung As Double
        Dim Vmax As Double
        Dim ImpulseProSek As Integer
        Dim lMemPolPaare As C_ND30MemoryMap.T_MemoryMap
        Dim lMemFeedBack As C_ND30MemoryMap.T_MemoryMap
        Dim lMemPolAbst As C_ND30MemoryMap.T_MemoryMap
        Dim lMemImpLan As C_ND30MemoryMap.T_MemoryMap
        Dim lMemKomLan As C_ND30MemoryMap.T_MemoryMap
        Dim lMemROD As C_ND30MemoryMap.T_MemoryMap
        Dim lMemEncSteuer As C_ND30MemoryMap.T_MemoryMap
        Dim lMemNMax As C_ND30MemoryMap.T_MemoryMap
        Dim lMemCOMP As C_ND30MemoryMap.T_MemoryMap

        'read ND30 memory map:
        lMemPolPaare = MemMap.getMapContent(&HFEF7, C_NBMap.E_ObjSize.ND_BYTE)
        lMemFeedBack = MemMap.getMapContent(&HFF05, C_NBMap.E_ObjSize.ND_BYTE)
        lMemPolAbst = MemMap.getMapContent(&HFF1A, C_NBMap.E_ObjSize.ND_WORD)
        lMemImpLan = MemMap.getMapContent(&HFF1C, C_NBMap.E_ObjSize.ND_WORD)
        lMemKomLan = MemMap.getMapContent(&HFF1E, C_NBMap.E_ObjSize.ND_WORD)
        lMemROD = MemMap.getMapContent(&HFEE2, C_NBMap.E_ObjSize.ND_WORD)
        lMemNMax = MemMap.getMapContent(&HFEE4, C_NBMap.E_ObjSize.ND_WORD)
        lMemEncSteuer = MemMap.getMapContent(&HFF17, C_NBMap.E_ObjSize.ND_BYTE)
        lMemCOMP = MemMap.getMapContent(&H110, C_NBMap.E_ObjSize.ND_WORD)
        'update local var:
        m_iPolzahl = lMemPolPaare.iContent                          'FEF7
        m_iFeedback = lMemFeedBack.iContent                         'FF05
        m_iPolabstand = lMemPolAbst.iContent                        'FF1A
        m_iImpulslaenge = lMemImpLan.iContent                       'FF1C
        m_iKomlaenge = lMemKomLan.iContent                          'FF1E
        m_iRODinM = lMemROD.iContent                                'FEE2
        m_inMax = lMemNMax.iContent                                 'FEE4
        m_iFKSteuerung = lMemEncSteuer.iContent                     'FF17
        ' ByteNofInteger takes one byte of the &H110 word; the same >= 51 test as in ParamUpdate
        ' applies below.
        m_iH8Ver = C_ParamPage.Dic.ByteNofInteger(lMemCOMP.iContent, 1)

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")
        If (m_iFeedback And 4) <> 0 Then
            rFile.WriteLine("<table border=1 cellpadding=5>")

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<th>" & "Register" & "<th>" & "Address" & "<th>" & "Value")

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & lMemFeedBack.sName)    'Feedback
            rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemFeedBack.iAddr))
            rFile.WriteLine("<td>" & "B'" & C_ParamPage.Dic.Int2Bin(8, lMemFeedBack.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & lMemEncSteuer.sName)
            rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemEncSteuer.iAddr))
            rFile.WriteLine("<td>" & "B'" & C_ParamPage.Dic.Int2Bin(8, lMemEncSteuer.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & lMemPolPaare.sName)
            rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemPolPaare.iAddr))
            rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(8, lMemPolPaare.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & lMemROD.sName)
            rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemROD.iAddr))
            rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemROD.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & lMemKomLan.sName)
            rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemKomLan.iAddr))
            rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemKomLan.iContent))

            ' The pitch, pulse length and max-speed rows appear only for the linear motor.
            If lMemKomLan.iContent <> &H8000 Then
                'Not Rotary motor: write too IPL and Polepitch
                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & lMemPolAbst.sName)
                rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemPolAbst.iAddr))
                rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemPolAbst.iContent))

                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & lMemImpLan.sName)
                rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemImpLan.iAddr))
                rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemImpLan.iContent))

                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & lMemNMax.sName)
                rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemNMax.iAddr))
                rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, lMemNMax.iContent))
            End If


            ' Opens a cell spanning all three columns; the paragraphs below go inside it.
            rFile.WriteLine("<tr><td colspan=3>")

            'calc number of impulse in m
            iResolution = 1048576   '(1024 * 1024)

            'limit m_iRODinM
            If m_iRODinM < 256 Then m_iRODinM = 256
            ' Same clamp and power-of-two rounding as in ParamUpdate, applied only to the snapshot
            ' value.
            If m_iRODinM > 16384 Then m_iRODinM = 16384

            'limit m_iRODinM to dividers:
            dValue = iResolution / m_iRODinM
            For imin_index = 6 To 12
                If dValue <= 2 ^ imin_index Then
                    isteps = CInt(2 ^ imin_index)
                    m_iRODinM = iResolution \ isteps
                    Exit For
                End If
            Next

            ' An isteps value that is not one of the combobox items is reported as ???.
            If CB_Impulse.FindString(isteps.ToString("0")) <> -1 Then
                rFile.WriteLine("<p>" & GB_Impulse.Text & " : " & isteps.ToString("0") & "</p>")
            Else
                rFile.WriteLine("<p>" & GB_Impulse.Text & " : " & "???" & "</p>")
            End If


            'FlG overvoltage checkbox:
            If m_iH8Ver >= 51 Then
                If (m_iFeedback And 16) <> 0 Then
                    rFile.WriteLine("<p>" & GB_Einstellungen.Text & " " & CB_Ueberwachung.Text & " : " & "Yes" & " </p>")
                Else
                    rFile.WriteLine("<p>" & GB_Einstellungen.Text & " " & CB_Ueberwachung.Text & " : " & "No" & " </p>")
                End If
            Else
                rFile.WriteLine("<p>" & GB_Einstellungen.Text & " " & CB_Ueberwachung.Text & " : " & "Not supported in this Firmware" & " </p>")
            End If


            'kommlaenge:
            If m_iKomlaenge <> &H8000 Then
                'Linearmotor
                rFile.WriteLine("<p>" & GB_MotTyp.Text & " : " & RB_LinMot.Text & "</p>")

                'polabstand
                sValue = (m_iPolabstand / 100).ToString("0.00")
                rFile.WriteLine("<p>" & L_Polabstand.Text & " : " & sValue & " mm ")
                ' Out-of-range values are marked ??? using the same limits as the warning labels
                ' on the page.
                If m_iPolabstand < 1000 Or m_iPolabstand > 25000 Then
                    rFile.WriteLine(" ???</p>")
                Else
                    rFile.WriteLine("</p>")
                End If

                'impulslänge
                sValue = (m_iImpulslaenge / 100).ToString("0.00")
                rFile.WriteLine("<p>" & L_Impulslaenge.Text & " : " & sValue & " um ")
                If m_iImpulslaenge < 100 Or m_iImpulslaenge > 60000 Then
                    rFile.WriteLine(" ???</p>")
                Else
                    rFile.WriteLine("</p>")
                End If


                ' Same formula as in ParamUpdate; the pole count is neither corrected nor needed
                ' here.
                Wegaufloesung = m_iImpulslaenge / 100 * (isteps / 65536)
                'wegauflösung in nm oder µm
                If Wegaufloesung < 0.25 Then
                    value = 1000 * Wegaufloesung

                    sValue = value.ToString("0.0") & " nm"
                Else
                    sValue = Wegaufloesung.ToString("0.000") & " um"
                End If
                rFile.WriteLine("<p>" & L_Wegaufloesung.Text & " : " & sValue & "</p>")

                'Impulse pro Sek
                If (m_iFeedback And 128) <> 0 Then
                    'impulse pro Umdrehung mit 4 multiplizieren
                    ImpulseProSek = 4
                Else
                    ImpulseProSek = 1

                End If

                VAufloesung = ImpulseProSek * 14.64843731 * Wegaufloesung   'FactV=40000H =2^14,64843731
                sValue = VAufloesung.ToString("0.000") & " mm/min"
                rFile.WriteLine("<p>" & L_VAufloesung.Text & " : " & sValue & "</p>")

                Vmax = 28.672 * VAufloesung '(275 mit 2^-15 m/min )  400000000H = 2^28.672)
                'ergibt mm/min -> range Vmax normierung: 2 ^ 15 * ( 2^ 28.672 m/min ) 
                sValue = Vmax.ToString("0.0") & " m/min"
                rFile.WriteLine("<p>" & L_Vmax.Text & " : " & sValue & "</p>")

                ' The stored register value is printed; the length is not recalculated here.
                sValue = "0x" + C_ParamPage.Dic.Int2Hex(16, lMemKomLan.iContent)
                rFile.WriteLine("<p>" & L_Kommlaenge.Text & " : " & sValue & "</p>")
            Else
                'Normalemotor
                rFile.WriteLine("<p>" & GB_MotTyp.Text & " : " & RB_NormalMot.Text & "</p>")
            End If

            rFile.WriteLine("<p>" & "</p>")
            rFile.WriteLine("</table>")
        Else
            ' Without feedback bit value 4, only a dash follows the title.
            rFile.WriteLine("<p>" & "-" & "</p>")
        End If

        Return True
    End Function

End Class
