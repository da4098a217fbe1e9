' Shows and edits seven controller settings held in a C_NBMap. ParamActive binds local slots 1 to
' 7 to fixed addresses. ParamUpdate reads those slots back into track bars, percentage labels and
' a checkbox, and the scroll and click handlers write user changes into the same slots. All these
' methods share the slot numbers, so the table in ParamActive, the reads in ParamUpdate and the
' writes in the handlers must change together. FormatHTML renders the same addresses from a
' C_ND30MemoryMap rather than the live map, as a register table followed by the decoded values.
Option Strict Off
Option Explicit On 

Public Class ParamControlSpeed
	Inherits C_ParamPage
	
	''' <summary>
	''' The base constructor receives the dictionary and map before the designer builds the
	''' controls.
	''' </summary>
	Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
		MyBase.New(d, m)
		
		' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
		InitializeComponent()
		
	End Sub

    ''' <summary>
    ''' Registers the local objects before the base activation runs, because ParamUpdate and the
    ''' handlers address them only by slot number 1 to 7.
    ''' </summary>
    Public Overrides Sub ParamActive()

        ' The maximum index must match the highest slot set below, and slot 7 is the last one.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 7)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65270, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65343, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65329, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65330, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 65331, C_NBMap.E_ObjSize.ND_BYTE)
        ' Slot 6 is the only word-sized object, and its bits 13 and 14 carry the checkbox state.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 65184, C_NBMap.E_ObjSize.ND_WORD)
        ' ParamUpdate uses slot 7 only as a number compared with 51, to decide whether the
        ' checkbox is usable.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, 272, C_NBMap.E_ObjSize.ND_BYTE)

        MyBase.ParamActive()

    End Sub

    ''' <summary>
    ''' Refreshes all controls from the local map and returns True on both paths, including when the
    ''' map has no valid data.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean

        Dim i As Integer
        Dim d As Double
        Dim j As Integer
        Dim ControlVersionRevisionNumber As Integer

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            ' Read first because the checkbox branch further down depends on it.
            ControlVersionRevisionNumber = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)

            ' Only the low seven bits count, so the value stays in 0 to 127. For a raw byte of 192
            ' the mask leaves 64, which shows as 64*100/128 = 50.0 % and turns the bar red because
            ' it exceeds 63.
            i = 127 And Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            d = i * 100 / 128
            LB_nSollFilter.Text = d.ToString("0.0") + " %"
            TB_nSollFilter.Value = i
            If i > 63 Then TB_nSollFilter.BackColor = System.Drawing.Color.Red _
            Else TB_nSollFilter.BackColor = System.Drawing.SystemColors.Control

            i = 127 And Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            d = i * 100 / 128
            LB_nFilter.Text = d.ToString("0.0") + " %"
            TB_nFilter.Value = i
            ' Same scaling as above with a higher warning limit, so only 112 to 127 turn the bar
            ' red.
            If i > 111 Then TB_nFilter.BackColor = System.Drawing.Color.Red _
            Else TB_nFilter.BackColor = System.Drawing.SystemColors.Control

            ' Unlike the other sliders this one is not masked and is scaled by 256, so a raw 128
            ' reads as 50.0 %. TB_nKd must therefore accept values up to 255.
            i = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            d = i * 100 / 256
            LB_nKd.Text = d.ToString("0.0") + " %"
            TB_nKd.Value = i

            i = 127 And Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            d = i * 100 / 128
            LB_nKp.Text = d.ToString("0.0") + " %"
            TB_nKp.Value = i
            ' Zero is red and 1 or 2 are yellow. Anything else resets to the default back color,
            ' so an earlier warning does not stick.
            Select Case i
                Case 0 : TB_nKp.BackColor = System.Drawing.Color.Red
                Case 1, 2 : TB_nKp.BackColor = System.Drawing.Color.Yellow
                Case Else : TB_nKp.BackColor = System.Windows.Forms.Control.DefaultBackColor
            End Select

            i = 127 And Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            d = i * 100 / 128
            LB_nKi.Text = d.ToString("0.0") + " %"
            TB_nKi.Value = i

            ' Below 51 the checkbox is cleared and disabled, so its click handler cannot run and
            ' slot 6 is not written.
            If ControlVersionRevisionNumber >= 51 Then
                CB_DAnteilAktiv.Enabled = True
                j = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
                ' Either bit 13 alone (0x2000) or bit 14 alone (0x4000) counts as checked. Both
                ' set or neither set counts as unchecked.
                i = j And &H6000S
                If (i = &H4000S) OrElse (i = &H2000S) Then
                    CB_DAnteilAktiv.Checked = True
                Else
                    CB_DAnteilAktiv.Checked = False
                End If
            Else
                CB_DAnteilAktiv.Checked = False
                CB_DAnteilAktiv.Enabled = False
            End If

        Else

            ' Without valid data only the labels show dashes, while track bar positions and colors
            ' keep their last values.
            LB_nSollFilter.Text = "--"
            LB_nFilter.Text = "--"
            LB_nKd.Text = "--"
            LB_nKp.Text = "--"
            LB_nKi.Text = "--"

        End If

        Return True

    End Function

    ''' <summary>
    ''' Writes the bar position to slot 1 unscaled, in the same raw units ParamUpdate read, and only
    ''' while PageActiveFlag is set.
    ''' </summary>
    Private Sub TB_nSollFilter_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_nSollFilter.Scroll
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, CInt(TB_nSollFilter.Value))
        End If
    End Sub


	Private Sub TB_nFilter_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_nFilter.Scroll
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, CInt(TB_nFilter.Value))
        End If
    End Sub


	''' <summary>
	''' Slot 3 takes the bar position unmasked, matching the 0 to 255 reading in ParamUpdate.
	''' </summary>
	Private Sub TB_nKd_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_nKd.Scroll
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, CInt(TB_nKd.Value))
        End If
    End Sub


	Private Sub TB_nKp_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_nKp.Scroll
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, CInt(TB_nKp.Value))
        End If
    End Sub


	Private Sub TB_nKi_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_nKi.Scroll
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, CInt(TB_nKi.Value))
        End If
    End Sub

	
	''' <summary>
	''' Performs a read-modify-write of slot 6: it clears bits 13 and 14, then sets only bit 14 when
	''' checked. A word of 0x2005 becomes 0x4005 when checked and 0x0005 when unchecked, and the
	''' other low bits are kept.
	''' </summary>
	Private Sub CB_DAnteilAktiv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_DAnteilAktiv.Click
        Dim I As Integer

        If PageActiveFlag Then

            I = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            I = I And &H9FFF
            If CB_DAnteilAktiv.Checked Then I = I Or &H4000S
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, I)

        End If
    End Sub

    ''' <summary>
    ''' Writes an HTML report from a memory map snapshot rather than the live C_NBMap, using the
    ''' same addresses as ParamActive, and always returns True.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean

        Dim IntValue1 As Integer
        Dim IntValue2 As Integer
        Dim DoubleValue1 As Double
        Dim minmap As Integer
        Dim MemoryMapContent As C_ND30MemoryMap.T_MemoryMap
        Dim MemoryMapContentDFA As C_ND30MemoryMap.T_MemoryMap
        Dim MemoryMapContentKp As C_ND30MemoryMap.T_MemoryMap
        Dim MemoryMapContentKi As C_ND30MemoryMap.T_MemoryMap
        Dim MemoryMapContentKd As C_ND30MemoryMap.T_MemoryMap
        Dim MemoryMapContentCControlDataStructure As C_ND30MemoryMap.T_MemoryMap
        Dim MemoryMapContentControlVersionRevisionNumber As C_ND30MemoryMap.T_MemoryMap

        '-----------------------------------------------------
        'MinMap 1

        MemoryMapContent = MemMap.getMapContent(65270, C_NBMap.E_ObjSize.ND_BYTE)
        MemoryMapContentDFA = MemMap.getMapContent(65343, C_NBMap.E_ObjSize.ND_BYTE)
        MemoryMapContentKp = MemMap.getMapContent(65329, C_NBMap.E_ObjSize.ND_BYTE)
        MemoryMapContentKi = MemMap.getMapContent(65330, C_NBMap.E_ObjSize.ND_BYTE)
        MemoryMapContentKd = MemMap.getMapContent(65331, C_NBMap.E_ObjSize.ND_BYTE)
        MemoryMapContentCControlDataStructure = MemMap.getMapContent(65184, C_NBMap.E_ObjSize.ND_WORD)
        ' This object is fetched as a word, but only the byte picked by Dic.ByteNofInteger with
        ' argument 1 is later compared with 51.
        MemoryMapContentControlVersionRevisionNumber = MemMap.getMapContent(272, C_NBMap.E_ObjSize.ND_WORD)

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")

        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & MemoryMapContent.sName)
        ' Addresses are printed as 16-bit hex and byte contents as 8-bit hex.
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, MemoryMapContent.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, MemoryMapContent.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & MemoryMapContentDFA.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, MemoryMapContentDFA.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, MemoryMapContentDFA.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & MemoryMapContentKp.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, MemoryMapContentKp.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, MemoryMapContentKp.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & MemoryMapContentKi.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, MemoryMapContentKi.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, MemoryMapContentKi.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & MemoryMapContentKd.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, MemoryMapContentKd.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, MemoryMapContentKd.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & MemoryMapContentCControlDataStructure.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, MemoryMapContentCControlDataStructure.iAddr))
        Dim sZahl As String
        ' The word is printed in binary as two groups of eight, so 0x4005 gives B'01000000
        ' 00000101. The Substring calls need at least 16 characters from Int2Bin.
        sZahl = Dic.Int2Bin(16, MemoryMapContentCControlDataStructure.iContent)
        rFile.WriteLine("<td>B'" & sZahl.Substring(0, 8) & " " & sZahl.Substring(8, 8))
        ' The decoded values below go into one cell spanning all three columns of the table.
        rFile.WriteLine("<tr><td colspan=3>")

        minmap = Dic.ByteNofInteger(MemoryMapContentControlVersionRevisionNumber.iContent, 1)

        '1
        IntValue1 = 127 And MemoryMapContent.iContent
        ' Masks to seven bits and scales by 128, so raw 0x40 gives 50.0 %.
        DoubleValue1 = IntValue1 * 100 / 128
        sZahl = DoubleValue1.ToString("0.0") + " %"
        rFile.WriteLine("<p>" & Label_sFilter.Text & " : " & sZahl & " </p>")
        '2
        IntValue1 = 127 And MemoryMapContentDFA.iContent
        DoubleValue1 = IntValue1 * 100 / 128
        sZahl = DoubleValue1.ToString("0.0") + " %"
        rFile.WriteLine("<p>" & Label_nFilter.Text & " : " & sZahl & " </p>")
        '3
        IntValue1 = MemoryMapContentKp.iContent
        ' This line divides by 256 without a mask, so a raw 0xFF reads as 99.6 %.
        DoubleValue1 = IntValue1 * 100 / 256
        sZahl = DoubleValue1.ToString("0.0") + " %"
        rFile.WriteLine("<p>" & Label_nKd.Text & " : " & sZahl & " </p>")
        '4
        IntValue1 = 127 And MemoryMapContentKi.iContent
        DoubleValue1 = IntValue1 * 100 / 128
        sZahl = DoubleValue1.ToString("0.0") + " %"
        rFile.WriteLine("<p>" & Label_nKp.Text & " : " & sZahl & " </p>")
        '5
        IntValue1 = 127 And MemoryMapContentKd.iContent
        DoubleValue1 = IntValue1 * 100 / 128
        sZahl = DoubleValue1.ToString("0.0") + " %"
        rFile.WriteLine("<p>" & Label_nKi.Text & " : " & sZahl & " </p>")
        '6
        If minmap >= 51 Then

            ' Uses the same bit test as ParamUpdate, so exactly one of bits 13 and 14 set prints
            ' Yes.
            IntValue1 = MemoryMapContentCControlDataStructure.iContent
            IntValue2 = IntValue1 And &H6000S

            If IntValue2 = &H4000S OrElse IntValue2 = &H2000S Then
                rFile.WriteLine("<p>" & CB_DAnteilAktiv.Text & " : Yes </p>")
            Else
                rFile.WriteLine("<p>" & CB_DAnteilAktiv.Text & " : No </p>")
            End If

        Else
            ' When the byte is below 51, the report prints this line in place of a Yes or No
            ' answer.
            rFile.WriteLine("<p>" & CB_DAnteilAktiv.Text & " : not supported in this firmware </p>")
        End If

        rFile.WriteLine("<p></p>")
        ' The table is closed only after all decoded paragraphs have been written into its last
        ' cell.
        rFile.WriteLine("</table>")

        Return True

    End Function

End Class
