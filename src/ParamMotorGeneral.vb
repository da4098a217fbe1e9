' Displays and edits a motor's pole count and pole-position angle on a parameter page, and runs a
' timed auto-adjust. ParamActive binds four local map slots to device objects. ParamUpdate reads
' those slots back, corrects and displays the values, and drives the auto-adjust progress bar. The
' event handlers write user changes straight into the map and clear NeedNoReset, which the next
' ParamUpdate returns once and then sets back to True. FormatHTML renders the same two values from
' a memory-map snapshot into an HTML report, and it overwrites the same fields ParamUpdate uses.
Partial Public Class ParamMotorGeneral

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private m_Polezahl As Integer
    Private m_PhiPo As Integer
    Private m_RautojuCSR As Integer
    Private m_Feedback As Integer

    Private m_TimeElapsed As Integer = -1
    Private m_InitCondFlg As Boolean = True


    Public Overrides Sub ParamActive()
        ' Slot numbers 1 to 4 are the indexes every getData/setData call in this page relies on:
        ' pole count, angle, auto-adjust command and feedback selection.
        Me.Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 4)
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65271, C_NBMap.E_ObjSize.ND_BYTE)      'OB_POL_CNT                 0xFEF7
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65264, C_NBMap.E_ObjSize.ND_WORD)       'OB_MOT_PHI_PO              0xFEF0
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65134, C_NBMap.E_ObjSize.ND_BYTE)      'OB_POL_RAU_CMD             0xFE6E
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65285, C_NBMap.E_ObjSize.ND_BYTE)      'OB_FBT_SEL                 0xFF05

        MyBase.ParamActive()
    End Sub

    Public Overrides Sub ParamDeactive()
        Me.MyTimer.Stop()
        m_TimeElapsed = -1
        Me.BN_Autojustage.Enabled = True
        TB_PhiPO.Enabled = True
        PB_Autojustage.Value = PB_Autojustage.Minimum

        MyBase.ParamDeactive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        If Me.Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            m_Polezahl = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            ' Only the low 12 bits of the word are kept as the angle.
            m_PhiPo = 4095 And Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_RautojuCSR = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_Feedback = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)

            'Polzahl judgement
            If m_Polezahl >= 2 And m_Polezahl <= 12 And m_Polezahl Mod 2 = 0 Then
                Me.NUD_PoleZahl.Value = m_Polezahl
            Else
                ' Clamp to 2..12, then round odd values down, e.g. 7 becomes 6 and 13 becomes 12.
                ' Only the map is corrected here; the spinner keeps its old value this pass.
                If m_Polezahl < 2 Then m_Polezahl = 2
                If m_Polezahl > 12 Then m_Polezahl = 12
                If m_Polezahl Mod 2 <> 0 Then m_Polezahl = 2 * (m_Polezahl \ 2)
                Me.Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_Polezahl)
            End If

            ' The low three bits select the feedback type. The map's pole count is forced to 2,
            ' but m_Polezahl keeps the value read above for the angle math below.
            If (m_Feedback And 7) = 3 Then  '3 --> Resolver Feedback
                Me.NUD_PoleZahl.Enabled = False
                Me.Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, 2)
            Else
                ' While auto-adjust runs the spinner stays locked. It is unlocked on the first
                ' update after the countdown ends.
                If Me.BN_Autojustage.Enabled = True Then
                    Me.NUD_PoleZahl.Enabled = True
                End If
            End If

            'PhiPO trim
            m_PhiPo = m_PhiPo Mod (8192 / m_Polezahl)
            Dim PhiPo_Current As Double = m_PhiPo * ((360 * m_Polezahl) / 8192)

            Me.LB_PhiPO.Text = PhiPo_Current.ToString("0.0") + " °el."
            ' With 4 poles the slider spans 0..2048 with ticks every 128.
            Me.TB_PhiPO.Maximum = 8192 \ m_Polezahl
            Me.TB_PhiPO.TickFrequency = 512 \ m_Polezahl
            Me.TB_PhiPO.Value = m_PhiPo
            ' The corrected angle is written back only when no auto-adjust is running, so it does
            ' not overwrite the device during adjustment.
            If Me.BN_Autojustage.Enabled = True Then
                Me.Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, m_PhiPo)
            End If

            'Trim Auto-Adjust judgement
            If m_TimeElapsed >= 0 Then
                ' \ binds tighter than +, so this is Min + ((Max-Min)*(15000-t) \ 15000). With Min
                ' 0, Max 100 and t 7500 it gives 50.
                Dim Step_Len As Integer = Me.PB_Autojustage.Minimum + (Me.PB_Autojustage.Maximum - Me.PB_Autojustage.Minimum) * (15000 - m_TimeElapsed) \ 15000
                If Step_Len <= Me.PB_Autojustage.Maximum And Step_Len >= Me.PB_Autojustage.Minimum Then
                    Me.PB_Autojustage.Value = Step_Len
                Else
                    If Step_Len >= Me.PB_Autojustage.Maximum Then Me.PB_Autojustage.Value = Me.PB_Autojustage.Maximum
                    If Step_Len <= Me.PB_Autojustage.Minimum Then Me.PB_Autojustage.Value = Me.PB_Autojustage.Minimum
                End If
            Else
                ' Reached once the countdown drops below zero, or when none was started. Either
                ' way it resets the controls and stops the timer.
                m_TimeElapsed = -1
                Me.BN_Autojustage.Enabled = True
                Me.TB_PhiPO.Enabled = True
                Me.PB_Autojustage.Value = Me.PB_Autojustage.Minimum
                Me.MyTimer.Stop()
            End If
        Else
            Me.LB_PhiPO.Text = "--"
        End If
        ' Reports False once after a user edit, then re-arms the flag.
        ParamUpdate = Me.NeedNoReset
        Me.NeedNoReset = True
    End Function

    Private Sub TB_PhiPO_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_PhiPO.Scroll
        If PageActiveFlag Then
            Me.Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Me.TB_PhiPO.Value)
            Me.NeedNoReset = False
        End If
    End Sub

    Private Sub NUD_PoleZahl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_PoleZahl.ValueChanged
        If PageActiveFlag Then
            ' The first change event while the page is active only clears the flag and writes
            ' nothing to the map.
            If (Not m_InitCondFlg) Then
                Me.NeedNoReset = False
                Me.Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, CInt(Me.NUD_PoleZahl.Value))
            Else
                m_InitCondFlg = False
            End If
        End If
    End Sub

    Private Sub BN_Autojustage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Autojustage.Click
        If PageActiveFlag Then
            ' Starts a 15000 countdown that MyTimer_Tick decrements and ParamUpdate turns into
            ' progress. 0x80 is then written to the auto-adjust command slot.
            m_TimeElapsed = 15000
            Me.MyTimer.Start()
            Me.BN_Autojustage.Enabled = False
            Me.TB_PhiPO.Enabled = False
            Me.NUD_PoleZahl.Enabled = False
            m_RautojuCSR = &H80
            Me.Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, m_RautojuCSR)
        End If
    End Sub

    Private Sub MyTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyTimer.Tick
        If PageActiveFlag Then
            ' The countdown only advances while the page is active, so it pauses when the page is
            ' inactive.
            m_TimeElapsed -= Me.MyTimer.Interval
        End If
    End Sub

    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean

        ' The values come from the memory-map snapshot passed in, not from the live map slots.
        Dim Temp1 As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65271, C_NBMap.E_ObjSize.ND_BYTE)
        Dim Temp2 As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65264, C_NBMap.E_ObjSize.ND_WORD)

        rFile.WriteLine("<h3>" + Me.getTitle + "</h3>")

        rFile.WriteLine("<table border=1 cellpadding=5>")

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" + Temp1.sName)
        rFile.WriteLine("<td>0x" + C_ParamPage.Dic.Int2Hex(16, Temp1.iAddr))
        rFile.WriteLine("<td>0x" + C_ParamPage.Dic.Int2Hex(8, Temp1.iContent))

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" + Temp2.sName)
        rFile.WriteLine("<td>0x" + C_ParamPage.Dic.Int2Hex(16, Temp2.iAddr))
        rFile.WriteLine("<td>0x" + C_ParamPage.Dic.Int2Hex(16, Temp2.iContent))

        rFile.WriteLine("<tr><td colspan=3>")
        m_Polezahl = Temp1.iContent
        m_PhiPo = 4095 And Temp2.iContent

        ' Polzahl judgement
        If m_Polezahl >= 2 And m_Polezahl <= 12 And m_Polezahl Mod 2 = 0 Then
            rFile.WriteLine("<p>" & GB_Polzahl.Text & " = " & m_Polezahl.ToString("0") & " </p>")
        Else
            rFile.WriteLine("<p>" & GB_Polzahl.Text & " = ???" & "</p>")
        End If

        ' PhiPO trim
        m_PhiPo = m_PhiPo Mod (8192 / m_Polezahl)
        Dim PhiPo_Current As Double = m_PhiPo * ((360 * m_Polezahl) / 8192)
        Dim PhiPoText As String = PhiPo_Current.ToString("0.0") + " deg-el."
        rFile.WriteLine("<p>" & GB_PhiPO.Text & " = " & PhiPoText & " </p>")
        rFile.WriteLine("<p></p>")

        rFile.WriteLine("</table>")
        Return True
    End Function

End Class
