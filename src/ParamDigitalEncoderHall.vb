''' <summary>
''' Shows and edits an encoder setting on a parameter page: a divider RODinM, displayed as the
''' rounded-up quotient of a fixed dividend (1048576, or 4194304 when bit value 4 of InitIOM1 is
''' clear), plus a clear-on-N option, a monitoring option and input and spike indicators.
''' ParamActive binds nine LOCAL map slots to addresses, and ParamUpdate reads them into the fields
''' and refreshes the controls. The click and key handlers change the fields, write them back with
''' Map.setData and set NeedNoReset to False, which the next ParamUpdate returns. bTestRODinM
''' decides which dividers are accepted; the step buttons skip the others, and ParamUpdate moves a
''' rejected value onto an accepted one by clicking a step button. FormatHTML_part repeats the
''' display logic on a memory map snapshot, writes it as HTML and overwrites the same fields; every
''' handler acts only while PageActiveFlag is True.
''' </summary>
Public Class ParamDigitalEncoderHall

    ''' <summary>
    ''' Divider held as a word in LOCAL slot 3; the step buttons and the Enter key change it and
    ''' write it back to that slot.
    ''' </summary>
    Friend RODinM As Integer
    ''' <summary>
    ''' Byte in LOCAL slot 4. Its bit value 1 marks an inexact division, bit value 2 is the
    ''' clear-on-N option, and bit value 4 selects the smaller dividend 1048576.
    ''' </summary>
    Friend InitIOM1 As Integer
    Friend Feedback As Integer
    Friend Betriebsart As Integer
    Friend m_i_INP As Integer
    Friend m_i_RODSR As Integer
    Friend m_i_RODin As Integer
    ''' <summary>
    ''' Word in slot 8; only the bits with values 2 and 4 are read or changed here, as the
    ''' monitoring option.
    ''' </summary>
    Friend m_iSteuerbits As Integer
    ''' <summary>
    ''' Version value from slot 9; 51 or higher enables the monitoring checkbox.
    ''' </summary>
    Friend m_iH8Ver As Integer

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.


    End Sub


    Public Overrides Sub ParamActive()
        ' The slot indices set here are the ones ParamUpdate reads and the handlers write with
        ' setData, so changing an index means changing it in all of them. FormatHTML_part reads
        ' the same addresses directly.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 9)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65322, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65285, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65250, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65280, C_NBMap.E_ObjSize.ND_BYTE)  'new
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 50181, C_NBMap.E_ObjSize.ND_BYTE)  '2003-06-12	for Spike-Monitoring
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 0, C_NBMap.E_ObjSize.ND_BYTE)     'ist das derselbe Spike wie oben?
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, 50178, C_NBMap.E_ObjSize.ND_WORD)  '2003-06-12	for RODin (used for Spike-Monitoring)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, 65184, C_NBMap.E_ObjSize.ND_WORD)  '2003-06-12	for Steuerbits
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &H110, C_NBMap.E_ObjSize.ND_BYTE)

        MyBase.ParamActive()
        ' The box must be read-only for ParamUpdate to write the computed pulse count into it.
        LB_Impulszahl.ReadOnly = True
    End Sub


    Public Overrides Sub ParamDeactive()
        MyBase.ParamDeactive()

        ' Placeholders while the page is inactive, the same ones ParamUpdate shows when the map is
        ' not valid.
        LB_Impulszahl.Text = "--"
        L_RODin.Text = "--"
        LB_LampeA.ImageIndex = 0
        LB_LampeB.ImageIndex = 0
        LB_LampeN.ImageIndex = 0
    End Sub


    Public Overloads Overrides Function ParamUpdate() As Boolean
        Dim Impulse As Integer
        Dim HighSpeed As Integer
        Dim f As Boolean
        Dim ts As String

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            Betriebsart = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            Feedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            RODinM = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            InitIOM1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_i_INP = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            m_i_RODSR = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            m_i_RODin = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)
            m_iSteuerbits = Map.getData(C_NBMap.E_MainIndex.LOCAL, 8)
            m_iH8Ver = Map.getData(C_NBMap.E_MainIndex.LOCAL, 9)

            If (m_iH8Ver >= 51) Then
                CB_Ueberwachung.Enabled = True
                ' Both bits clear or both set read as off, and a single bit as on.
                ' CB_Ueberwachung_Click writes 4 for on and 6 for off.
                Select Case (m_iSteuerbits And 6)
                    Case 0, 6
                        CB_Ueberwachung.Checked = False
                    Case Else
                        CB_Ueberwachung.Checked = True
                End Select
            Else
                CB_Ueberwachung.Checked = False
                CB_Ueberwachung.Enabled = False
            End If

            ' An accepted divider is shown. Otherwise the field is stepped toward an accepted one:
            ' above 1024 through BN_Up, which lowers it, else through BN_Down, which raises it,
            ' and that handler writes the result to slot 3.
            If (bTestRODinM(RODinM, InitIOM1)) Then
                If (InitIOM1 And 4) > 0 Then
                    HighSpeed = 1048576
                Else
                    HighSpeed = 4194304
                End If

                Impulse = (HighSpeed + RODinM - 1) \ RODinM

                ' The format uses bit value 1 as it was read from the map, before it is recomputed
                ' below, so a change in that bit shows on a later update. With the bit clear, the
                ' integer prints with one decimal, e.g. 1024 as 1024.0.
                If (InitIOM1 And (1)) > 0 Then
                    If (RODinM < 1024) Then
                        If RODinM * (Impulse - 1) >= HighSpeed Then
                            ts = Impulse.ToString("0") & "???"
                        Else
                            ts = Impulse.ToString("0")
                        End If
                    Else
                        If Impulse = (HighSpeed + RODinM - 2) \ (RODinM - 1) Then
                            ts = Impulse.ToString("0") & "???"
                        Else
                            ts = Impulse.ToString("0")
                        End If
                    End If
                Else
                    ts = Impulse.ToString("0.0")
                End If

                ' The text is replaced only while the box is not being edited, so the periodic
                ' update does not overwrite typing.
                If LB_Impulszahl.ReadOnly And GB_Einstellung.Enabled Then LB_Impulszahl.Text = ts
                If Not GB_Einstellung.Enabled Then LB_Impulszahl.Text = String.Empty

                ' Bit value 1 is set when the division is not exact. Example with 4194304: RODinM
                ' 4096 gives 1024, and 1024*4096 is 4194304, so the bit is cleared. RODinM 1000
                ' gives 4195, and 4195000 differs, so it is set. The byte is written to slot 4 on
                ' every update that passes the test.
                If (Not ((RODinM * Impulse) = HighSpeed)) Then
                    InitIOM1 = InitIOM1 Or 1
                Else
                    InitIOM1 = InitIOM1 And &HFE
                End If

                If (InitIOM1 And 2) > 0 Then
                    CB_ClearOnN.Checked = True
                Else
                    CB_ClearOnN.Checked = False
                End If
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, InitIOM1)
            ElseIf (RODinM > 1024) Then
                BN_Up.PerformClick()
            Else
                BN_Down.PerformClick()
            End If

            ' Bit values 64, 32 and 16 drive the A, B and N lamps from m_i_INP and the matching
            ' spike labels from m_i_RODSR; bit value 128 of m_i_RODSR drives the AB spike label.
            If (m_i_INP And 64) <> 0 Then LB_LampeA.ImageIndex = 1 Else LB_LampeA.ImageIndex = 0
            If (m_i_RODSR And 64) <> 0 Then L_SpikeA.Show() Else L_SpikeA.Hide()
            If (m_i_INP And 32) <> 0 Then LB_LampeB.ImageIndex = 1 Else LB_LampeB.ImageIndex = 0
            If (m_i_RODSR And 32) <> 0 Then L_SpikeB.Show() Else L_SpikeB.Hide()
            If (m_i_INP And 16) <> 0 Then LB_LampeN.ImageIndex = 1 Else LB_LampeN.ImageIndex = 0
            If (m_i_RODSR And 16) <> 0 Then L_SpikeN.Show() Else L_SpikeN.Hide()
            If (m_i_RODSR And 128) <> 0 Then L_SpikeAB.Show() Else L_SpikeAB.Hide()
            ts = m_i_RODin.ToString("X")
            ' Pads the hex text to at least four digits, e.g. 163 becomes 0x00A3.
            Do While ts.Length < 4
                ts = "0" & ts
            Loop
            L_RODin.Text = "0x" & ts
        Else
            LB_Impulszahl.Text = "--"
            L_RODin.Text = "--"
        End If
        ' Returns the flag as it stood and sets it back to True, so a False set by a handler is
        ' reported by the next update and then cleared.
        f = NeedNoReset
        NeedNoReset = True
        Return f
    End Function

    ''' <summary>
    ''' Accepts a divider only above 16. From 1024 up, it is accepted only if its rounded-up pulse
    ''' count differs from that of the divider one below, so each accepted value has a count of its
    ''' own. Example with 4194304: 4096 gives 1024 while 4095 gives 1025, so it is accepted; 60000
    ''' and 59999 both give 70, so it is rejected.
    ''' </summary>
    Private Function bTestRODinM(ByVal RODinM As Integer,
                         ByVal InitIOM1 As Integer) As Boolean
        Dim Impulse As Integer
        Dim HighSpeed As Integer
        Dim Test As Integer
        'Test für RODinM

        If RODinM <= 16 Then
            Return False
        End If

        If (InitIOM1 And 4) > 0 Then
            HighSpeed = 1048576
        Else
            HighSpeed = 4194304
        End If

        Impulse = (HighSpeed + RODinM - 1) \ RODinM

        If RODinM < 1024 Then
            Return ((RODinM * (Impulse - 1)) < HighSpeed)
        Else
            Test = (HighSpeed + RODinM - 2) \ (RODinM - 1)

            Return Not (Impulse = Test)
        End If

    End Function

    ''' <summary>
    ''' Toggles bit value 2 and writes the whole byte to slot 4, including the bit value 1 last
    ''' computed by ParamUpdate.
    ''' </summary>
    Private Sub CB_ClearOnN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CB_ClearOnN.Click
        If PageActiveFlag = True Then
            If CB_ClearOnN.Checked Then
                InitIOM1 = InitIOM1 Or 2
            Else
                InitIOM1 = InitIOM1 And (Not 2)
            End If
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, InitIOM1)
            LB_Impulszahl.ReadOnly = True
            NeedNoReset = False
        End If

    End Sub


    ''' <summary>
    ''' A larger divider gives a smaller pulse count. Steps up to the next accepted divider; if
    ''' 65534 is reached first, it returns without writing. The field is then changed but the map is
    ''' not, and the next ParamUpdate rereads the field from slot 3.
    ''' </summary>
    Private Sub BN_Down_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BN_Down.Click
        If PageActiveFlag = True Then
            Do
                RODinM += 1
                If RODinM >= &H10000 - 1 Then Return
            Loop Until (bTestRODinM(RODinM, InitIOM1))
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, RODinM)
            LB_Impulszahl.ReadOnly = True
            NeedNoReset = False
        End If
    End Sub

    ''' <summary>
    ''' Steps the divider down to the next accepted one. No divider below 17 is accepted, so
    ''' starting at 17 or lower runs to -1 and returns without writing.
    ''' </summary>
    Private Sub BN_Up_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BN_Up.Click
        If PageActiveFlag = True Then
            Do
                RODinM -= 1
                If RODinM < 0 Then Return
            Loop Until (bTestRODinM(RODinM, InitIOM1))
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, RODinM)
            LB_Impulszahl.ReadOnly = True
            NeedNoReset = False
        End If
    End Sub

    ''' <summary>
    ''' Moves up across one hundred accepted dividers, counting anz down at each one. If the limit
    ''' is reached with none found, it returns without writing; otherwise it keeps the last accepted
    ''' value found.
    ''' </summary>
    Private Sub BN_FastDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BN_FastDown.Click
        Dim anz As Integer
        Dim last_RODinM As Integer
        If PageActiveFlag = True Then
            anz = 100
            Do
                RODinM += 1
                If RODinM >= &H10000 - 1 Then
                    If (anz = 100) Then
                        Return
                    End If
                    RODinM = last_RODinM
                    Exit Do
                End If
                If bTestRODinM(RODinM, InitIOM1) Then
                    anz -= 1
                    last_RODinM = RODinM
                    If anz = 0 Then Exit Do
                End If
            Loop
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, RODinM)
            LB_Impulszahl.ReadOnly = True
            NeedNoReset = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors BN_FastDown_Click downward, with 0 as the limit.
    ''' </summary>
    Private Sub BN_FastUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BN_FastUp.Click
        Dim anz As Integer
        Dim last_RODinM As Integer
        If PageActiveFlag = True Then
            anz = 100
            Do
                RODinM -= 1
                If RODinM < 0 Then
                    If anz = 100 Then
                        Return
                    End If
                    RODinM = last_RODinM
                    Exit Do
                End If
                If bTestRODinM(RODinM, InitIOM1) Then
                    anz -= 1
                    last_RODinM = RODinM
                    If anz = 0 Then Exit Do
                End If
            Loop
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, RODinM)
            LB_Impulszahl.ReadOnly = True
            NeedNoReset = False
        End If
    End Sub

    ''' <summary>
    ''' Making the box editable stops ParamUpdate from overwriting it while a number is typed.
    ''' </summary>
    Private Sub LB_Impulszahl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LB_Impulszahl.MouseDown
        If PageActiveFlag = True Then
            LB_Impulszahl.ReadOnly = False
        End If
    End Sub

    Private Sub ParamDigitalEncoderHall_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Click
        If PageActiveFlag = True Then
            LB_Impulszahl.ReadOnly = False
        End If
    End Sub

    Private Sub LB_Impulszahl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LB_Impulszahl.KeyDown
        Dim HighSpeed As Integer
        Dim Impulse As Integer
        Dim ex As Exception

        If PageActiveFlag = True Then
            Select Case e.KeyCode
                Case Keys.Enter
                    Try
                        ' Non-numeric text throws in this conversion and lands in the Catch, which
                        ' clears the box and writes nothing.
                        Impulse = CType(LB_Impulszahl.Text, Integer)
                        ' The count is clamped to 17..61680. Low counts give dividers beyond a
                        ' word: 17 with 4194304 gives 246724, which is cut to 65535 below.
                        If Impulse < 17 Then Impulse = 17
                        If Impulse > 61680 Then Impulse = 61680
                        If (InitIOM1 And 4) > 0 Then
                            HighSpeed = 1048576
                        Else
                            HighSpeed = 4194304
                        End If

                        ' The divider is HighSpeed divided by the pulse count, rounded up. For
                        ' example, 1024 pulses at HighSpeed 4194304 gives 4096. This result is only
                        ' limited to the word range here, not checked with bTestRODinM.
                        RODinM = (HighSpeed + Impulse - 1) \ Impulse
                        If RODinM > 65535 Then RODinM = 65535

                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, RODinM)
                        NeedNoReset = False
                    Catch ex
                        LB_Impulszahl.Text = String.Empty
                        'ignore
                    End Try
                    ' Back to read-only so the next ParamUpdate shows the count derived from the
                    ' stored divider.
                    LB_Impulszahl.ReadOnly = True

                Case Keys.Escape
                    LB_Impulszahl.Text = String.Empty
                    LB_Impulszahl.ReadOnly = True

                Case Else
                    LB_Impulszahl.ReadOnly = False

            End Select
        End If
    End Sub


    Private Sub CB_Ueberwachung_Click(ByVal sender As Object, ByVal e As EventArgs) _
                                     Handles CB_Ueberwachung.Click
        If PageActiveFlag = True Then
            If CB_Ueberwachung.Checked Then
                ' Clears both option bits, then sets 4 for on or 6 for off, leaving the other bits
                ' unchanged.
                m_iSteuerbits = (m_iSteuerbits And (Not 6)) Or 4
            Else
                m_iSteuerbits = (m_iSteuerbits And (Not 6)) Or 6
            End If
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, m_iSteuerbits)
            NeedNoReset = False
        End If
    End Sub


    Private Sub ParamDigitalEncoderHall_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Leave
        If PageActiveFlag = True Then
            ' Restores read-only on leaving, so an unfinished edit does not block updates.
            LB_Impulszahl.ReadOnly = True
        End If
    End Sub


    ''' <summary>
    ''' Writes HTML rows for three memory map entries, then the same pulse count, clear-on-N and
    ''' monitoring results ParamUpdate shows. The snapshot replaces the page's fields and the
    ''' LB_Impulszahl text. The recomputed bit value 1 is kept in InitIOM1 but is not written to the
    ''' map.
    ''' </summary>
    Public Sub FormatHTML_part(ByRef rFile As IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap)
        ' These locals share the fields' names, so the fields are reached through Me below.
        Dim Betriebsart As C_ND30MemoryMap.T_MemoryMap
        Dim Feedback As C_ND30MemoryMap.T_MemoryMap
        Dim RODinM As C_ND30MemoryMap.T_MemoryMap
        Dim InitIOM1 As C_ND30MemoryMap.T_MemoryMap
        Dim Steuerbits As C_ND30MemoryMap.T_MemoryMap
        Dim H8Ver As C_ND30MemoryMap.T_MemoryMap
        Dim Impulse As Integer
        Dim HighSpeed As Integer
        Dim h As String
        Dim ts As String

        Betriebsart = MemMap.getMapContent(65322, C_NBMap.E_ObjSize.ND_BYTE)      'Betriebsart
        Feedback = MemMap.getMapContent(65285, C_NBMap.E_ObjSize.ND_BYTE)
        RODinM = MemMap.getMapContent(65250, C_NBMap.E_ObjSize.ND_WORD)
        InitIOM1 = MemMap.getMapContent(65280, C_NBMap.E_ObjSize.ND_BYTE)
        Steuerbits = MemMap.getMapContent(65184, C_NBMap.E_ObjSize.ND_WORD)
        ' Address 272 is the same as slot 9's &H110 but is read here as a word; the version
        ' compared below is taken from it with Dic.ByteNofInteger.
        H8Ver = MemMap.getMapContent(272, C_NBMap.E_ObjSize.ND_WORD)

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & RODinM.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, RODinM.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, RODinM.iContent))

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & InitIOM1.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, InitIOM1.iAddr))
        rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, InitIOM1.iContent))

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & Steuerbits.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, Steuerbits.iAddr))
        ' The 16-digit binary text is split into two groups of eight; Substring needs Int2Bin to
        ' return at least 16 characters.
        h = Dic.Int2Bin(16, Steuerbits.iContent)
        rFile.WriteLine("<td>B'" & h.Substring(0, 8) & " " & h.Substring(8, 8))

        rFile.WriteLine("<tr><td colspan=3>")
        'Daten setzen
        Me.Betriebsart = Betriebsart.iContent
        Me.Feedback = Feedback.iContent
        Me.RODinM = RODinM.iContent
        Me.InitIOM1 = InitIOM1.iContent
        Me.m_iSteuerbits = Steuerbits.iContent
        m_iH8Ver = Dic.ByteNofInteger(H8Ver.iContent, 1)

        'labels ermitteln
        If bTestRODinM(Me.RODinM, Me.InitIOM1) Then
            If (Me.InitIOM1 And 4) > 0 Then
                HighSpeed = 1048576
            Else
                HighSpeed = 4194304
            End If

            ' The division here rounds up. For example, 4194304 with RODinM 1000 gives 4195.
            Impulse = (HighSpeed + Me.RODinM - 1) \ Me.RODinM

            If (Me.InitIOM1 And 1) > 0 Then
                If (Me.RODinM < 1024) Then
                    If (Me.RODinM * (Impulse - 1)) >= HighSpeed Then
                        ts = Impulse.ToString("0") & "???"
                    Else
                        ts = Impulse.ToString("0")
                    End If
                Else
                    If Impulse = ((HighSpeed + Me.RODinM - 2) \ (Me.RODinM - 1)) Then
                        ts = Impulse.ToString("0") & "???"
                    Else
                        ts = Impulse.ToString("0")
                    End If
                End If
            Else
                ts = Impulse.ToString("0.0")
            End If

            LB_Impulszahl.Text = ts

            rFile.WriteLine("<p>" & L_Impulsezahl.Text & " : " & ts & " </p>")

            If Not ((Me.RODinM * Impulse) = HighSpeed) Then
                Me.InitIOM1 = Me.InitIOM1 Or 1
            Else
                Me.InitIOM1 = Me.InitIOM1 And &HFE
            End If

            If (Me.InitIOM1 And 2) > 0 Then
                rFile.WriteLine("<p>" & CB_ClearOnN.Text & " : Yes </p>")
            Else
                rFile.WriteLine("<p>" & CB_ClearOnN.Text & " : No </p>")
            End If
        Else
            ' A rejected divider is reported as ??? and the clear-on-N line is omitted.
            rFile.WriteLine("<p>" & L_Impulsezahl.Text & " : ??? </p>")
        End If

        ' Same bit rule as in ParamUpdate, with a text line in place of a disabled checkbox for
        ' versions below 51.
        If m_iH8Ver >= 51 Then
            Select Case m_iSteuerbits And 6
                Case 0, 6
                    rFile.WriteLine("<p>" & CB_Ueberwachung.Text & " : No </p>")
                Case Else
                    rFile.WriteLine("<p>" & CB_Ueberwachung.Text & " : Yes </p>")
            End Select
        Else
            rFile.WriteLine("<p>" & CB_Ueberwachung.Text & " : not supported in this frameware </p>")
        End If

    End Sub

End Class
