Public Class ParamIOAnalogInput2
    Inherits C_ParamPage
    ''' <summary>
    ''' MyTimerCnt holds the milliseconds counted while waiting for offset data.
    ''' </summary>
    Private MyTimer As Timer, MyTimerCnt As Integer = 0

    ' Index.1
    Private m_iADDRB As Integer
    ' Index.2
    Private m_iAnIn2Fakt As Integer
    ' Index.3
    Private m_iAnInput2 As Integer
    ' Index.6
    Private m_iFeedback As Integer
    ' Index.7
    Private m_iBetriebsart As Integer
    ' Index.4
    Private m_iFrgmSoll As Integer
    ' Index.5
    Private m_iAnIn2Offset As Integer
    ' Index.9
    Private m_iFrg102us As Integer
    ' Index.8
    Private m_iFrg512us As Integer
    ' Index.10
    Private m_iHwVersion As Integer

    Private m_bWaitData As Boolean = False
    Private m_bMustEnable As Boolean = False

    ''' <summary>
    ''' The shared timer is kept because its Interval drives the offset timeout.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByRef t As Timer)
        MyBase.New(d, m)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        MyTimer = t
    End Sub

    ''' <summary>
    ''' setup varaible for this page
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub ParamActive()
        ' Map
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 10)
        'Index	RAM	  Dec.Obj	  Objekt
        'Index :    Address:   Description
        '01      0xFFE2	65506	ADDRB
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65506, C_NBMap.E_ObjSize.ND_BYTE)
        '02      0xFF22	65314	AnIn2Fakt
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65314, C_NBMap.E_ObjSize.ND_BYTE)
        '03      0xFF66	65382	AnInput2
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65382, C_NBMap.E_ObjSize.ND_WORD)
        '04      0xFEBC	65212	FrgmSoll
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65212, C_NBMap.E_ObjSize.ND_WORD)
        '05      0xFF23	65315	AnIn2Offset
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 65315, C_NBMap.E_ObjSize.ND_BYTE)
        '06      0xFF05	65285	Feedback
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 65285, C_NBMap.E_ObjSize.ND_BYTE)
        '07      0xFF2A	65322	Betriebsart
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, 65322, C_NBMap.E_ObjSize.ND_BYTE)
        '08      0xFEAE	65198	Frg512us
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, 65198, C_NBMap.E_ObjSize.ND_WORD)
        '09      0xFECE	65230	Frg102us
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, 65230, C_NBMap.E_ObjSize.ND_WORD)
        '10      0xFE8B	65163   HwVersion
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, 65163, C_NBMap.E_ObjSize.ND_BYTE)


        ' Chain to based class
        MyBase.ParamActive()

    End Sub
    ''' <summary>
    ''' called every 500 mSec, depend on C_ParamForm.ActivePage or C_ParamForm.NextPage
    ''' read all value and display befor change
    ''' no send here
    ''' if return "false" than start othre page
    ''' </summary>
    ''' <returns>false = page wants to be changed</returns>
    ''' <remarks>
    ''' Display monitor values:
    ''' Controls
    ''' </remarks>
    Public Overrides Function ParamUpdate() As Boolean

        If (Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True) Then

            ' Index.1
            m_iADDRB = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            ' Index.2
            m_iAnIn2Fakt = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            ' Index.3
            m_iAnInput2 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            ' Index.4
            m_iFrgmSoll = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            ' Index.5
            m_iAnIn2Offset = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            ' Index.6
            m_iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            ' Index.7
            m_iBetriebsart = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)
            ' Index.8
            m_iFrg512us = Map.getData(C_NBMap.E_MainIndex.LOCAL, 8)
            ' Index9
            m_iFrg102us = Map.getData(C_NBMap.E_MainIndex.LOCAL, 9)
            ' Index.10
            m_iHwVersion = Map.getData(C_NBMap.E_MainIndex.LOCAL, 10)

            ' is analog input must be enabled
            ' Ofset ura is it needed?
            Select Case m_iBetriebsart
                ' asynch
                Case &H28, &H48, &H68
                    m_bMustEnable = True
                Case Else
                    m_bMustEnable = False
            End Select

            ' &H1EC in either Frg512us or Frg102us counts as enabled. Frg102us may have been set
            ' from analog input 1.
            If (m_iFrg512us = &H1EC) Or (m_iFrg102us = &H1EC) Then
                ' Analog input is enable
                ' remember Frg102us could be enabled in analog input 1
                ' than activate disable whole page
                Me.SomeControlState(True)
                Me.CB_AnEingangAktiv.Checked = True
            ElseIf m_bMustEnable = False Then
                ' if no asynch running eneble checkbox
                Me.SomeControlState(False)
                Me.CB_AnEingangAktiv.Checked = False
                ' This skips the value display but still reaches the offset polling below, so a
                ' running calibration can finish or time out.
                GoTo OffsetBalance
            Else
                'any other is disable

                ' no check if control enable state is set
                ' together enable 102us control is set
                m_iFrg512us = &H1EC
                ' In the asynchronous modes &H28, &H48 and &H68 the input is forced on by writing
                ' &H1EC to index 8, whatever the user chose.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, m_iFrg512us)
                CB_AnEingangAktiv.Checked = True
            End If

            ' show ADDRB
            ' ADDRB fraction* 10V/1 = Voltage (0..10V)
            ' input voltage
            Dim dEingSpan As Double

            Try
                ' ADDRB is a byte centred on 127: 0 gives -10 V, 127 gives 0 V, 254 gives 10 V,
                ' and 190 gives about 4.961 V.
                dEingSpan = ((m_iADDRB - 127) * 10) / 127
                LB_Eingangsspannung.Text = dEingSpan.ToString("0.000") & "  V"
            Catch ex As Exception
                LB_Eingangsspannung.Text = "ErrCalc"
            End Try


            '        0.9275 mV steps
            '3.3    3,645    3
            '10   10,937     11


            ' show AnIn2Offset
            ' AnIn2Offset fraction * 127 * 0.0000009275
            '0.5   742.551
            If m_iAnIn2Offset > 127 Then
                ' A raw byte above 127 is read as negative: 128..255 become -127..0, e.g. 200
                ' gives -55, so the value stays inside the track bar range of -127..127.
                m_iAnIn2Offset = 0 - (255 - m_iAnIn2Offset)
            End If

            ' search fact ??? wrong might be on of the others
            Dim dOffset As Double

            ' Offset is shown as a percentage of 127, e.g. 127 gives 100.0 % and -64 gives -50.4
            ' %.
            dOffset = ((100 * m_iAnIn2Offset) / 127)
            LB_An2_Offset.Text = dOffset.ToString("0.0") & "  %"
            TB_An2_Offset.Value = m_iAnIn2Offset

            ' show AnIn2Fakt
            ' AnIn2Fact fraction * 0.00012 = Amplification
            ' 0.12   40
            ' 0.25   20
            ' 0.5    160

            ' 0.5        888,888
            If m_iAnIn2Fakt > 127 Then
                ' Only values above 127 are turned negative here, e.g. 200 gives -55. A negative
                ' factor is shown with a yellow track bar.
                m_iAnIn2Fakt = 0 - (255 - m_iAnIn2Fakt)
                Me.TB_An2_Skalierung.BackColor = Color.Yellow
            Else
                Me.TB_An2_Skalierung.BackColor = Control.DefaultBackColor
            End If
            Dim dFakt As Double
            ' Same scaling as the offset, e.g. 32 gives 25.2 %.
            dFakt = ((100 * m_iAnIn2Fakt) / 127)
            LB_An2_Skal.Text = dFakt.ToString("0.0") & "  %"
            TB_An2_Skalierung.Value = m_iAnIn2Fakt

            ' show Feedback
            If (m_iFrgmSoll = &HFE5E) Then
                ' Absolute value format (G6.Index 6)
                ' Default
                ' Frequency value format (G6.Index 6) ???
                Dim myVorz As Integer
                ' Bit 7 of Feedback selects the sign passed to SpeedDisplay.
                If (m_iFeedback And &H80) Then
                    myVorz = 1
                Else
                    myVorz = 0
                End If
                LB_Sollwert.Text = Dic.SpeedDisplay(m_iAnInput2, myVorz, 0L, True).ToString("0.000")
                L_Upm.Show()
                L_MSoll.Hide()

            Else
                ' Conversion feedbakck to setpoint value m5
                ' Feedback(Set value) scale = nennwandler(in ND30 = 256) * Km1
                ' Setpoint (Istmoment) = KM.Nennwandler / 256   
                ' Setpoint(Soll = value(Istmoment) * Nennstrom(ND30 <= 100A / 256)
                Dim sOutput As String
                'Sollwert wird vom busmaster als Moment Drehmoment                     
                sOutput = ((Dic.Unsign2Sign(16, m_iAnInput2) / 256) * Dic.Effektivstromfaktor(Dic.My_SHLR(m_iHwVersion, 4))).ToString("0.000")
                ' Vorzeichenzeichen korretur
                ' unsig2sign gibt immer "-" zurückk deshlab festgelegt wie lang der string werden soll. Beruht auf System Umstellung.
                ' Das nennwandler erfolgt durch ganzen systemum Stellung.
                While sOutput.Length < 4
                    ' The result is padded with leading zeros to at least 4 characters.
                    sOutput = "0" & sOutput
                End While
                LB_Sollwert.Text = sOutput
                L_Upm.Hide()
                L_MSoll.Show()
            End If
        Else
            ' Nothing to do
            LB_An2_Skal.Text = "--"
            LB_An2_Offset.Text = "--"
            LB_Eingangsspannung.Text = "--"
            LB_Sollwert.Text = "--"
        End If
