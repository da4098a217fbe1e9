''' <summary>
''' Shows and edits a divider stored in the device and the pulse count derived from it, and shows
''' input status bits as labels and lamps. ParamActive maps seven device objects into LOCAL slots 1
''' to 7. While the map is valid, ParamUpdate reads the slots, shows the count, corrects bit 0 of
''' slot 4 and writes slot 4 back. The step buttons move the divider to values bTestRODinM accepts,
''' and Enter in the text box writes a rounded divider directly; either path writes slot 3 and
''' clears NeedNoReset, so the next ParamUpdate returns False once. FormatHTML repeats the count
''' calculation from a memory map snapshot and writes it as HTML.
''' </summary>
Public Class ParamIOFrequenzDirection

    '
    'Member
    '
    Dim RODinM As Integer
    ''' <summary>
    ''' Slot 4 byte. Bit 0 chooses whole or one-decimal display, bit value 2 mirrors CB_ClearOnN,
    ''' and bit value 4 picks the base of 1048576 instead of 4194304.
    ''' </summary>
    Dim InitIOM1 As Integer
    Dim Feedback As Integer
    Dim Betriebsart As Integer
    Dim m_i_INP As Integer
    ''' <summary>
    ''' Status bits from slot 6. Bits 0x80, 0x40, 0x20 and 0x10 show or hide the spike labels AB, A,
    ''' B and N.
    ''' </summary>
    Dim m_i_RODSR As Integer
    Dim m_i_RODin As Integer

    '
    'Construktor
    '
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()
    End Sub

    '
    'Überladene ParamPage Methoden
    '
    Public Overrides Sub ParamActive()

        ' Slot numbers here are the indexes ParamUpdate reads with getData, so the order must
        ' match. The maximum index is set first and the slots are filled before the base
        ' activation runs.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 7)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65322, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65285, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65250, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65280, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 50181, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 0, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, 50178, C_NBMap.E_ObjSize.ND_WORD)

        MyBase.ParamActive()

    End Sub

    Public Overrides Sub ParamDeactive()

        MyBase.ParamDeactive()
        ' Resets the display to the same empty state ParamUpdate uses when the map is invalid.
        ' ImageIndex 1 is the lamp image for a clear bit.
        LB_Impulszahl.Text = "--"
        L_RODin.Text = "--"
        LB_LampeB.ImageIndex = 1
        LB_LampeN.ImageIndex = 1

    End Sub

    Public Overrides Function ParamUpdate() As Boolean

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            Dim m As String
            Dim TMaxTempMax As Integer
            Dim Ncount As Integer

            Betriebsart = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            Feedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            RODinM = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            InitIOM1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_i_INP = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            m_i_RODSR = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            m_i_RODin = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)


            ' Only the operating mode value &H88 enables the settings group. FormatHTML uses the
            ' same test to decide whether to write the table.
            If Betriebsart = &H88 Then
                GB_Einstellung.Enabled = True
            Else
                GB_Einstellung.Enabled = False
            End If

            ' The divider must be one bTestRODinM accepts. If it is not, the else branch nudges it
            ' with a simulated button click.
            If bTestRODinM(RODinM, InitIOM1) Then

                If (InitIOM1 And 4) > 0 Then
                    TMaxTempMax = 1048576
                Else
                    TMaxTempMax = 4194304
                End If

                ' Division rounded up. Example with base 4194304: divider 5000 gives (4194304 +
                ' 4999) \ 5000 = 839.
                Ncount = (TMaxTempMax + RODinM - 1) \ RODinM

                ' Bit 0 is tested as read from the device. The corrected bit is written at the end
                ' of this block, so a changed format shows on the next update.
                If (InitIOM1 And 1) > 0 Then
                    If RODinM < 1024 Then
                        If ((RODinM * (Ncount - 1) >= TMaxTempMax)) Then
                            m = Ncount.ToString("0") & "???"
                        Else
                            m = Ncount.ToString("0")
                        End If
                    Else
                        If Ncount = (TMaxTempMax + RODinM - 2) \ (RODinM - 1) Then
                            m = Ncount.ToString("0") & "???"
                        Else
                            m = Ncount.ToString("0")
                        End If
                    End If
                Else
                    m = Ncount.ToString("0.0")
                End If

                ' The text box is only overwritten while it is read-only, so a value the user is
                ' typing survives the periodic updates. A disabled group always blanks it.
                If LB_Impulszahl.ReadOnly = True And GB_Einstellung.Enabled = True Then
                    LB_Impulszahl.Text = m
                ElseIf GB_Einstellung.Enabled = False Then
                    LB_Impulszahl.Text = String.Empty
                End If

                ' Bit 0 is set when the divider does not divide the base exactly. Divider 4096
                ' gives 1024 × 4096 = 4194304, so the bit is cleared; 5000 gives 839 × 5000 =
                ' 4195000, so the bit is set.
                If RODinM * Ncount <> TMaxTempMax Then
                    InitIOM1 = InitIOM1 Or 1
                Else
                    InitIOM1 = InitIOM1 And 254
                End If

                If (InitIOM1 And 2) > 0 Then
                    CB_ClearOnN.Checked = True
                Else
                    CB_ClearOnN.Checked = False
                End If
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, InitIOM1)

            Else
                ' An invalid value above 1024 steps down through BN_Up. Any other invalid value
                ' steps up through BN_Down. Values up to 16 therefore climb to 17.
                If RODinM > 1024 Then
                    BN_Up.PerformClick()
                Else
                    BN_Down.PerformClick()
                End If
            End If

            ' Bit 0x40 of slot 5 sets the sign label, and bits 0x20 and 0x10 light lamps B and N
            ' with image 0.
            If (m_i_INP And 64) <> 0 Then
                L_PlusMinus.Text = "+"
            Else
                L_PlusMinus.Text = "-"
            End If

            If (m_i_RODSR And 64) <> 0 Then
                L_SpikeA.Show()
            Else
                L_SpikeA.Hide()
            End If

            If (m_i_INP And &H20) <> 0 Then
                LB_LampeB.ImageIndex = 0
            Else
                LB_LampeB.ImageIndex = 1
            End If

            If (m_i_RODSR And &H20) <> 0 Then
                L_SpikeB.Show()
            Else
                L_SpikeB.Hide()
            End If

            If (m_i_INP And &H10) <> 0 Then
                LB_LampeN.ImageIndex = 0
            Else
                LB_LampeN.ImageIndex = 1
            End If

            If (m_i_RODSR And &H10) <> 0 Then
                L_SpikeN.Show()
            Else
                L_SpikeN.Hide()
            End If

            If (m_i_RODSR And &H80) <> 0 Then
                L_SpikeAB.Show()
            Else
                L_SpikeAB.Hide()
            End If

            Dim m_sDebug As String
            ' Hex text is left-padded with zeros to at least four digits. Example: 0x1A becomes
            ' "0x001A".
            m_sDebug = m_i_RODin.ToString("X")
            While m_sDebug.Length < 4
                m_sDebug = "0" & m_sDebug
            End While
            L_RODin.Text = "0x" & m_sDebug

        Else
            LB_Impulszahl.Text = "--"
            L_RODin.Text = "--"
        End If
        ' NeedNoReset is False only after a user edit. It is reported once and then set back to
        ' True.
        ParamUpdate = NeedNoReset
        NeedNoReset = True
    End Function


    '
    'Spezifische Methoden
    '

    'Hilfsfunktionen
    Private Function bTestRODinM(ByVal RODinM As Integer, ByVal InitIOM1 As Integer) As Boolean

        Dim TMaxTempMax As Integer
        Dim Ncount As Integer
        Dim iMaxDivN As Integer

        ' Dividers of 16 or less are always rejected.
        bTestRODinM = False

        If RODinM > 16 Then
            If (InitIOM1 And 4) > 0 Then
                TMaxTempMax = 1048576
            Else
                TMaxTempMax = 4194304
            End If

            ' Ceiling of base / divider is the count this divider produces.
            Ncount = (TMaxTempMax + RODinM - 1) \ RODinM

            If RODinM < 1024 Then

                ' Ncount - 1 is always below base / divider for a positive divider, so every
                ' divider from 17 to 1023 passes here.
                If RODinM * (Ncount - 1) < TMaxTempMax Then
                    bTestRODinM = True
                End If

            Else

                ' The ceiling with one smaller divider is computed as well. A divider is accepted
                ' only when it produces a different count from its neighbour one below, so it is
                ' the smallest divider for its count. Example with base 4194304: 4195 gives 1000
                ' while 4194 gives 1001, so 4195 is accepted. 4196 also gives 1000, so it is
                ' rejected.
                iMaxDivN = (TMaxTempMax + RODinM - 2) \ (RODinM - 1)
                If Ncount <> iMaxDivN Then
                    bTestRODinM = True
                End If

            End If

        End If

    End Function

    'Änderung der CheckBox ClearOnN
    Private Sub CB_ClearOnN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_ClearOnN.Click
        ' The PageActiveFlag check keeps events raised while the page is inactive from writing to
        ' the map.
        If PageActiveFlag Then
            If CB_ClearOnN.Checked Then
                InitIOM1 = InitIOM1 Or 2
            Else
                ' Only bit value 2 changes. The other bits are kept from the last value
                ' ParamUpdate read.
                InitIOM1 = InitIOM1 And Not 2
            End If
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, InitIOM1)
            ' Makes the text box read-only again, so the next update may rewrite the count for the
            ' new setting.
            LB_Impulszahl.ReadOnly = True
            NeedNoReset = False
        End If
    End Sub

    'Winkelkonstante verrringern
    Private Sub BN_Down_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_Down.Click
        If PageActiveFlag Then
            Do
                ' Raising the divider lowers the pulse count. The loop walks to the next accepted
                ' divider.
                RODinM += 1
                ' At the top of the word range the handler leaves without writing to the map.
                If RODinM >= 65535 Then Exit Sub
            Loop Until bTestRODinM(RODinM, InitIOM1)

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, RODinM)
            LB_Impulszahl.ReadOnly = True
            NeedNoReset = False
        End If
    End Sub

    'Winkelkonstante vergrößern
    Private Sub BN_Up_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_Up.Click
        If PageActiveFlag Then
            Do
                ' Lowering the divider raises the count. Going below zero leaves without writing.
                RODinM -= 1
                If (RODinM < 0) Then Exit Sub
            Loop Until bTestRODinM(RODinM, InitIOM1)

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, RODinM)
            LB_Impulszahl.ReadOnly = True
            NeedNoReset = False
        End If
    End Sub

    'Winkelkonstanten verringern
    Private Sub BN_FastDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_FastDown.Click
        If PageActiveFlag Then
            ' max 100 Schrittversuche zur Kette
            Dim m_iCount As Integer = 100, m_iLastGoodValue As Integer
            Do
                RODinM += 1
                ' At the range end the divider falls back to the last accepted value passed. If
                ' none was passed, the handler leaves without writing.
                If RODinM >= 65535 Then
                    ' Keine weitere gültige Kette bei Überlauf möglich
                    If m_iCount = 100 Then Exit Sub ' kein Wert gefunden
                    ' Zurück auf letzten katenwert
                    RODinM = m_iLastGoodValue
                    Exit Do
                End If
                If bTestRODinM(RODinM, InitIOM1) Then
                    m_iCount -= 1
                    m_iLastGoodValue = RODinM
                    If m_iCount = 0 Then
                        Exit Do ' 100 Weiterschaltungen geschafft
                    End If
                End If
            Loop
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, RODinM)
            LB_Impulszahl.ReadOnly = True
            NeedNoReset = False
        End If
    End Sub

    'Winkelkonstanten vergrößern
    Private Sub BN_FastUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_FastUp.Click
        If PageActiveFlag Then
            ' max 100 Schrittversuche zur Kette
            Dim m_iCount As Integer = 100, m_iLastGoodValue As Integer
            ' Mirror of BN_FastDown_Click: it moves downward through 100 accepted dividers, with
            ' zero as the range end.
            Do
                RODinM -= 1
                If (RODinM < 0) Then
                    ' Keine weitere gültige Kette bei Überlauf möglich
                    If m_iCount = 100 Then Exit Sub ' kein Wert gefunden
                    ' Zurück auf letzten katenwert
                    RODinM = m_iLastGoodValue
                    Exit Do
                End If
                If bTestRODinM(RODinM, InitIOM1) Then
                    m_iCount -= 1
                    m_iLastGoodValue = RODinM
                    If m_iCount = 0 Then
                        Exit Do ' 100 Weiterschaltungen geschafft
                    End If
                End If
            Loop
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, RODinM)
            LB_Impulszahl.ReadOnly = True
            NeedNoReset = False
        End If
    End Sub

    'Mausklick in Textbox Winkelkonstante
    Private Sub LB_Impulszahl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LB_Impulszahl.MouseDown
        If PageActiveFlag Then
            ' A click in the box makes it editable, which stops ParamUpdate from overwriting the
            ' typed text.
            LB_Impulszahl.ReadOnly = False
        End If
    End Sub
    Private Sub ParamDigitalEncoderHall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        If PageActiveFlag Then
            ' A click on the page background ends editing, so updates show the count again.
            LB_Impulszahl.ReadOnly = True
        End If
    End Sub
    'Eingabe in Textbox Winkelkonstante
    Private Sub LB_Impulszahl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LB_Impulszahl.KeyDown
        If PageActiveFlag Then
            Select Case e.KeyCode
                Case Keys.Enter
                    Dim ImpTemp As Integer
                    Try
                        Dim TMaxTempMax As Integer

                        ' CInt throws on text it cannot convert. The Catch clears the box instead
                        ' of writing anything.
                        ImpTemp = CInt(LB_Impulszahl.Text)
                        ' The typed count is clamped to 17..61680 before it is turned into a
                        ' divider.
                        If ImpTemp < 17 Then ImpTemp = 17
                        If ImpTemp > 61680 Then ImpTemp = 61680

                        If (InitIOM1 And 4) > 0 Then
                            TMaxTempMax = 1048576
                        Else
                            TMaxTempMax = 4194304
                        End If

                        ' The typed number is a pulse count and is turned into a divider by
                        ' rounding up. Example: 1000 typed with base 4194304 gives 4195. The
                        ' result is only limited to the word range here; the next update steps it
                        ' to an accepted value if needed.
                        RODinM = (TMaxTempMax + ImpTemp - 1) \ ImpTemp
                        If RODinM > 65535 Then RODinM = 65535
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, RODinM)
                        NeedNoReset = False
                    Catch ExpVar As Exception
                        LB_Impulszahl.Text = String.Empty
                    End Try
                    LB_Impulszahl.ReadOnly = True
                Case Keys.Escape
                    LB_Impulszahl.Text = String.Empty
                    LB_Impulszahl.ReadOnly = True
                Case Else
                    ' Any other key keeps the box editable while the user types.
                    LB_Impulszahl.ReadOnly = False
            End Select
        End If
    End Sub


    '
    'HTML Dokumentation
    '

    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As ND30Cfg.C_ND30MemoryMap) As Boolean
        Dim Ncount As Integer

        Dim MemMapEntryBetriebsart As C_ND30MemoryMap.T_MemoryMap
        Dim MemMapEntryFeedback As C_ND30MemoryMap.T_MemoryMap
        Dim MemMapEntryRODinM As C_ND30MemoryMap.T_MemoryMap
        Dim MemMapEntryInitIOM1 As C_ND30MemoryMap.T_MemoryMap


        ' These are the same addresses mapped to slots 1 to 4 in ParamActive, written in hex:
        ' &HFF2A is 65322, &HFF05 is 65285, &HFEE2 is 65250 and &HFF00 is 65280.
        MemMapEntryBetriebsart = MemMap.getMapContent(&HFF2A, C_NBMap.E_ObjSize.ND_BYTE)
        MemMapEntryFeedback = MemMap.getMapContent(&HFF05, C_NBMap.E_ObjSize.ND_BYTE)
        MemMapEntryRODinM = MemMap.getMapContent(&HFEE2, C_NBMap.E_ObjSize.ND_WORD)
        MemMapEntryInitIOM1 = MemMap.getMapContent(&HFF00, C_NBMap.E_ObjSize.ND_BYTE)

        'Überschrift
        rFile.WriteLine("<h3>" & getTitle() & "</h3>")

        ' These assignments overwrite the page fields that ParamUpdate also uses. The live view
        ' reloads them from the map on its next valid update.
        Feedback = MemMapEntryFeedback.iContent
        Betriebsart = MemMapEntryBetriebsart.iContent
        RODinM = MemMapEntryRODinM.iContent
        InitIOM1 = MemMapEntryInitIOM1.iContent

        If Betriebsart = &H88 Then
            rFile.WriteLine("<table border=1 cellpadding=5>")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<th>" & "Register" & "<th>" & "Address" & "<th>" & "Value")

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & MemMapEntryBetriebsart.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, MemMapEntryBetriebsart.iAddr))
            rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, MemMapEntryBetriebsart.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & MemMapEntryRODinM.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, MemMapEntryRODinM.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, MemMapEntryRODinM.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & MemMapEntryInitIOM1.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, MemMapEntryInitIOM1.iAddr))
            rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, MemMapEntryInitIOM1.iContent))

            rFile.WriteLine("<tr><td colspan=3>")

            ' The count is written only for an accepted divider. Otherwise "???" is written in
            ' place of the count.
            If bTestRODinM(RODinM, InitIOM1) Then
                Dim TMaxTempMax As Integer
                Dim m As String

                If (InitIOM1 And 4) > 0 Then
                    TMaxTempMax = 1048576
                Else
                    TMaxTempMax = 4194304
                End If

                ' This is division rounded up, as in ParamUpdate, so 1000 gives 4195 here too.
                Ncount = (TMaxTempMax + RODinM - 1) \ RODinM

                If (InitIOM1 And 1) > 0 Then
                    If RODinM < 1024 Then
                        If ((RODinM * (Ncount - 1) >= TMaxTempMax)) Then
                            m = Ncount.ToString("0") & "???"
                        Else
                            m = Ncount.ToString("0")
                        End If
                    Else
                        If Ncount = (TMaxTempMax + RODinM - 2) \ (RODinM - 1) Then
                            m = Ncount.ToString("0") & "???"
                        Else
                            m = Ncount.ToString("0")
                        End If
                    End If
                Else
                    m = Ncount.ToString("0.0")
                End If

                ' The documented count is also placed into the text box on the page.
                LB_Impulszahl.Text = m
                rFile.WriteLine("<p>" & L_Impulszahl.Text & " : " & m & " </p>")

                ' The bit-0 correction here changes only the local copy. Nothing is written back
                ' to the device or the map.
                If RODinM * Ncount <> TMaxTempMax Then
                    InitIOM1 = InitIOM1 Or 1
                Else
                    InitIOM1 = InitIOM1 And 254
                End If

                If (InitIOM1 And 2) > 0 Then
                    rFile.WriteLine("<p>" & CB_ClearOnN.Text & " : Yes </p>")
                Else
                    rFile.WriteLine("<p>" & CB_ClearOnN.Text & " : No </p>")
                End If

            Else
                rFile.WriteLine("<p>" & L_Impulszahl.Text & " : ??? </p>")
            End If

            rFile.WriteLine("<p></p>")

            ' The paragraphs above sit inside the last row's single cell that spans all three
            ' columns, before the table closes.
            rFile.WriteLine("</table>")
        Else
            rFile.WriteLine("<p>-</p>")
        End If

        ' The function returns True on every path, including when the mode is not &H88 and only
        ' "-" is written.
        Return True

    End Function


End Class
