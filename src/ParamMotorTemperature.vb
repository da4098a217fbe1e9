''' <summary>
''' A parameter page that shows and edits three byte-sized device registers: a limit value set with
''' a track bar, a measured value shown in a progress bar, and a bit that chooses between two
''' connection radio buttons. ParamActive maps the registers into local slots 1–3. ParamUpdate reads
''' the slots back into the controls, and the click and scroll handlers write user changes into the
''' same slots. FormatHTML reports the limit register and the connection-bit register from a memory
''' map as an HTML table. Raw counts are shown as resistance at 1000/17 ohms per count.
''' </summary>
Public Class ParamMotorTemperature
    Inherits C_ParamPage

    Public Sub New(ByRef d As ND30Cfg.C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        InitializeComponent()
        ' The bar's 0..255 range matches the full range of the byte register shown in it.
        PBV_MotTemp.SetLimitBar(0, 255)
    End Sub

    Public Overrides Sub ParamActive()
        ' The three slots are declared before they are filled, and the base activation runs only
        ' after all three are mapped.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 3)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF01, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF54, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF21, C_NBMap.E_ObjSize.ND_BYTE)
        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        Dim v As Integer
        Dim V2 As Double
        Dim Val As Double

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            v = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            ' Each count is 1000/17 ohms. For example, 16 gives 941.2 "Ohm", 17 gives exactly 1000
            ' and so "1.0 KOhm", and 255 gives "15.0 KOhm".
            Val = 58.8235294117647 * v
            If Val >= 1000 Then
                LB_MaxMotTemp.Text = (Val / 1000).ToString("0.0") + " KOhm"
            Else
                LB_MaxMotTemp.Text = (Val).ToString("0.0") + " Ohm"
            End If
            TB_MaxTempMot.Value = v

            v = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            V2 = 58.8235294117647 * v
            If V2 >= 1000 Then
                LB_MotTemp.Text = (V2 / 1000).ToString("0.0") + " KOhm"
            Else
                LB_MotTemp.Text = (V2).ToString("0.0") + " Ohm"
            End If
            PBV_MotTemp.SetValue(v)

            v = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            ' Only bit 0 is decoded, so other bits in the register never change which button is
            ' checked.
            Select Case v And &H1
                Case &H0
                    RB_Motorkabel.Checked = True
                Case &H1
                    RB_Resolverkabel.Checked = True
            End Select
        Else
            ' Only the labels are blanked. The track bar, progress bar and radio buttons keep
            ' their last values.
            LB_MaxMotTemp.Text = "---"
            LB_MotTemp.Text = "---"
        End If

        Return True
    End Function

    Private Sub TB_MaxTempMot_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_MaxTempMot.Scroll
        If PageActiveFlag Then
            ' The raw track bar count (0..255) is stored, not the converted resistance.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, TB_MaxTempMot.Value)
        End If
    End Sub

    Private Sub RB_Motorkabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Motorkabel.Click
        If PageActiveFlag Then
            Dim v As Integer

            v = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            ' Read-modify-write clears bit 0 and leaves the other bits of the register as they
            ' were.
            v = v And Not (&H1)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, v)
        End If
    End Sub

    Private Sub RB_Resolverkabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Resolverkabel.Click
        If PageActiveFlag Then
            Dim v As Integer

            v = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            ' Sets bit 0 and keeps the remaining bits unchanged.
            v = v Or &H1
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, v)
        End If
    End Sub

    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As ND30Cfg.C_ND30MemoryMap) As Boolean
        ' Values come from the MemMap argument rather than the live Map, and register FF54 is not
        ' reported.
        Dim k1 As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFF01, C_NBMap.E_ObjSize.ND_BYTE)
        Dim k2 As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFF21, C_NBMap.E_ObjSize.ND_BYTE)
        Dim v As Integer
        Dim Val As Double
        Dim ValS As String

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & k1.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, k1.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, k1.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & k2.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, k2.iAddr))
        ' The register is printed in binary because only its individual bits carry meaning.
        rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, k2.iContent))
        rFile.WriteLine("<tr><td colspan=3>")

        v = k1.iContent
        ' Uses the same conversion as ParamUpdate, so the report and the page show matching text.
        Val = 58.8235294117647 * v
        If Val >= 1000 Then
            ValS = (Val / 1000).ToString("0.0") + " KOhm"
        Else
            ValS = (Val).ToString("0.0") + " Ohm"
        End If
        rFile.WriteLine("<p>" & LB_MTM.Text & " : " & ValS & " </p>")

        v = k2.iContent
        Select Case v And &H1
            Case &H0
                rFile.WriteLine("<p>" & GB_Motorfuehleranschluss.Text & " : " & RB_Motorkabel.Text & " </p>")
            Case &H1
                rFile.WriteLine("<p>" & GB_Motorfuehleranschluss.Text & " : " & RB_Resolverkabel.Text & " </p>")
        End Select

        rFile.WriteLine("<p></p>")
        rFile.WriteLine("</table>")
        Return True
    End Function
End Class
