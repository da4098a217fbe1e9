''' <summary>
''' Displays and edits the settings of analog input 1 of a drive through a map of device objects.
''' ParamActive registers ten objects, ParamUpdate reads them on each refresh to show input voltage,
''' offset, scaling and setpoint, and the event handlers write user changes back through
''' Map.setData. A pair of enable bits in the control word (mask &amp;H30) decides whether the
''' controls are live, and for operating modes 36, 68 and 100 the page forces those bits on. The
''' offset button starts a 255-sample read into LOCAL_DATA that ParamUpdate polls, averaging the
''' samples or giving up after about 3000 ms. FormatHTML writes the same settings as an HTML report
''' built from a memory map.
''' </summary>
Public Class ParamIOAnalogInput1
    ''' <summary>
    ''' Timer passed in by the constructor; only its Interval is read, to measure how long an offset
    ''' measurement has been waiting.
    ''' </summary>
    Private MyTimer As Timer

    'Speicher für die alten Motordaten
    Private m_iAnIn1Old As Integer
    ''' <summary>
    ''' Cached copies of LOCAL map indices 2 to 10, refreshed on each valid ParamUpdate and also
    ''' overwritten by FormatHTML.
    ''' </summary>
    Private m_iAnIn1Fakt As Integer
    Private m_iAnInput1 As Integer
    Private m_iFeedback As Integer
    Private m_iBetriebsart As Integer
    Private m_iFrgmSoll As Integer
    Private m_iAnIn1Offset As Integer
    Private m_i_AIOH As Integer
    Private m_iSteuerbits As Integer
    Private m_iHwVersion As Integer

    ''' <summary>
    ''' True while an offset measurement started by BN_Offset_An1_Click is pending; while set,
    ''' SomeControlState leaves the offset button alone so it stays disabled.
    ''' </summary>
    Private m_bWaitData As Boolean = False
    ''' <summary>
    ''' Milliseconds accumulated since the offset measurement started, one timer Interval per
    ''' ParamUpdate call.
    ''' </summary>
    Private MyTimerCnt As Integer
    ''' <summary>
    ''' True when the current operating mode requires analog input 1, so the enable bits may not be
    ''' cleared.
    ''' </summary>
    Private m_bMustEnable As Boolean = False

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByRef t As Timer)
        MyBase.New(d, m)
        InitializeComponent()

        MyTimer = t
    End Sub

    'Routine to be executed when this page is activated
    Public Overrides Sub ParamActive()
        ' The ten slots set up here are read back by index in ParamUpdate. Index 1 holds the same
        ' object that the offset measurement samples 255 times. Indices 7 and 8 are always written
        ' together.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 10)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65114, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65342, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65116, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65285, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 65322, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 65212, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, 65266, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, 50188, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, 65184, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, 65163, C_NBMap.E_ObjSize.ND_BYTE)
        ' The base routine runs only after the map has been filled, so it sees all ten objects.
        MyBase.ParamActive()

    End Sub

    'routine to refresh the displayed information
    Public Overloads Overrides Function ParamUpdate() As Boolean
        Dim dREal As Double
        Dim dOffset As Double
        Dim sVal As String

        ' Without valid data, only the four value labels are set to "--". Control through to the
        ' offset-wait check still runs.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_iAnIn1Old = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iAnIn1Fakt = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iAnInput1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_iBetriebsart = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            m_iFrgmSoll = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            m_iAnIn1Offset = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)
            m_i_AIOH = Map.getData(C_NBMap.E_MainIndex.LOCAL, 8)
            m_iSteuerbits = Map.getData(C_NBMap.E_MainIndex.LOCAL, 9)
            m_iHwVersion = Map.getData(C_NBMap.E_MainIndex.LOCAL, 10)

            ' Modes 36, 68 and 100 require the input, so the user cannot switch it off in them.
            Select Case m_iBetriebsart
                Case 36, 68, 100 ' Ud, Uq, Fem
                    m_bMustEnable = True
                Case Else
                    m_bMustEnable = False
            End Select


            ' Bits 4 and 5 together count as enabled when both are equal (0 or &H30). A mix (&H10
            ' or &H20) counts as disabled.
            Select Case m_iSteuerbits And &H30
                Case 0, &H30
                    'enable analog input 1 even that was not activated
                    SomeControlState(True)
                    CB_AnEingangAktiv.Checked = True
                Case Else
                    'if enable is not neccessary
                    If Not m_bMustEnable Then
                        SomeControlState(False)
                        CB_AnEingangAktiv.Checked = False
                        ' When disabled and not required, the display code is skipped, so the
                        ' labels stay blank as SomeControlState(False) left them; the offset wait
                        ' is still serviced.
                        GoTo CheckWaitData
                    Else
                        'keep always the enable, without telling the user
                        m_iSteuerbits = (m_iSteuerbits And &HFFFFFFCF) Or &H30
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, m_iSteuerbits)
                        CB_AnEingangAktiv.Checked = True
                    End If
            End Select

            'Umrechnung 65535 -> 22.0884 V
            If (m_iAnIn1Old > 32767) Then
                dREal = (0 - (65535 - m_iAnIn1Old)) * 0.00033674
            Else
                dREal = m_iAnIn1Old * 0.00033674
            End If

            sVal = dREal.ToString("0.000") & "  V"

            LB_Eingangsspannung.Text = sVal

            'Umrechnung 65535 -> 22.0884 V

            dOffset = (m_iAnIn1Offset - 32767) * 0.00033674
            LB_An1_Offset.Text = dOffset.ToString("0.000") & "  V"

            TB_An1_Offset.Value = m_iAnIn1Offset

            'check if the Value should be in the red zone
            If (m_iAnIn1Offset > &H8B9A) Or (m_iAnIn1Offset < &H7466) Then TB_An1_Offset.BackColor = Color.Yellow Else TB_An1_Offset.BackColor = Control.DefaultBackColor

            ' The scale factor runs from 0 to 127 for 0 to 100 %. For example, 64 gives 100*64/127
            ' = 50.4 %. Larger values show "???" and the slider is pinned to 127 so its Value
            ' stays within range.
            If (m_iAnIn1Fakt > 127) Then
                TB_An1_Skalierung.BackColor = Color.Red
                LB_An1_Skal.Text = "???"
                LB_An1_Skal.ForeColor = Color.Red
                TB_An1_Skalierung.Value = 127
            Else
                TB_An1_Skalierung.BackColor = Control.DefaultBackColor
                LB_An1_Skal.ForeColor = Control.DefaultForeColor

                dREal = ((100 * m_iAnIn1Fakt) / 127)
                LB_An1_Skal.Text = dREal.ToString("0.0") & "  %"
                TB_An1_Skalierung.Value = m_iAnIn1Fakt
            End If

            ' When the setpoint source is &HFE5E, the raw input is shown as a speed. Bit 7 of the
            ' feedback byte selects the pole-pair argument of SpeedDisplay.
            If (m_iFrgmSoll = &HFE5E) Then '4 Byte Qualifizierung
                Dim iMotorpolpaarzahl As Integer
                If m_iFeedback And 128 Then iMotorpolpaarzahl = 1 Else iMotorpolpaarzahl = 0

                LB_Sollwert.Text = C_ParamPage.Dic.SpeedDisplay(m_iAnInput1, iMotorpolpaarzahl, 0, True).ToString("0.000")
                L_Upm.Show()
                L_MSoll.Hide()
            Else : ' Qualifizierung als Iq-Istwert
                ' Otherwise the input is read as a signed 16-bit value, divided by 256 and scaled
                ' by a current factor chosen from the hardware version shifted right by 4.
                sVal = ((C_ParamPage.Dic.Unsign2Sign(16, m_iAnInput1) / 256) * C_ParamPage.Dic.Effektivstromfaktor(C_ParamPage.Dic.My_SHLR(m_iHwVersion, 4))).ToString("0.000")
                While sVal.Length < 4 : sVal = "0" & sVal : End While
                LB_Sollwert.Text = sVal
                L_Upm.Hide()
                L_MSoll.Show()
            End If
        Else : LB_An1_Skal.Text = "--"
            LB_An1_Offset.Text = "--"
            LB_Eingangsspannung.Text = "--"
            LB_Sollwert.Text = "--"
        End If

