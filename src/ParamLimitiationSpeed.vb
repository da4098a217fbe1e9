' Shows and edits a maximum speed limit and the speed-monitoring control bits held in the LOCAL
' part of the map. ParamActive registers five LOCAL entries, and ParamUpdate reads them back.
' ParamUpdate then picks resolver or encoder scaling from bit &H80 of the feedback byte, clamps
' the speed to the dictionary maximum and fills the track bar and labels. The scroll and click
' handlers write the track bar value and the rewritten control bits back to entries 2 and 3.
' FormatHTML repeats the same decoding from a memory map snapshot and writes HTML, overwriting the
' same member fields that ParamUpdate uses.
Imports System.Threading
Imports System.IO

'*******************************************************************************************************************************************************
'Maxdrehzahl darf nicht groesser sein als der max. Wert der Schrittmotordrehzahl
'path['N-B Map'-Fenster:Parameterbaum]
'
'3.2.4686.27889
'*******************************************************************************************************************************************************
Public Class ParamLimitiationSpeed
    Inherits C_ParamPage


    'Local variable
    Private m_iH8Version1 As Integer
    ''' <summary>
    ''' Word from LOCAL entry 5; together with m_iH8Version1 it forms the argument for
    ''' Dic.GetH8SwVersion.
    ''' </summary>
    Private m_iH8Version3u4 As Integer
    ''' <summary>
    ''' Combined version code, compared against the thresholds &amp;H300, &amp;H305 and &amp;H310 to
    ''' choose which monitoring controls and texts appear.
    ''' </summary>
    Private m_iH8Version As Integer
    ''' <summary>
    ''' Speed limit from entry 2, kept to its low 15 bits and never larger than m_iMaxSpeed after an
    ''' update.
    ''' </summary>
    Private m_inMax As Integer
    ''' <summary>
    ''' Control word from entry 3; only bits &amp;HC0 are read or changed here, and they encode the
    ''' monitoring mode.
    ''' </summary>
    Private m_iSteuerbits As Integer
    ''' <summary>
    ''' Feedback byte from entry 4; bit &amp;H80 selects index 1 (encoder) over index 0 (resolver)
    ''' for the dictionary lookups.
    ''' </summary>
    Private m_iFeedback As Integer
    ''' <summary>
    ''' Scaling used for the error-limit label; it stays 1.0 until ParamUpdate or FormatHTML has run
    ''' once.
    ''' </summary>
    Private m_iSpeedFactor As Double = 1.0R
    ''' <summary>
    ''' Upper bound for the track bar and for clamping m_inMax, taken from Dic.MaxDrehzahl.
    ''' </summary>
    Private m_iMaxSpeed As Integer
    Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


    ''' <summary>
    ''' The indices 1 to 5 declared here are the ones ParamUpdate and the handlers address, so any
    ''' change to them must be made in all of them together.
    ''' </summary>
    Public Overrides Sub ParamActive()
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 5)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 272, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65252, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65184, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65285, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 274, C_NBMap.E_ObjSize.ND_WORD)
        MyBase.ParamActive()
    End Sub

    ''' <summary>
    ''' Always returns True; when the LOCAL map is not valid it only shows placeholder text.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            ' Values from ND30
            m_iH8Version1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            ' Dropping the top bit keeps the value positive, e.g. a raw &H8FA0 becomes &H0FA0 =
            ' 4000.
            m_inMax = &H7FFF And Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iSteuerbits = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_iH8Version3u4 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            ' Entry 1 is moved into the top byte and ORed with entry 5, e.g. 3 and &H0105 give
            ' &H03000105.
            m_iH8Version = Dic.GetH8SwVersion(m_iH8Version1 * &H1000000 Or m_iH8Version3u4)
            ' If the feed back came from the Encoder
            Dim x As Integer '0=>resolver 1=>encoder
            ' x is later passed to SpeedDisplay as the display format, so it must match the index
            ' used for the factor and the maximum.
            If (m_iFeedback And &H80) = 0 Then
                x = 0
                m_iSpeedFactor = Dic.DrehzahlFaktor(0)
                m_iMaxSpeed = Dic.MaxDrehzahl(0)
            Else
                x = 1
                m_iSpeedFactor = Dic.DrehzahlFaktor(1)
                m_iMaxSpeed = Dic.MaxDrehzahl(1)
            End If

            ' Integer division sets tick and large change, e.g. a maximum of 6000 gives ticks
            ' every 200 and a large change of 120; a maximum below 30 gives 0.
            SetTrackBarVal(TB_MaxDrehzahl, 0, m_iMaxSpeed, m_iMaxSpeed \ 30, 1, m_iMaxSpeed \ 50)
            ' When using the NB-Map the Drehzahl could be set to a value that is greater than DrehzahlMax
            ' because it was saved in the Ascii fle before the MaxDrehzahl was set to this value
            If m_inMax > m_iMaxSpeed Then
                ' The clamped value is also written back to entry 2, so the map afterwards holds
                ' the truncated speed rather than the stored one.
                m_inMax = m_iMaxSpeed
                'Aktualisierung
                '12.04.2005 Local Upm Truncation
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, m_inMax)
            End If

            ' Set only after the range is configured and the value clamped; a TrackBar throws
            ' ArgumentOutOfRangeException for a value outside Minimum..Maximum.
            TB_MaxDrehzahl.Value = m_inMax
            LB_SpeedVal.Text = (Dic.SpeedDisplay(m_inMax, x, 0, True)).ToString("0")
            ' Below &H300 the monitoring controls are hidden and the control bits are not
            ' interpreted.
            If m_iH8Version >= &H300 Then
                ShowMoniControls(True)

                'use Aufzug- Bit
                Select Case m_iSteuerbits And &HC0
                    'kein antrieb mode
                    'changed the test case for making clear that there is not speed monitoring active
                    Case 0, &HC0
                        'speedmonitoring ist not active
                        CB_SpeedMoniAktiv.Checked = False
                        ' Wenn Antrieb nicht mit Drehzahlueberwachung
                        If m_iH8Version >= &H305 Then
                            L_ErrorLimit.Enabled = True
                            LB_Upm2.Enabled = True
                            LB_ErrorLimit.Enabled = True
                            Dim n As Integer
                            ' With monitoring off the error limit is 1.5 times the speed, capped
                            ' at 31999, e.g. 4000 gives 6000 and 30000 gives 31999.
                            n = CInt(1.5 * m_inMax)
                            If n > 31999 Then
                                n = 31999
                            End If
                            If m_iH8Version >= &H310 Then
                                ' From &H310 a zero limit is shown as "-" instead of a number.
                                If n = 0 Then
                                    LB_ErrorLimit.Text = "-"
                                Else
                                    ' The label shows the raw limit times the speed factor,
                                    ' rounded to whole units.
                                    LB_ErrorLimit.Text = (n * m_iSpeedFactor).ToString("0")
                                End If
                            Else
                                LB_ErrorLimit.Text = (n * m_iSpeedFactor).ToString("0")
                            End If
                        Else
                            ' Below &H305 the error-limit controls are disabled and emptied while
                            ' monitoring is off.
                            L_ErrorLimit.Enabled = False
                            LB_Upm2.Enabled = False
                            LB_ErrorLimit.Enabled = False
                            LB_ErrorLimit.Text = String.Empty
                        End If
                    ' Covers the bit patterns &H40 and &H80; here the error limit equals the speed
                    ' limit itself, without the 1.5 factor.
                    Case Else
                        ' Speed supervision is on
                        CB_SpeedMoniAktiv.Checked = True
                        L_ErrorLimit.Enabled = True
                        LB_Upm2.Enabled = True
                        LB_ErrorLimit.Enabled = True
                        If m_iH8Version >= &H310 Then
                            If m_inMax = 0 Then
                                LB_ErrorLimit.Text = "-"
                            Else
                                LB_ErrorLimit.Text = (m_inMax * m_iSpeedFactor).ToString("0")
                            End If
                        Else
                            LB_ErrorLimit.Text = (m_inMax * m_iSpeedFactor).ToString("0")
                        End If
                End Select
            Else
                ShowMoniControls(False)
            End If
        Else
            ' The track bar and checkbox keep whatever they showed before.
            LB_SpeedVal.Text = "--"
            LB_ErrorLimit.Text = "--"
        End If

        Return True
    End Function

    'HPMaps *******************************************************************************
    'Function for setting the trackbars value limits
    'Parmeters 1->DestinationVar; others matched
    '
    'Return Value none
    '
    '11.04.2005 Version 3.2.4686.20291
    'HPMaps ********************************************************************************

    Private Sub SetTrackBarVal(ByRef TB_TrackBar As TrackBar, ByVal iMin As Integer, ByVal iMax As Integer, ByVal iTick As Integer, ByVal iSChange As Integer, ByVal iLChange As Integer)
        ' The five properties are set in this order without validation; callers must pass Min not
        ' above Max.
        TB_TrackBar.Minimum = iMin
        TB_TrackBar.Maximum = iMax
        TB_TrackBar.TickFrequency = iTick
        TB_TrackBar.SmallChange = iSChange
        TB_TrackBar.LargeChange = iLChange
    End Sub

    '*******************************************************************************************************************************************************
    'Hides monitor related Contols
    '*******************************************************************************************************************************************************
    Private Sub ShowMoniControls(ByVal state As Boolean)
        ' The four monitoring controls are always shown or hidden together.
        LB_ErrorLimit.Visible = state
        L_ErrorLimit.Visible = state
        LB_Upm2.Visible = state
        CB_SpeedMoniAktiv.Visible = state
    End Sub

    Private Sub TB_MaxDrehzahl_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_MaxDrehzahl.Scroll
        ' Map writes happen only while the page is active, so input on an inactive page never
        ' reaches entry 2.
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, TB_MaxDrehzahl.Value)
        End If
    End Sub

    Private Sub CB_SpeedMoniAktiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_SpeedMoniAktiv.Click
        If PageActiveFlag Then
            If CB_SpeedMoniAktiv.Checked = True Then
                ' And binds tighter than Or, so both mode bits are cleared and then &H80 is set,
                ' e.g. &H1C5 becomes &H185; unchecking leaves pattern 0, which ParamUpdate reads
                ' as off.
                m_iSteuerbits = m_iSteuerbits And (Not &HC0) Or &H80
            Else
                m_iSteuerbits = m_iSteuerbits And (Not &HC0)
            End If
            ' The updated local copy is kept, so later clicks build on it until the next
            ' ParamUpdate reloads entry 3.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, m_iSteuerbits)
        End If
    End Sub

    '*******************************************************************************************************************************************************
    'initiate context print dialog
    '*******************************************************************************************************************************************************
    Public Overrides Function FormatHTML(ByRef rFile As StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim iDisplayFormat As Integer
        Dim nH8Version1 As C_ND30MemoryMap.T_MemoryMap, nH8Version3u4 As C_ND30MemoryMap.T_MemoryMap
        Dim nnMax As C_ND30MemoryMap.T_MemoryMap, nSteuerbits As C_ND30MemoryMap.T_MemoryMap
        Dim n As Integer
        Dim nFeedback As C_ND30MemoryMap.T_MemoryMap
        ' Values are read by address from the snapshot, using the same addresses that ParamActive
        ' registers.
        nH8Version1 = MemMap.getMapContent(272, C_NBMap.E_ObjSize.ND_WORD)
        nH8Version3u4 = MemMap.getMapContent(274, C_NBMap.E_ObjSize.ND_WORD)
        nnMax = MemMap.getMapContent(65252, C_NBMap.E_ObjSize.ND_WORD)
        nSteuerbits = MemMap.getMapContent(65184, C_NBMap.E_ObjSize.ND_WORD)
        'Feedback vom Encoder
        nFeedback = MemMap.getMapContent(65285, C_NBMap.E_ObjSize.ND_BYTE)

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>" & "Register" & "<th>" & "Address" & "<th>" & "Value")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & nnMax.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, nnMax.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, nnMax.iContent))

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & nFeedback.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, nFeedback.iAddr))
        rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, nFeedback.iContent))

        ' The control word is rendered as 16 binary digits and printed in two groups of eight.
        Dim inString As String = Dic.Int2Bin(16, nSteuerbits.iContent)
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & nSteuerbits.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, nSteuerbits.iAddr))
        rFile.WriteLine("<td>B'" & inString.Substring(0, 8) & " " & inString.Substring(8, 8))
        ' Opens one cell spanning all three columns; the following paragraphs go into it until the
        ' table is closed at the end.
        rFile.WriteLine("<tr><td colspan=3>")

        ' Only byte 1 of the first version word is kept in this field.
        m_iH8Version1 = Dic.ByteNofInteger(nH8Version1.iContent, 1)
        m_inMax = &H7FFF And nnMax.iContent
        m_iSteuerbits = nSteuerbits.iContent
        m_iFeedback = nFeedback.iContent
        m_iH8Version3u4 = nH8Version3u4.iContent
        ' The version code is built from both raw words via Dic.IntegerFromWords rather than from
        ' the shifted byte used in ParamUpdate.
        m_iH8Version = Dic.GetH8SwVersion(CInt(Dic.IntegerFromWords(nH8Version1.iContent, nH8Version3u4.iContent)))
        ' If the feed back came from the Encoder
        If (m_iFeedback And &H80) = 0 Then
            iDisplayFormat = 0
            m_iSpeedFactor = Dic.DrehzahlFaktor(0)
            m_iMaxSpeed = Dic.MaxDrehzahl(0)
        Else
            iDisplayFormat = 1
            m_iSpeedFactor = Dic.DrehzahlFaktor(1)
            m_iMaxSpeed = Dic.MaxDrehzahl(1)
        End If

        ' 24.06.2005 Truncating the maxSpeed is to ensure a reasonable value
        If m_inMax > m_iMaxSpeed Then
            ' Unlike ParamUpdate, the clamp here stays local and nothing is written back to the
            ' map.
            m_inMax = m_iMaxSpeed
        End If
        ' Printing also refreshes the speed label on the form as a side effect.
        LB_SpeedVal.Text = (Dic.SpeedDisplay(m_inMax, iDisplayFormat, 0, True)).ToString("0")
        ' Speeds in the HTML go through Dic.SpeedDisplay with the chosen display format instead of
        ' the speed factor.
        rFile.WriteLine("<p>" & L_SpeedVal.Text & "=" & Dic.SpeedDisplay(m_inMax, iDisplayFormat, 0, True).ToString("0") & " " & LB_Upm1.Text & " </p>")
        If m_iH8Version >= &H300 Then
            'use Aufzug- Bit
            Select Case (m_iSteuerbits And &HC0)
                'kein antrieb mode
                'changed the test case for making clear that there is not speed monitoring active
                Case 0, &HC0
                    'speedmonitoring ist not active
                    rFile.WriteLine("<p>" & CB_SpeedMoniAktiv.Text & ": No </p>")
                    ' Below &H305 no error-limit line is written while monitoring is off.
                    If m_iH8Version >= &H305 Then
                        n = CInt(1.5 * m_inMax)
                        If n > 31999 Then
                            n = 31999
                        End If
                        If m_iH8Version >= &H310 Then
                            If n = 0 Then
                                ' The form label is also set to "-" so it matches the printed
                                ' text.
                                LB_ErrorLimit.Text = "-"
                                rFile.WriteLine("<p>" & L_ErrorLimit.Text & ": - </p>")
                            Else
                                rFile.WriteLine("<p>" & L_ErrorLimit.Text & ":" & Dic.SpeedDisplay(n, iDisplayFormat, 0, True).ToString("0") & " " & LB_Upm2.Text & " </p>")
                            End If
                        Else
                            ' Before &H310 the form label uses the speed factor while the HTML
                            ' line uses SpeedDisplay for the same n.
                            LB_ErrorLimit.Text = (n * m_iSpeedFactor).ToString("0")
                            rFile.WriteLine("<p>" & L_ErrorLimit.Text & ":" & Dic.SpeedDisplay(n, iDisplayFormat, 0, True).ToString("0") & " " & LB_Upm2.Text & " </p>")
                        End If
                    End If
                Case Else
                    'speedmonitoring is active
                    rFile.WriteLine("<p>" & CB_SpeedMoniAktiv.Text & ": Yes </p>")
                    ' Same rule as in ParamUpdate: from &H310 a zero speed prints "-".
                    If m_iH8Version >= &H310 Then
                        If m_inMax = 0 Then
                            rFile.WriteLine("<p>" & L_ErrorLimit.Text & ": - </p>")
                        Else
                            rFile.WriteLine("<p>" & L_ErrorLimit.Text & ":" & Dic.SpeedDisplay(m_inMax, iDisplayFormat, 0, True).ToString("0") & " " & LB_Upm2.Text & " </p>")
                        End If
                    Else
                        rFile.WriteLine("<p>" & L_ErrorLimit.Text & ":" & Dic.SpeedDisplay(m_inMax, iDisplayFormat, 0, True).ToString("0") & " " & LB_Upm2.Text & " </p>")
                    End If
            End Select
        End If
        ' Always writes the closing lines and returns True, whatever the version.
        rFile.WriteLine("<p></p>")
        rFile.WriteLine("</table>")
        Return True
    End Function

End Class
