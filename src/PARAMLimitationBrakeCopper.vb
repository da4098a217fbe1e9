''' <summary>
''' Shows and edits a limit value together with a measured count, both scaled by a factor chosen
''' from a third register. ParamActive maps three local objects: byte 0xFE8B, byte 0xFF34 and word
''' 0xFE78. ParamUpdate then reads them back, converts each to watts or kilowatts and colors the
''' controls by band (0–9, 10–18, 19–255). Moving the trackbar writes the new limit to object 2.
''' FormatHTML builds the same limit line for a report from a memory map instead of the live map.
''' </summary>
Public Class ParamLimitationBrakeCopper
    Inherits C_ParamPage

    ''' <summary>
    ''' The bar range 0 to 255 matches the top of the color bands used in ParamUpdate.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        ' Dieser Aufruf ist erforderlich für den Designer.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        PBV_BalCnt0.SetLimitBar(0, 255)

    End Sub

    Public Overrides Sub ParamActive()
        ' The max index is set to 3 before objects 1 to 3 are registered, and the base ParamActive
        ' runs only after the map is complete.
        MyBase.Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 3)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFE8B, C_NBMap.E_ObjSize.ND_BYTE)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF34, C_NBMap.E_ObjSize.ND_BYTE)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFE78, C_NBMap.E_ObjSize.ND_WORD)
        MyBase.ParamActive()
    End Sub

    ''' <summary>
    ''' Always returns True; when the map is not valid, only the two labels change to "--", and the
    ''' trackbar, bar and colors keep their last state.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        Dim d As Double
        Dim ballast As Integer
        Dim i As Integer

        If (MyBase.Map.isValid(C_NBMap.E_MainIndex.LOCAL)) Then
            ' Object 1 passed through My_SHLR with 4 gives the index into Ballastfaktor, and the
            ' same index scales both the limit and the count.
            i = MyBase.Dic.My_SHLR(MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 1), 4)
            ballast = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            ' For example, a limit of 12 with a factor of 100 gives d = 1200, which is over 1000
            ' and shows as "1.2 kW"; 9 × 100 = 900 shows as "900.0 W".
            d = ballast * MyBase.Dic.Ballastfaktor(i)
            If (d > 1000) Then
                LB_MaxBalCnt0.Text = (d / 1000).ToString("0.0") & " kW"
            Else
                LB_MaxBalCnt0.Text = d.ToString("0.0") & " W"
            End If
            ' The value is clamped to the trackbar range, because setting TrackBar.Value outside
            ' Minimum..Maximum throws.
            If (ballast < TB_MaxBalCnt0.Minimum Or ballast > TB_MaxBalCnt0.Maximum) Then
                If (ballast > TB_MaxBalCnt0.Maximum) Then TB_MaxBalCnt0.Value = TB_MaxBalCnt0.Maximum Else TB_MaxBalCnt0.Value = TB_MaxBalCnt0.Minimum
            Else
                TB_MaxBalCnt0.Value = ballast
            End If
            ' Exactly one status label is shown per band; Case Else hides all three.
            Select Case ballast
                Case 0 To 9
                    TB_MaxBalCnt0.BackColor = System.Windows.Forms.Control.DefaultBackColor
                    LB_Status_Ballast1.Show()
                    LB_Status_Ballast2.Hide()
                    LB_Status_Ballast3.Hide()
                Case 10 To 18
                    TB_MaxBalCnt0.BackColor = Drawing.Color.Yellow
                    LB_Status_Ballast2.Show()
                    LB_Status_Ballast1.Hide()
                    LB_Status_Ballast3.Hide()
                Case 19 To 255
                    TB_MaxBalCnt0.BackColor = Drawing.Color.Red
                    LB_Status_Ballast3.Show()
                    LB_Status_Ballast2.Hide()
                    LB_Status_Ballast1.Hide()
                Case Else
                    TB_MaxBalCnt0.BackColor = System.Windows.Forms.Control.DefaultBackColor
                    LB_Status_Ballast1.Hide()
                    LB_Status_Ballast2.Hide()
                    LB_Status_Ballast3.Hide()
            End Select

            ' The count comes from word object 3 through My_SHLR with 6 and uses the same factor
            ' index i as the limit.
            ballast = MyBase.Dic.My_SHLR(MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 3), 6)
            d = ballast * MyBase.Dic.Ballastfaktor(i)
            If (d > 1000) Then
                LB_BalCnt0.Text = (d / 1000).ToString("0.0") & " kW"
            Else
                LB_BalCnt0.Text = d.ToString("0.0") & " W"
            End If
            ' The value is clamped to the bar limits set in the constructor before it is passed to
            ' SetValue.
            If (ballast < PBV_BalCnt0.getMinimum Or ballast > PBV_BalCnt0.getMaximum) Then
                If (ballast > PBV_BalCnt0.getMaximum) Then PBV_BalCnt0.SetValue(PBV_BalCnt0.getMaximum) Else PBV_BalCnt0.SetValue(PBV_BalCnt0.getMinimum)
            Else
                PBV_BalCnt0.SetValue(ballast)
            End If
            Select Case ballast
                Case 0 To 9
                    PBV_BalCnt0.BackColor = System.Drawing.SystemColors.Control
                Case 10 To 18
                    PBV_BalCnt0.BackColor = Drawing.Color.Yellow
                Case 19 To 255
                    PBV_BalCnt0.BackColor = Drawing.Color.Red
                Case Else
                    PBV_BalCnt0.BackColor = System.Drawing.SystemColors.Control
            End Select
        Else
            LB_BalCnt0.Text = "--"
            LB_MaxBalCnt0.Text = "--"
        End If
        Return True
    End Function

    Private Sub TB_MaxBalCnt0_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_MaxBalCnt0.Scroll
        ' The trackbar value is written to object 2 only while the page is active.
        If (MyBase.PageActiveFlag) Then
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, TB_MaxBalCnt0.Value)
        End If
    End Sub

    ''' <summary>
    ''' Reads the two bytes directly from MemMap at the same addresses as objects 1 and 2, so the
    ''' word count is not part of the report.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As ND30Cfg.C_ND30MemoryMap) As Boolean
        Dim iBallast As Integer
        Dim iProt As Integer
        Dim d As Double
        Dim temp As C_ND30MemoryMap.T_MemoryMap
        Dim temp2 As C_ND30MemoryMap.T_MemoryMap

        temp = MemMap.getMapContent(&HFE8B, C_NBMap.E_ObjSize.ND_BYTE)
        temp2 = MemMap.getMapContent(&HFF34, C_NBMap.E_ObjSize.ND_BYTE)

        rFile.WriteLine("<h3>" & Me.getTitle & "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & temp2.sName)
        rFile.WriteLine("<td>0x" & (Dic.Int2Hex(16, temp2.iAddr)))
        rFile.WriteLine("<td>0x" & (Dic.Int2Hex(8, temp2.iContent)))

        rFile.WriteLine("<tr><td colspan=3>")

        ' The index is derived the same way as i in ParamUpdate, so the report shows the same
        ' value as the page.
        iBallast = Dic.My_SHLR(temp.iContent, 4)
        iProt = temp2.iContent
        d = iProt * Dic.Ballastfaktor(iBallast)

        If (d > 1000) Then
            rFile.WriteLine("<p>" & L_MaxBalCnt0.Text & " : " & (d / 1000).ToString("0.0") & " kW")
        Else
            rFile.WriteLine("<p>" & L_MaxBalCnt0.Text & " : " & d.ToString("0.0") & " W")
        End If

        ' The same bands and status labels are used as on screen, so the report repeats the
        ' visible status text.
        Select Case iProt
            Case 0 To 9
                rFile.WriteLine(" (" & LB_Status_Ballast1.Text & ")</p>")
            Case 10 To 18
                rFile.WriteLine(" (" & LB_Status_Ballast2.Text & ")</p>")
            Case 19 To 255
                rFile.WriteLine(" (" & LB_Status_Ballast3.Text & ")</p>")
            Case Else
                rFile.WriteLine("</p>")
        End Select

        rFile.WriteLine("<p></p>")

        rFile.WriteLine("</table>")
        Return True
    End Function

End Class
