''' <summary>
''' Presents and edits four device parameters for a second analog output: an enable flag in bit
''' value 2 of a configuration byte, a source register address word, and signed scaling and offset
''' bytes. ParamActive registers the four addresses in the LOCAL map, and ParamUpdate then reads
''' them into the page fields and sets the check box, group boxes, sliders and labels. The event
''' handlers convert user input back into raw values and write them to the same slots, but only
''' while the page is active. FormatHTML reads the same addresses from a memory map snapshot and
''' writes them as an HTML table, using the same percent conversions.
''' </summary>
Public Class ParamIOAnalogOutput2
    Inherits C_ParamPage

    Private m_iFrgAnOut2 As Integer
    Private m_iAnOutOffs As Integer
    Private m_iAnOutFakt As Integer
    ''' <summary>
    ''' Raw configuration byte, where bit value 2 set means the output is off. The check box handler
    ''' edits this cached copy, so it must hold the last value ParamUpdate read.
    ''' </summary>
    Private m_iAnOutConfig As Integer

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Public Overrides Sub ParamActive()
        ' Slot 1 is a word and slots 2 to 4 are bytes. These indices must match every getData and
        ' setData call below, and they are set before the base activation runs.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 4)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65298, C_NBMap.E_ObjSize.ND_WORD)       ' FrgAnOut2Param
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65301, C_NBMap.E_ObjSize.ND_BYTE)       ' AnOut2OffsParam
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65300, C_NBMap.E_ObjSize.ND_BYTE)       ' AnOut2FaktParam
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65312, C_NBMap.E_ObjSize.ND_BYTE)       ' An2Config
        MyBase.ParamActive()
    End Sub


    Public Overrides Sub ParamDeactive()
        MyBase.ParamDeactive()
        ' After the base deactivation, the sliders go back to zero and the yellow highlight is
        ' removed.
        TB_An2_Offset.BackColor = System.Windows.Forms.Control.DefaultBackColor
        TB_An2_Offset.Value = 0
        TB_An2_Skalierung.BackColor = System.Windows.Forms.Control.DefaultBackColor
        TB_An2_Skalierung.Value = 0
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        Dim reg As C_Dictionary.RegisterDefinition
        Dim valX As Integer

        ' Without valid map data, the labels show dashes and the sliders are centred, and
        ' NeedNoReset is still returned.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_iFrgAnOut2 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)                 ' FrgAnOut2Param
            m_iAnOutOffs = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)                 ' AnOut2OffsParam
            m_iAnOutFakt = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)                 ' AnOut2FaktParam
            m_iAnOutConfig = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)

            ' Bit value 2 clear means enabled; for example, a configuration byte of 0x02 disables
            ' the output and its group boxes.
            If ((m_iAnOutConfig And 2) = 0) Then
                CB_Analog2_aktiv.Checked = True
                GB_Analogausgang2.Enabled = True
                GB_Zeiger.Enabled = True
            Else
                CB_Analog2_aktiv.Checked = False
                GB_Analogausgang2.Enabled = False
                GB_Zeiger.Enabled = False
                TB_An2_Skalierung.BackColor = System.Windows.Forms.Control.DefaultBackColor
                ' When disabled, the jump skips the register lookup and both conversions, so the
                ' sliders and labels keep what they showed before.
                GoTo lab
            End If

            reg = Dic.RegisterByAddress(m_iFrgAnOut2, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL)
            BN_OutRegister.Text = reg.Name


            ' Skalierung umrechnen 
            If m_iAnOutFakt > 127 Then
                TB_An2_Skalierung.BackColor = System.Drawing.Color.Yellow
                ' Bytes above 127 count as negative, measured down from 255 and divided by 128.
                ' For example, 200 gives 100 * -55 = -5500, which \ truncates to -42. Yellow marks
                ' this negative range.
                valX = 100 * (m_iAnOutFakt - 255) \ 128
            Else
                TB_An2_Skalierung.BackColor = System.Windows.Forms.Control.DefaultBackColor
                ' The positive range maps 0..127 to 0..100. For example, 64 gives 6400 \ 127 = 50,
                ' and the label shows 50.0 % because valX is an integer.
                valX = m_iAnOutFakt * 100 \ 127
            End If
            TB_An2_Skalierung.Value = valX
            LB_Skalierung.Text = valX.ToString("0.0") & " %"

            ' Offset umrechnen                    
            If m_iAnOutOffs > 127 Then
                valX = (m_iAnOutOffs - 255)
            Else
                valX = (m_iAnOutOffs)
            End If
            ' The offset uses 127 as the divisor for both signs; for example, 200 becomes -55 and
            ' then -5500 \ 127 = -43.
            valX = 100 * (valX) \ 127
            TB_An2_Offset.Value = valX
            LB_Offset.Text = valX.ToString("0.0") & " %"
        Else
            LB_Skalierung.Text = "--"
            LB_Offset.Text = "--"
            BN_OutRegister.Text = "--"
            TB_An2_Offset.Value = 0
            TB_An2_Skalierung.Value = 0
        End If
lab:
        ' Returns the flag before resetting it to True, so a False set by the check box handler is
        ' reported only by the next update.
        ParamUpdate = NeedNoReset
        NeedNoReset = True
    End Function

    Private Sub TB_An2_Skalierung_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_An2_Skalierung.Scroll
        If PageActiveFlag Then
            Dim x As Integer
            ' Inverse of the display conversion: the percent times 127, divided by 100 and
            ' truncated. For example, -50 gives -6350 \ 100 = -63.
            x = TB_An2_Skalierung.Value * 127 \ 100
            ' Negative results are stored as 255 plus the value, so -63 is written as 192, which
            ' ParamUpdate shows as 100 * -63 \ 128 = -49.
            If x < 0 Then x = 255 + x
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, x)
        End If
    End Sub

    Private Sub TB_An2_Offset_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_An2_Offset.Scroll
        If PageActiveFlag Then
            Dim x As Integer
            x = TB_An2_Offset.Value * 127 \ 100
            If x < 0 Then x = 255 + x
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, x)
        End If
    End Sub

    Private Sub CB_Analog2_aktiv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Analog2_aktiv.Click
        If PageActiveFlag Then
            ' Checking clears bit value 2 (enabled) and unchecking sets it; the other bits of the
            ' cached byte are kept.
            If CB_Analog2_aktiv.Checked Then
                ' Clear bit
                m_iAnOutConfig = m_iAnOutConfig And Not (2)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, m_iAnOutConfig)
            Else
                ' Set bit
                m_iAnOutConfig = m_iAnOutConfig Or 2
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, m_iAnOutConfig)
            End If
            ' Makes the next ParamUpdate return False once.
            NeedNoReset = False
        End If
    End Sub

    Private Sub BN_OutRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_OutRegister.Click
        If PageActiveFlag Then
            Dim dr As System.Windows.Forms.DialogResult
            ' The dialog opens with the current register name from the button caption, and only OK
            ' writes the selected address to slot 1.
            dr = Dic.DiaReg.ShowDialog(BN_OutRegister.Text)
            If dr = System.Windows.Forms.DialogResult.OK Then
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Dic.DiaReg.Selection.Adress)
            End If

        End If
    End Sub

    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim FrgAnOut2 As C_ND30MemoryMap.T_MemoryMap
        Dim AnOutOffs As C_ND30MemoryMap.T_MemoryMap
        Dim AnOutFakt As C_ND30MemoryMap.T_MemoryMap
        Dim An2Config As C_ND30MemoryMap.T_MemoryMap

        ' Same addresses and sizes as ParamActive, but read from the given memory map rather than
        ' the live LOCAL map.
        FrgAnOut2 = MemMap.getMapContent(65298, C_NBMap.E_ObjSize.ND_WORD)
        AnOutOffs = MemMap.getMapContent(65301, C_NBMap.E_ObjSize.ND_BYTE)
        AnOutFakt = MemMap.getMapContent(65300, C_NBMap.E_ObjSize.ND_BYTE)
        An2Config = MemMap.getMapContent(65312, C_NBMap.E_ObjSize.ND_BYTE)

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")

        ' Overwrites the page's cached fields, so they hold the snapshot values until the next
        ' ParamUpdate.
        m_iFrgAnOut2 = FrgAnOut2.iContent
        m_iAnOutOffs = AnOutOffs.iContent
        m_iAnOutFakt = AnOutFakt.iContent
        m_iAnOutConfig = An2Config.iContent

        ' Only an enabled output gets the table of raw values; a disabled one gets a single dash
        ' paragraph.
        If ((m_iAnOutConfig And 2) = 0) Then
            rFile.WriteLine("<table border=1 cellpadding=5>")
            'header
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<th>Register<th>Address<th>Value")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & AnOutFakt.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, AnOutFakt.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, AnOutFakt.iContent))
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & AnOutOffs.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, AnOutOffs.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, AnOutOffs.iContent))
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & FrgAnOut2.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, FrgAnOut2.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, FrgAnOut2.iContent))
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & An2Config.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, An2Config.iAddr))
            rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, An2Config.iContent))

            rFile.WriteLine("<tr><td colspan=3>")
            rFile.WriteLine("<p>" & CB_Analog2_aktiv.Text & " : Yes </p>")
            Dim reg As C_Dictionary.RegisterDefinition
            reg = Dic.RegisterByAddress(m_iFrgAnOut2, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL)
            rFile.WriteLine("<p>" & GB_Zeiger.Text & " : " & reg.Name & "</p>")

            Dim Skal As String
            Dim valX As Integer
            ' Skalierung umrechnen 
            If m_iAnOutFakt > 127 Then
                valX = 100 * (m_iAnOutFakt - 255) \ 128
            Else
                valX = m_iAnOutFakt * 100 \ 127
            End If
            Skal = valX.ToString("0.0") & " %"
            rFile.WriteLine("<p>" & L_Skalierung.Text & " : " & Skal & "</p>")

            ' Offset umrechnen                    
            If m_iAnOutOffs > 127 Then
                valX = (m_iAnOutOffs - 255)
            Else
                valX = (m_iAnOutOffs)
            End If
            valX = 100 * (valX) \ 127
            Skal = valX.ToString("0.0") & " %"
            rFile.WriteLine("<p>" & L_Offset.Text & " : " & Skal & "</p>")
            rFile.WriteLine("<p></p>")
            rFile.WriteLine("</table>")
        Else
            rFile.WriteLine("<p>-</p>")
        End If

        Return True

    End Function

End Class
