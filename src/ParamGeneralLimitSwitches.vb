' Shows and edits a device's limit-switch settings through three byte registers at &HFF3D, &H110
' and &HFF04, which ParamActive binds to local virtual slots 1 to 3 of the map. ParamUpdate reads
' those slots into the cached fields and picks the radio buttons from their bit pairs. It enables
' the position and level groups only when H8Version is 51 or more. Each click handler, while the
' page is active, changes bits in a cached byte and writes the whole byte back to its slot, so
' ParamUpdate must have filled the cache first. FormatHTML reports the same bits as HTML, read
' from a separate memory map.
Imports System.IO
Public Class ParamGeneralLimitSwitches
    Inherits C_ParamPage

    ''' <summary>
    ''' Cached copies of slots 1 to 3; the handlers edit them bitwise and write them back whole, and
    ''' they keep their last values when the map is not valid.
    ''' </summary>
    Dim SwVersion As Integer
    Dim H8Version As Integer
    Dim NBInit As Integer

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call
    End Sub

    Public Overrides Sub ParamActive()
        ' register needed of virtual screen
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 3)                                'set virtual address range 0..3
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF3D, C_NBMap.E_ObjSize.ND_BYTE)  ' Endschaltercontroller
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &H110, C_NBMap.E_ObjSize.ND_BYTE)  ' Software_Version_H8
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF04, C_NBMap.E_ObjSize.ND_BYTE) ' NBinit

        ' Shows the normal-orientation image until ParamUpdate reads the swap bits.
        LB_Image.ImageIndex = 0
        MyBase.ParamActive()
    End Sub

    ''' <summary>
    ''' Returns NeedNoReset as it was before the call and then leaves it True, so later calls return
    ''' True until it is cleared again.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        'if dictionary and memory map are available then get limit switch settings
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            SwVersion = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)    'register EndschalterController
            H8Version = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            NBInit = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)

            If H8Version >= 51 Then
                GB_Endschalter_Pos.Enabled = True
                GB_Endschalter_AkPegel.Enabled = True
            Else
                GB_Endschalter_Pos.Enabled = False
                GB_Endschalter_AkPegel.Enabled = False
            End If


            ' Only bits 0 and 1 choose the mode: bit 0 clear means inactive whatever bit 1 holds,
            ' 01 brakes and 11 blocks; e.g. 7 And 3 = 3 selects sperrt.
            Select Case SwVersion And 3

                Case 0, 2
                    RB_Endschalter_inaktiv.Checked = True
                Case 1
                    RB_Endschalter_bremst.Checked = True
                Case 3
                    RB_Endschalter_sperrt.Checked = True
            End Select

            ' Bits 4 and 5 equal (both set or both clear) mean normal orientation with image 0,
            ' and differing bits mean swapped with image 1; e.g. &H20 gives swapped.
            If ((NBInit And &H10) = 0) = ((NBInit And &H20) = 0) Then
                RB_End_normal.Checked = True
                LB_Image.ImageIndex = 0
            Else
                RB_End_getauscht.Checked = True
                LB_Image.ImageIndex = 1
            End If

            ' The same rule on bits 6 and 7 picks the active level: equal bits select low-active,
            ' differing bits high-active.
            If ((NBInit And &H40) = 0) = ((NBInit And &H80) = 0) Then
                RB_End_Lowaktiv.Checked = True
            Else
                RB_End_Highaktiv.Checked = True
            End If

        End If

        Dim bTmp As Boolean = NeedNoReset
        NeedNoReset = True       'keine reset taste freigeben
        Return bTmp

    End Function

    Private Sub RB_Endschalter_inaktiv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Endschalter_inaktiv.Click
        If PageActiveFlag Then

            ' Clears only bit 0 and any bits above 7; bit 1 stays, so a blocking value 3 becomes
            ' 2, which ParamUpdate reads back as inactive.
            SwVersion = SwVersion And &HFE
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, SwVersion)
        End If
    End Sub

    Private Sub RB_Endschalter_sperrt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Endschalter_sperrt.Click
        If PageActiveFlag Then

            ' And binds tighter than Or, so bits 0 and 1 are cleared and then both set: 2 becomes
            ' 3.
            SwVersion = (SwVersion And &HFC Or &H3)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, SwVersion)
        End If
    End Sub

    Private Sub RB_Endschalter_bremst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Endschalter_bremst.Click
        If PageActiveFlag Then

            ' Clears bits 0 and 1, then sets bit 0, giving the pattern 01: 3 becomes 1.
            SwVersion = (SwVersion And &HFC Or &H1)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, SwVersion)
        End If
    End Sub
    Private Sub RB_End_getauscht_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_End_getauscht.Click
        If PageActiveFlag Then

            ' Sets bits 4 and 5, then clears bit 4 and any bits above 7, leaving the differing
            ' pair that reads as swapped: &H00 becomes &H20.
            NBInit = (NBInit Or &H30) And &HEF
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, NBInit)
        End If
    End Sub

    Private Sub RB_End_normal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_End_normal.Click
        If PageActiveFlag Then

            ' Sets both bits 4 and 5, so the pair is equal and reads as normal; the both-clear
            ' form is never written here.
            NBInit = NBInit Or &H30
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, NBInit)
        End If
    End Sub

    Private Sub RB_End_Lowaktiv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_End_Lowaktiv.Click
        If PageActiveFlag Then

            ' Sets bits 6 and 7 together, the equal pair read as low-active.
            NBInit = NBInit Or &HC0
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, NBInit)
        End If
    End Sub

    Private Sub RB_End_Highaktiv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_End_Highaktiv.Click
        If PageActiveFlag Then

            ' Sets bits 6 and 7, then masks with &H7F, clearing bit 7 and any higher bits: &H00
            ' becomes &H40, read as high-active.
            NBInit = (NBInit Or &HC0) And &H7F
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, NBInit)
        End If
    End Sub

    Private Sub WriteTable()

    End Sub

    ''' <summary>
    ''' Reads the bytes at &amp;HFF3D and &amp;HFF04 from MemMap, not from the page's map, and
    ''' writes HTML to rFile; every path returns True.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim Timer As C_ND30MemoryMap.T_MemoryMap
        Dim ENDSW As C_ND30MemoryMap.T_MemoryMap

        Dim ENDNB As Integer


        Timer = MemMap.getMapContent(&HFF3D, C_NBMap.E_ObjSize.ND_BYTE)
        ENDSW = MemMap.getMapContent(&HFF04, C_NBMap.E_ObjSize.ND_BYTE)
        rFile.WriteLine("<h3>" & Me.getTitle() & "</h3>")

        ' The report reads into its own local copies, so the cached bytes that the click handlers
        ' write back keep the device's values.
        Dim iSwVersion As Integer = Timer.iContent
        Dim iNBInit As Integer = ENDSW.iContent
        ENDNB = iSwVersion And &H3
        ' Modes 0 and 2 print only a dash and return at once, so no table, orientation or level
        ' lines are written for them.
        Select Case ENDNB
            Case 0, 2
                rFile.WriteLine("<p>-</p>")
                Return True
            Case 1
                ' Modes 1 and 3 open a table with one row per register; the mode, orientation and
                ' level paragraphs follow inside a cell spanning all three columns.
                rFile.WriteLine("<table border=1 cellpadding=5>")
                rFile.WriteLine("<tr>")
                rFile.WriteLine("<th>Register<th>Address<th>Value")
                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & Timer.sName)
                rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, Timer.iAddr))
                rFile.WriteLine("<td>B'" & C_ParamPage.Dic.Int2Bin(8, Timer.iContent))
                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & ENDSW.sName)
                rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, ENDSW.iAddr))
                rFile.WriteLine("<td>B'" & C_ParamPage.Dic.Int2Bin(8, ENDSW.iContent))

                rFile.WriteLine("<tr><td colspan=3>")
                rFile.WriteLine("<p>" & GB_Endschalter_1.Text & ":" & RB_Endschalter_bremst.Text & " </p>")

            Case 3
                rFile.WriteLine("<table border=1 cellpadding=5>")
                rFile.WriteLine("<tr>")
                rFile.WriteLine("<th>Register<th>Address<th>Value")
                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & Timer.sName)
                rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, Timer.iAddr))
                rFile.WriteLine("<td>B'" & C_ParamPage.Dic.Int2Bin(8, Timer.iContent))
                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & ENDSW.sName)
                rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, ENDSW.iAddr))
                rFile.WriteLine("<td>B'" & C_ParamPage.Dic.Int2Bin(8, ENDSW.iContent))

                rFile.WriteLine("<tr><td colspan=3>")
                rFile.WriteLine("<p>" & GB_Endschalter_1.Text & ":" & RB_Endschalter_sperrt.Text & " </p>")
        End Select

        ' Decoded with the same equal-or-differing bit-pair rules as ParamUpdate.
        If ((iNBInit And &H10) = 0) = ((iNBInit And &H20) = 0) Then
            rFile.WriteLine("<p>" & GB_Endschalter_Pos.Text & ":" & RB_End_normal.Text & " </p>")
        Else
            rFile.WriteLine("<p>" & GB_Endschalter_Pos.Text & ":" & RB_End_getauscht.Text & " </p>")
        End If

        If ((iNBInit And &H40) = 0) = ((iNBInit And &H80) = 0) Then
            rFile.WriteLine("<p>" & GB_Endschalter_AkPegel.Text & ":" & RB_End_Lowaktiv.Text & " </p>")
        Else
            rFile.WriteLine("<p>" & GB_Endschalter_AkPegel.Text & ":" & RB_End_Highaktiv.Text & " </p>")
        End If


        rFile.WriteLine("<p></p>")

        ' Closes the table opened by case 1 or 3; only those cases reach here.
        rFile.WriteLine("</table>")
        Return True
    End Function
End Class