OffsetBalance:
        ' Within offset balance
        If (BN_Offset_An2.Enabled = False) And (m_bWaitData = True) Then
            MyTimerCnt += MyTimer.Interval
            If Map.isValid(C_NBMap.E_MainIndex.LOCAL_DATA) = True Then
                ' Send data completed
                Offsetabgleich()
                BN_Offset_An2.Enabled = True
                m_bWaitData = False
                ' LOCAL_DATA is shrunk back to no entries on both the success and the timeout
                ' path, so its 255 sample objects are not read again.
                Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
            Else
                If (MyTimerCnt > 3000) Then
                    BN_Offset_An2.Enabled = True
                    m_bWaitData = False
                    Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
                End If
            End If

        End If

        ' The page never asks to be changed.
        Return True
    End Function

    ''' <summary>
    ''' Enables or disables the input controls together. When disabling, it clears the shown values
    ''' so no stale numbers remain.
    ''' </summary>
    Private Sub SomeControlState(ByVal bState As Boolean)
        GB_Analogeingang2.Enabled = bState
        ' While a calibration is pending, the button keeps its disabled state. Only the polling
        ' code or the timeout enables it again.
        If m_bWaitData = False Then
            BN_Offset_An2.Enabled = bState
        End If
        Me.LB_Eingangsspannung.Enabled = bState
        Me.LB_Sollwert.Enabled = bState
        If bState = False Then
            Me.LB_Eingangsspannung.Text = String.Empty
            Me.LB_Sollwert.Text = String.Empty
            Me.LB_An2_Skal.Text = String.Empty
            Me.LB_An2_Offset.Text = String.Empty
            Me.TB_An2_Skalierung.BackColor = Control.DefaultBackColor
        End If
    End Sub

    ''' <summary>
    ''' readung an balance offset and send new offset to local.5
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Offsetabgleich()
        Const iRepeats As Integer = 255
        Dim i, iVal, iSum As Integer

        iSum = 0

        ' LOCAL_DATA is sent again before the samples are summed. The samples are the 255 byte
        ' objects set up by the offset button.
        Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)
        ' TP- Triggered

        MyTimer.Start()
        iVal = 0
        For i = 1 To iRepeats
            iVal = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, i)
            ' convert from Bin128 to Bin256
            iVal -= 127
            iSum += iVal

        Next i

        Dim iNewOS As Integer
        ' Example: if every sample is 130, the sum is 765 and the average is 3. CInt rounds halves
        ' to even.
        iNewOS = CInt(iSum / iRepeats)
        iNewOS = Dic.Unsign2Sign(8, iNewOS)
        ' local.5
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, (&HFF And iNewOS))
    End Sub
    ''' <summary>
    ''' change amplification
    ''' </summary>
    ''' <remarks>
    ''' no send here
    ''' </remarks>
    Private Sub TB_An2_Skalierung_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_An2_Skalierung.Scroll
        If PageActiveFlag <> True Then
            Exit Sub
        End If
        Dim iVal As Integer
        iVal = TB_An2_Skalierung.Value
        ' Masking to a byte stores negative positions as their low byte, e.g. -5 is written as 251
        ' and 127 stays 127.
        iVal = &HFF And iVal

        ' index2
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, iVal)
    End Sub

    ''' <summary>
    ''' change offset
    ''' </summary>
    ''' <remarks>
    ''' no send here
    ''' </remarks>
    Private Sub TB_An2_Offset_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_An2_Offset.Scroll
        If PageActiveFlag <> True Then
            Exit Sub
        End If
        Dim iVal As Integer
        iVal = TB_An2_Offset.Value
        ' Same byte masking as the scaling bar, e.g. -20 is written as 236.
        iVal = &HFF And iVal

        ' index5
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iVal)

    End Sub
    ''' <summary>
    ''' re-offset imput2
    ''' </summary>
    ''' <remarks>
    ''' disables button until LOCAL_DATA is ready
    ''' </remarks>
    Private Sub BN_Offset_An2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Offset_An2.Click

        If PageActiveFlag <> True Then
            Exit Sub
        End If
        Const iRepeats As Integer = 255
        Dim i As Integer

        ' setup maxindex first to avoid activate it afterward
        BN_Offset_An2.Enabled = False
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, iRepeats)

        For i = 1 To iRepeats
            ' All 255 entries point to the same address, ADDRB, so one telegram returns 255
            ' readings of the input voltage.
            Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, i, 65506, C_NBMap.E_ObjSize.ND_BYTE)

        Next i
        ' send IPO-Data with one telegram
        Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)
        ' rise time-based release until send ready or timeout
        MyTimerCnt = 0
        ' This flag, together with the disabled button, starts the polling in ParamUpdate.
        m_bWaitData = True

    End Sub
    ''' <summary>
    ''' active "Index.8"
    ''' </summary>
    ''' <remarks>
    ''' read no data here
    ''' </remarks>
    Private Sub CB_AnEingangAktiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_AnEingangAktiv.Click
        If PageActiveFlag <> True Then
            Exit Sub
        End If
        If CB_AnEingangAktiv.Checked = True Then
            ' &H1EC switches the input on and &H1EA switches it off. Both go to index 8.
            m_iFrg512us = &H1EC
        Else
            If m_bMustEnable = False Then
                m_iFrg512us = &H1EA
                ' now must check frg102us
                If m_iFrg102us = &H1EC Then
                    m_iFrg102us = &H1EA
                    ' index9
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, m_iFrg102us)
                End If
            Else
                ' When the operating mode requires the input, unchecking is ignored. ParamUpdate
                ' checks the box again.
                m_iFrg512us = &H1EC
            End If
        End If

        ' index8
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, m_iFrg512us)

    End Sub
    ''' <summary>
    ''' create HTML-Pages for this page here
    ''' </summary>
    ''' <param name="rFile">output file</param>
    ''' <returns>false=error</returns>
    ''' <remarks></remarks>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As ND30Cfg.C_ND30MemoryMap) As Boolean
        Dim AnIn2Fakt As C_ND30MemoryMap.T_MemoryMap
        Dim AnIn2Offset As C_ND30MemoryMap.T_MemoryMap
        Dim Frg512us As C_ND30MemoryMap.T_MemoryMap
        Dim Frg102us As C_ND30MemoryMap.T_MemoryMap
        Dim Betriebsart As C_ND30MemoryMap.T_MemoryMap
        AnIn2Fakt = MemMap.getMapContent(65314, C_NBMap.E_ObjSize.ND_BYTE)
        AnIn2Offset = MemMap.getMapContent(65315, C_NBMap.E_ObjSize.ND_BYTE)
        Frg512us = MemMap.getMapContent(65198, C_NBMap.E_ObjSize.ND_WORD)
        Frg102us = MemMap.getMapContent(65230, C_NBMap.E_ObjSize.ND_WORD)
        Betriebsart = MemMap.getMapContent(65322, C_NBMap.E_ObjSize.ND_BYTE)

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")

        ' Index.2
        m_iAnIn2Fakt = AnIn2Fakt.iContent
        ' Index.7
        m_iBetriebsart = Betriebsart.iContent
        ' Index.5
        m_iAnIn2Offset = AnIn2Offset.iContent
        ' Index.8
        m_iFrg512us = Frg512us.iContent
        ' Index9
        m_iFrg102us = Frg102us.iContent

        ' is analog input must be enabled
        ' Ofset ura is it needed?
        Select Case m_iBetriebsart
            ' asynch
            Case &H28, &H48, &H68
                m_bMustEnable = True
            Case Else
                m_bMustEnable = False
        End Select

        If (m_iFrg512us = &H1EC) Or (m_iFrg102us = &H1EC) Then

            rFile.WriteLine("<table border=1 cellpadding=5>")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<th>Register<th>Address<th>Value")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & AnIn2Fakt.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, AnIn2Fakt.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, AnIn2Fakt.iContent))
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & AnIn2Offset.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, AnIn2Offset.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, AnIn2Offset.iContent))
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & Frg512us.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, Frg512us.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, Frg512us.iContent))
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & Frg102us.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, Frg102us.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, Frg102us.iContent))
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & Betriebsart.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, Betriebsart.iAddr))
            rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, Betriebsart.iContent))

            rFile.WriteLine("<tr><td colspan=3>")
            rFile.WriteLine("<p>" & Me.CB_AnEingangAktiv.Text() & " : Yes </p>")

        ElseIf m_bMustEnable = False Then
            rFile.WriteLine("<p>-</p>")
            ' Returns before any table is opened, so the closing tags at TableEnd are not written.
            Return True
        Else
            'any other is disable

            rFile.WriteLine("<table border=1 cellpadding=5>")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<th>Register<th>Address<th>Value")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & Frg512us.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, Frg512us.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, Frg512us.iContent))
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & Frg102us.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, Frg102us.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, Frg102us.iContent))
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & Betriebsart.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, Betriebsart.iAddr))
            rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, Betriebsart.iContent))

            rFile.WriteLine("<tr><td colspan=3>")
            rFile.WriteLine("<p>" & Me.CB_AnEingangAktiv.Text() & " : No ???</p>")
            rFile.WriteLine("<p>Caution : Analog input2 must be activated!</p>")

            ' In the forced-enable case the report lists only the enable registers and the
            ' operating mode, without scaling and offset.
            GoTo TableEnd
        End If

        ' Same signed reading as ParamUpdate, so the report matches the page.
        If m_iAnIn2Fakt > 128 Then
            m_iAnIn2Fakt = 0 - (255 - m_iAnIn2Fakt)
        End If
        Dim dFakt As Double, sFakt As String
        dFakt = ((100 * m_iAnIn2Fakt) / 127)
        sFakt = dFakt.ToString("0.0") & "  %"
        rFile.WriteLine("<p>" & Me.L_An2_Skal.Text() & " : " & sFakt & "</p>")

        If m_iAnIn2Offset > 127 Then
            m_iAnIn2Offset = 0 - (255 - m_iAnIn2Offset)
        End If
        ' Show AnIn2Offset
        Dim dOffset As Double, sOffset As String
        dOffset = ((100 * m_iAnIn2Offset) / 127)
        sOffset = dOffset.ToString("0.0") & "  %"
        rFile.WriteLine("<p>" & Me.L_An2_Offset.Text() & " : " & sOffset & "</p>")

TableEnd:
        rFile.WriteLine("<p></p>")
        rFile.WriteLine("</table>")

        Return True
    End Function
End Class
