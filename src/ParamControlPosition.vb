''' <summary>
''' Shows and edits two 7-bit gain values, their flag bits and an on/off word in the map's LOCAL
''' slots, and writes the same values to an HTML report. ParamActive registers four slots at fixed
''' addresses, and ParamUpdate reads them back into sliders, checkboxes and percentage labels. The
''' slider and checkbox handlers write back to those slots only while PageActiveFlag is set. Each
''' byte holds a 7-bit magnitude in its low bits and a flag in bit 7. FirstBitLKd and FirstBitLKp
''' cache the flag so that a slider move keeps it. FormatHTML reads the same addresses from a
''' C_ND30MemoryMap instead of the Map.
''' </summary>
Public Class ParamControlPosition
Inherits C_ParamPage

#Region " Windows Form Designer generated code "

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)

        ' The base constructor call must come first, so d and m reach C_ParamPage before the
        ' designer builds the controls.
        MyBase.New(d, m)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ''' <summary>
    ''' Holds bit 7 of the LKd byte as last read by ParamUpdate or set by CB_LKddiff_Click, and
    ''' TB_LKd_Scroll ORs it back in.
    ''' </summary>
    Private FirstBitLKd As Boolean
    Private FirstBitLKp As Boolean

    ''' <summary>
    ''' Set from slot 4 by ParamUpdate and again by FormatHTML, and compared against 51 to decide
    ''' whether the LKd flag is shown.
    ''' </summary>
    Private m_iH8ver As Integer

    Public Overrides Sub ParamActive()
        ' Slot indices 1 to 4 set here are the indices every getData and setData call on this page
        ' uses, so their order must stay in step.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 4)

        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65327, C_NBMap.E_ObjSize.ND_BYTE) ' LKD
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65328, C_NBMap.E_ObjSize.ND_BYTE) ' LKP
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65208, C_NBMap.E_ObjSize.ND_WORD) ' LageReglerAktiv
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 272, C_NBMap.E_ObjSize.ND_BYTE) ' H8ver
        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        Dim iVal As Integer
        Dim iTmp As Integer
        Dim dVal As Double
        Dim dGain As Double = 100

        ' When the map is not valid, only the two labels show "--" and the sliders and checkboxes
        ' keep their previous state.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            ' H8ver
            m_iH8ver = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)

            ' LKD
            iTmp = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            ' Below 51 the LKd flag checkbox is disabled and cleared, but bit 7 is still masked
            ' off below and FirstBitLKd keeps its previous value.
            If m_iH8ver >= 51 Then
                CB_LKddiff.Enabled = True
                If (iTmp And &H80) <> 0 Then
                    FirstBitLKd = True
                    CB_LKddiff.Checked = True
                Else
                    FirstBitLKd = False
                    CB_LKddiff.Checked = False
                End If
            Else
                CB_LKddiff.Enabled = False
                CB_LKddiff.Checked = False
            End If
            ' Only the low 7 bits feed the slider. For example, a raw 0x40 gives 64 and 64 * 100 /
            ' 128 = "50.0 %".
            iTmp = iTmp And &H7F
            TB_LKd.Value = iTmp
            dVal = iTmp * 100.0 / 128.0
            LB_LKd.Text = dVal.ToString("0.0") + " %"

            'LKP
            iTmp = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            ' Bit 7 of LKp switches the display scale from 100 to 400 percent over the full 7-bit
            ' range.
            If (iTmp And &H80) <> 0 Then
                dGain = 400
                FirstBitLKp = True
                CB_LKpvier.Checked = True
            Else
                dGain = 100
                FirstBitLKp = False
                CB_LKpvier.Checked = False
            End If
            iTmp = iTmp And &H7F
            TB_LKp.Value = iTmp
            ' For example, a raw 0xC0 gives flag set and value 64, so 64 * 400 / 128 = "200.0 %".
            dVal = iTmp * dGain / 128.0
            LB_LKp.Text = dVal.ToString("0.0") + " %"

            ' LageReglerAktiv
            iVal = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)

            ' Only the exact value 65094 counts as checked, and any other word shows unchecked.
            Select Case iVal
                Case 65094
                    CB_LageReglerAktiv.Checked = True
                Case Else
                    CB_LageReglerAktiv.Checked = False
            End Select
        Else
            LB_LKp.Text = "--"
            LB_LKd.Text = "--"
        End If
        Return True
    End Function

    Private Sub TB_LKd_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_LKd.Scroll
        Dim iTmp As Integer
        If PageActiveFlag Then
            ' The slider position supplies the low bits, and the cached flag decides bit 7.
            iTmp = TB_LKd.Value
            ' Keep the flag bit last read or set so moving the slider rewrites only
            ' the low 7 bits.
            If FirstBitLKd Then
                iTmp = iTmp Or &H80
            Else
                iTmp = iTmp And &H7F
            End If
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, iTmp)
        End If
    End Sub

    Private Sub TB_LKp_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_LKp.Scroll
        Dim iTmp As Integer
        If PageActiveFlag Then
            iTmp = TB_LKp.Value
            If FirstBitLKp Then
                iTmp = iTmp Or &H80
            Else
                iTmp = iTmp And &H7F
            End If
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, iTmp)
        End If
    End Sub

    Private Sub CB_LKddiff_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_LKddiff.Click
        Dim iVal As Integer

        If PageActiveFlag Then
            ' Reads the stored byte and changes only bit 7, so the 7-bit value is kept.
            iVal = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            If CB_LKddiff.Checked Then
                iVal = iVal Or &H80
            Else
                iVal = iVal And &H7F
            End If
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, iVal)
            ' Updates the cache so that later slider moves write the new flag, not the one read at
            ' the last update.
            FirstBitLKd = CB_LKddiff.Checked
        End If
    End Sub

    Private Sub CB_LKpvier_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_LKpvier.Click
        Dim iVal As Integer
        If PageActiveFlag Then
            ' Same bit-7 toggle as for LKd, on slot 2.
            iVal = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            If CB_LKpvier.Checked Then
                iVal = iVal Or &H80
            Else
                iVal = iVal And &H7F
            End If
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, iVal)
            FirstBitLKp = CB_LKpvier.Checked
        End If
    End Sub

    Private Sub CB_LageReglerAktiv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_LageReglerAktiv.Click
        If PageActiveFlag Then

            If CB_LageReglerAktiv.Checked Then
                ' Checked writes 65094, the value ParamUpdate recognises. Unchecked writes 65122,
                ' which ParamUpdate shows as unchecked like any other non-65094 value.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, 65094)
            Else
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, 65122)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works only from MemMap, so it does not depend on ParamActive or on Map being valid. It also
    ''' reuses the controls' captions as row labels.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean

        Dim iTmp As Integer
        Dim iVal As Integer
        Dim dVal As Double
        Dim dGain As Double = 100

        Dim memContLKD As C_ND30MemoryMap.T_MemoryMap
        Dim memContLKP As C_ND30MemoryMap.T_MemoryMap
        Dim memContLageregler As C_ND30MemoryMap.T_MemoryMap
        Dim memContHexist As C_ND30MemoryMap.T_MemoryMap
        Dim sVal As String

        memContLKD = MemMap.getMapContent(65327, C_NBMap.E_ObjSize.ND_BYTE) ' LKD
        memContLKP = MemMap.getMapContent(65328, C_NBMap.E_ObjSize.ND_BYTE) ' LKP
        memContLageregler = MemMap.getMapContent(65208, C_NBMap.E_ObjSize.ND_WORD) ' LageReglerAktiv
        ' Read here as a word, and Dic.ByteNofInteger takes byte 1 of it for the version
        ' comparison below.
        memContHexist = MemMap.getMapContent(272, C_NBMap.E_ObjSize.ND_WORD)

        rFile.WriteLine("<h3>" + getTitle() + "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" + memContLKD.sName)
        rFile.WriteLine("<td>0x" + C_ParamPage.Dic.Int2Hex(16, memContLKD.iAddr))
        rFile.WriteLine("<td>0x" + C_ParamPage.Dic.Int2Hex(8, memContLKD.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" + memContLKP.sName)
        rFile.WriteLine("<td>0x" + C_ParamPage.Dic.Int2Hex(16, memContLKP.iAddr))
        rFile.WriteLine("<td>0x" + C_ParamPage.Dic.Int2Hex(8, memContLKP.iContent))
        rFile.WriteLine("<tr><td colspan=3>")


        ' Hexist         
        m_iH8ver = C_ParamPage.Dic.ByteNofInteger(memContHexist.iContent, 1)


        ' LageReglerAktiv
        iVal = memContLageregler.iContent
        Select Case iVal
            Case 65094
                rFile.WriteLine("<p>" + CB_LageReglerAktiv.Text & " : Yes </p>")
            Case Else
                rFile.WriteLine("<p>" + CB_LageReglerAktiv.Text & " : No </p>")
        End Select

        ' LKP
        iTmp = memContLKP.iContent
        ' Same decoding as ParamUpdate: bit 7 selects gain 400 or 100, and the low 7 bits are
        ' scaled by gain / 128.
        If (iTmp And &H80) <> 0 Then
            dGain = 400
            rFile.WriteLine("<p>" + CB_LKpvier.Text & " : Yes </p>")
        Else
            dGain = 100
            rFile.WriteLine("<p>" + CB_LKpvier.Text & " : No </p>")
        End If
        iTmp = iTmp And &H7F
        dVal = iTmp * dGain / 128.0
        sVal = dVal.ToString("0.0") + " %"
        rFile.WriteLine("<p>" & Label_LKp.Text & " : " + sVal + "</p>")


        'LKD         
        iTmp = memContLKD.iContent
        ' Uses the same threshold of 51 as ParamUpdate. Below it, the flag line reports no
        ' support, but the LKd percentage is still printed from the low 7 bits.
        If m_iH8ver >= 51 Then
            If (iTmp And &H80) <> 0 Then
                rFile.WriteLine("<p>" + CB_LKddiff.Text & " : Yes </p>")
            Else
                rFile.WriteLine("<p>" + CB_LKddiff.Text & " : No </p>")
            End If
        Else
            rFile.WriteLine("<p>" + CB_LKddiff.Text & " : Not supported in this firmware.</p>")
        End If
        iTmp = iTmp And &H7F
        dVal = iTmp * 100.0 / 128.0
        sVal = dVal.ToString("0.0") + " %"
        rFile.WriteLine("<p>" & Label_LKd.Text & " : " + sVal + "</p>")

        rFile.WriteLine("<p></p>")

        ' The paragraphs above all sit inside the single colspan=3 cell opened before them, and
        ' this closes the table.
        rFile.WriteLine("</table>")

        Return True


    End Function


End Class