CheckWaitData:
        ' A pending measurement is recognised by the disabled button together with m_bWaitData.
        If (Not BN_Offset_An1.Enabled And m_bWaitData) Then
            MyTimerCnt += MyTimer.Interval
            ' On valid sample data the offset is computed. In either outcome the button is
            ' re-enabled, the wait flag cleared and LOCAL_DATA emptied with maximum index -1.
            If Map.isValid(C_NBMap.E_MainIndex.LOCAL_DATA) Then
                Offsetabgleich()
                BN_Offset_An1.Enabled = True
                m_bWaitData = False
                Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
            ElseIf MyTimerCnt > 3000 Then
                BN_Offset_An1.Enabled = True
                m_bWaitData = False
                Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
            End If
        End If

        Return True
    End Function

    'enable or disable the whole Control
    Private Sub SomeControlState(ByVal bState As Boolean)
        GB_Analogeingang1.Enabled = bState

        ' Leaves the offset button disabled while a measurement is still pending.
        If Not m_bWaitData Then BN_Offset_An1.Enabled = bState

        LB_Eingangsspannung.Enabled = bState
        LB_Sollwert.Enabled = bState

        ' Disabling also blanks the value labels and resets the offset warning colour set by
        ' ParamUpdate.
        If Not bState Then
            LB_Eingangsspannung.Text = String.Empty
            LB_Sollwert.Text = String.Empty
            LB_An1_Skal.Text = String.Empty
            LB_An1_Offset.Text = String.Empty

            TB_An1_Offset.BackColor = Control.DefaultBackColor
        End If

    End Sub

    ''' <summary>
    ''' Averages 255 samples of (current offset - sample), each masked to 16 bits, and writes the
    ''' mean to LOCAL indices 7 and 8. For example, offset 32767 with every sample 100 gives 32667
    ''' per term and a mean of 32667.
    ''' </summary>
    Private Sub Offsetabgleich()
        Dim i As Integer
        Dim iOffset As Integer
        Dim x As Integer

        Dim iMean As Integer
        Dim bCancel As Boolean = False

        iMean = 255
        iOffset = 0

        For i = 1 To iMean
            iOffset += &HFFFF And (m_iAnIn1Offset - Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, i))
        Next i

        ' The sum is divided by 255 as a Double and converted back to an Integer.
        x = iOffset / iMean

        If (x > 65535) Then x = 65535

        Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, x)
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, x)

    End Sub

    Private Sub TB_An1_Skalierung_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_An1_Skalierung.Scroll
        ' The event is ignored while the page is inactive, so filling the slider from device data
        ' does not echo back to the device.
        If Not PageActiveFlag Then Return
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, TB_An1_Skalierung.Value)
    End Sub

    Private Sub TB_An1_Offset_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_An1_Offset.Scroll
        Dim i As Integer

        If Not PageActiveFlag Then Return
        ' The offset is always written to both index 7 and index 8, matching Offsetabgleich.
        Try : i = TB_An1_Offset.Value : Catch ex As Exception : End Try

        Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, i)
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, i)

    End Sub

    Private Sub BN_Offset_An1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Offset_An1.Click
        Dim i As Integer
        Dim imax As Integer

        If Not PageActiveFlag Then Exit Sub

        ' Reserves 255 LOCAL_DATA slots, all on the same object as LOCAL index 1, so one send
        ' collects 255 readings of the same input for averaging.
        imax = 255
        BN_Offset_An1.Enabled = False

        'Downloadbefehl an die Indexklasse geben
        'Speicherplätze reservieren
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, imax)

        For i = 1 To imax
            Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, i, 65114, C_NBMap.E_ObjSize.ND_WORD)
        Next i
        Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

        ' The counter is reset and the flag set only after the request is sent; ParamUpdate then
        ' polls for the result.
        MyTimerCnt = 0
        m_bWaitData = True

    End Sub

    Private Sub CB_AnEingangAktiv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_AnEingangAktiv.Click

        If Not PageActiveFlag Then Return

        'Bit setzen/rücksetzen
        If CB_AnEingangAktiv.Checked Then m_iSteuerbits = ((m_iSteuerbits And &HFFFFFFCF) Or &H30)
        If Not CB_AnEingangAktiv.Checked Then
            If Not m_bMustEnable Then
                m_iSteuerbits = ((m_iSteuerbits And &HFFFFFFCF) Or &H20)
            Else
                m_iSteuerbits = ((m_iSteuerbits And &HFFFFFFCF) Or &H30)
            End If
        End If
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, m_iSteuerbits)
    End Sub

    ''' <summary>
    ''' Reads scale, offset, control word and mode from the memory map at the same addresses
    ''' ParamActive registers for indices 2, 7, 9 and 5. It overwrites this page's cached fields
    ''' with those values.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim dOffset As Double
        Dim sval As String

        Dim tmpANFakt As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFF3E, C_NBMap.E_ObjSize.ND_BYTE)
        Dim tmpANOffset As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFEF2, C_NBMap.E_ObjSize.ND_WORD)
        Dim tmpBetriebsart As C_ND30MemoryMap.T_MemoryMap
        Dim tmpSteuerbits As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFEA0, C_NBMap.E_ObjSize.ND_WORD)
        tmpBetriebsart = MemMap.getMapContent(&HFF2A, C_NBMap.E_ObjSize.ND_BYTE)

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")

        m_iAnIn1Fakt = tmpANFakt.iContent
        m_iBetriebsart = tmpBetriebsart.iContent
        m_iAnIn1Offset = tmpANOffset.iContent
        m_iSteuerbits = tmpSteuerbits.iContent

        Select Case m_iBetriebsart
            Case 36, 68, 100 ' Ud, Uq, Fem
                m_bMustEnable = True
            Case Else
                m_bMustEnable = False
        End Select

        ' Applies the same enable rule as ParamUpdate. Enabled writes a register table followed by
        ' scale and offset. Disabled and not required writes only "-" and returns without opening
        ' a table.
        Select Case m_iSteuerbits And &H30
            Case 0, &H30
                rFile.WriteLine("<table border=1 cellpadding=5>")
                rFile.WriteLine("<tr>")
                rFile.WriteLine("<th>Register<th>Address<th>Value")

                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & tmpANFakt.sName)
                rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tmpANFakt.iAddr))
                rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(8, tmpANFakt.iContent))

                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & tmpANOffset.sName)
                rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tmpANOffset.iAddr))
                rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tmpANOffset.iContent))

                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & tmpSteuerbits.sName)
                rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tmpSteuerbits.iAddr))
                sval = C_ParamPage.Dic.Int2Bin(16, tmpSteuerbits.iContent)
                ' The 16-bit binary string is split into two groups of 8 characters for
                ' readability.
                rFile.WriteLine("<td>B'" & sval.Substring(0, 8) & " " & sval.Substring(8, 8))

                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & tmpBetriebsart.sName)
                rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tmpBetriebsart.iAddr))
                rFile.WriteLine("<td>B'" & C_ParamPage.Dic.Int2Bin(8, tmpBetriebsart.iContent))

                rFile.WriteLine("<tr><td colspan=3>")
                rFile.WriteLine("<p>" & CB_AnEingangAktiv.Text & " : Yes </p>")
            Case Else
                If Not m_bMustEnable Then
                    rFile.WriteLine("<p>-</p>")
                Else
                    rFile.WriteLine("<table border=1 cellpadding=5>")
                    rFile.WriteLine("<tr>")
                    rFile.WriteLine("<th>Register<th>Address<th>Value")
                    rFile.WriteLine("<tr>")
                    rFile.WriteLine("<td>" & tmpSteuerbits.sName)
                    rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tmpSteuerbits.iAddr))
                    sval = C_ParamPage.Dic.Int2Bin(16, tmpSteuerbits.iContent)
                    rFile.WriteLine("<td>B'" & sval.Substring(0, 8) & " " & sval.Substring(8, 8))

                    rFile.WriteLine("<tr>")
                    rFile.WriteLine("<td>" & tmpBetriebsart.sName)
                    rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tmpBetriebsart.iAddr))
                    rFile.WriteLine("<td>B'" & C_ParamPage.Dic.Int2Bin(8, tmpBetriebsart.iContent))

                    rFile.WriteLine("<tr><td colspan=3>")
                    rFile.WriteLine("<p>" & CB_AnEingangAktiv.Text & " : No ???</p>")
                    rFile.WriteLine("<p>Caution : Analog input1 must be activated!</p>")

                    ' For a required but disabled input, scale and offset are skipped and control
                    ' jumps to close the open table.
                    GoTo TableEnd
                End If
                Return True
        End Select

        ' Uses the same 0 to 127 to percent conversion and the same 32767-centred offset
        ' conversion as ParamUpdate.
        If (m_iAnIn1Fakt > 127) Then
            rFile.WriteLine("<p>" & L_An1_Skal.Text & " : ???</p>")
        Else
            sval = ((100 * m_iAnIn1Fakt) / 127).ToString("0.0") & "  %"
            rFile.WriteLine("<p>" & L_An1_Skal.Text & " : " & sval & "</p>")
        End If

        dOffset = (m_iAnIn1Offset - 32767) * 0.00033674
        sval = dOffset.ToString("0.000") & "  V"
        rFile.WriteLine("<p>" & L_An1_Offset.Text & " : " & sval & "</p>")

TableEnd:
        rFile.WriteLine("<p></p>")
        rFile.WriteLine("</table>")

        Return True
    End Function

End Class
