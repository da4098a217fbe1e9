''' <summary>
''' Shows and edits four values from the local parameter map on a form page: a pulse count, a
''' feedback byte, an input byte and a flag word. ParamActive registers the four map entries.
''' ParamUpdate copies them into fields and refreshes the slider, labels and three lamp images, and
''' slider scrolls write the pulse count back to entry 1. FormatHTML writes the same pulse count and
''' feedback register to a report, but reads them from a memory map rather than the local map.
''' ParamUpdate and FormatHTML both overwrite the pulse-count and feedback fields, so whichever ran
''' last leaves its values there.
''' </summary>
Public Class ParamIOEncoderOutput

    Private m_iImpulseZahl As Integer
    Private m_iFeedback As Integer
    Private m_i_INP As Integer
    Private m_iInitIOM1 As Integer

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)


        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Overrides Sub ParamActive()
        ' Entries are numbered 1 to 4, matching the maximum index of 4, and the base ParamActive
        ' is called only after all four have been registered.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 4)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFEF4, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF05, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HC405, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFF00, C_NBMap.E_ObjSize.ND_FLAG)
        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        ' When the local map is not valid, the fields keep their old values and only the pulse
        ' label, L_Phi and the slider are reset; the lamps are left as they were.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_iImpulseZahl = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)

            m_iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_i_INP = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iInitIOM1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)

            ' Bit &H40 is cleared in the map only after entry 4 has been read, so m_iInitIOM1
            ' still holds the value with that bit set.
            Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 4, &H40)  'auch bei readonly

            'set IOEnabled ist eigentlich nicht ganz richtig, wenn ausserhalb des IO-Makros gesetzt
            'so auch bei Deaktivierung von ausserhalb, wenn Page nicht direkt behandelt
            If ((m_iFeedback And &H4) = 0) Then
                ' When bit &H4 of the feedback byte is clear, the emulation group is enabled; when
                ' it is set, the group is disabled and the slider is parked at its minimum with
                ' "--" shown.
                GB_EncEmul.Enabled = True
                ' For example, 500 passes the check and is shown as "500" on the default back
                ' colour, while 0 or 2000 take the else branch.
                If ((m_iImpulseZahl <= 1024) And ((m_iImpulseZahl >= 1))) Then
                    LB_Enc_Puls.Text = m_iImpulseZahl.ToString("0")
                    TB_Encoder.Value = m_iImpulseZahl
                    TB_Encoder.BackColor = Control.DefaultBackColor
                Else
                    ' Values below 1 and above 1024 are shown in red, and the slider is parked at
                    ' its minimum.
                    LB_Enc_Puls.Text = "???"
                    TB_Encoder.Value = TB_Encoder.Minimum
                    TB_Encoder.BackColor = Color.Red
                End If
            Else
                LB_Enc_Puls.Text = "--"
                TB_Encoder.Value = TB_Encoder.Minimum
                GB_EncEmul.Enabled = False
            End If

            ' Ausgaenge
            If (m_i_INP And 8) <> 0 Then
                ' Bits 8 and 4 select image 0 when set, and bit 2 is inverted, selecting image 1
                ' when set. For m_i_INP = 10 (binary 1010), lamp A gets image 0, lamp B gets image
                ' 1 and lamp N gets image 1.
                LB_LampeA.ImageIndex = 0
            Else
                LB_LampeA.ImageIndex = 1
            End If
            If (m_i_INP And 4) <> 0 Then
                LB_LampeB.ImageIndex = 0
            Else
                LB_LampeB.ImageIndex = 1
            End If
            If (m_i_INP And 2) <> 0 Then
                LB_LampeN.ImageIndex = 1
            Else
                LB_LampeN.ImageIndex = 0
            End If
        Else
            LB_Enc_Puls.Text = "--"
            L_Phi.Text = "--"
            TB_Encoder.Value = TB_Encoder.Minimum
        End If
        ' Returns the NeedNoReset value left by a slider scroll and sets it back to True, so after
        ' a scroll the next ParamUpdate returns False.
        Dim bTemp As Boolean = NeedNoReset
        NeedNoReset = True
        Return bTemp
    End Function

    Private Sub TB_Encoder_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Encoder.Scroll
        ' The slider value is written into local entry 1 only while the page is active, and
        ' NeedNoReset is cleared so the next ParamUpdate returns False.
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, TB_Encoder.Value)
            NeedNoReset = False
        End If
    End Sub

    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim m_imapInt As C_ND30MemoryMap.T_MemoryMap
        Dim m_imapByte As C_ND30MemoryMap.T_MemoryMap

        ' The addresses and sizes match local entries 1 and 2 registered in ParamActive, but the
        ' values come from MemMap and overwrite the fields that ParamUpdate fills.
        m_imapInt = MemMap.getMapContent(&HFEF4, C_NBMap.E_ObjSize.ND_WORD)
        m_imapByte = MemMap.getMapContent(&HFF05, C_NBMap.E_ObjSize.ND_BYTE)
        m_iImpulseZahl = m_imapInt.iContent
        m_iFeedback = m_imapByte.iContent

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")
        If ((m_iFeedback And &H4) = 0) Then
            rFile.WriteLine("<table border=1 cellpadding=5>")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<th>" & "Register" & "<th>" & "Address" & "<th>" & "Value")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & m_imapByte.sName)
            rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, m_imapByte.iAddr))
            ' The feedback byte is printed as 8 binary digits after B', and the word below it as
            ' hex after 0x.
            rFile.WriteLine("<td>" & "B'" & C_ParamPage.Dic.Int2Bin(8, m_imapByte.iContent))
            rFile.WriteLine("<tr>")

            rFile.WriteLine("<td>" & m_imapInt.sName)
            rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, m_imapInt.iAddr))
            rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, m_imapInt.iContent))
            rFile.WriteLine("<tr><td colspan=3>")

            Dim m_sTemp As String
            ' Here any count from 0 to 1024 is printed as a number, and anything else prints
            ' "???".
            If ((m_iImpulseZahl <= 1024) And ((m_iImpulseZahl >= 0))) Then
                m_sTemp = m_iImpulseZahl.ToString("0")
            Else
                m_sTemp = "???"
            End If

            rFile.WriteLine("<p>" & GB_EncEmul.Text & " : " & m_sTemp & " </p>")

            rFile.WriteLine("<p></p>")
            rFile.WriteLine("</table>")
        Else
            ' With feedback bit &H4 set, only a dash follows the title and no table is written;
            ' the function returns True either way.
            rFile.WriteLine("<p>-</p>")
        End If
        Return True
    End Function
End Class
